' Places satellite markers on a polar sky plot and refreshes the satellite chart on the main GPS
' form. UpdatePolarCoords reads each of 32 satellite slots from three form labels (number,
' azimuth, elevation). It converts each to a pixel offset from the centre of pnlPolarPlots and
' moves that slot's marker label there. UpdateSatInfoChart calls SetUnusedSatColor, then calls
' SetUsedSatColor once for each index in SatUsed below the count in GGA_SatUsd. Both routines
' share no state beyond the form's controls and those two fields, and neither calls the other.
Imports System.IO.Ports
Imports System.Globalization.NumberFormatInfo
Imports System.Math
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports AutomaticUpdater
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    '#####################################################################################
    '##    Utility subroutines to update the GUI
    '#####################################################################################
    Private Sub UpdatePolarCoords()
        ' Runs the same block for slots 1 through 32, and each block assigns every working
        ' variable before using it, so reusing one set of locals across slots is harmless. Azimuth
        ' is read clockwise from the top of the plot, and elevation is turned into a distance from
        ' the centre. The method only ever shows and moves markers; a slot whose number label is
        ' empty keeps whatever visibility, text and position its marker already had.
        Dim iAz, iEl, iAdjEl As Integer
        Dim fRadians As Single
        Dim iTestX As Integer = 0
        Dim iTL_Center_X As Integer
        Dim iTestY As Integer = 0
        Dim iTL_Center_Y As Integer
        Dim iRadius As Integer

        iAz = 0
        iEl = 0
        iAdjEl = 0
        fRadians = 0

        ' The top-left corner that centres a marker on the panel. With Option Strict off, "/"
        ' produces a Double that is rounded into the Integer. For example, panel width 200 and
        ' marker width 30 give 100 - 15 = 85. Every marker is centred using lblPPS_1's size, so
        ' the markers need to share that size to land on the right spot.
        iTL_Center_X = pnlPolarPlots.Width / 2 - lblPPS_1.Width / 2
        iTL_Center_Y = pnlPolarPlots.Height / 2 - lblPPS_1.Height / 2
        ' Pixel distance from the plot centre to the 0-degree elevation ring, so a satellite at
        ' elevation 0 sits 80 pixels out and one at elevation 80 sits on the centre.
        iRadius = 80 'this is the pixel distance from top to the SNR (0 degrees EL)

        'We'll place the text at the location from the elevation and azimuth

        If (lblSV_1.Text <> "") Then
            ' Makes the marker visible and copies the satellite number into it, so the plot shows
            ' the same label text as the table row.
            lblPPS_1.Visible = True
            lblPPS_1.Text = lblSV_1.Text
            ' CInt parses and rounds the label text and throws if it is empty or not numeric. So
            ' whenever a slot's number label is filled, its azimuth and elevation labels must
            ' already hold numbers when this runs.
            iAz = CInt(lblAz_1.Text)
            iEl = CInt(lblEl_1.Text)
            ' Each degree of elevation moves the marker one pixel towards the centre. For example,
            ' elevation 30 gives 80 - 30 = 50 pixels out.
            iAdjEl = iRadius - iEl
            ' Degrees to radians for Math.Sin and Math.Cos. The Double result is narrowed into a
            ' Single, which is ample precision for pixel placement.
            fRadians = iAz * PI / 180
            ' Sine gives the horizontal offset and cosine the vertical one, which puts azimuth 0
            ' at the top and 90 to the right. For example, azimuth 90 and elevation 30 give 50
            ' pixels across and about 0 up, because cosine is tiny but not exactly zero. Each
            ' Double product is rounded into an Integer.
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            ' The horizontal offset is added to the left edge, and the vertical offset is
            ' subtracted from the top because screen Y grows downwards. For example, azimuth 180
            ' and elevation 60 give an offset of about -20, so the marker moves 20 pixels below
            ' the centre.
            lblPPS_1.Left = iTL_Center_X + iTestX
            lblPPS_1.Top = iTL_Center_Y - iTestY
        End If

        ' Slot 2 repeats slot 1's steps with its own labels. Any change to the placement formula
        ' has to be made identically in all 32 blocks, or markers for different slots will
        ' disagree.
        If lblSV_2.Text <> "" Then
            lblPPS_2.Visible = True
            lblPPS_2.Text = lblSV_2.Text
            iAz = CInt(lblAz_2.Text)
            iEl = CInt(lblEl_2.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_2.Left = iTL_Center_X + iTestX
            lblPPS_2.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_3.Text <> "" Then
            lblPPS_3.Visible = True
            lblPPS_3.Text = lblSV_3.Text
            iAz = CInt(lblAz_3.Text)
            iEl = CInt(lblEl_3.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_3.Left = iTL_Center_X + iTestX
            lblPPS_3.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_4.Text <> "" Then
            lblPPS_4.Visible = True
            lblPPS_4.Text = lblSV_4.Text
            iAz = CInt(lblAz_4.Text)
            iEl = CInt(lblEl_4.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_4.Left = iTL_Center_X + iTestX
            lblPPS_4.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_5.Text <> "" Then
            lblPPS_5.Visible = True
            lblPPS_5.Text = lblSV_5.Text
            iAz = CInt(lblAz_5.Text)
            iEl = CInt(lblEl_5.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_5.Left = iTL_Center_X + iTestX
            lblPPS_5.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_6.Text <> "" Then
            lblPPS_6.Visible = True
            lblPPS_6.Text = lblSV_6.Text
            iAz = CInt(lblAz_6.Text)
            iEl = CInt(lblEl_6.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_6.Left = iTL_Center_X + iTestX
            lblPPS_6.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_7.Text <> "" Then
            lblPPS_7.Visible = True
            lblPPS_7.Text = lblSV_7.Text
            iAz = CInt(lblAz_7.Text)
            iEl = CInt(lblEl_7.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_7.Left = iTL_Center_X + iTestX
            lblPPS_7.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_8.Text <> "" Then
            lblPPS_8.Visible = True
            lblPPS_8.Text = lblSV_8.Text
            iAz = CInt(lblAz_8.Text)
            iEl = CInt(lblEl_8.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_8.Left = iTL_Center_X + iTestX
            lblPPS_8.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_9.Text <> "" Then
            lblPPS_9.Visible = True
            lblPPS_9.Text = lblSV_9.Text
            iAz = CInt(lblAz_9.Text)
            iEl = CInt(lblEl_9.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_9.Left = iTL_Center_X + iTestX
            lblPPS_9.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_10.Text <> "" Then
            lblPPS_10.Visible = True
            lblPPS_10.Text = lblSV_10.Text
            iAz = CInt(lblAz_10.Text)
            iEl = CInt(lblEl_10.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_10.Left = iTL_Center_X + iTestX
            lblPPS_10.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_11.Text <> "" Then
            lblPPS_11.Visible = True
            lblPPS_11.Text = lblSV_11.Text
            iAz = CInt(lblAz_11.Text)
            iEl = CInt(lblEl_11.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_11.Left = iTL_Center_X + iTestX
            lblPPS_11.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_12.Text <> "" Then
            lblPPS_12.Visible = True
            lblPPS_12.Text = lblSV_12.Text
            iAz = CInt(lblAz_12.Text)
            iEl = CInt(lblEl_12.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_12.Left = iTL_Center_X + iTestX
            lblPPS_12.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_13.Text <> "" Then
            lblPPS_13.Visible = True
            lblPPS_13.Text = lblSV_13.Text
            iAz = CInt(lblAz_13.Text)
            iEl = CInt(lblEl_13.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_13.Left = iTL_Center_X + iTestX
            lblPPS_13.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_14.Text <> "" Then
            lblPPS_14.Visible = True
            lblPPS_14.Text = lblSV_14.Text
            iAz = CInt(lblAz_14.Text)
            iEl = CInt(lblEl_14.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_14.Left = iTL_Center_X + iTestX
            lblPPS_14.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_15.Text <> "" Then
            lblPPS_15.Visible = True
            lblPPS_15.Text = lblSV_15.Text
            iAz = CInt(lblAz_15.Text)
            iEl = CInt(lblEl_15.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_15.Left = iTL_Center_X + iTestX
            lblPPS_15.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_16.Text <> "" Then
            lblPPS_16.Visible = True
            lblPPS_16.Text = lblSV_16.Text
            iAz = CInt(lblAz_16.Text)
            iEl = CInt(lblEl_16.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_16.Left = iTL_Center_X + iTestX
            lblPPS_16.Top = iTL_Center_Y - iTestY
        End If


        'SV 17-32

        If lblSV_17.Text <> "" Then
            ' Slots 17 through 32 use exactly the same radius, centre and orientation as slots 1
            ' to 16, so all 32 satellites share one coordinate system on the plot.
            lblPPS_17.Visible = True
            lblPPS_17.Text = lblSV_17.Text
            iAz = CInt(lblAz_17.Text)
            iEl = CInt(lblEl_17.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            ' As in every block, the marker is moved only after its text is set. The centre offset
            ' still uses lblPPS_1's size, not this marker's, so a wider number string here does
            ' not shift the computed position.
            lblPPS_17.Left = iTL_Center_X + iTestX
            lblPPS_17.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_18.Text <> "" Then
            lblPPS_18.Visible = True
            lblPPS_18.Text = lblSV_18.Text
            iAz = CInt(lblAz_18.Text)
            iEl = CInt(lblEl_18.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_18.Left = iTL_Center_X + iTestX
            lblPPS_18.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_19.Text <> "" Then
            lblPPS_19.Visible = True
            lblPPS_19.Text = lblSV_19.Text
            iAz = CInt(lblAz_19.Text)
            iEl = CInt(lblEl_19.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_19.Left = iTL_Center_X + iTestX
            lblPPS_19.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_20.Text <> "" Then
            lblPPS_20.Visible = True
            lblPPS_20.Text = lblSV_20.Text
            iAz = CInt(lblAz_20.Text)
            iEl = CInt(lblEl_20.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_20.Left = iTL_Center_X + iTestX
            lblPPS_20.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_21.Text <> "" Then
            lblPPS_21.Visible = True
            lblPPS_21.Text = lblSV_21.Text
            iAz = CInt(lblAz_21.Text)
            iEl = CInt(lblEl_21.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_21.Left = iTL_Center_X + iTestX
            lblPPS_21.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_22.Text <> "" Then
            lblPPS_22.Visible = True
            lblPPS_22.Text = lblSV_22.Text
            iAz = CInt(lblAz_22.Text)
            iEl = CInt(lblEl_22.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_22.Left = iTL_Center_X + iTestX
            lblPPS_22.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_23.Text <> "" Then
            lblPPS_23.Visible = True
            lblPPS_23.Text = lblSV_23.Text
            iAz = CInt(lblAz_23.Text)
            iEl = CInt(lblEl_23.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_23.Left = iTL_Center_X + iTestX
            lblPPS_23.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_24.Text <> "" Then
            lblPPS_24.Visible = True
            lblPPS_24.Text = lblSV_24.Text
            iAz = CInt(lblAz_24.Text)
            iEl = CInt(lblEl_24.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_24.Left = iTL_Center_X + iTestX
            lblPPS_24.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_25.Text <> "" Then
            lblPPS_25.Visible = True
            lblPPS_25.Text = lblSV_25.Text
            iAz = CInt(lblAz_25.Text)
            iEl = CInt(lblEl_25.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_25.Left = iTL_Center_X + iTestX
            lblPPS_25.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_26.Text <> "" Then
            lblPPS_26.Visible = True
            lblPPS_26.Text = lblSV_26.Text
            iAz = CInt(lblAz_26.Text)
            iEl = CInt(lblEl_26.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_26.Left = iTL_Center_X + iTestX
            lblPPS_26.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_27.Text <> "" Then
            lblPPS_27.Visible = True
            lblPPS_27.Text = lblSV_27.Text
            iAz = CInt(lblAz_27.Text)
            iEl = CInt(lblEl_27.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_27.Left = iTL_Center_X + iTestX
            lblPPS_27.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_28.Text <> "" Then
            lblPPS_28.Visible = True
            lblPPS_28.Text = lblSV_28.Text
            iAz = CInt(lblAz_28.Text)
            iEl = CInt(lblEl_28.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_28.Left = iTL_Center_X + iTestX
            lblPPS_28.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_29.Text <> "" Then
            lblPPS_29.Visible = True
            lblPPS_29.Text = lblSV_29.Text
            iAz = CInt(lblAz_29.Text)
            iEl = CInt(lblEl_29.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_29.Left = iTL_Center_X + iTestX
            lblPPS_29.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_30.Text <> "" Then
            lblPPS_30.Visible = True
            lblPPS_30.Text = lblSV_30.Text
            iAz = CInt(lblAz_30.Text)
            iEl = CInt(lblEl_30.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_30.Left = iTL_Center_X + iTestX
            lblPPS_30.Top = iTL_Center_Y - iTestY
        End If
        If lblSV_31.Text <> "" Then
            lblPPS_31.Visible = True
            lblPPS_31.Text = lblSV_31.Text
            iAz = CInt(lblAz_31.Text)
            iEl = CInt(lblEl_31.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            lblPPS_31.Left = iTL_Center_X + iTestX
            lblPPS_31.Top = iTL_Center_Y - iTestY
        End If
        ' The last slot handled. A slot number above 32 has no label set here, and this method
        ' never touches it.
        If lblSV_32.Text <> "" Then
            lblPPS_32.Visible = True
            lblPPS_32.Text = lblSV_32.Text
            iAz = CInt(lblAz_32.Text)
            iEl = CInt(lblEl_32.Text)
            iAdjEl = iRadius - iEl
            fRadians = iAz * PI / 180
            iTestX = Math.Sin(fRadians) * iAdjEl
            iTestY = Math.Cos(fRadians) * iAdjEl

            ' After this block, each marker whose number label was filled sits at its computed
            ' point, and each other marker is exactly as it was before the call.
            lblPPS_32.Left = iTL_Center_X + iTestX
            lblPPS_32.Top = iTL_Center_Y - iTestY
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the satellite chart in two phases. The unconditional SetUnusedSatColor call comes
    ''' first, so the per-satellite SetUsedSatColor calls are always applied after it and not
    ''' overwritten by it within this routine.
    ''' </summary>
    Private Sub UpdateSatInfoChart()
        Dim i As Integer
        ' Called before the loop on every refresh, including when the used count is zero. In that
        ' case this is the only call the routine makes.
        SetUnusedSatColor()
        ' GGA_SatUsd goes through CInt, so it must convert to a whole number or this throws. The
        ' loop reads SatUsed at indexes 0 through count - 1, so SatUsed must hold at least that
        ' many entries. For example, a count of 4 gives four SetUsedSatColor calls, with
        ' SatUsed(0) through SatUsed(3).
        For i = 0 To CInt(GGA_SatUsd) - 1
            ' Passes the entry itself, not the loop index, so the order of entries in SatUsed sets
            ' the call order and does not limit which satellites can be marked.
            SetUsedSatColor(SatUsed(i))
        Next i
    End Sub

End Class
