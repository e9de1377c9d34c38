' Builds the text readouts for four kinds of parsed receiver sentences (GSA, GSV, RMC, VTG) and
' lays out the satellite chart on the main form. Each Display_ routine starts from DisplayWidth
' and appends one label/value line per field, reading form-level fields and arrays. It then
' replaces lblRdData.Text in a single assignment, so only the last routine called stays on screen.
' Show_Satellites reads TotSat, the same count that drives the GSV channel rows. It picks one of
' six column spacings and repositions the 32 columns of chart labels only when that spacing
' differs from the one recorded in PrevSatDisplay.
Imports System.IO.Ports

Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the header fields for up to three GSA message IDs, then one channel line per used
    ''' satellite, then the three dilution-of-precision values.
    ''' </summary>
    Private Sub Display_GSA()
        Dim i As Integer
        ' The labels are padded with spaces so that every value starts in the same text column.
        Dim strDisplay As String = DisplayWidth
        i = 0
        ' The header lines are skipped only when DisplayWidth already contains the label, because
        ' strDisplay holds nothing else at this point.
        If strDisplay.Contains("Message ID:") = False Then
            strDisplay &= ("Message ID:              " & GSA_MID(0) & " " & GSA_MID(1) & " " & GSA_MID(2) & vbCrLf)
        End If
        If strDisplay.Contains("Mode 1:") = False Then
            strDisplay &= ("Mode 1:                  " & GSA_Mode1 & vbCrLf)
        End If
        If strDisplay.Contains("Mode 2:") = False Then
            strDisplay &= ("Mode 2:                  " & GSA_Mode2 & vbCrLf)
        End If
        ' The counter i is not reset between the three blocks, so GSA_SatMrk acts as a running end
        ' index. With GSA_SatMrk = {5, 9, ...}, channels 1 to 5 are tagged with GSA_MID(0) and
        ' channels 6 to 9 with GSA_MID(1), all read from the one SatUsed array.
        If GSA_MID(0) <> "" Then
            ' If GSA_SatMrk(0) is zero or negative, no line is written and i stays 0 for the next
            ' block.
            While i < GSA_SatMrk(0)
                ' One-digit channel numbers get an extra space, so "CH-9  " and "CH-10 " have the
                ' same width and the satellite IDs line up.
                If (i + 1) < 10 Then
                    strDisplay &= ("CH-" & i + 1 & "  " & GSA_MID(0) & " SatID:      " & SatUsed(i) & vbCrLf)
                Else
                    strDisplay &= ("CH-" & i + 1 & " " & GSA_MID(0) & " SatID:      " & SatUsed(i) & vbCrLf)
                End If
                i += 1
            End While
        End If
        ' When GSA_MID(0) is empty, this loop starts from i = 0. Otherwise it continues from
        ' GSA_SatMrk(0), so a mark no larger than the previous one adds no lines.
        If GSA_MID(1) <> "" Then
            While i < GSA_SatMrk(1)
                If (i + 1) < 10 Then
                    strDisplay &= ("CH-" & i + 1 & "  " & GSA_MID(1) & " SatID:      " & SatUsed(i) & vbCrLf)
                Else
                    strDisplay &= ("CH-" & i + 1 & " " & GSA_MID(1) & " SatID:      " & SatUsed(i) & vbCrLf)
                End If
                i += 1
            End While
        End If
        ' The third block follows the same running-index rule, continuing from wherever the second
        ' block stopped.
        If GSA_MID(2) <> "" Then
            While i < GSA_SatMrk(2)
                If (i + 1) < 10 Then
                    strDisplay &= ("CH-" & i + 1 & "  " & GSA_MID(2) & " SatID:      " & SatUsed(i) & vbCrLf)
                Else
                    strDisplay &= ("CH-" & i + 1 & " " & GSA_MID(2) & " SatID:      " & SatUsed(i) & vbCrLf)
                End If
                i += 1
            End While
        End If
        ' The three DOP lines are always written, even when all three message IDs are empty and no
        ' channel lines were added.
        strDisplay &= ("PDOP:                    " & GSA_PDOP & vbCrLf)
        strDisplay &= ("HDOP:                    " & GSA_HDOP & vbCrLf)
        strDisplay &= ("VDOP:                    " & GSA_VDOP & vbCrLf)
        ' Assigning the whole string at once replaces any earlier readout in the label.
        lblRdData.Text = strDisplay
    End Sub

    ''' <summary>
    ''' Writes a header block for each non-empty GSV message ID, then one row per satellite with its
    ''' ID, elevation, azimuth and signal-to-noise value.
    ''' </summary>
    Private Sub Display_GSV()
        Dim i As Integer
        i = 0
        Dim strDisplay As String = DisplayWidth
        ' Each header block ends with an extra blank line to separate it from the next block or
        ' from the channel rows.
        If GSV_MID(0) <> "" Then
            strDisplay &= ("Message ID:              " & GSV_MID(0) & vbCrLf)
            strDisplay &= ("# of Messages:           " & GSV_Cnt(0) & vbCrLf)
            strDisplay &= ("Satelites in View:       " & GSV_Tot(0) & vbCrLf)
            strDisplay &= (vbCrLf)
        End If
        If GSV_MID(1) <> "" Then
            strDisplay &= ("Message ID:              " & GSV_MID(1) & vbCrLf)
            strDisplay &= ("# of Messages:           " & GSV_Cnt(1) & vbCrLf)
            strDisplay &= ("Satelites in View:       " & GSV_Tot(1) & vbCrLf)
            strDisplay &= (vbCrLf)
        End If
        If GSV_MID(2) <> "" Then
            strDisplay &= ("Message ID:              " & GSV_MID(2) & vbCrLf)
            strDisplay &= ("# of Messages:           " & GSV_Cnt(2) & vbCrLf)
            strDisplay &= ("Satelites in View:       " & GSV_Tot(2) & vbCrLf)
            strDisplay &= (vbCrLf)
        End If
        ' The number of rows comes from TotSat, not from the GSV_Tot values printed above. SV, El,
        ' Az and SNR must each hold at least TotSat entries.
        While i < TotSat
            ' The "00" format pads the channel to two digits, so channel 7 prints as "CH-07". This
            ' avoids the manual spacing used in Display_GSA.
            strDisplay &= ("CH-" & Format((i + 1), "00"))
            ' An empty field is overwritten in the shared array itself with two spaces. Later
            ' readers of SV, El, Az and SNR therefore see "  " rather than an empty string for
            ' that entry.
            If SV(i) = "" Then
                SV(i) = "  "
            End If
            strDisplay &= ("         Sat.ID: " & SV(i))
            If El(i) = "" Then
                El(i) = "  "
            End If
            strDisplay &= ("         Elev.(deg): " & El(i))
            If Az(i) = "" Then
                Az(i) = "  "
            End If
            strDisplay &= ("         Azim.(deg): " & Az(i))
            If SNR(i) = "" Then
                SNR(i) = "  "
            End If
            ' Only the SNR field ends the line, so each satellite's four values share one row.
            strDisplay &= ("         SNR(dB-Hz): " & SNR(i) & vbCrLf)
            i += 1
        End While
        lblRdData.Text = strDisplay
    End Sub

    ''' <summary>
    ''' Prints the RMC fields exactly as stored, with no conversion. An empty field produces a label
    ''' with nothing after it, and the date stays in its raw ddmmyy form.
    ''' </summary>
    Private Sub Display_RMC()
        Dim strDisplay As String = DisplayWidth
        strDisplay &= ("Message ID:              " & RMC_MID & vbCrLf)
        strDisplay &= ("UTC Time:                " & RMC_UTC & vbCrLf)
        strDisplay &= ("Data Status:             " & RMC_Stat & vbCrLf)
        strDisplay &= ("Latitude:                " & RMC_Lat & vbCrLf)
        strDisplay &= ("North/South:             " & RMC_N_S & vbCrLf)
        strDisplay &= ("Longitude:               " & RMC_Lon & vbCrLf)
        strDisplay &= ("East/West:               " & RMC_E_W & vbCrLf)
        strDisplay &= ("Speed (knots):           " & RMC_SoG & vbCrLf)
        strDisplay &= ("Course (deg):            " & RMC_CoG & vbCrLf)
        strDisplay &= ("Date (ddmmyy):           " & RMC_Date & vbCrLf)
        strDisplay &= ("Mag. Variation:          " & RMC_MagVar & vbCrLf)
        strDisplay &= ("Var. Sense:              " & RMC_VarSens & vbCrLf)
        strDisplay &= ("Mode:                    " & RMC_Mode & vbCrLf)
        lblRdData.Text = strDisplay
    End Sub

    ''' <summary>
    ''' Prints the VTG fields as stored. The two "Course (deg):" lines are told apart only by the
    ''' reference line that follows each one, true first and magnetic second.
    ''' </summary>
    Private Sub Display_VTG()
        Dim strDisplay As String = DisplayWidth
        strDisplay &= ("Message ID:              " & VTG_MID & vbCrLf)
        strDisplay &= ("Course (deg):            " & VTG_TCoG & vbCrLf)
        strDisplay &= ("Reference (true):        " & VTG_Tref & vbCrLf)
        strDisplay &= ("Course (deg):            " & VTG_MCoG & vbCrLf)
        strDisplay &= ("Reference (mag):         " & VTG_Mref & vbCrLf)
        strDisplay &= ("Speed (knots):           " & VTG_NSoG & vbCrLf)
        strDisplay &= ("Reference (knots):       " & VTG_Nref & vbCrLf)
        strDisplay &= ("Speed (km/hr):           " & VTG_KSoG & vbCrLf)
        strDisplay &= ("Reference (km/hr):       " & VTG_Kref & vbCrLf)
        strDisplay &= ("Mode:                    " & VTG_Mode & vbCrLf)
        lblRdData.Text = strDisplay
    End Sub

    ''' <summary>
    ''' Changes the chart column layout to suit how many satellites are in view. The work is done
    ''' only on a change of tier, so repeated calls with a similar count cost nothing.
    ''' </summary>
    Private Sub Show_Satellites()
        ' Any runtime error jumps to ExitSub and the method returns quietly. A failure partway
        ' through can leave some columns moved and others not, while PrevSatDisplay already
        ' records the new tier.
        On Error GoTo ExitSub
        Dim ChngeLoc As Boolean
        Dim LeftInc As Integer
        ' Inside this method the local Width hides the form's own Width property. Every Width
        ' below sets a label or panel width, never the form's.
        Dim Width As Integer
        ChngeLoc = False
        ' The tiers are checked from the largest down, so each branch covers a range. For example,
        ' TotSat = 29 or more gives the 32 tier, 25 to 28 gives the 28 tier, and 12 or fewer,
        ' including zero, gives the 12 tier.
        If (TotSat > 28) Then
            ' PrevSatDisplay is form state that persists between calls. A layout is applied only
            ' when the tier differs from the one last applied, so staying in the same tier changes
            ' nothing.
            If (PrevSatDisplay <> SatDsply32) Then
                PrevSatDisplay = SatDsply32
                ChngeLoc = True
                ' Width is always one more than LeftInc in every tier, so each column overlaps its
                ' right-hand neighbour by one pixel.
                LeftInc = 18
                Width = 19
            End If
        ElseIf (TotSat > 24) Then
            If (PrevSatDisplay <> SatDsply28) Then
                PrevSatDisplay = SatDsply28
                ChngeLoc = True
                LeftInc = 20
                Width = 21
            End If

        ElseIf (TotSat > 20) Then
            If (PrevSatDisplay <> SatDsply24) Then
                PrevSatDisplay = SatDsply24
                ChngeLoc = True
                LeftInc = 23
                Width = 24
            End If

        ElseIf (TotSat > 16) Then
            If (PrevSatDisplay <> SatDsply20) Then
                PrevSatDisplay = SatDsply20
                ChngeLoc = True
                LeftInc = 28
                Width = 29
            End If

        ElseIf (TotSat > 12) Then
            If (PrevSatDisplay <> SatDsply16) Then
                PrevSatDisplay = SatDsply16
                ChngeLoc = True
                LeftInc = 35
                Width = 36
            End If

        Else
            If (PrevSatDisplay <> SatDsply12) Then
                PrevSatDisplay = SatDsply12
                ChngeLoc = True
                LeftInc = 46
                Width = 47
            End If

        End If
        ' When ChngeLoc is False, LeftInc and Width were never assigned. The block below must only
        ' run on a tier change, as it does here.
        If (ChngeLoc = True) Then
            ' Column 1 keeps its existing Left and serves as the anchor; only its width changes.
            lblSNR_1.Width = Width
            lblAz_1.Width = Width
            lblEl_1.Width = Width
            lblSV_1.Width = Width

            ' Each column's Left is computed from the column before it, so these assignments must
            ' stay in ascending order. Moving one earlier would place it using the previous
            ' layout's position.
            lblSNR_2.Left = lblSNR_1.Left + LeftInc
            lblSNR_2.Width = Width
            lblAz_2.Left = lblAz_1.Left + LeftInc
            lblAz_2.Width = Width
            lblEl_2.Left = lblEl_1.Left + LeftInc
            lblEl_2.Width = Width
            lblSV_2.Left = lblSV_1.Left + LeftInc
            lblSV_2.Width = Width

            lblSNR_3.Left = lblSNR_2.Left + LeftInc
            lblSNR_3.Width = Width
            lblAz_3.Left = lblAz_2.Left + LeftInc
            lblAz_3.Width = Width
            lblEl_3.Left = lblEl_2.Left + LeftInc
            lblEl_3.Width = Width
            lblSV_3.Left = lblSV_2.Left + LeftInc
            lblSV_3.Width = Width

            ' The four rows (SNR, Az, El, SV) are moved together for each column, so the rows stay
            ' vertically aligned at every spacing.
            lblSNR_4.Left = lblSNR_3.Left + LeftInc
            lblSNR_4.Width = Width
            lblAz_4.Left = lblAz_3.Left + LeftInc
            lblAz_4.Width = Width
            lblEl_4.Left = lblEl_3.Left + LeftInc
            lblEl_4.Width = Width
            lblSV_4.Left = lblSV_3.Left + LeftInc
            lblSV_4.Width = Width

            lblSNR_5.Left = lblSNR_4.Left + LeftInc
            lblSNR_5.Width = Width
            lblAz_5.Left = lblAz_4.Left + LeftInc
            lblAz_5.Width = Width
            lblEl_5.Left = lblEl_4.Left + LeftInc
            lblEl_5.Width = Width
            lblSV_5.Left = lblSV_4.Left + LeftInc
            lblSV_5.Width = Width

            lblSNR_6.Left = lblSNR_5.Left + LeftInc
            lblSNR_6.Width = Width
            lblAz_6.Left = lblAz_5.Left + LeftInc
            lblAz_6.Width = Width
            lblEl_6.Left = lblEl_5.Left + LeftInc
            lblEl_6.Width = Width
            lblSV_6.Left = lblSV_5.Left + LeftInc
            lblSV_6.Width = Width

            lblSNR_7.Left = lblSNR_6.Left + LeftInc
            lblSNR_7.Width = Width
            lblAz_7.Left = lblAz_6.Left + LeftInc
            lblAz_7.Width = Width
            lblEl_7.Left = lblEl_6.Left + LeftInc
            lblEl_7.Width = Width
            lblSV_7.Left = lblSV_6.Left + LeftInc
            lblSV_7.Width = Width

            lblSNR_8.Left = lblSNR_7.Left + LeftInc
            lblSNR_8.Width = Width
            lblAz_8.Left = lblAz_7.Left + LeftInc
            lblAz_8.Width = Width
            lblEl_8.Left = lblEl_7.Left + LeftInc
            lblEl_8.Width = Width
            lblSV_8.Left = lblSV_7.Left + LeftInc
            lblSV_8.Width = Width

            lblSNR_9.Left = lblSNR_8.Left + LeftInc
            lblSNR_9.Width = Width
            lblAz_9.Left = lblAz_8.Left + LeftInc
            lblAz_9.Width = Width
            lblEl_9.Left = lblEl_8.Left + LeftInc
            lblEl_9.Width = Width
            lblSV_9.Left = lblSV_8.Left + LeftInc
            lblSV_9.Width = Width

            lblSNR_10.Left = lblSNR_9.Left + LeftInc
            lblSNR_10.Width = Width
            lblAz_10.Left = lblAz_9.Left + LeftInc
            lblAz_10.Width = Width
            lblEl_10.Left = lblEl_9.Left + LeftInc
            lblEl_10.Width = Width
            lblSV_10.Left = lblSV_9.Left + LeftInc
            lblSV_10.Width = Width

            lblSNR_11.Left = lblSNR_10.Left + LeftInc
            lblSNR_11.Width = Width
            lblAz_11.Left = lblAz_10.Left + LeftInc
            lblAz_11.Width = Width
            lblEl_11.Left = lblEl_10.Left + LeftInc
            lblEl_11.Width = Width
            lblSV_11.Left = lblSV_10.Left + LeftInc
            lblSV_11.Width = Width

            lblSNR_12.Left = lblSNR_11.Left + LeftInc
            lblSNR_12.Width = Width
            lblAz_12.Left = lblAz_11.Left + LeftInc
            lblAz_12.Width = Width
            lblEl_12.Left = lblEl_11.Left + LeftInc
            lblEl_12.Width = Width
            lblSV_12.Left = lblSV_11.Left + LeftInc
            lblSV_12.Width = Width

            lblSNR_13.Left = lblSNR_12.Left + LeftInc
            lblSNR_13.Width = Width
            lblAz_13.Left = lblAz_12.Left + LeftInc
            lblAz_13.Width = Width
            lblEl_13.Left = lblEl_12.Left + LeftInc
            lblEl_13.Width = Width
            lblSV_13.Left = lblSV_12.Left + LeftInc
            lblSV_13.Width = Width

            lblSNR_14.Left = lblSNR_13.Left + LeftInc
            lblSNR_14.Width = Width
            lblAz_14.Left = lblAz_13.Left + LeftInc
            lblAz_14.Width = Width
            lblEl_14.Left = lblEl_13.Left + LeftInc
            lblEl_14.Width = Width
            lblSV_14.Left = lblSV_13.Left + LeftInc
            lblSV_14.Width = Width

            lblSNR_15.Left = lblSNR_14.Left + LeftInc
            lblSNR_15.Width = Width
            lblAz_15.Left = lblAz_14.Left + LeftInc
            lblAz_15.Width = Width
            lblEl_15.Left = lblEl_14.Left + LeftInc
            lblEl_15.Width = Width
            lblSV_15.Left = lblSV_14.Left + LeftInc
            lblSV_15.Width = Width

            lblSNR_16.Left = lblSNR_15.Left + LeftInc
            lblSNR_16.Width = Width
            lblAz_16.Left = lblAz_15.Left + LeftInc
            lblAz_16.Width = Width
            lblEl_16.Left = lblEl_15.Left + LeftInc
            lblEl_16.Width = Width
            lblSV_16.Left = lblSV_15.Left + LeftInc
            lblSV_16.Width = Width

            lblSNR_17.Left = lblSNR_16.Left + LeftInc
            lblSNR_17.Width = Width
            lblAz_17.Left = lblAz_16.Left + LeftInc
            lblAz_17.Width = Width
            lblEl_17.Left = lblEl_16.Left + LeftInc
            lblEl_17.Width = Width
            lblSV_17.Left = lblSV_16.Left + LeftInc
            lblSV_17.Width = Width

            lblSNR_18.Left = lblSNR_17.Left + LeftInc
            lblSNR_18.Width = Width
            lblAz_18.Left = lblAz_17.Left + LeftInc
            lblAz_18.Width = Width
            lblEl_18.Left = lblEl_17.Left + LeftInc
            lblEl_18.Width = Width
            lblSV_18.Left = lblSV_17.Left + LeftInc
            lblSV_18.Width = Width

            lblSNR_19.Left = lblSNR_18.Left + LeftInc
            lblSNR_19.Width = Width
            lblAz_19.Left = lblAz_18.Left + LeftInc
            lblAz_19.Width = Width
            lblEl_19.Left = lblEl_18.Left + LeftInc
            lblEl_19.Width = Width
            lblSV_19.Left = lblSV_18.Left + LeftInc
            lblSV_19.Width = Width

            lblSNR_20.Left = lblSNR_19.Left + LeftInc
            lblSNR_20.Width = Width
            lblAz_20.Left = lblAz_19.Left + LeftInc
            lblAz_20.Width = Width
            lblEl_20.Left = lblEl_19.Left + LeftInc
            lblEl_20.Width = Width
            lblSV_20.Left = lblSV_19.Left + LeftInc
            lblSV_20.Width = Width


            ' All 32 columns are repositioned in every tier, including those beyond TotSat.
            lblSNR_21.Left = lblSNR_20.Left + LeftInc
            lblSNR_21.Width = Width
            lblAz_21.Left = lblAz_20.Left + LeftInc
            lblAz_21.Width = Width
            lblEl_21.Left = lblEl_20.Left + LeftInc
            lblEl_21.Width = Width
            lblSV_21.Left = lblSV_20.Left + LeftInc
            lblSV_21.Width = Width

            lblSNR_22.Left = lblSNR_21.Left + LeftInc
            lblSNR_22.Width = Width
            lblAz_22.Left = lblAz_21.Left + LeftInc
            lblAz_22.Width = Width
            lblEl_22.Left = lblEl_21.Left + LeftInc
            lblEl_22.Width = Width
            lblSV_22.Left = lblSV_21.Left + LeftInc
            lblSV_22.Width = Width

            lblSNR_23.Left = lblSNR_22.Left + LeftInc
            lblSNR_23.Width = Width
            lblAz_23.Left = lblAz_22.Left + LeftInc
            lblAz_23.Width = Width
            lblEl_23.Left = lblEl_22.Left + LeftInc
            lblEl_23.Width = Width
            lblSV_23.Left = lblSV_22.Left + LeftInc
            lblSV_23.Width = Width

            lblSNR_24.Left = lblSNR_23.Left + LeftInc
            lblSNR_24.Width = Width
            lblAz_24.Left = lblAz_23.Left + LeftInc
            lblAz_24.Width = Width
            lblEl_24.Left = lblEl_23.Left + LeftInc
            lblEl_24.Width = Width
            lblSV_24.Left = lblSV_23.Left + LeftInc
            lblSV_24.Width = Width

            lblSNR_25.Left = lblSNR_24.Left + LeftInc
            lblSNR_25.Width = Width
            lblAz_25.Left = lblAz_24.Left + LeftInc
            lblAz_25.Width = Width
            lblEl_25.Left = lblEl_24.Left + LeftInc
            lblEl_25.Width = Width
            lblSV_25.Left = lblSV_24.Left + LeftInc
            lblSV_25.Width = Width

            lblSNR_26.Left = lblSNR_25.Left + LeftInc
            lblSNR_26.Width = Width
            lblAz_26.Left = lblAz_25.Left + LeftInc
            lblAz_26.Width = Width
            lblEl_26.Left = lblEl_25.Left + LeftInc
            lblEl_26.Width = Width
            lblSV_26.Left = lblSV_25.Left + LeftInc
            lblSV_26.Width = Width

            lblSNR_27.Left = lblSNR_26.Left + LeftInc
            lblSNR_27.Width = Width
            lblAz_27.Left = lblAz_26.Left + LeftInc
            lblAz_27.Width = Width
            lblEl_27.Left = lblEl_26.Left + LeftInc
            lblEl_27.Width = Width
            lblSV_27.Left = lblSV_26.Left + LeftInc
            lblSV_27.Width = Width

            lblSNR_28.Left = lblSNR_27.Left + LeftInc
            lblSNR_28.Width = Width
            lblAz_28.Left = lblAz_27.Left + LeftInc
            lblAz_28.Width = Width
            lblEl_28.Left = lblEl_27.Left + LeftInc
            lblEl_28.Width = Width
            lblSV_28.Left = lblSV_27.Left + LeftInc
            lblSV_28.Width = Width

            lblSNR_29.Left = lblSNR_28.Left + LeftInc
            lblSNR_29.Width = Width
            lblAz_29.Left = lblAz_28.Left + LeftInc
            lblAz_29.Width = Width
            lblEl_29.Left = lblEl_28.Left + LeftInc
            lblEl_29.Width = Width
            lblSV_29.Left = lblSV_28.Left + LeftInc
            lblSV_29.Width = Width

            lblSNR_30.Left = lblSNR_29.Left + LeftInc
            lblSNR_30.Width = Width
            lblAz_30.Left = lblAz_29.Left + LeftInc
            lblAz_30.Width = Width
            lblEl_30.Left = lblEl_29.Left + LeftInc
            lblEl_30.Width = Width
            lblSV_30.Left = lblSV_29.Left + LeftInc
            lblSV_30.Width = Width

            lblSNR_31.Left = lblSNR_30.Left + LeftInc
            lblSNR_31.Width = Width
            lblAz_31.Left = lblAz_30.Left + LeftInc
            lblAz_31.Width = Width
            lblEl_31.Left = lblEl_30.Left + LeftInc
            lblEl_31.Width = Width
            lblSV_31.Left = lblSV_30.Left + LeftInc
            lblSV_31.Width = Width

            ' Column 32 ends up at column 1's Left plus 31 × LeftInc. In the 20 tier (LeftInc 28)
            ' that is 868 to the right of column 1, while in the 32 tier (LeftInc 18) it is 558.
            lblSNR_32.Left = lblSNR_31.Left + LeftInc
            lblSNR_32.Width = Width
            lblAz_32.Left = lblAz_31.Left + LeftInc
            lblAz_32.Width = Width
            lblEl_32.Left = lblEl_31.Left + LeftInc
            lblEl_32.Width = Width
            lblSV_32.Left = lblSV_31.Left + LeftInc
            lblSV_32.Width = Width

            ' The branch uses the tier just stored in PrevSatDisplay, so the axis labels, panel
            ' and font always match the column spacing applied above.
            Select Case PrevSatDisplay
                Case SatDsply32
                    ' The four axis labels are moved together so their left edges stay in line
                    ' with one another.
                    lblC_No.Left = 3
                    lblAz.Left = 3
                    lblEl.Left = 3
                    lblSV.Left = 3
                    pnlSatChart.Width = 605
                    ' In four of the tiers the panel sits at x = 184 and is 605 wide. The 24 and
                    ' 12 tiers move it 2 pixels right and make it 4 narrower.
                    pnlSatChart.Location = New Point(184, 96)
                    ' The densest layout uses the smallest font, 6. The 28 tier uses 6.75, and all
                    ' the other tiers use 8.25.
                    SetFontSize(6)
                Case SatDsply28
                    lblC_No.Left = 3
                    lblAz.Left = 3
                    lblEl.Left = 3
                    lblSV.Left = 3
                    pnlSatChart.Width = 605
                    pnlSatChart.Location = New Point(184, 96)
                    SetFontSize(6.75F)
                ' This tier pairs its axis-label offset of 1 with the narrower, shifted panel. The
                ' only other tier that does so is SatDsply12.
                Case SatDsply24
                    lblC_No.Left = 1
                    lblAz.Left = 1
                    lblEl.Left = 1
                    lblSV.Left = 1
                    pnlSatChart.Width = 601
                    pnlSatChart.Location = New Point(186, 96)
                    SetFontSize(8.25F)
                Case SatDsply20
                    lblC_No.Left = 3
                    lblAz.Left = 3
                    lblEl.Left = 3
                    lblSV.Left = 3
                    pnlSatChart.Width = 605
                    pnlSatChart.Location = New Point(184, 96)
                    SetFontSize(8.25F)
                Case SatDsply16
                    lblC_No.Left = 3
                    lblAz.Left = 3
                    lblEl.Left = 3
                    lblSV.Left = 3
                    pnlSatChart.Width = 605
                    pnlSatChart.Location = New Point(184, 96)
                    SetFontSize(8.25F)
                Case SatDsply12
                    lblC_No.Left = 1
                    lblAz.Left = 1
                    lblEl.Left = 1
                    lblSV.Left = 1
                    pnlSatChart.Width = 601
                    pnlSatChart.Location = New Point(186, 96)
                    SetFontSize(8.25F)
            End Select
        End If

' Normal completion also falls through to this label, so it serves as the single exit for both
' paths.
ExitSub:
    End Sub

End Class
