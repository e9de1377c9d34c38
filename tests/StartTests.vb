''' <summary>Start (job 1), update check (job 13) and resize (job 15), with no module attached.</summary>
Public Class StartTests

    <Fact>
    Public Sub Load_PadsReadDataAreaAndLaysOutChartForTwelveSatellites()
        Using bench As New Bench()
            Dim form As frmGPS_Main = bench.Form
            Assert.True(form.pnlAppWindow.Visible)
            ' At load, the read area is padded to within 23 px of its panel's width.
            Assert.True(form.lblRdData.Width >= form.pnlRdData.Width - 23)
            Assert.Equal(47, form.lblSV_1.Width)
            ' The columns step 46 px while each is 47 px wide, so neighbouring columns overlap by
            ' one pixel.
            Assert.Equal(form.lblSV_1.Left + 46, form.lblSV_2.Left)
            Assert.Equal(601, form.pnlSatChart.Width)
            Assert.Equal("", form.lblSV_1.Text)
            Assert.Equal("Beltaro GPS Master Development System", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheck_RunsOnceASecondAfterStart()
        Using bench As New Bench()
            Assert.True(bench.Form.tmrAutoUpdate.Enabled)
            ' The update-check timer is on at start and must switch itself off after its single
            ' run, within 3 s.
            Assert.True(bench.Until(Function() Not bench.Form.tmrAutoUpdate.Enabled, 3))
        End Using
    End Sub

    <Fact>
    Public Sub Resize_CentresPanelWhenWiderAndPinsItLeftWhenNarrower()
        Using bench As New Bench()
            Dim form As frmGPS_Main = bench.Form
            ' The window is made normal first so that the widths set below apply to the visible
            ' window rather than to a maximized one.
            form.WindowState = FormWindowState.Normal
            form.Width = 1400
            bench.Pump(0.2)
            ' At 1400 px wide, the 1023 px panel is expected at (1400 − 1023) \ 2 = 188.
            Assert.Equal((form.Width - 1023) \ 2, form.pnlAppWindow.Left, 1)
            form.Width = 800
            bench.Pump(0.2)
            Assert.Equal(0, form.pnlAppWindow.Left)
        End Using
    End Sub

End Class
