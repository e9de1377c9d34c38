''' <summary>
''' The three slips mended in place: the received checksum, the 24th satellite's column and the
''' second and third GSA sentence IDs. Each is fed to the window by the stand-in module.
''' </summary>
Public Class SlipTests

    <Fact>
    Public Sub Checksum_SentenceWithAWrongOrNoChecksumIsDropped()
        ' This single block is resent each second. It holds a GGA with a correct checksum, then
        ' the same RMC three times: with a wrong checksum, with none, and with a one-digit
        ' checksum.
        Dim nmea As String = "$GPGGA,123519.00,4807.0380,N,01131.0000,E,1,05,0.9,545.4,M,46.9,M,,*64" & vbLf &
                             "$GPRMC,123519.00,A,3000.0000,S,02000.0000,W,000.0,000.0,230394,,,A*00" & vbLf &
                             "$GPRMC,123519.00,A,3000.0000,S,02000.0000,W,000.0,000.0,230394,,,A" & vbLf &
                             "$GPRMC,123519.00,A,3000.0000,S,02000.0000,W,000.0,000.0,230394,,,A*1" & vbLf
        Using bench As New Bench(Bench.MDEV, nmea)
            bench.Connect()
            Assert.True(bench.Until(Function() bench.Form.lblLatitude.Text <> ""))
            ' 1.2 s covers at least one full pass of the block after the first fix, so every RMC
            ' variant has been offered to the window.
            bench.Pump(1.2)
            Assert.Equal("N 48.1173000", bench.Form.lblLatitude.Text)
            ' An accepted RMC would fill this label with its speed. The latitude check above also
            ' shows that its S 30 position did not take over.
            Assert.Equal("", bench.Form.lblSpeed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SatelliteChart_TwentyFiveInViewFillColumnsOneToTwentyFive()
        ' There are seven GSV sentences of four satellites each, except the last, which holds one:
        ' 6 × 4 + 1 = 25 in view. They are numbered 01 to 25, with SNR rising from 20.
        Dim nmea As String = "$GPGSV,7,1,25,01,10,000,20,02,11,010,21,03,12,020,22,04,13,030,23*7C" & vbLf &
                             "$GPGSV,7,2,25,05,14,040,24,06,15,050,25,07,16,060,26,08,17,070,27*77" & vbLf &
                             "$GPGSV,7,3,25,09,18,080,28,10,19,090,29,11,20,100,30,12,21,110,31*71" & vbLf &
                             "$GPGSV,7,4,25,13,22,120,32,14,23,130,33,15,24,140,34,16,25,150,35*79" & vbLf &
                             "$GPGSV,7,5,25,17,26,160,36,18,27,170,37,19,28,180,38,20,29,190,39*79" & vbLf &
                             "$GPGSV,7,6,25,21,30,200,40,22,31,210,41,23,32,220,42,24,33,322,43*79" & vbLf &
                             "$GPGSV,7,7,25,25,34,240,44*48" & vbLf
        Using bench As New Bench(Bench.MDEV, nmea)
            Dim form As frmGPS_Main = bench.Form
            bench.Connect()
            Assert.True(bench.Until(Function() form.lblSV_23.Text <> ""))
            Assert.Equal({"23", "42"}, {form.lblSV_23.Text, form.lblSNR_23.Text})
            ' Satellite 24's azimuth of 322 breaks the ten-degree steps of its neighbours, where
            ' 230 would fit. A value taken from the wrong field or column would show up here.
            Assert.Equal({"24", "43", "322"}, {form.lblSV_24.Text, form.lblSNR_24.Text, form.lblAz_24.Text})
            Assert.Equal({"25", "44"}, {form.lblSV_25.Text, form.lblSNR_25.Text})
            ' Column 26 stays empty because only 25 satellites are in view.
            Assert.Equal("", form.lblSV_26.Text)
            ' 25 to 28 in view: narrower columns and a smaller azimuth font.
            Assert.Equal(21, form.lblSV_1.Width)
            Assert.Equal(6.75F, form.lblAz_1.Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub GsaPage_ListsTheUsedSatellitesOfEveryGsaSentence()
        ' The GGA reports 06 used. Each of the three GSA sentences (GP, GL and GA) names two of
        ' them, and the three GSV sentences put all six in the chart.
        Dim nmea As String = "$GPGGA,123519.00,4807.0380,N,01131.0000,E,1,06,0.9,545.4,M,46.9,M,,*67" & vbLf &
                             "$GPGSA,A,3,01,02,,,,,,,,,,,2.5,1.3,2.1*37" & vbLf &
                             "$GLGSA,A,3,65,66,,,,,,,,,,,2.5,1.3,2.1*2B" & vbLf &
                             "$GAGSA,A,3,11,12,,,,,,,,,,,2.5,1.3,2.1*26" & vbLf &
                             "$GPGSV,1,1,02,01,40,083,46,02,17,308,41*7D" & vbLf &
                             "$GLGSV,1,1,02,65,40,183,46,66,17,208,41*61" & vbLf &
                             "$GAGSV,1,1,02,11,40,283,46,12,17,108,41*6C" & vbLf
        Using bench As New Bench(Bench.MDEV, nmea)
            Dim form As frmGPS_Main = bench.Form
            bench.Connect()
            Assert.True(bench.Until(Function() form.lblSV_6.Text <> ""))
            ' Index 3 is the GSA page, whose lines number the channels from CH-1 onward across
            ' every GSA sentence in order.
            form.cboSelectRdMd.SelectedIndex = 3
            Assert.True(bench.Until(Function() form.lblRdData.Text.Contains("PDOP:"), 3))
            ' Waiting past one full block makes sure the page holds all three GSA sentences of a
            ' cycle, not only the first one parsed.
            bench.Pump(1.2)
            Dim page As String = form.lblRdData.Text
            For Each line As String In {"CH-1  $GPGSA SatID:      01", "CH-2  $GPGSA SatID:      02", "CH-3  $GLGSA SatID:      65",
                                        "CH-4  $GLGSA SatID:      66", "CH-5  $GAGSA SatID:      11", "CH-6  $GAGSA SatID:      12"}
                Assert.Contains(line, page)
            Next
        End Using
    End Sub

End Class
