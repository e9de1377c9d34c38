Imports System.IO.Ports
Imports System.Threading
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

#Region "Picture Box Button Clicks"
    Private Sub pbxBeltaroWebsiteEn_MouseLeave(sender As Object, e As EventArgs) Handles pbxBeltaroWebsiteEn.MouseLeave
        pbxBeltaroWebsiteEn.SendToBack()
    End Sub
    Private Sub pbxBeltaroWebsiteEn_MouseUp(sender As Object, e As MouseEventArgs) Handles pbxBeltaroWebsiteEn.MouseUp
        Try
            OpenLinkToWebsite("https://www.gps-modules.example")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Entering a plain box sends it back, and leaving its En box sends that one back. Links open
    ''' only on the En box's MouseUp.
    ''' </summary>
    Private Sub pbxSoftwareHelp_MouseEnter(sender As Object, e As EventArgs) Handles pbxSoftwareHelp.MouseEnter
        pbxSoftwareHelp.SendToBack()
    End Sub
    Private Sub pbxSoftwareHelpEn_MouseLeave(sender As Object, e As EventArgs) Handles pbxSoftwareHelpEn.MouseLeave
        pbxSoftwareHelpEn.SendToBack()
    End Sub
    Private Sub pbxSoftwareHelpEn_MouseUp(sender As Object, e As MouseEventArgs) Handles pbxSoftwareHelpEn.MouseUp
        Try
            OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/mdev-gps_software.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    Private Sub pbxSystemManual_MouseEnter(sender As Object, e As EventArgs) Handles pbxSystemManual.MouseEnter
        pbxSystemManual.SendToBack()
    End Sub
    Private Sub pbxSystemManualEn_MouseLeave(sender As Object, e As EventArgs) Handles pbxSystemManualEn.MouseLeave
        pbxSystemManualEn.SendToBack()
    End Sub
    Private Sub pbxSystemManualEn_MouseUp(sender As Object, e As MouseEventArgs) Handles pbxSystemManualEn.MouseUp
        Try
            OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/mdev-gps.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    Private Sub pbxModuleGuide_MouseEnter(sender As Object, e As EventArgs) Handles pbxModuleGuide.MouseEnter
        pbxModuleGuide.SendToBack()
    End Sub
    Private Sub pbxModuleGuideEn_MouseLeave(sender As Object, e As EventArgs) Handles pbxModuleGuideEn.MouseLeave
        pbxModuleGuideEn.SendToBack()
    End Sub
    ''' <summary>
    ''' ModuleType 0, or any value not listed, falls through to the general manuals page.
    ''' </summary>
    Private Sub pbxModuleGuideEn_MouseUp(sender As Object, e As MouseEventArgs) Handles pbxModuleGuideEn.MouseUp
        Try
            If ModuleType = SR Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-sr.pdf")
            ElseIf ModuleType = SG Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-sg.pdf")
            ElseIf ModuleType = R4 Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-r4.pdf")
            ElseIf ModuleType = F4 Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-f4.pdf")
            ElseIf ModuleType = RM Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-rm.pdf")
            ElseIf ModuleType = FM Then
                OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gps-fm.pdf")
            ElseIf ModuleType = GM Or ModuleType = TM Then
                ' These types cover two parts, so the single guide image is swapped for the two
                ' guide labels. Moving onto the form or panel swaps it back.
                lblDataGuide_GM.Visible = True
                lblDataGuide_TM.Visible = True
                lblDataGuide_or.Visible = True
                pbxModuleGuide.Visible = False
                pbxModuleGuideEn.Visible = False
            Else
                OpenLinkToWebsite("https://www.gps-modules.example/en/support/manuals")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
#End Region

#Region "Mouse Entering Window Response"
    Private Sub frmGPS_Main_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        pbxModuleGuide.Visible = True
        pbxModuleGuideEn.Visible = True
        lblDataGuide_GM.Visible = False
        lblDataGuide_TM.Visible = False
        lblDataGuide_or.Visible = False
    End Sub
    Private Sub pnlAppWindow_MouseEnter(sender As Object, e As EventArgs) Handles pnlAppWindow.MouseEnter
        pbxModuleGuide.Visible = True
        pbxModuleGuideEn.Visible = True
        lblDataGuide_GM.Visible = False
        lblDataGuide_TM.Visible = False
        lblDataGuide_or.Visible = False
    End Sub
#End Region

#Region "Data Guide Labels On Click"
    Private Sub lblDataGuide_GM_MouseEnter(sender As Object, e As EventArgs) Handles lblDataGuide_GM.MouseEnter
        lblDataGuide_GM.ForeColor = Color.DeepSkyBlue
    End Sub
    Private Sub lblDataGuide_GM_MouseLeave(sender As Object, e As EventArgs) Handles lblDataGuide_GM.MouseLeave
        lblDataGuide_GM.ForeColor = Color.White
    End Sub
    Private Sub lblDataGuide_GM_MouseUp(sender As Object, e As MouseEventArgs) Handles lblDataGuide_GM.MouseUp
        Try
            OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gnss-gm.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    Private Sub lblDataGuide_TM_MouseEnter(sender As Object, e As EventArgs) Handles lblDataGuide_TM.MouseEnter
        lblDataGuide_TM.ForeColor = Color.DeepSkyBlue
    End Sub
    Private Sub lblDataGuide_TM_MouseLeave(sender As Object, e As EventArgs) Handles lblDataGuide_TM.MouseLeave
        lblDataGuide_TM.ForeColor = Color.White
    End Sub
    Private Sub lblDataGuide_TM_MouseUp(sender As Object, e As MouseEventArgs) Handles lblDataGuide_TM.MouseUp
        Try
            OpenLinkToWebsite("https://www.gps-modules.example/resources/data-guides/rxm-gnss-tm.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
#End Region

    '### Timer ###
    Private Sub RD_Tmr_Tick(sender As Object, e As EventArgs) Handles RD_Tmr.Tick
        ' Errors raised here or in the routines called from here do not leave the handler;
        ' execution goes on with the next statement.
        On Error Resume Next

        Dim EndPos As Int32 = 0
        Dim StartPos As Int32 = 0
        Dim Msg_Prefix As String = ""
        Dim Msg_Type As String = ""
        Dim Msg_Num As String = ""
        Dim ReadBuffer As String = ""
        If USB_VCP.IsOpen = True Then

            ' Init_Tmr is re-enabled on every tick while blnGetFWversion is set, until a firmware
            ' reply below clears it.
            If blnGetFWversion Then
                Init_Tmr.Enabled = True
            End If

            ' The new baud rate is applied only on a tick with no command queued, so a pending
            ' command goes out at the old rate and the switch happens on a later tick.
            If ChangeSerialPort And WriteCmd = "" Then
                USB_VCP.BaudRate = ActiveBaud
                ChangeSerialPort = False                    ' if command operation currently in progress don't change baud yet
            End If

            If WriteCmd <> "" Then
                USB_VCP.Write(WriteCmd & vbCrLf)                ' Write command to serial port
                If cboRestart.Text = "Restore Defaults" Then
                    USB_VCP.BaudRate = 9600
                    cboSelectBaud.Text = "9600"
                End If
                WriteCmd = ""
            End If

            If USB_VCP.BytesToRead > 0 Then
                ' The timer stays stopped while the port is drained. It restarts only if
                ' blnReceiving is set; otherwise reading stays paused after this batch.
                RD_Tmr.Enabled = False
                Do
                    ' Reading repeats with a 50 ms wait until the port is empty, so a burst of
                    ' sentences is split up as one buffer.
                    ReadBuffer = ReadBuffer & USB_VCP.ReadExisting()        ' read data from serial port
                    AppWait(50)
                Loop Until USB_VCP.BytesToRead <= 0
                If blnReceiving Then
                    RD_Tmr.Enabled = True
                    pbxGPS_Paused.SendToBack()
                    pbxGPS_Reading.BringToFront()
                End If
                ' The raw batch is kept here for the "Non" read mode because the loop below
                ' consumes ReadBuffer.
                TempRdBuffer = ReadBuffer
                ' The slots are cleared for every batch, so a sentence type missing from this
                ' batch is neither parsed nor shown again.
                NMEA_GGA = ""
                NMEA_GLL = ""
                NMEA_GSA = ""
                NMEA_GSV = ""
                NMEA_RMC = ""
                NMEA_VTG = ""

                ' Each pass takes the text from the first "$" to the first CR/LF as one sentence.
                ' Example: for "xx$A*41" & vbCrLf, StartPos = 3 and EndPos = 8, so the sentence is
                ' "$A*41" with vbCrLf added back.
                While Len(ReadBuffer) > 0

                    StartPos = InStr(ReadBuffer, "$", CompareMethod.Binary)
                    EndPos = InStr(ReadBuffer, vbCrLf, CompareMethod.Binary)
                    ' A CR/LF that comes before the first "$" marks the tail of a cut-off
                    ' sentence. That text is skipped and removed by the trim below.
                    If ((StartPos > 0) And (EndPos > StartPos)) Then
                        NMEA_Msg = Mid(ReadBuffer, StartPos, (EndPos - StartPos)) & vbCrLf
                        If CalcChecksum(NMEA_Msg) = True Then
                            cboSelectBaud.Text = ActiveBaud
                            ' Proprietary replies are used only to identify the module and never
                            ' reach the standard sentence slots below.
                            If (NMEA_Msg.Contains("$PLSR") Or NMEA_Msg.Contains("$PSRF") Or NMEA_Msg.Contains("$PMTK")) Then
                                If NMEA_Msg.Contains("$PLSR,201") Then  'MDEV Check //Start
                                    If NMEA_Msg.Contains("GSW3.5.0_3.5.00.00-SDK-3EP2.01A ,B20101011.9600BPS.LS20026.STANDARD") Then
                                        'MDEV-GPS
                                        ModuleType = SR
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    ElseIf NMEA_Msg.Contains("GSW3.5.0_3.5.00.00-SDK-3EP2.01A ,B20101223.9600BPS.CUSTOMIO.BELTARO") Then
                                        'MDEV-GPS-CI
                                        ModuleType = SG
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    Else
                                        'Incorrect MDEV-GPS Module or bad response
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    End If  'MDEV Check //End
                                ElseIf NMEA_Msg.Contains("$PSRF195") Then  'FS4/FM4-GPS Module Check //Start
                                    If NMEA_Msg.Contains("GSD4e_4.1.3-P1_RPATCH.03 12/11/2015") Then
                                        'RXM-GPS-R4
                                        ModuleType = R4
                                        ' Items are removed by index, so this depends on the order
                                        ' in which the baud and restart lists are filled.
                                        cboSelectBaud.Items.Remove(cboSelectBaud.Items(2))
                                        cboRestart.Items.Remove(cboRestart.Items(3))
                                        cboRestart.Text = "Restart"
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    ElseIf NMEA_Msg.Contains("GSD4e_4.1.2-E3.1_SDK-Locosys F+ 11/07/2012 312") Then
                                        'RXM-GPS-F4
                                        cboSelectBaud.Items.Remove(cboSelectBaud.Items(2))
                                        ModuleType = F4
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    Else
                                        'Incorrect   FS4 or FM4 GM Module or bad response
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    End If  'FS4/FM4-GPS Module Check //End
                                ElseIf NMEA_Msg.Contains("$PMTK705") Then  'FS5/FM5/GM7/TM7-GPS Module Check //Start
                                    ' These are substring tests anywhere in the reply, so the
                                    ' first match in the order 3337, 3339, 3333 decides the type.
                                    If NMEA_Msg.Contains("3337") Then
                                        'RXM-GPS-RM
                                        ModuleType = RM
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    ElseIf NMEA_Msg.Contains("3339") Then
                                        'RXM-GPS-FM
                                        ModuleType = FM
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    ElseIf NMEA_Msg.Contains("3333") Then
                                        'RXM-GPS-GM/TM
                                        ModuleType = GM
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    Else
                                        'Incorrect   FS5 or FM5 or GM7/TM7 Module or bad response
                                        blnGetFWversion = False
                                        Init_Tmr.Enabled = False
                                    End If  'FS5/FM5/GM7/TM7-GPS Modules Check //END
                                Else

                                End If
                            Else
                                ' Characters 2-3 are the talker and 4-6 the sentence type, e.g.
                                ' "$GPGGA" gives "GP" and "GGA". Only the type selects the slot.
                                Msg_Type = Mid(NMEA_Msg, 4, 3)
                                Select Case Msg_Type
                                    Case "GGA"
                                        NMEA_GGA = NMEA_Msg
                                    Case "GLL"
                                        NMEA_GLL = NMEA_Msg
                                    Case "GSA"
                                        ' GSA sentences build up within a batch, skipping exact
                                        ' repeats. GGA, GLL, RMC and VTG keep only the last one
                                        ' seen, whatever the talker.
                                        If Not NMEA_GSA.Contains(NMEA_Msg) Then
                                            NMEA_GSA = NMEA_GSA & NMEA_Msg
                                        End If
                                    Case "GSV"
                                        ' For "$GPGSV,3,1,12,...", Msg_Prefix is "GPGSV,3,1" and
                                        ' Msg_Num is "1", the sentence number. These positions
                                        ' hold only while the total field is a single digit.
                                        Msg_Prefix = Mid(NMEA_Msg, 2, 9)
                                        Msg_Num = Mid(NMEA_Msg, 10, 1)
                                        ' A GSV group is collected only from its sentence number
                                        ' 1. Later parts are added only if their talker, type,
                                        ' total and number prefix is not already present.
                                        If NMEA_GSV = "" Then
                                            If Msg_Num = "1" Then
                                                NMEA_GSV = NMEA_GSV & NMEA_Msg
                                            End If
                                        Else
                                            If Not NMEA_GSV.Contains(Msg_Prefix) Then
                                                NMEA_GSV = NMEA_GSV & NMEA_Msg
                                            End If
                                        End If
                                    Case "RMC"
                                        NMEA_RMC = NMEA_Msg
                                    Case "VTG"
                                        NMEA_VTG = NMEA_Msg
                                    Case Else

                                End Select
                            End If
                        End If
                    End If
                    ' Mid from EndPos + 1 leaves the LF at the front, and the next InStr for "$"
                    ' steps over it. Once no CR/LF is left, the rest is dropped, so an incomplete
                    ' trailing sentence is not carried into the next tick.
                    If EndPos > 0 Then
                        ReadBuffer = Mid(ReadBuffer, EndPos + 1)
                    Else
                        ReadBuffer = ""
                    End If
                End While

                'Check and attempt to parse each response message value
                If NMEA_GGA <> "" Then
                    Parse_GGA()
                End If
                If NMEA_GLL <> "" Then
                    Parse_GLL()
                End If
                If NMEA_GSA <> "" Then
                    Parse_GSA()
                End If
                If NMEA_GSV <> "" Then
                    Parse_GSV()
                End If
                If NMEA_RMC <> "" Then
                    Parse_RMC()
                End If
                If NMEA_VTG <> "" Then
                    Parse_VTG()
                End If
                'Update Display Window
                Show_Satellites()               'call before polar coordinates update and after each message is parsed
                UpdatePolarCoords()
                UpdateRxDataWindow()
                UpdateSatInfoChart()
            End If
        Else
            'load ports
            Load_COM_Ports()
            'Port is not opened so show paused
            pbxGPS_Paused.BringToFront()
            ' With the port closed, the port list is reloaded and reading stops until the timer is
            ' enabled again.
            pbxGPS_Reading.SendToBack()
            RD_Tmr.Enabled = False
        End If
    End Sub

#Region "Parse Functions"

    ''' <summary>
    ''' Returns the field before the next comma and removes it, with its comma, from NMEA_Msg. For
    ''' ",5,W*47" the first call returns "" for the empty field and leaves "5,W*47". A later call on
    ''' "W*47" returns "W" and leaves "*47". A call that finds "*" in first position empties
    ''' NMEA_Msg and returns "".
    ''' </summary>
    Private Function GetNextValue() As String
        'obtain next value in read display and remove from read buffer
        Dim NextValue As String = ""        'value to be returned from read buffer
        Dim NextCom As Int32 = 0            'position of next comma in read buffer
        Dim FirstAs As Int32 = 0            'position of first asterisk in read buffer
        Dim ValueLen As Int32 = 0           'length of value to backfill with spaces
        Dim EndPoint As Int32 = 0           'end point of value in buffer

        'Get position of comma and asterisk
        NextCom = InStr(NMEA_Msg, ",", CompareMethod.Binary)
        ' A field after the last comma ends at "*". That is why the asterisk, not the comma, is
        ' the end point once no comma comes before it.
        FirstAs = InStr(NMEA_Msg, "*", CompareMethod.Binary)

        'Check message for value
        If FirstAs > 1 Then
            If NextCom > 0 Then
                If NextCom < FirstAs Then
                    'First value is before first asterick
                    EndPoint = NextCom
                Else
                    'First value is after an asterick and real value is empty
                    EndPoint = FirstAs
                End If
            Else
                'First value is after an asterick and real value is empty
                EndPoint = FirstAs
            End If

            'Determine end point of value
            EndPoint = EndPoint - 1

            'Generate value
            NextValue = RSet(NMEA_Msg, EndPoint)

            'Update message by removing value from string
            ValueLen = Len(NextValue)
            ' RSet with a length shorter than the message keeps the leftmost characters, so
            ' NextValue is the field text. Cutting ValueLen characters leaves the separating comma
            ' in front, and the next step drops it.
            NMEA_Msg = Mid(NMEA_Msg, ValueLen + 1, Len(NMEA_Msg) - ValueLen)

            'Check for leftover value marker
            If InStr(NMEA_Msg, ",", CompareMethod.Binary) = 1 Then
                NMEA_Msg = Mid(NMEA_Msg, 2, Len(NMEA_Msg) - 1)
            End If
        Else
            'Message doesn't contain values 
            NMEA_Msg = ""
            NextValue = ""
        End If

        'Return next value
        GetNextValue = NextValue

    End Function

    Private Function CalcChecksum(ByVal mssg As String) As Boolean

        Dim CheckSum As Integer
        Dim CalcSum As Integer
        Dim CharNum As Integer
        Dim CharAsc As Integer
        Dim Lngth As Integer

        CharNum = 0
        CalcSum = 0
        CharAsc = 0
        Lngth = mssg.Length
        CalcChecksum = False

        'Checksum only works for $ to *
        'Test that start of statement
        If mssg(CharNum) = "$" Then
            ' The sum covers only the characters between "$" and "*"; both delimiters are left out
            ' of the Xor.
            CharNum = CharNum + 1
            'Loop to read characters in message for checksum calculation
            While (CharNum < Lngth) AndAlso (mssg(CharNum) <> "*")
                CharAsc = Asc(mssg(CharNum))
                CalcSum = CalcSum Xor CharAsc
                CharNum = CharNum + 1
            End While
            'Test that end of statement at *
            If (CharNum < Lngth) AndAlso (mssg(CharNum) = "*") Then
                'Extract received checksum after * and convert from hex to integer
                mssg = Mid(mssg, CharNum + 2, 2)
                ' Mid is 1-based while CharNum is the 0-based index of "*", so CharNum + 2 starts
                ' just after the asterisk. For "$AB*03" & vbCrLf, "*" is at index 3 and
                ' Mid(mssg, 5, 2) gives "03", without the CR/LF, which matches "A" (&H41) Xor "B"
                ' (&H42) = &H03.
                'Compare calculated to checksum value; text that is not hex, such as a cut-off
                'checksum, never matches
                If Integer.TryParse(mssg, Globalization.NumberStyles.AllowHexSpecifier, Nothing, CheckSum) AndAlso (CheckSum = CalcSum) Then
                    CalcChecksum = True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns the text after the first comma without its last character, and leaves NMEA_Msg
    ''' unchanged. With no comma it returns the whole message minus its last character.
    ''' </summary>
    Private Function SkipNextValue() As String
        'obtain remaining text after next value in read display
        Dim NextCom As Int32                'position of next comma in read buffer
        Dim StartPoint As Int32             'start point of value to be returned in buffer
        Dim RemaningChars As String = ""    'value remaining to be returned from read buffer

        'Initialize Variables
        NextCom = 0
        StartPoint = 0

        'Get positions of next comma
        NextCom = InStr(NMEA_Msg, ",", CompareMethod.Binary)
        StartPoint = NextCom + 1
        If NextCom > 0 Then
            NextCom = NextCom - 1
        Else
            NextCom = 0
        End If

        'Generate value
        RemaningChars = Mid(NMEA_Msg, StartPoint, Len(NMEA_Msg) - StartPoint)

        'Return next value
        SkipNextValue = RemaningChars

    End Function

    Private Function CalcLatLon(ByVal value As String) As String
        Dim MinPos As Double
        Dim DegPos As Int32
        'Convert value to double
        MinPos = CDbl(value)
        ' The degree part is everything before the last seven characters, so the minutes must have
        ' exactly four decimals. "4807.0380" gives 48 + 7.038 / 60 = 48.1173000, and "01131.0000"
        ' gives 11 + 31 / 60 = 11.5166667. No hemisphere sign is applied.
        DegPos = LSet(value, Len(value) - 7)
        'convert latitude
        MinPos = DegPos + ((MinPos - (DegPos * 100)) / 60)
        'return value to output
        CalcLatLon = Format(MinPos, "0.0000000")
    End Function

    ''' <summary>
    ''' Returns an empty string for any code other than "M" or "A".
    ''' </summary>
    Private Function DetermineMode1(ByVal value As String) As String
        'Determine setting for Mode 1 designator character sent in NMEA
        Dim block As String = ""    'return string for designator

        Select Case value
            Case "M"
                block = "Manual"
            Case "A"
                block = "Auto"
            Case Else

        End Select
        DetermineMode1 = block
    End Function

    ''' <summary>
    ''' Returns an empty string for codes other than 1-3. Known results start with a space so they
    ''' can be appended to other text.
    ''' </summary>
    Private Function DetermineMode2(ByVal value As String) As String
        'Determine setting for Mode 2 designator character sent in NMEA
        Dim block As String = ""

        Select Case value
            Case "1"
                block = " (Fix Unavailable)"
            Case "2"
                block = " (Fixed 2D)"
            Case "3"
                block = " (Fixed 3D)"
            Case Else

        End Select
        DetermineMode2 = block
    End Function

    Private Function ConvertTime(ByVal value As String) As String
        ' insert ":" after hr and minute
        Dim hh As String = ""
        Dim mm As String = ""
        Dim ss As String = ""

        ' The input is hhmmss with optional fractional seconds, which are dropped, e.g.
        ' "123519.00" gives "12:35:19 (UTC)".
        hh = LSet(value, 2)
        mm = Mid(value, 3, 2)
        ss = Mid(value, 5, 2)

        ConvertTime = hh & ":" & mm & ":" & ss & " (UTC)"
    End Function

    Private Function ConvLocTime(ByVal value As String) As String
        'Convert UTC time into Local time
        Dim local As TimeSpan = TimeZone.CurrentTimeZone.GetUtcOffset(DateTime.Now)      'time difference between UTC and local time
        Dim hh As String = ""                           'hours of time
        Dim mm As String = ""                           'minutes of time
        Dim ss As String = ""                           'seconds of time
        Dim period As String = ""
        Dim hhnum As Int32 = 0

        hh = LSet(value, 2)
        mm = Mid(value, 3, 2)
        ss = Mid(value, 5, 2)

        If hh = "0" Then
            hh = "24"
        End If

        hhnum = CInt(hh)
        ' Only whole hours of the offset are added. The offset is taken for the current moment,
        ' not for the fix time.
        hhnum = hhnum + local.Hours

        'Adjust hour due to time zone differences
        If hhnum < 0 Then           'for negative GMT offset times (behind UTC)
            ' The hour wraps into 0-23. For "235959" with an offset of +2, 25 becomes 1 and the
            ' result is "1:59:59 am".
            hhnum = hhnum + 24
        End If
        If hhnum >= 24 Then         'for positive GMT offset times (ahead of UTC)
            hhnum = hhnum - 24
        End If

        'Create 12 hr clock time
        If hhnum < 12 Then          'is it am or pm?
            ' Hour 0 stays "0 am", 12 is "12 pm" and 13 to 23 become 1 to 11 pm.
            period = "am"
        Else
            period = "pm"
            If hhnum > 12 Then      'is its less than 24 hrs or greater than 12 hrs
                hhnum = hhnum - 12
            End If
        End If

        hh = CStr(hhnum)
        ConvLocTime = hh & ":" & mm & ":" & ss & " " & period
    End Function

    ''' <summary>
    ''' The input is ddmmyy. An unknown month code is shown as its raw digits, and the year is
    ''' always prefixed with "20".
    ''' </summary>
    Private Function ConvertDate(ByVal value As String) As String
        Dim dd As String = ""
        Dim mm As String = ""
        Dim yy As String = ""
        dd = LSet(value, 2)
        mm = Mid(value, 3, 2)
        yy = Mid(value, 5, 2)
        Select Case mm
            Case "01"
                mm = "JAN "
            Case "02"
                mm = "FEB "
            Case "03"
                mm = "MAR "
            Case "04"
                mm = "APR "
            Case "05"
                mm = "MAY "
            Case "06"
                mm = "JUN "
            Case "07"
                mm = "JUL "
            Case "08"
                mm = "AUG "
            Case "09"
                mm = "SEP "
            Case "10"
                mm = "OCT "
            Case "11"
                mm = "NOV "
            Case "12"
                mm = "DEC "
            Case Else

        End Select
        ConvertDate = mm & dd & ", 20" & yy
    End Function

#End Region

#Region "Display Functions"

    Private Sub UpdateRxDataWindow()
        'Add received data to the read display for the selected read mode
        Select Case ReadMode
            Case "Non"
                lblRdData.Text &= TempRdBuffer
                ' The loop ends only once the label is at least 23 pixels narrower than the panel,
                ' so the label has to widen with its text.
                While lblRdData.Width < pnlRdData.Width - 23
                    lblRdData.Text &= " "
                End While
            Case "GGA"
                If NMEA_GGA <> "" Then
                    Display_GGA()
                End If
            Case "GLL"
                If NMEA_GLL <> "" Then
                    Display_GLL()
                End If
            Case "GSA"
                If NMEA_GSA <> "" Then
                    Display_GSA()
                End If
            Case "GSV"
                If NMEA_GSV <> "" Then
                    Display_GSV()
                End If
            Case "RMC"
                If NMEA_RMC <> "" Then
                    Display_RMC()
                End If
            Case "VTG"
                If NMEA_VTG <> "" Then
                    Display_VTG()
                End If
            ' Any ReadMode other than "Non" and the six sentence names shows every sentence kept
            ' from this batch, followed by DisplayWidth.
            Case Else
                If NMEA_GGA <> "" Then
                    lblRdData.Text &= NMEA_GGA
                End If
                If NMEA_GLL <> "" Then
                    lblRdData.Text &= NMEA_GLL
                End If
                If NMEA_GSA <> "" Then
                    lblRdData.Text &= NMEA_GSA
                End If
                If NMEA_GSV <> "" Then
                    lblRdData.Text &= NMEA_GSV
                End If
                If NMEA_RMC <> "" Then
                    lblRdData.Text &= NMEA_RMC
                End If
                If NMEA_VTG <> "" Then
                    lblRdData.Text &= NMEA_VTG
                End If
                lblRdData.Text &= DisplayWidth
        End Select
    End Sub

#End Region
End Class
