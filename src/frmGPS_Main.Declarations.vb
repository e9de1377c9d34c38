' Holds the form's shared state for reading GPS NMEA sentences. The state covers one set of string
' fields per sentence type (GGA, GLL, GSA, GSV, RMC, VTG), arrays for satellite details, flags for
' sending message IDs, and the active baud and serial-port choice. The fields are class-level, so
' every part of this partial class reads and writes the same copies. The constructor builds the
' designer controls, and Dispose releases the designer's component container before the base
' form's cleanup.
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

    'Global NMEA variables
    Dim NMEA_Msg As String = ""
    Dim NMEA_GGA As String = ""
    Dim NMEA_GLL As String = ""
    Dim NMEA_GSA As String = ""
    Dim NMEA_GSV As String = ""
    Dim NMEA_RMC As String = ""
    Dim NMEA_VTG As String = ""
    Dim TempRdBuffer As String = ""
    ''' <summary>
    ''' Kept as a string, starting at "1", rather than as a number.
    ''' </summary>
    Dim NextGSV As String = "1"
    Dim ReadMode As String = ""
    Dim PrevRdMode As String = ""
    Dim DisplayWidth As String = ""
    Dim ModuleType As Integer = 0
    Dim ModuleTest As Integer = 0

    'Variables to determine when to send/resend MID's
    Dim strWriteMID As String = "0"
    Dim blnGetFWversion As Boolean = True
    Dim blnReceiving As Boolean = True
    Dim blnCOM_Selected As Boolean = False

    'GGA Message Section
    Dim GGA_MID As String = ""
    Dim GGA_UTC As String = ""
    Dim GGA_Lat As String = ""
    Dim GGA_N_S As String = ""
    Dim GGA_Lon As String = ""
    Dim GGA_E_W As String = ""
    Dim GGA_Fix As String = ""
    ''' <summary>
    ''' Starts as "0" rather than empty, unlike the other GGA fields.
    ''' </summary>
    Dim GGA_SatUsd As String = "0"
    Dim GGA_HDOP As String = ""
    Dim GGA_Alt As String = ""
    Dim GGA_A_Unts As String = ""
    Dim GGA_GeoID As String = ""
    Dim GGA_G_Unts As String = ""
    Dim GGA_ADC As String = ""
    Dim GGA_DRID As String = ""

    'GLL Message Section
    Dim GLL_MID As String = ""
    Dim GLL_Lat As String = ""
    Dim GLL_N_S As String = ""
    Dim GLL_Lon As String = ""
    Dim GLL_E_W As String = ""
    Dim GLL_UTC As String = ""
    Dim GLL_Stat As String = ""
    Dim GLL_Mode As String = ""

    'GSA Message Section
    Dim GSA_MID(3) As String
    Dim GSA_SatMrk(3) As Integer
    Dim GSA_Mode1 As String = ""
    Dim GSA_Mode2 As String = ""
    Dim GSA_PDOP As String = ""
    Dim GSA_HDOP As String = ""
    Dim GSA_VDOP As String = ""
    ''' <summary>
    ''' Bound 34 gives 35 elements, indexes 0 to 34.
    ''' </summary>
    Dim SatUsed(34) As String

    'GSV Message Section
    Dim GSV_MID(3) As String
    Dim GSV_Cnt(3) As String
    Dim GSV_Num(3) As String
    Dim GSV_Tot(3) As String
    ''' <summary>
    ''' SV, El, Az and SNR share the same bound of 35 elements, so one index can address the same
    ''' slot in each.
    ''' </summary>
    Dim SV(34) As String
    Dim El(34) As String
    Dim Az(34) As String
    Dim SNR(34) As String
    Dim TotSat As Integer = 0

    'RMC Message Section
    Dim RMC_MID As String = ""
    Dim RMC_UTC As String = ""
    Dim RMC_Stat As String = ""
    Dim RMC_Lat As String = ""
    Dim RMC_N_S As String = ""
    Dim RMC_Lon As String = ""
    Dim RMC_E_W As String = ""
    Dim RMC_SoG As String = ""
    Dim RMC_CoG As String = ""
    Dim RMC_Date As String = ""
    Dim RMC_MagVar As String = ""
    Dim RMC_VarSens As String = ""
    Dim RMC_Mode As String = ""

    'VTG Message Section
    Dim VTG_MID As String = ""
    Dim VTG_TCoG As String = ""
    Dim VTG_Tref As String = ""
    Dim VTG_MCoG As String = ""
    Dim VTG_Mref As String = ""
    Dim VTG_NSoG As String = ""
    Dim VTG_Nref As String = ""
    Dim VTG_KSoG As String = ""
    Dim VTG_Kref As String = ""
    Dim VTG_Mode As String = ""

    'Baud variable - Used to adjust baud of GPS device
    Dim ActiveBaud As Integer = 9600        'The current Baud of the GPS device

    'ChangeSerialPort Variable - Used to indicate whether the active serial port should change
    Dim ChangeSerialPort As Boolean = True

#End Region

    ''' <summary>
    ''' InitializeComponent must run first, or the form's controls do not exist yet.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Managed components are released only on an explicit dispose. The Nothing check
            ' covers forms with no designer components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
