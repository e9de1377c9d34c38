' Handles the main GPS form's events: startup, teardown, serial port discovery and selection, and
' the user commands meant for the receiver. Handlers here do not write to the port; they place an
' NMEA sentence in WriteCmd, set flags such as ChangeSerialPort, ActiveBaud, ReadMode and
' blnReceiving, or toggle RD_Tmr. Port discovery, port selection and SafeDisconnect all share
' USB_VCP and comPortStream, so whichever runs last leaves the port in its state. Which command
' strings apply depends on ModuleType, and Init_Tmr queues one firmware query at a time while
' ModuleType is still 0.
Imports System.Threading
Imports System.IO.IsolatedStorage
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.IO
Imports System.Text

Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

#Region "Form Close/Exit/Load"
    ''' <summary>
    ''' Suppressing finalization of the base stream leaves its cleanup to the explicit Close calls
    ''' below instead of the finalizer thread. The port is closed first, then the stream, each
    ''' inside its own Try so that one failure does not skip the other.
    ''' </summary>
    Private Sub SafeDisconnect()
        GC.SuppressFinalize(comPortStream)
        Try
            USB_VCP.Close()
        Catch ex As Exception
        End Try
        Try
            comPortStream.Close()
        Catch ex As Exception
        End Try
        USB_VCP.Close()
    End Sub

    Private Sub GPS_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any error raised during disconnect is swallowed, so the form still closes.
        On Error GoTo Err_Handler
        SafeDisconnect()
Resume_Here:
        Exit Sub
Err_Handler:
        Resume Resume_Here
    End Sub

    Private Sub GPS_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim stringArray() As String
        Dim cmdLine1 As String
        ' A /u=<package> argument, such as /u=C:\setup.msi, is split on '=' into the switch and
        ' the package path. msiexec is then started with /i and the quoted path, and the process
        ' ends at once without finishing Load.
        stringArray = Environment.GetCommandLineArgs()
        For Each cmdLine1 In stringArray
            ' Check to see if the user is passing the /u switch
            If (cmdLine1.Split(New Char() {"="})(0).ToLower() = "/u") Then
                ' Get name of the PE (Portable Executable) to which the updates will be applied.
                Dim msi As String = cmdLine1.Split(New Char() {"="})(1)

                ' Search for %SystemRoot%\system32 folder path
                Dim windowsInstallerFolderLocation As String = Environment.GetFolderPath(Environment.SpecialFolder.System)

                ' MSIExec.exe %SystemRoot%\System32
                ' /i -> Installs the .msi package
                Dim startInfo As New ProcessStartInfo(windowsInstallerFolderLocation + "\msiexec.exe", "/i """ + msi + """")

                ' Install the .msi package
                System.Diagnostics.Process.Start(startInfo)
                Close()
                Application.Exit()
                End
            End If
        Next
        ' Pads lblRdData with spaces until it is 23 pixels narrower than pnlRdData; the loop ends
        ' only because the label widens as text grows. The padded line plus CRLF is kept in
        ' DisplayWidth and written back whenever the display is reset, so the label keeps that
        ' width.
        Cursor = Cursors.WaitCursor
        lblRdData.Text = ""
        Do While lblRdData.Width < pnlRdData.Width - 23
            lblRdData.Text &= " "
        Loop
        DisplayWidth = lblRdData.Text & vbCrLf
        ' Turns on the firmware probing done in Init_Tmr_Tick.
        blnGetFWversion = True
        Cursor = Cursors.Default

        pnlAppWindow.Visible = True
        lblRdData.Text = DisplayWidth
        lblRdData.Focus()
        pnlSatChart.Width = 601
        pnlSatChart.Height = 197
        TotSat = 0
        Show_Satellites()
    End Sub

#End Region

#Region "App Timer"
    ' Application equivalent to Application.DoEvents
    Private Sub AppWait(ByVal MilliSeconds As Integer)
        On Error GoTo Err_Handler
        ' Start and Finish are Long, so Finish may go past the 32-bit tick range. For example,
        ' MilliSeconds 500 with a first reading of 1000 gives Finish 1500, and the loop pumps
        ' messages until a reading reaches 1500. Because DoEvents runs, timer ticks and clicks can
        ' be handled inside the wait.
        Dim Start As Long
        Dim Finish As Long
        Start = GetTickCount()
        Finish = Start + MilliSeconds
        Do While Finish > Start
            Start = GetTickCount()
            ' A reading below the first one has wrapped past zero, so it is counted on from 2^32.
            If Start < Finish - MilliSeconds Then Start += 4294967296L
            My.Application.DoEvents()
        Loop
Resume_Here:
        Exit Sub
Err_Handler:
        Resume Resume_Here
    End Sub
#End Region

#Region "Serial Port Events"


    Private Sub Load_COM_Ports()
        Dim PortNum As Integer = 0
        Dim PortsFound As Integer = 0
        Cursor = Cursors.WaitCursor
        cboPortList.Items.Clear()
        ' Probes COM1 to COM255 by opening each one. Only ports that open are listed, and
        ' PortsFound ends as their count because every failure undoes its increment.
        Do Until PortNum >= 255
            PortsFound += 1
            PortNum += 1
            Try
                USB_VCP.Close()
                USB_VCP.PortName = "COM" & PortNum
                USB_VCP.Open()
                cboPortList.Items.Add(USB_VCP.PortName)

            Catch ex As Exception
                PortsFound -= 1
                cboPortList.Items.Remove(USB_VCP.PortName)

            End Try
        Loop
        USB_VCP.Close()
        ' Selects the last port that opened; for example, three found gives index 2. The change
        ' raises SelectedIndexChanged, which reopens that port and starts RD_Tmr.
        cboPortList.SelectedIndex = (PortsFound - 1)
        Cursor = Cursors.Default

    End Sub

    Private Sub cboPortList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPortList.Click
        Load_COM_Ports()
    End Sub

    Private Sub cboPortList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPortList.SelectedIndexChanged
        ' Reopens USB_VCP on the chosen name and keeps its BaseStream in comPortStream for
        ' SafeDisconnect. RD_Tmr is enabled even when opening fails.
        Cursor = Cursors.WaitCursor
        Try
            USB_VCP.Close()
            USB_VCP.PortName = cboPortList.Text
            USB_VCP.Open()
            comPortStream = USB_VCP.BaseStream
        Catch ex As Exception
            MsgBox("The COM port was unable to connect.", MsgBoxStyle.OkOnly, ex)
        End Try
        RD_Tmr.Enabled = True
        Cursor = Cursors.Default
    End Sub

#End Region

#Region "Timers"

    Private Sub Init_Tmr_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Init_Tmr.Tick
        ' While probing and ModuleType is still 0, each tick that finds WriteCmd empty advances
        ' ModuleTest and queues the matching firmware query. A tick that matches none of SF3, SF4
        ' or MTK resets ModuleTest to 0, so the next tick starts the cycle at 1 again.
        If blnGetFWversion = True And ModuleType = 0 Then
            If WriteCmd = "" Then
                ModuleTest += 1
                If ModuleTest = SF3 Then
                    WriteCmd = "$PLSC,201*13" & vbCrLf
                    Exit Sub
                End If
                If ModuleTest = SF4 Then
                    WriteCmd = "$PSRF125*21" & vbCrLf
                    Exit Sub
                End If
                If ModuleTest = MTK Then
                    WriteCmd = "$PMTK605*31" & vbCrLf
                    Exit Sub
                End If
                ModuleTest = 0
            End If
        End If

    End Sub

    Private Sub tmrAutoUpdate_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrAutoUpdate.Tick
        On Error Resume Next
        ' Disabling the timer first makes the update check run only once, and On Error Resume Next
        ' lets a failed check pass silently.
        tmrAutoUpdate.Enabled = False
        AutomaticUpdater1.ForceCheckForUpdate()
    End Sub

    Private Sub GPS_Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Centers pnlAppWindow horizontally when the form is wider; for example, a form width of
        ' 1000 and a panel width of 800 give Left 100. Otherwise the panel is pinned to the left
        ' edge. ResizeEnd repeats the same placement.
        If Me.Width > pnlAppWindow.Width Then
            pnlAppWindow.Top = 0
            pnlAppWindow.Left = (Me.Width - pnlAppWindow.Width) / 2
        Else
            pnlAppWindow.Top = 0
            pnlAppWindow.Left = 0
        End If
    End Sub

    Private Sub GPS_Main_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If Me.Width > pnlAppWindow.Width Then
            pnlAppWindow.Top = 0
            pnlAppWindow.Left = (Me.Width - pnlAppWindow.Width) / 2
        Else
            pnlAppWindow.Top = 0
            pnlAppWindow.Left = 0
        End If
    End Sub

#End Region

#Region "Panels and Resize"

    Private Sub pnlRdData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRdData.Click
        ' Clicks in the read area hand focus back to lblRdData, as Load and the read-mode change
        ' also do.
        lblRdData.Focus()
    End Sub

    Private Sub lblRdData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRdData.Click
        lblRdData.Focus()
    End Sub

#End Region

#Region "Restart and Baud"
    Private Sub cboRestart_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRestart.SelectedIndexChanged

        ' The two hex digits after '*' are the NMEA checksum of the characters between '$' and
        ' '*', so editing any field means recomputing them. The R4 strings match the SR, SG and F4
        ' ones. A ModuleType in none of these groups queues nothing.
        lblRdData.Text = ""
        ' R4 offers no Restore Defaults here, so that choice leaves WriteCmd unchanged.
        If ModuleType = R4 Then
            If cboRestart.Text = "Hot Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,1*1A" & vbCrLf
            ElseIf cboRestart.Text = "Warm Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,2*19" & vbCrLf
            ElseIf cboRestart.Text = "Cold Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,4*1F" & vbCrLf
            End If
        ElseIf ModuleType = SR Or ModuleType = SG Or ModuleType = F4 Then
            If cboRestart.Text = "Hot Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,1*1A" & vbCrLf
            ElseIf cboRestart.Text = "Warm Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,2*19" & vbCrLf
            ElseIf cboRestart.Text = "Cold Start" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,4*1F" & vbCrLf
            ElseIf cboRestart.Text = "Restore Defaults" Then
                WriteCmd = "$PSRF101,0,0,0,96000,0,0,12,8*13" & vbCrLf
            End If
        ElseIf ModuleType = RM Or ModuleType = FM Or ModuleType = GM Or ModuleType = TM Then
            If cboRestart.Text = "Hot Start" Then
                WriteCmd = "$PMTK101*32" & vbCrLf
            ElseIf cboRestart.Text = "Warm Start" Then
                WriteCmd = "$PMTK102*31" & vbCrLf
            ElseIf cboRestart.Text = "Cold Start" Then
                WriteCmd = "$PMTK103*30" & vbCrLf
            ElseIf cboRestart.Text = "Restore Defaults" Then
                WriteCmd = "$PMTK104*37" & vbCrLf
            End If
        End If
    End Sub

    Private Sub cboSelectBaud_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelectBaud.SelectedIndexChanged
        Dim TmpBaudRate As Integer
        TmpBaudRate = cboSelectBaud.Text
        ' TmpBaudRate comes from the combo text by implicit conversion, and 14400 is accepted only
        ' by the RM, FM, GM and TM group. A rate a group rejects shows a message and returns
        ' before ActiveBaud changes. If ModuleType is in neither group, no command is queued, but
        ' ActiveBaud and ChangeSerialPort are still set.
        If ModuleType = SR Or ModuleType = SG Or ModuleType = R4 Or ModuleType = F4 Then

            Select Case TmpBaudRate
                Case 4800
                    WriteCmd = "$PSRF100,1,4800,8,1,0*0E"
                Case 9600
                    WriteCmd = "$PSRF100,1,9600,8,1,0*0D"
                Case 19200
                    WriteCmd = "$PSRF100,1,19200,8,1,0*38"
                Case 38400
                    WriteCmd = "$PSRF100,1,38400,8,1,0*3D"
                Case 57600
                    WriteCmd = "$PSRF100,1,57600,8,1,0*36"
                Case 115200
                    WriteCmd = "$PSRF100,1,115200,8,1,0*05"
                Case Else
                    MsgBox("This is an invalid baudrate for this device.")
                    Exit Sub
            End Select

        ElseIf ModuleType = RM Or ModuleType = FM Or ModuleType = GM Or ModuleType = TM Then
            Select Case TmpBaudRate
                Case 4800
                    WriteCmd = "$PMTK251,4800*14"
                Case 9600
                    WriteCmd = "$PMTK251,9600*17"
                Case 14400
                    WriteCmd = "$PMTK251,14400*29"
                Case 19200
                    WriteCmd = "$PMTK251,19200*22"
                Case 38400
                    WriteCmd = "$PMTK251,38400*27"
                Case 57600
                    WriteCmd = "$PMTK251,57600*2C"
                Case 115200
                    WriteCmd = "$PMTK251,115200*1F"
                Case Else
                    MsgBox("This is an invalid baudrate for this device.")
                    Exit Sub
            End Select
        End If


        lblRdData.Text = ""
        ActiveBaud = TmpBaudRate
        ChangeSerialPort = True
    End Sub

#End Region

#Region "Select Read Mode"
    Private Sub cboSelectRdMd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelectRdMd.SelectedIndexChanged
        ' LSet keeps the first three characters and pads shorter text with spaces, so 'ab' becomes
        ' 'ab ' and ReadMode always has length 3.
        ReadMode = LSet(cboSelectRdMd.Text, 3)
        lblRdData.Text = DisplayWidth
        lblRdData.Focus()
    End Sub
#End Region


#Region "Pause and Map It"

    ''' <summary>
    ''' Pausing puts the paused image on top, stops RD_Tmr and clears blnReceiving. The paired
    ''' handler below reverses all three and also clears the display.
    ''' </summary>
    Private Sub pbxGPS_Reading_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxGPS_Reading.Click
        pbxGPS_Paused.BringToFront()
        pbxGPS_Reading.SendToBack()
        RD_Tmr.Enabled = False
        blnReceiving = False
    End Sub

    Private Sub pbxGPS_Paused_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxGPS_Paused.Click
        pbxGPS_Paused.SendToBack()
        pbxGPS_Reading.BringToFront()
        RD_Tmr.Enabled = True
        blnReceiving = True
        lblRdData.Text = ""
    End Sub

    ''' <summary>
    ''' The up and down images share one spot, so swapping their order gives a pressed look. The map
    ''' opens only on release.
    ''' </summary>
    Private Sub pbxMapItUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbxMapItUp.MouseDown
        pbxMapItUp.SendToBack()
        pbxMapItDn.BringToFront()
    End Sub

    Private Sub pbxMapItUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbxMapItUp.MouseUp
        pbxMapItDn.SendToBack()
        pbxMapItUp.BringToFront()
        If lblLatitude.Text <> "" And lblLongitude.Text <> "" Then
            MyWebBrowser(lblLatitude.Text, lblLongitude.Text)
        Else
            MessageBox.Show("The coordinates are invalid." & vbCrLf & "Try again when Latutide and Longitude both have values.", "Invalid Coordinates")
        End If
    End Sub

    Private Sub MyWebBrowser(ByVal lat As String, ByVal lon As String)
        ' Nothing opens when either coordinate is empty.
        If lat = [String].Empty Or lon = [String].Empty Then
            Exit Sub
        End If

        Dim FilePath As String
        Try
            ' Create an instance of StringBuilder
            Dim sb As New StringBuilder()
            ' Append string
            sb.Append("http://maps.google.com/maps?q=")
            If lat <> [String].Empty Then
                sb.Append(lat & "%2C")
            End If

            If lon <> [String].Empty Then
                sb.Append(lon)
            End If

            ' ShellExecute hands the URL to the default browser. The working directory is the
            ' first three characters of the current directory, such as a drive root like C:\, and
            ' 1 asks for a normal window.
            FilePath = LSet(System.Environment.CurrentDirectory, 3)
            ShellExecute(0, Nothing, sb.ToString(), Nothing, FilePath, 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub OpenLinkToWebsite(ByVal URL As String)
        ' Opens a URL the same way MyWebBrowser does and shows the exception message if the call
        ' throws.
        Dim FilePath As String
        Try
            FilePath = LSet(System.Environment.CurrentDirectory, 3)
            ShellExecute(0, Nothing, URL, Nothing, FilePath, 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

#End Region

#Region "BeltaroWebsite Click"
    Private Sub pbxBeltaroWebsite_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxBeltaroWebsite.MouseEnter
        ' Sending the picture to the back on hover uncovers the control beneath it, the same
        ' stacking technique the paired images above use.
        pbxBeltaroWebsite.SendToBack()
    End Sub
#End Region

End Class
