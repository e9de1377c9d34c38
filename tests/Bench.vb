Imports System.Diagnostics
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's main window, shown as the program shows it, with the stand-in GPS module
''' (stubs/GpsModule) linked as COM9 in the working folder when a module reply is given.
''' </summary>
Public NotInheritable Class Bench
    Implements IDisposable

    Public Const MDEV As String = "PLSR,201,GSW3.5.0_3.5.00.00-SDK-3EP2.01A ,B20101011.9600BPS.LS20026.STANDARD"
    Public Const R4 As String = "PSRF195,GSD4e_4.1.3-P1_RPATCH.03 12/11/2015"
    Public Const RM As String = "PMTK705,AXN_2.10_3337_2013010100,0000,,1.0"
    Public Const GM As String = "PMTK705,AXN_5.1.7_3333_17010000,0003,,1.0"
    Private Const Port As String = "COM9"
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public ReadOnly Form As New frmGPS_Main()
    ''' <summary>Captions and texts of the message boxes the window showed, each closed at once.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    Private ReadOnly moduleLines As New Text.StringBuilder()
    Private ReadOnly moduleProcess As Process
    Private ReadOnly dialogCloser As New Windows.Forms.Timer() With {.Interval = 50}

    ''' <param name="reply">The module's reply to its identity query; Nothing starts no module.</param>
    ''' <param name="nmea">The NMEA blocks the module sends; the shipped sample by default.</param>
    Public Sub New(Optional ByVal reply As String = Nothing, Optional ByVal nmea As String = Nothing)
        If reply IsNot Nothing Then
            Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.nmea")
            If nmea IsNot Nothing Then
                file = Path.GetTempFileName()
                IO.File.WriteAllText(file, nmea)
            End If
            Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GpsModule.exe") & """ " & Port & " """ & file & """ """ & reply & """")
            start.UseShellExecute = False
            start.RedirectStandardOutput = True
            moduleProcess = Process.Start(start)
            AddHandler moduleProcess.OutputDataReceived, Sub(s, e) AppendModuleLine(e.Data)
            moduleProcess.BeginOutputReadLine()
            Assert.True(Until(Function() ModuleOutput.Contains("GPS module on")), "the stand-in module did not start")
        End If
        AddHandler dialogCloser.Tick, AddressOf CloseDialogs
        dialogCloser.Start()
        Form.Show()
        Pump(0.2)
    End Sub

    Private Sub AppendModuleLine(ByVal line As String)
        SyncLock moduleLines
            moduleLines.AppendLine(line)
        End SyncLock
    End Sub

    ''' <summary>Every line the program wrote to the module so far.</summary>
    Public ReadOnly Property ModuleOutput As String
        Get
            SyncLock moduleLines
                Return moduleLines.ToString()
            End SyncLock
        End Get
    End Property

    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open IsNot Form Then
                Dim text As FieldInfo = open.GetType().GetField("msgbox_text", Flags)
                Dialogs.Add(open.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(open))))
                open.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the window's events until the condition holds or the seconds pass.</summary>
    Public Function Until(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Public Sub Pump(ByVal seconds As Double)
        Until(Function() False, seconds)
    End Sub

    ''' <summary>Clicks the COM Port list, as a user does to find and connect the module.</summary>
    Public Sub Connect()
        Handle("cboPortList_Click", EventArgs.Empty)
    End Sub

    ''' <summary>Calls one of the window's event handlers by name.</summary>
    Public Sub Handle(ByVal handler As String, ByVal e As EventArgs)
        GetType(frmGPS_Main).GetMethod(handler, Flags).Invoke(Form, New Object() {Form, e})
    End Sub

    Public Function Invoke(ByVal method As String, ParamArray args As Object()) As Object
        Return GetType(frmGPS_Main).GetMethod(method, Flags).Invoke(Form, args)
    End Function

    Public Function Field(ByVal name As String) As Object
        Return GetType(frmGPS_Main).GetField(name, Flags).GetValue(Form)
    End Function

    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function creat Lib "libc" (ByVal path As String, ByVal mode As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    ''' <summary>What the native stand-ins write to standard output while the action runs.</summary>
    Public Shared Function Printed(ByVal action As Action) As String
        Dim file As String = Path.GetTempFileName()
        Dim saved As Integer = dup(1)
        Dim capture As Integer = creat(file, &H1A4)
        dup2(capture, 1)
        close(capture)
        Try
            action()
        Finally
            dup2(saved, 1)
            close(saved)
        End Try
        Return IO.File.ReadAllText(file)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        dialogCloser.Dispose()
        If moduleProcess IsNot Nothing Then
            moduleProcess.Kill()
            moduleProcess.WaitForExit()
            IO.File.Delete(Port)
        End If
    End Sub
End Class
