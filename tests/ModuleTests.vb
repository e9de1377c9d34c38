''' <summary>
''' The jobs that read or drive a module (jobs 2 to 10), on the stand-in module's port, through the
''' window's own timers and serial port.
''' </summary>
Public Class ModuleTests

    ''' <summary>
    ''' The chart tests compare exact ARGB values. Green is expected for satellite 04 with SNR 46,
    ''' red for satellite 14 with no SNR, and Unused for a column past the last satellite in view.
    ''' </summary>
    Private Shared ReadOnly Green As Color = Color.FromArgb(81, 165, 69)
    Private Shared ReadOnly Red As Color = Color.FromArgb(199, 52, 52)
    Private Shared ReadOnly Yellow As Color = Color.FromArgb(255, 228, 80)
    Private Shared ReadOnly Unused As Color = Color.FromArgb(33, 49, 71)

    ''' <summary>Connects and waits until the module is identified and a fix is shown.</summary>
    Private Shared Function Reading(ByVal reply As String) As Bench
        Dim bench As New Bench(reply)
        bench.Connect()
        ' Both conditions are needed because they arrive independently: identification comes from
        ' the reply to the window's query, and the latitude comes from the repeating NMEA block.
        Assert.True(bench.Until(Function() CInt(bench.Field("ModuleType")) <> 0 AndAlso bench.Form.lblLatitude.Text <> ""), "no module identified or no fix shown")
        Return bench
    End Function

    <Fact>
    Public Sub PortList_ListsSelectsAndOpensTheModulePortAndClosesItOnExit()
        Using bench As New Bench(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            bench.Connect()
            ' Exactly one port is expected: the module's link in the working folder, where Mono's
            ' SerialPort looks for port names. The window is then expected to select it, open it
            ' and start its read timer.
            Assert.Equal(New Object() {"COM9"}, form.cboPortList.Items.Cast(Of Object).ToArray())
            Assert.Equal("COM9", form.cboPortList.Text)
            Assert.True(form.USB_VCP.IsOpen)
            Assert.True(form.RD_Tmr.Enabled)
            ' This text begins a GGA sentence of the sample, so it proves that bytes from the
            ' module reach the read area.
            Assert.True(bench.Until(Function() form.lblRdData.Text.Contains("$GPGGA,123519.00")))
            form.Close()
            Assert.False(form.USB_VCP.IsOpen)
        End Using
    End Sub

    <Theory>
    <InlineData(Bench.MDEV, 1, 7, 4)>
    <InlineData(Bench.R4, 3, 6, 3)>
    <InlineData(Bench.RM, 5, 7, 4)>
    Public Sub Identify_SetsModuleTypeFromItsFamilysReply(ByVal reply As String, ByVal type As Integer, ByVal bauds As Integer, ByVal restarts As Integer)
        ' Each row pairs a reply family with its ModuleType and with the lengths of the baud and
        ' restart lists the window fills. Type 3's lists are one entry shorter than the others.
        Using bench As Bench = Reading(reply)
            Assert.Equal(type, CInt(bench.Field("ModuleType")))
            Assert.Equal(bauds, bench.Form.cboSelectBaud.Items.Count)
            Assert.Equal(restarts, bench.Form.cboRestart.Items.Count)
            ' Once the module is known, the probing timer stays off.
            bench.Pump(0.5)
            Assert.False(bench.Form.Init_Tmr.Enabled)
            If type = 3 Then
                Assert.DoesNotContain("14400", bench.Form.cboSelectBaud.Items.Cast(Of String))
                Assert.DoesNotContain("Restore Defaults", bench.Form.cboRestart.Items.Cast(Of String))
            End If
        End Using
    End Sub

    <Fact>
    Public Sub LiveFix_ShowsTheFixComputedFromTheSentences()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            Assert.True(bench.Until(Function() form.lblDate.Text <> "" AndAlso form.lblMode.Text <> ""))
            ' This is UTC hour 12 moved by the whole hours of the local offset and kept within 0
            ' to 23. At +1 it gives 13, shown as "1:35:19 pm"; at −5 it gives 7, shown as "7:35:19
            ' am".
            Dim hour As Integer = (12 + TimeZone.CurrentTimeZone.GetUtcOffset(DateTime.Now).Hours + 24) Mod 24
            Dim local As String = If(hour > 12, hour - 12, hour) & ":35:19 " & If(hour < 12, "am", "pm")
            ' The date comes from the RMC ddmmyy field 151226, read as 15 December 2026.
            Assert.Equal("DEC 15, 2026", form.lblDate.Text)
            Assert.Equal("12:35:19 (UTC)", form.lblTime.Text)
            Assert.Equal(local, form.lblLocTime.Text)
            Assert.Equal("Valid", form.lblStatus.Text)
            Assert.Equal("Auto (Fixed 3D)", form.lblMode.Text)
            Assert.Equal("05 used", form.lblSatellites.Text)
            Assert.Equal("N 48.1173000", form.lblLatitude.Text)
            Assert.Equal("E 11.5166667", form.lblLongitude.Text)
            Assert.Equal("545.4 M (1788 ft)", form.lblAltitude.Text)
            Assert.Equal("25.3 mph", form.lblSpeed.Text)
            Assert.Equal("084.4 deg", form.lblCourse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SatelliteChart_ShowsEachSatelliteWithItsBarAndColour()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            Assert.True(bench.Until(Function() form.lblSV_8.Text <> ""))
            Assert.Equal({"04", "40", "083", "46"}, {form.lblSV_1.Text, form.lblEl_1.Text, form.lblAz_1.Text, form.lblSNR_1.Text})
            ' The SNR bar grows by twice the SNR. For 46 it gains 92 px over the 15 px base, and
            ' its top rises the same 92 px from 132, so its bottom stays in place.
            Assert.Equal({132 - 92, 15 + 92}, {form.lblSNR_1.Top, form.lblSNR_1.Height})
            Assert.Equal({"14", "", 132, 15}, {form.lblSV_5.Text, form.lblSNR_5.Text, form.lblSNR_5.Top, form.lblSNR_5.Height})
            Assert.Equal(Green, form.lblSNR_1.BackColor)
            Assert.Equal(Green, form.lblSV_6.BackColor)
            Assert.Equal(Red, form.lblSV_5.BackColor)
            Assert.Equal(Yellow, form.lblSV_7.BackColor)
            ' Column 9 keeps the unused colour because the sample lists eight satellites in view.
            Assert.Equal(Unused, form.lblSV_9.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub PolarPlot_PlacesAMarkerByAzimuthAndElevation()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            Assert.True(bench.Until(Function() form.lblPPS_8.Visible))
            ' Satellite 04 at azimuth 83 and elevation 40 sits 40 px from the centre, almost due east.
            Assert.True(form.lblPPS_1.Visible)
            Assert.Equal("04", form.lblPPS_1.Text)
            ' The offsets from the centred position follow azimuth 83°. About sin 83° ≈ 0.99 of
            ' the radius goes east and cos 83° ≈ 0.12 goes north, giving +40 on x and −5 on y,
            ' since screen y grows downward.
            Assert.Equal(CInt(form.pnlPolarPlots.Width / 2 - form.lblPPS_1.Width / 2) + 40, form.lblPPS_1.Left)
            Assert.Equal(CInt(form.pnlPolarPlots.Height / 2 - form.lblPPS_1.Height / 2) - 5, form.lblPPS_1.Top)
            Assert.False(form.lblPPS_9.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReadMode_ShowsEachPage()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            Dim pages As String() = {"$GPRMC,123519.00,A", "Diff. Ref. StationID:", "Data Status:             A", "CH-5  $GPGSA SatID:      24",
                                     "CH-05         Sat.ID: 14", "Date (ddmmyy):           151226", "Speed (km/hr):           041.5", "$GPGSV,2,2,08"}
            ' Indexes 0 to 7 of the read-mode list are each checked by a string that only its page
            ' contains. The 5 s limit allows several one-second NMEA cycles for each page.
            For mode As Integer = 0 To pages.Length - 1
                form.cboSelectRdMd.SelectedIndex = mode
                Dim page As String = pages(mode)
                Assert.True(bench.Until(Function() form.lblRdData.Text.Contains(page), 5), form.cboSelectRdMd.Text & " shows no " & page)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Restart_SendsTheModulesCommandAndRestoreDefaultsReturnsTo9600()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            form.cboRestart.Text = "Cold Start"
            ' Cold Start's command ends with field 4 and checksum 1F. Restore Defaults, below,
            ' differs only in that field, which becomes 8, and in its checksum 13.
            Assert.True(bench.Until(Function() bench.ModuleOutput.Contains("$PSRF101,0,0,0,96000,0,0,12,4*1F")))
            ' The port is moved to 38400 first, so the checks below show that Restore Defaults
            ' itself puts both the port and the baud list back to 9600.
            form.USB_VCP.BaudRate = 38400
            form.cboRestart.Text = "Restore Defaults"
            Assert.True(bench.Until(Function() bench.ModuleOutput.Contains("$PSRF101,0,0,0,96000,0,0,12,8*13")))
            Assert.Equal(9600, form.USB_VCP.BaudRate)
            Assert.Equal("9600", form.cboSelectBaud.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Baud_SendsTheModulesCommandAndSwitchesThePort()
        Using bench As Bench = Reading(Bench.RM)
            Dim form As frmGPS_Main = bench.Form
            form.cboSelectBaud.Text = "38400"
            ' The module prints each line the window writes, and ModuleOutput gathers those lines,
            ' so the command is checked as the module received it.
            Assert.True(bench.Until(Function() bench.ModuleOutput.Contains("$PMTK251,38400*27")))
            Assert.True(bench.Until(Function() form.USB_VCP.BaudRate = 38400))
        End Using
    End Sub

    <Fact>
    Public Sub Baud_RateTheModuleLacksIsRefused()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            form.cboSelectBaud.Text = "14400"
            ' The refusal is a message box. The bench's timer closes it and records its caption
            ' and text in Dialogs.
            Assert.True(bench.Until(Function() bench.Dialogs.Count > 0, 3))
            Assert.Contains("This is an invalid baudrate for this device.", bench.Dialogs(0))
            ' One more second gives any late write time to appear before checking that no 14400
            ' command went out and that both the stored rate and the port rate are unchanged.
            bench.Pump(1)
            Assert.DoesNotContain("14400", bench.ModuleOutput)
            Assert.Equal(9600, CInt(bench.Field("ActiveBaud")))
            Assert.Equal(9600, form.USB_VCP.BaudRate)
        End Using
    End Sub

    <Fact>
    Public Sub Pause_StopsReadingAndResumeRestartsIt()
        Using bench As Bench = Reading(Bench.MDEV)
            Dim form As frmGPS_Main = bench.Form
            bench.Handle("pbxGPS_Reading_Click", EventArgs.Empty)
            Assert.False(form.RD_Tmr.Enabled)
            form.lblRdData.Text = ""
            ' 1.5 s is longer than the module's one-block-a-second cycle, so at least one block is
            ' sent while paused. The label staying empty shows that the block was not read.
            bench.Pump(1.5)
            Assert.Equal("", form.lblRdData.Text)
            bench.Handle("pbxGPS_Paused_Click", EventArgs.Empty)
            Assert.True(form.RD_Tmr.Enabled)
            Assert.True(bench.Until(Function() form.lblRdData.Text.Contains("$GPGGA"), 3))
        End Using
    End Sub

End Class
