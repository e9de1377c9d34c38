' Parses GPS NMEA sentences already held in form fields (NMEA_GSV, NMEA_RMC, NMEA_VTG) into
' form-level fields and shows them on the form. Each parse routine first points NMEA_Msg at one
' sentence and then calls GetNextValue once per field in sentence order, so the order of those
' calls must match the field order exactly. The GSV routine splits a block of several sentences
' and gathers satellites from all of them into the parallel SV, El, Az and SNR arrays. It then
' fills the label sets and sizes the signal-strength bars of the satellite chart. RMC updates the
' time, status, position, speed, course and date labels, and VTG only stores its fields. The two
' Display routines write stored GGA or GLL fields as aligned text lines into lblRdData.
Imports System.Globalization '<---ADDED FOR COORDINATE CONVERSION (2013-12-10)
Imports System.Text '<---ADDED FOR ANSI ENCODING (2013-04-04)
Imports AutomaticUpdater
Imports DRANEFEN.BELTARO_Interface

Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the satellites-in-view arrays and chart from the whole NMEA_GSV block on every
    ''' call. The block is cut into sentences at each CRLF, and SatCount is the running array index
    ''' across all of them. A trailing pass then blanks the entries left over from an earlier,
    ''' larger result.
    ''' </summary>
    Private Sub Parse_GSV() 'Satellites in View (composite message)
        ' Any statement that raises an error is skipped and execution continues with the next one.
        ' For example, CInt on empty or non-numeric text leaves its target variable unchanged
        ' instead of stopping the parse.
        On Error Resume Next
        Dim LoopCount As Integer
        Dim SatCount As Integer
        Dim TempMID, TempCnt, TempNum, TempTot As String
        Dim TempSV As String = ""
        Dim PrevMID As String

        TempMID = ""
        TempCnt = ""
        TempNum = ""
        TempTot = ""

        SatCount = 0
        LoopCount = 0
        PrevMID = ""
        ' TotSat is a form field that is added to below once per run of sentences with the same
        ' ID, so it must be zeroed here or it would keep growing from call to call.
        TotSat = 0

        'GSV_MID(0) = first message id
        'GSV_MID(1) = second message id
        'GSV_MID(2) = third message id
        GSV_MID(0) = ""
        ' All three first-seen slots are emptied so that the slot-selection tests below start
        ' fresh for this block.
        GSV_Cnt(0) = ""
        GSV_Num(0) = ""
        GSV_Tot(0) = ""
        GSV_MID(1) = ""
        GSV_Cnt(1) = ""
        GSV_Num(1) = ""
        GSV_Tot(1) = ""
        GSV_MID(2) = ""
        GSV_Cnt(2) = ""
        GSV_Num(2) = ""
        GSV_Tot(2) = ""

        'Strip NMEA_GSV into individual NMEA sentances
        Dim GSV_Data As String = Me.NMEA_GSV
        ' A sentence that is not followed by CRLF is never parsed, because EndPos is 0 and the
        ' remainder is simply emptied.
        While (GSV_Data <> "") 'Each pass through the loop represents 1 GSV message
            Dim StartPos As Integer = 0
            Dim EndPos As Integer = 0
            ' InStr positions are 1-based and 0 means "not found", which is why both tests below
            ' compare against 0.
            StartPos = InStr(GSV_Data, "$", CompareMethod.Binary)
            EndPos = InStr(GSV_Data, vbCrLf, CompareMethod.Binary)
            ' The slice runs from the "$" for EndPos characters, so with "$" at position 1 it ends
            ' on the CR. NMEA_Msg is only replaced when a "$" comes before the CRLF.
            If (StartPos > 0 And EndPos > StartPos) Then NMEA_Msg = Mid$(GSV_Data, StartPos, EndPos)
            ' The remainder starts at the LF of the CRLF just found, so on later passes the "$" is
            ' normally at position 2. Example: "$A,1" & vbCrLf & "$B" gives EndPos 5, NMEA_Msg
            ' "$A,1" & vbCr, and a remainder starting with vbLf.
            If (EndPos > 0) Then GSV_Data = Mid$(GSV_Data, EndPos + 1) Else GSV_Data = ""

            'Get individual values from string 1 value at a time (delimited by "," and terminated with "*cs" (checksum)
            If (GSV_Data <> "") Then
                ' The test above checks the remainder, not the sentence just cut. A sentence
                ' followed by CRLF still leaves at least its LF behind, so it is parsed here.
                ' Example: "$GPGSV,...\r\n" is parsed on pass 1 with remainder "\n". Pass 2 finds
                ' neither "$" nor CRLF, empties the remainder and takes the clearing branch.
                TempMID = GetNextValue() 'Message Id
                TempCnt = GetNextValue() 'Message Count
                TempNum = GetNextValue() 'Message Number
                TempTot = GetNextValue() 'Total Satellites in View

                ' Each slot keeps the first four fields of the first sentence seen with a given
                ' message ID. Later sentences with an ID already stored change nothing, and a
                ' fourth distinct ID is not kept at all.
                If (GSV_MID(0) = "") Then 'This is the first GSV message recieved
                    GSV_MID(0) = TempMID
                    GSV_Cnt(0) = TempCnt
                    GSV_Num(0) = TempNum
                    GSV_Tot(0) = TempTot
                ElseIf (GSV_MID(1) = "" And GSV_MID(0) <> TempMID) Then 'This is a different message
                    GSV_MID(1) = TempMID
                    GSV_Cnt(1) = TempCnt
                    GSV_Num(1) = TempNum
                    GSV_Tot(1) = TempTot
                ElseIf (GSV_MID(2) = "" And GSV_MID(0) <> TempMID And GSV_MID(1) <> TempMID) Then 'This is a different message from previous two messages
                    GSV_MID(2) = TempMID
                    GSV_Cnt(2) = TempCnt
                    GSV_Num(2) = TempNum
                    GSV_Tot(2) = TempTot
                End If

                ' Only a change of ID compared with the immediately preceding sentence adds its
                ' total. Example: three sentences with one ID, each announcing 10, followed by two
                ' with another ID announcing 6, give TotSat 16. If an ID reappears after a
                ' different one, its total is added a second time.
                If (TempMID <> PrevMID) Then  'New GSV message
                    PrevMID = TempMID
                    TotSat = TotSat + CInt(TempTot)
                End If

                'Parse values for current GSV message
                If (SatCount < TotSat) Then
                    ' SatCount is not reset between sentences, so a second sentence with the same
                    ' ID fills the arrays from index 4 onward. Groups are read only while fewer
                    ' satellites are stored than TotSat announces.
                    TempSV = GetNextValue() 'First Satellite

                    LoopCount = 0
                    ' Reads at most four satellite groups of four fields each per sentence. It
                    ' stops early when the satellite ID field comes back empty. After the fourth
                    ' group one more GetNextValue call is still made, and its value is discarded.
                    While (TempSV <> "" And LoopCount < 4)
                        SV(SatCount) = TempSV 'Satellite ID
                        El(SatCount) = GetNextValue() 'Elevation
                        Az(SatCount) = GetNextValue() 'Azimuth
                        SNR(SatCount) = GetNextValue() 'Signal to Noise Ratio
                        SatCount = SatCount + 1
                        LoopCount = LoopCount + 1
                        TempSV = GetNextValue() 'Next Satellite
                    End While
                End If
            Else
                'Clear out previous GSV data if results no longer exist
                While (SatCount < 34)
                    ' Blanks every entry from the current SatCount through index 33. This way
                    ' satellites stored by an earlier call with more satellites do not stay on the
                    ' chart. SatCount then reaches 34, so any further clearing pass does nothing.
                    ' If NMEA_GSV is empty the outer loop never runs, and the arrays keep the
                    ' previous call's values.
                    SV(SatCount) = ""
                    El(SatCount) = ""
                    Az(SatCount) = ""
                    SNR(SatCount) = ""
                    SatCount = SatCount + 1
                End While
            End If
        End While


        '---------Satellites in View graph
        Dim PlotCount As Integer
        ' PlotHgt is shared by every case below. If CInt fails on a non-numeric SNR, the
        ' assignment is skipped and the bar uses the value left from the previous index.
        Dim PlotHgt As Integer
        PlotCount = 0
        PlotHgt = 0
        ' Array index n is shown on the label set numbered n + 1, and Cases exist for indices 0
        ' through 31. After the loop, pnlSatChart.Update asks the panel to repaint its invalidated
        ' area straight away rather than waiting for the message queue.
        For PlotCount = 0 To 32
            Select Case PlotCount
                Case 0
                    ' The text labels show the raw field strings, so an empty entry leaves them
                    ' blank.
                    Me.lblSV_1.Text = SV(PlotCount)
                    Me.lblEl_1.Text = El(PlotCount)
                    Me.lblAz_1.Text = Az(PlotCount)
                    Me.lblSNR_1.Text = SNR(PlotCount)
                    ' Bar geometry: Top is SNR_TopVal (132) minus twice the SNR and Height is
                    ' SNR_HeightVal (15) plus twice the SNR, so the bottom edge stays at 147 for any
                    ' value. Example: SNR 40 gives Top 52 and Height 95. An empty SNR leaves a
                    ' 15-pixel bar at Top 132. The same formula is repeated in every case below.
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_1.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_1.Height = SNR_HeightVal + PlotHgt * 2
                Case 1
                    Me.lblSV_2.Text = SV(PlotCount)
                    Me.lblEl_2.Text = El(PlotCount)
                    Me.lblAz_2.Text = Az(PlotCount)
                    Me.lblSNR_2.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_2.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_2.Height = SNR_HeightVal + PlotHgt * 2
                Case 2
                    Me.lblSV_3.Text = SV(PlotCount)
                    Me.lblEl_3.Text = El(PlotCount)
                    Me.lblAz_3.Text = Az(PlotCount)
                    Me.lblSNR_3.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_3.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_3.Height = SNR_HeightVal + PlotHgt * 2
                Case 3
                    Me.lblSV_4.Text = SV(PlotCount)
                    Me.lblEl_4.Text = El(PlotCount)
                    Me.lblAz_4.Text = Az(PlotCount)
                    Me.lblSNR_4.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_4.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_4.Height = SNR_HeightVal + PlotHgt * 2
                Case 4
                    Me.lblSV_5.Text = SV(PlotCount)
                    Me.lblEl_5.Text = El(PlotCount)
                    Me.lblAz_5.Text = Az(PlotCount)
                    Me.lblSNR_5.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_5.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_5.Height = SNR_HeightVal + PlotHgt * 2
                Case 5
                    Me.lblSV_6.Text = SV(PlotCount)
                    Me.lblEl_6.Text = El(PlotCount)
                    Me.lblAz_6.Text = Az(PlotCount)
                    Me.lblSNR_6.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_6.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_6.Height = SNR_HeightVal + PlotHgt * 2
                Case 6
                    Me.lblSV_7.Text = SV(PlotCount)
                    Me.lblEl_7.Text = El(PlotCount)
                    Me.lblAz_7.Text = Az(PlotCount)
                    Me.lblSNR_7.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_7.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_7.Height = SNR_HeightVal + PlotHgt * 2
                Case 7
                    Me.lblSV_8.Text = SV(PlotCount)
                    Me.lblEl_8.Text = El(PlotCount)
                    Me.lblAz_8.Text = Az(PlotCount)
                    Me.lblSNR_8.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_8.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_8.Height = SNR_HeightVal + PlotHgt * 2
                Case 8
                    Me.lblSV_9.Text = SV(PlotCount)
                    Me.lblEl_9.Text = El(PlotCount)
                    Me.lblAz_9.Text = Az(PlotCount)
                    Me.lblSNR_9.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_9.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_9.Height = SNR_HeightVal + PlotHgt * 2
                Case 9
                    Me.lblSV_10.Text = SV(PlotCount)
                    Me.lblEl_10.Text = El(PlotCount)
                    Me.lblAz_10.Text = Az(PlotCount)
                    Me.lblSNR_10.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_10.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_10.Height = SNR_HeightVal + PlotHgt * 2
                Case 10
                    Me.lblSV_11.Text = SV(PlotCount)
                    Me.lblEl_11.Text = El(PlotCount)
                    Me.lblAz_11.Text = Az(PlotCount)
                    Me.lblSNR_11.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_11.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_11.Height = SNR_HeightVal + PlotHgt * 2
                Case 11
                    Me.lblSV_12.Text = SV(PlotCount)
                    Me.lblEl_12.Text = El(PlotCount)
                    Me.lblAz_12.Text = Az(PlotCount)
                    Me.lblSNR_12.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_12.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_12.Height = SNR_HeightVal + PlotHgt * 2
                Case 12
                    Me.lblSV_13.Text = SV(PlotCount)
                    Me.lblEl_13.Text = El(PlotCount)
                    Me.lblAz_13.Text = Az(PlotCount)
                    Me.lblSNR_13.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_13.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_13.Height = SNR_HeightVal + PlotHgt * 2
                Case 13
                    Me.lblSV_14.Text = SV(PlotCount)
                    Me.lblEl_14.Text = El(PlotCount)
                    Me.lblAz_14.Text = Az(PlotCount)
                    Me.lblSNR_14.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_14.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_14.Height = SNR_HeightVal + PlotHgt * 2
                Case 14
                    Me.lblSV_15.Text = SV(PlotCount)
                    Me.lblEl_15.Text = El(PlotCount)
                    Me.lblAz_15.Text = Az(PlotCount)
                    Me.lblSNR_15.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_15.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_15.Height = SNR_HeightVal + PlotHgt * 2
                Case 15
                    Me.lblSV_16.Text = SV(PlotCount)
                    Me.lblEl_16.Text = El(PlotCount)
                    Me.lblAz_16.Text = Az(PlotCount)
                    Me.lblSNR_16.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_16.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_16.Height = SNR_HeightVal + PlotHgt * 2
                Case 16
                    Me.lblSV_17.Text = SV(PlotCount)
                    Me.lblEl_17.Text = El(PlotCount)
                    Me.lblAz_17.Text = Az(PlotCount)
                    Me.lblSNR_17.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_17.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_17.Height = SNR_HeightVal + PlotHgt * 2
                Case 17
                    Me.lblSV_18.Text = SV(PlotCount)
                    Me.lblEl_18.Text = El(PlotCount)
                    Me.lblAz_18.Text = Az(PlotCount)
                    Me.lblSNR_18.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_18.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_18.Height = SNR_HeightVal + PlotHgt * 2
                Case 18
                    Me.lblSV_19.Text = SV(PlotCount)
                    Me.lblEl_19.Text = El(PlotCount)
                    Me.lblAz_19.Text = Az(PlotCount)
                    Me.lblSNR_19.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_19.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_19.Height = SNR_HeightVal + PlotHgt * 2
                Case 19
                    Me.lblSV_20.Text = SV(PlotCount)
                    Me.lblEl_20.Text = El(PlotCount)
                    Me.lblAz_20.Text = Az(PlotCount)
                    Me.lblSNR_20.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_20.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_20.Height = SNR_HeightVal + PlotHgt * 2
                Case 20
                    Me.lblSV_21.Text = SV(PlotCount)
                    Me.lblEl_21.Text = El(PlotCount)
                    Me.lblAz_21.Text = Az(PlotCount)
                    Me.lblSNR_21.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_21.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_21.Height = SNR_HeightVal + PlotHgt * 2
                Case 21
                    Me.lblSV_22.Text = SV(PlotCount)
                    Me.lblEl_22.Text = El(PlotCount)
                    Me.lblAz_22.Text = Az(PlotCount)
                    Me.lblSNR_22.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_22.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_22.Height = SNR_HeightVal + PlotHgt * 2
                Case 22
                    Me.lblSV_23.Text = SV(PlotCount)
                    Me.lblEl_23.Text = El(PlotCount)
                    Me.lblAz_23.Text = Az(PlotCount)
                    Me.lblSNR_23.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_23.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_23.Height = SNR_HeightVal + PlotHgt * 2
                Case 23
                    Me.lblSV_24.Text = SV(PlotCount)
                    Me.lblEl_24.Text = El(PlotCount)
                    Me.lblAz_24.Text = Az(PlotCount)
                    Me.lblSNR_24.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_24.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_24.Height = SNR_HeightVal + PlotHgt * 2
                Case 24
                    Me.lblSV_25.Text = SV(PlotCount)
                    Me.lblEl_25.Text = El(PlotCount)
                    Me.lblAz_25.Text = Az(PlotCount)
                    Me.lblSNR_25.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_25.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_25.Height = SNR_HeightVal + PlotHgt * 2
                Case 25
                    Me.lblSV_26.Text = SV(PlotCount)
                    Me.lblEl_26.Text = El(PlotCount)
                    Me.lblAz_26.Text = Az(PlotCount)
                    Me.lblSNR_26.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_26.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_26.Height = SNR_HeightVal + PlotHgt * 2
                Case 26
                    Me.lblSV_27.Text = SV(PlotCount)
                    Me.lblEl_27.Text = El(PlotCount)
                    Me.lblAz_27.Text = Az(PlotCount)
                    Me.lblSNR_27.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_27.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_27.Height = SNR_HeightVal + PlotHgt * 2
                Case 27
                    Me.lblSV_28.Text = SV(PlotCount)
                    Me.lblEl_28.Text = El(PlotCount)
                    Me.lblAz_28.Text = Az(PlotCount)
                    Me.lblSNR_28.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_28.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_28.Height = SNR_HeightVal + PlotHgt * 2
                Case 28
                    Me.lblSV_29.Text = SV(PlotCount)
                    Me.lblEl_29.Text = El(PlotCount)
                    Me.lblAz_29.Text = Az(PlotCount)
                    Me.lblSNR_29.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_29.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_29.Height = SNR_HeightVal + PlotHgt * 2
                Case 29
                    Me.lblSV_30.Text = SV(PlotCount)
                    Me.lblEl_30.Text = El(PlotCount)
                    Me.lblAz_30.Text = Az(PlotCount)
                    Me.lblSNR_30.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_30.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_30.Height = SNR_HeightVal + PlotHgt * 2
                Case 30
                    Me.lblSV_31.Text = SV(PlotCount)
                    Me.lblEl_31.Text = El(PlotCount)
                    Me.lblAz_31.Text = Az(PlotCount)
                    Me.lblSNR_31.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_31.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_31.Height = SNR_HeightVal + PlotHgt * 2
                Case 31
                    Me.lblSV_32.Text = SV(PlotCount)
                    Me.lblEl_32.Text = El(PlotCount)
                    Me.lblAz_32.Text = Az(PlotCount)
                    Me.lblSNR_32.Text = SNR(PlotCount)
                    If (SNR(PlotCount) = "") Then PlotHgt = 0 Else PlotHgt = CInt(SNR(PlotCount))
                    lblSNR_32.Top = SNR_TopVal - PlotHgt * 2
                    lblSNR_32.Height = SNR_HeightVal + PlotHgt * 2
            End Select
        Next PlotCount

        'Force display refresh
        Me.pnlSatChart.Update()
    End Sub

    ''' <summary>
    ''' Reads the RMC sentence field by field and updates the time, status, position, speed, course
    ''' and date labels as each field arrives. The remaining fields are only stored.
    ''' </summary>
    Private Sub Parse_RMC() '(Recommended Minimum GPS/transit Data)
        ' A failing conversion skips only its own statement, so the remaining fields are still
        ' read and shown.
        On Error Resume Next
        ' NMEA_Msg must be set before the first GetNextValue call, because that call starts
        ' reading the sentence with the message ID field.
        NMEA_Msg = Me.NMEA_RMC
        RMC_MID = GetNextValue()
        RMC_UTC = GetNextValue()
        ' The same UTC field is passed both to ConvertTime and to ConvLocTime, which feed two
        ' different labels.
        Me.lblTime.Text = ConvertTime(RMC_UTC)
        Me.lblLocTime.Text = ConvLocTime(RMC_UTC)
        RMC_Stat = GetNextValue()
        ' Any status other than "A", including an empty field, is shown as Invalid.
        If (RMC_Stat = "A") Then Me.lblStatus.Text = "Valid" Else Me.lblStatus.Text = "Invalid"
        RMC_Lat = GetNextValue()
        Me.lblLatitude.Text = CalcLatLon(RMC_Lat)

        RMC_N_S = GetNextValue()
        ' The hemisphere letter is put in front of the converted latitude, for example "N "
        ' followed by the CalcLatLon text. If the field is neither N nor S, as when it is empty,
        ' the whole latitude label is cleared.
        If (RMC_N_S = "N" Or RMC_N_S = "S") Then Me.lblLatitude.Text = Me.lblLatitude.Text.Insert(0, RMC_N_S & " ") Else Me.lblLatitude.Text = "" '<---REVISED (2013-12-11)

        RMC_Lon = GetNextValue()
        Me.lblLongitude.Text = CalcLatLon(RMC_Lon)

        RMC_E_W = GetNextValue()
        ' Longitude follows the same rule with E or W, and the label is cleared when the letter is
        ' missing.
        If (RMC_E_W = "E" Or RMC_E_W = "W") Then Me.lblLongitude.Text = Me.lblLongitude.Text.Insert(0, RMC_E_W & " ") Else Me.lblLongitude.Text = "" '<---REVISED (2013-12-11)
        RMC_SoG = Me.GetNextValue()
        If (RMC_SoG = "") Then
            Me.lblSpeed.Text = "0 mph"
        Else
            ' CInt rounds the knots to a whole number before scaling. Example: "12.6" becomes 13,
            ' and 13 * 1.15 shows as "14.95 mph". An empty field skips the conversion and shows "0
            ' mph".
            Me.lblSpeed.Text = CInt(RMC_SoG) * 1.15 & " mph" 'Knots converted to mph
        End If
        RMC_CoG = Me.GetNextValue()
        If (RMC_CoG = "") Then
            Me.lblCourse.Text = "0 deg"
        Else
            ' The course is shown as received, without conversion. An empty field is shown as "0
            ' deg".
            Me.lblCourse.Text = RMC_CoG & " deg"
        End If
        RMC_Date = GetNextValue()
        ' The date field is passed through ConvertDate before it is displayed.
        Me.lblDate.Text = ConvertDate(RMC_Date)

        ' These last three fields are read only to keep their form fields current; nothing in this
        ' file displays them.
        RMC_MagVar = GetNextValue()
        RMC_VarSens = GetNextValue()
        RMC_Mode = GetNextValue()
    End Sub

    ''' <summary>
    ''' Stores the ten fields of the VTG sentence in order into the VTG_ form fields, without
    ''' updating any label.
    ''' </summary>
    Private Sub Parse_VTG() '(Course Over Ground & Ground Speed)
        On Error Resume Next
        ' As in Parse_RMC, NMEA_Msg has to point at the sentence before GetNextValue is called.
        NMEA_Msg = Me.NMEA_VTG
        VTG_MID = GetNextValue()
        VTG_TCoG = GetNextValue() 'Track made good in degrees True (nominally North) - soft alternate to RMC_CoG
        ' Each value is followed by its unit or reference letter field. Skipping any of these
        ' reads would shift every later value into the wrong variable.
        VTG_Tref = GetNextValue()
        VTG_MCoG = GetNextValue() 'Track made good in degrees Magnetic (nominally North) 
        VTG_Mref = GetNextValue()
        VTG_NSoG = GetNextValue() 'Speed over ground in knots
        VTG_Nref = GetNextValue() 'Nautical measurement (knots)
        ' A kilometre-per-hour figure that needs no conversion, unlike the knots-to-mph step in
        ' Parse_RMC.
        VTG_KSoG = GetNextValue() 'Speed over ground in kilometer per hour (KPH) - soft alternate to RMC_SoG
        VTG_Kref = GetNextValue()
        VTG_Mode = GetNextValue()
    End Sub
    '---------------------Display of NMEA_GGA
    Private Sub Display_GGA()
        ' The text starts with whatever DisplayWidth holds, and each field is then appended as its
        ' own CRLF-terminated line.
        Dim tempstr As String = Me.DisplayWidth

        ' Every caption is padded to the same width so the values start in one column. The fields
        ' are shown as stored, with no unit conversion or formatting.
        tempstr += "Message ID:              " & Me.GGA_MID & vbCrLf
        tempstr += "UTC Time:                " & Me.GGA_UTC & vbCrLf
        tempstr += "Latitude:                " & Me.GGA_Lat & vbCrLf
        tempstr += "North/South:             " & Me.GGA_N_S & vbCrLf
        tempstr += "Longitude:               " & Me.GGA_Lon & vbCrLf
        tempstr += "East/West:               " & Me.GGA_E_W & vbCrLf
        tempstr += "Position Fix:            " & Me.GGA_Fix & vbCrLf
        tempstr += "Satellites Used:         " & Me.GGA_SatUsd & vbCrLf
        tempstr += "HDOP:                    " & Me.GGA_HDOP & vbCrLf
        tempstr += "MSL Altitude:            " & Me.GGA_Alt & vbCrLf
        tempstr += "Units:                   " & Me.GGA_A_Unts & vbCrLf
        tempstr += "GeoID Separation:        " & Me.GGA_GeoID & vbCrLf
        tempstr += "Units:                   " & Me.GGA_G_Unts & vbCrLf
        tempstr += "Age of Diff. Corr.:      " & Me.GGA_ADC & vbCrLf
        tempstr += "Diff. Ref. StationID:    " & Me.GGA_DRID & vbCrLf

        ' Assigning the whole string at once replaces anything previously shown in lblRdData, such
        ' as another sentence's listing.
        Me.lblRdData.Text = tempstr

    End Sub
    '---------------------Display of NMEA_GLL
    Private Sub Display_GLL()
        ' Built the same way as Display_GGA, including the leading DisplayWidth text, so the two
        ' listings can share one label.
        Dim tempstr As String = Me.DisplayWidth

        tempstr += "Message ID:              " & Me.GLL_MID & vbCrLf
        tempstr += "Latitude:                " & Me.GLL_Lat & vbCrLf
        tempstr += "North/South:             " & Me.GLL_N_S & vbCrLf
        tempstr += "Longitude:               " & Me.GLL_Lon & vbCrLf
        tempstr += "East/West:               " & Me.GLL_E_W & vbCrLf
        ' The UTC time appears after the position lines here, unlike in the GGA listing.
        tempstr += "UTC Time:                " & Me.GLL_UTC & vbCrLf
        tempstr += "Data Status:             " & Me.GLL_Stat & vbCrLf
        tempstr += "Mode:                    " & Me.GLL_Mode & vbCrLf

        ' This overwrites lblRdData, so whichever Display routine runs last decides what the label
        ' shows.
        Me.lblRdData.Text = tempstr

    End Sub
End Class
