' Reads GGA, GLL and GSA sentence fields in their fixed order through GetNextValue and shows
' position, time, altitude, fix status, mode and satellites on the form's labels. Each parser
' first puts a sentence into NMEA_Msg, which the GetNextValue calls then work through, so the
' calls must stay in field order. Results go into shared form fields, and Parse_GSA caps its
' satellite list with the GGA_SatUsd count that Parse_GGA leaves behind. On Error Resume Next
' skips any statement that fails and carries on.
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    Private Sub Parse_GGA()
        On Error Resume Next
        NMEA_Msg = NMEA_GGA
        GGA_MID = GetNextValue()
        GGA_UTC = GetNextValue()
        lblTime.Text = ConvertTime(GGA_UTC)
        lblLocTime.Text = ConvLocTime(GGA_UTC)
        GGA_Lat = GetNextValue()
        lblLatitude.Text = CalcLatLon(GGA_Lat)
        GGA_N_S = GetNextValue()
        ' A hemisphere other than N or S, including an empty field, blanks the latitude instead of
        ' showing a value without a hemisphere.
        If ((GGA_N_S = "N") Or (GGA_N_S = "S")) Then
            lblLatitude.Text = lblLatitude.Text.Insert(0, (GGA_N_S & " "))
        Else
            lblLatitude.Text = ""
        End If
        GGA_Lon = GetNextValue()
        lblLongitude.Text = CalcLatLon(GGA_Lon)
        GGA_E_W = GetNextValue()
        If ((GGA_E_W = "E") Or (GGA_E_W = "W")) Then
            lblLongitude.Text = lblLongitude.Text.Insert(0, (GGA_E_W & " "))
        Else
            lblLongitude.Text = ""
        End If
        GGA_Fix = GetNextValue()
        GGA_SatUsd = GetNextValue()
        lblSatellites.Text = GGA_SatUsd & " used"
        GGA_HDOP = GetNextValue()
        GGA_Alt = GetNextValue()
        lblAltitude.Text = GGA_Alt
        ' CInt rounds, so 545.4 becomes 545 and the label reads 545.4 M (1788 ft). If the altitude
        ' is empty, CInt fails and is skipped, AltMet stays 0, and no feet text is added because
        ' the label is empty.
        Dim AltMet As Integer = CInt(GGA_Alt)
        GGA_A_Unts = GetNextValue()
        If Not lblAltitude.Text = "" Then
            lblAltitude.Text &= (" " & GGA_A_Unts)
            If UCase(GGA_A_Unts) = "M" Then
                lblAltitude.Text &= (" (" & Format((AltMet * 3.2808399), "0") & " ft)")
            End If
        End If
        GGA_GeoID = GetNextValue()
        GGA_G_Unts = GetNextValue()
        GGA_ADC = GetNextValue()
        GGA_DRID = GetNextValue()
    End Sub
    Private Sub Parse_GLL()
        On Error Resume Next
        NMEA_Msg = NMEA_GLL
        GLL_MID = GetNextValue()
        GLL_Lat = GetNextValue()
        lblLatitude.Text = CalcLatLon(GLL_Lat)
        GLL_N_S = GetNextValue()
        If ((GLL_N_S = "N") Or (GLL_N_S = "S")) Then
            lblLatitude.Text = lblLatitude.Text.Insert(0, (GLL_N_S & " "))
        Else
            lblLatitude.Text = ""
        End If
        GLL_Lon = GetNextValue()
        lblLongitude.Text = CalcLatLon(GLL_Lon)
        GLL_E_W = GetNextValue()
        If ((GLL_E_W = "E") Or (GLL_E_W = "W")) Then
            lblLongitude.Text = lblLongitude.Text.Insert(0, (GLL_E_W & " "))
        Else
            lblLongitude.Text = ""
        End If
        GLL_UTC = GetNextValue()
        lblTime.Text = ConvertTime(GLL_UTC)
        lblLocTime.Text = ConvLocTime(GLL_UTC)
        GLL_Stat = GetNextValue()
        ' Only status A counts as valid; V or an empty field shows Invalid.
        If (GLL_Stat = "A") Then
            lblStatus.Text = "Valid"
        Else
            lblStatus.Text = "Invalid"
        End If
        GLL_Mode = GetNextValue()
    End Sub
    Private Sub Parse_GSA()
        On Error Resume Next
        Dim i As Integer = 0
        Dim LocMID As String
        Dim NMEASent As String
        Dim SValue As String = ""
        NMEASent = NMEA_GSA
        LocMID = ""
        ' GSA_MID and GSA_SatMrk need at least three elements, and SatUsed needs room for
        ' the GGA satellite count.
        GSA_MID(0) = ""
        GSA_MID(1) = ""
        GSA_MID(2) = ""
        GSA_SatMrk(0) = 0
        GSA_SatMrk(1) = 0
        GSA_SatMrk(2) = 0
        ' NMEA_GSA may hold several GSA sentences. Each pass cuts one out, from its $ up to the
        ' CRLF, and keeps the rest. If there is no $, or no CRLF after it, the remainder is
        ' cleared, so that pass is the last.
        Do While NMEASent.Contains("GSA")
            Dim iPt1 As Integer = 0
            Dim iPt2 As Integer = 0
            iPt1 = InStr(NMEASent, "$")
            iPt2 = InStr(NMEASent, vbCrLf)
            If ((iPt1 > 0) And (iPt2 > iPt1)) Then
                NMEA_Msg = Mid(NMEASent, iPt1, iPt2)
                NMEASent = Mid(NMEASent, (iPt2 + 2))
            Else
                NMEASent = ""
            End If
            LocMID = GetNextValue()
            GSA_Mode1 = GetNextValue()
            lblMode.Text = DetermineMode1(GSA_Mode1)
            GSA_Mode2 = GetNextValue()
            lblMode.Text &= DetermineMode2(GSA_Mode2)
            ' Non-empty fields without a dot are taken as satellite IDs, and the first dotted
            ' field is PDOP. i is not reset between sentences, so a later sentence's IDs are
            ' appended to SatUsed after the earlier ones.
            Do
                SValue = GetNextValue()
                If Not (SValue = "") And Not SValue.Contains(".") Then
                    SatUsed(i) = SValue
                    i += 1
                End If
            Loop While (Not (NMEA_Msg = "") And (Not SValue.Contains(".") And (i < CInt(GGA_SatUsd))))
            ' Skips the remaining empty satellite slots until PDOP is reached.
            Do While (Not (NMEA_Msg = "") And Not SValue.Contains("."))
                SValue = GetNextValue()
            Loop
            If SValue.Contains(".") Then
                GSA_PDOP = SValue
                GSA_HDOP = GetNextValue()
                GSA_VDOP = GetNextValue()
            End If
            ' Keeps up to three distinct LocMID values, each with the running count i. For
            ' example, 4 satellites and then 3 give marks 4 and 7, where each sentence's run ends
            ' in SatUsed.
            If (GSA_MID(0) = "") Then
                GSA_MID(0) = LocMID
                GSA_SatMrk(0) = i
            ElseIf ((GSA_MID(1) = "") And Not (GSA_MID(0) = LocMID)) Then
                GSA_MID(1) = LocMID
                GSA_SatMrk(1) = i
            ElseIf ((GSA_MID(2) = "") And Not (GSA_MID(0) = LocMID) And Not (GSA_MID(1) = LocMID)) Then
                GSA_MID(2) = LocMID
                GSA_SatMrk(2) = i
            End If
        Loop
    End Sub
End Class
