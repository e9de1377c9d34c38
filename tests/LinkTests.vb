''' <summary>
''' Map It (job 11), the links (job 12) and AppWait's timing, through the native stand-ins for
''' shell32 and kernel32 (stubs/native).
''' </summary>
Public Class LinkTests

    ''' <summary>
    ''' Base of each link the window is expected to open. The expected "ShellExecute open" lines
    ''' below are built from it, each ending in a line feed as the native printout does.
    ''' </summary>
    Private Const Site As String = "https://www.gps-modules.example"
    ''' <summary>
    ''' A left-button release of one click at (5, 5). The same event object is passed to every
    ''' MouseUp handler called by name below.
    ''' </summary>
    Private Shared ReadOnly Up As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)

    <Fact>
    Public Sub MapIt_OpensAMapOfTheShownPosition()
        Using bench As New Bench(Bench.MDEV)
            bench.Connect()
            ' The longitude label is filled only after a fix is parsed. Map It needs that fix;
            ' without it, it reports invalid coordinates, as the next test shows.
            Assert.True(bench.Until(Function() bench.Form.lblLongitude.Text <> ""))
            Dim printed As String = Bench.Printed(Sub() bench.Handle("pbxMapItUp_MouseUp", Up))
            ' A GGA position of 4807.0380 N, 01131.0000 E becomes 48 + 7.038/60 = 48.1173000 and
            ' 11 + 31/60 = 11.5166667. The comma between the two is sent URL-encoded as %2C.
            Assert.Equal("ShellExecute open http://maps.google.com/maps?q=N 48.1173000%2CE 11.5166667" & vbLf, printed)
            Assert.Empty(bench.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub MapIt_WithoutAPositionSaysInvalidCoordinates()
        Using bench As New Bench()
            Dim printed As String = Bench.Printed(Sub() bench.Handle("pbxMapItUp_MouseUp", Up))
            Assert.Equal("", printed)
            Assert.StartsWith("Invalid Coordinates", Assert.Single(bench.Dialogs))
        End Using
    End Sub

    <Fact>
    Public Sub Links_HoverSwapsTheImageAndClickOpensTheLink()
        Using bench As New Bench()
            Dim form As frmGPS_Main = bench.Form
            bench.Handle("pbxBeltaroWebsite_MouseEnter", EventArgs.Empty)
            ' In a control collection a lower child index draws on top, so the hover shows as the
            ' "En" image being brought in front of the plain one.
            Assert.True(form.pnlAppWindow.Controls.GetChildIndex(form.pbxBeltaroWebsiteEn) < form.pnlAppWindow.Controls.GetChildIndex(form.pbxBeltaroWebsite))
            Dim printed As String = Bench.Printed(
                Sub()
                    bench.Handle("pbxBeltaroWebsiteEn_MouseUp", Up)
                    bench.Handle("pbxSoftwareHelpEn_MouseUp", Up)
                    bench.Handle("pbxSystemManualEn_MouseUp", Up)
                    bench.Handle("pbxModuleGuideEn_MouseUp", Up)
                End Sub)
            Assert.Equal("ShellExecute open " & Site & vbLf &
                         "ShellExecute open " & Site & "/resources/data-guides/mdev-gps_software.pdf" & vbLf &
                         "ShellExecute open " & Site & "/resources/data-guides/mdev-gps.pdf" & vbLf &
                         "ShellExecute open " & Site & "/en/support/manuals" & vbLf, printed)
            Assert.Empty(bench.Dialogs)
        End Using
    End Sub

    <Theory>
    <InlineData(Bench.R4, "rxm-gps-r4.pdf")>
    <InlineData(Bench.GM, Nothing)>
    Public Sub ModuleGuide_OpensTheIdentifiedModulesGuide(ByVal reply As String, ByVal guide As String)
        Using bench As New Bench(reply)
            Dim form As frmGPS_Main = bench.Form
            bench.Connect()
            ' A non-zero ModuleType means the window matched the module's identity reply. The
            ' module sends that reply only after the window writes its family's query.
            Assert.True(bench.Until(Function() CInt(bench.Field("ModuleType")) <> 0))
            ' The pointer on the guide image where the GM label appears, as for a real click; put
            ' back after, as Mono hangs a later window that opens under it there.
            Dim rest As Point = Cursor.Position
            Cursor.Position = form.pnlAppWindow.PointToScreen(New Point(form.lblDataGuide_GM.Left + 25, 60))
            bench.Pump(0.3)
            Dim printed As String = Bench.Printed(Sub() bench.Handle("pbxModuleGuideEn_MouseUp", Up))
            bench.Pump(0.3)
            Cursor.Position = rest
            ' The R4 reply leads straight to a single guide. The GM reply opens nothing and shows
            ' two labels, GM and TM, each of which opens its own guide.
            If guide IsNot Nothing Then
                Assert.Equal("ShellExecute open " & Site & "/resources/data-guides/" & guide & vbLf, printed)
            Else
                Assert.Equal("", printed)
                Assert.True(form.lblDataGuide_GM.Visible AndAlso form.lblDataGuide_TM.Visible AndAlso Not form.pbxModuleGuideEn.Visible)
                printed = Bench.Printed(
                    Sub()
                        bench.Handle("lblDataGuide_GM_MouseUp", Up)
                        bench.Handle("lblDataGuide_TM_MouseUp", Up)
                    End Sub)
                Assert.Equal("ShellExecute open " & Site & "/resources/data-guides/rxm-gnss-gm.pdf" & vbLf &
                             "ShellExecute open " & Site & "/resources/data-guides/rxm-gnss-tm.pdf" & vbLf, printed)
            End If
        End Using
    End Sub

    <Fact>
    Public Sub AppWait_WaitsTheGivenMilliseconds()
        Using bench As New Bench()
            Dim clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
            ' AppWait is private, so it is reached by reflection. The 45 ms floor leaves room for
            ' timer granularity, and the 1000 ms ceiling leaves room for a busy machine.
            bench.Invoke("AppWait", 50)
            Assert.InRange(clock.ElapsedMilliseconds, 45, 1000)
        End Using
    End Sub

End Class
