' Stand-in for a GPS module on a USB virtual COM port, run with mono:
'   mono GpsModule.exe PORT NMEA-FILE [REPLY]
' It opens a pseudo-terminal and links it as PORT (for example COM3) in the working folder, where
' Mono's SerialPort looks for a port of that name. It sends the blank-line-separated blocks of
' NMEA-FILE, one block a second, over and over. REPLY is the body of the module's reply to the one
' query of its own family ($PLSR,201 answers $PLSC,201, $PSRF195 answers $PSRF125, $PMTK705
' answers $PMTK605); it is sent with its checksum, and the other families' queries get no answer.
' Each line the program writes to the module is printed to standard output.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading

Module GpsModule

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100
    Private Const TCSANOW As Integer = 0

    Private Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
    Private Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, ByVal termios As Byte()) As Integer
    Private Declare Sub cfmakeraw Lib "libc" (ByVal termios As Byte())
    Private Declare Function tcsetattr Lib "libc" (ByVal fd As Integer, ByVal action As Integer, ByVal termios As Byte()) As Integer
    Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function symlink Lib "libc" (ByVal target As String, ByVal link As String) As Integer
    Private Declare Function unlink Lib "libc" (ByVal path As String) As Integer

    Private ReadOnly Queries As String(,) = {{"PLSR,201", "$PLSC,201"}, {"PSRF195", "$PSRF125"}, {"PMTK705", "$PMTK605"}}
    Private master As Integer
    Private query As String = ""
    Private reply As String = ""

    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono GpsModule.exe PORT NMEA-FILE [REPLY]")
            Return 2
        End If
        Dim blocks As String() = File.ReadAllText(args(1)).Replace(vbCr, "").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
        If args.Length > 2 Then
            reply = "$" & args(2) & "*" & Checksum(args(2)) & vbCrLf
            For i As Integer = 0 To Queries.GetUpperBound(0)
                If args(2).StartsWith(Queries(i, 0)) Then query = Queries(i, 1)
            Next
        End If

        master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Console.Error.WriteLine("no pseudo-terminal")
            Return 1
        End If
        Dim slavePath As String = Marshal.PtrToStringAnsi(ptsname(master))
        ' The module keeps its own end open, so the port lives on while the program closes it.
        Dim slave As Integer = open(slavePath, O_RDWR Or O_NOCTTY)
        Dim termios(255) As Byte
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, TCSANOW, termios)
        unlink(args(0))
        If symlink(slavePath, args(0)) <> 0 Then
            Console.Error.WriteLine("cannot link " & args(0))
            Return 1
        End If
        Console.WriteLine("GPS module on " & args(0) & " (" & slavePath & ")")

        Dim listener As New Thread(AddressOf Listen)
        listener.IsBackground = True
        listener.Start()
        Dim n As Integer = 0
        Do
            Send(blocks(n Mod blocks.Length).Trim().Replace(vbLf, vbCrLf) & vbCrLf)
            n += 1
            Thread.Sleep(1000)
        Loop
    End Function

    ''' <summary>
    ''' The NMEA checksum: the XOR of every character between "$" and "*", as two hex digits.
    ''' </summary>
    Private Function Checksum(ByVal body As String) As String
        Dim sum As Integer = 0
        For Each c As Char In body
            sum = sum Xor AscW(c)
        Next
        Return sum.ToString("X2")
    End Function

    Private Sub Send(ByVal text As String)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(text)
        SyncLock Queries
            write(master, bytes, New IntPtr(bytes.Length))
        End SyncLock
    End Sub

    ' Prints each line the program writes, and answers the query of the module's family.
    Private Sub Listen()
        Dim buffer(511) As Byte
        Dim pending As String = ""
        Do
            Dim count As Integer = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            If count <= 0 Then
                Thread.Sleep(100)
                Continue Do
            End If
            pending &= Encoding.ASCII.GetString(buffer, 0, count)
            Dim lineEnd As Integer = pending.IndexOf(vbLf)
            Do While lineEnd >= 0
                Dim line As String = pending.Substring(0, lineEnd).Trim()
                pending = pending.Substring(lineEnd + 1)
                If line <> "" Then
                    Console.WriteLine(line)
                    If query <> "" AndAlso line.StartsWith(query) Then Send(reply)
                End If
                lineEnd = pending.IndexOf(vbLf)
            Loop
        Loop
    End Sub

End Module
