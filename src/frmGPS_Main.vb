Imports System.IO
Imports System.Threading
Imports System.IO.Ports
Imports wyDay.Controls
Imports System.Reflection
Imports System.Text
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblAz_28 As System.Windows.Forms.Label
    Friend WithEvents lblAz_27 As System.Windows.Forms.Label
    Friend WithEvents lblAz_26 As System.Windows.Forms.Label
    Friend WithEvents lblAz_25 As System.Windows.Forms.Label
    Friend WithEvents lblEl_32 As System.Windows.Forms.Label
    Friend WithEvents lblEl_31 As System.Windows.Forms.Label
    Friend WithEvents lblEl_30 As System.Windows.Forms.Label
    Friend WithEvents lblEl_29 As System.Windows.Forms.Label
    Friend WithEvents lblEl_28 As System.Windows.Forms.Label
    Friend WithEvents lblEl_27 As System.Windows.Forms.Label
    Friend WithEvents lblEl_26 As System.Windows.Forms.Label
    Friend WithEvents lblEl_25 As System.Windows.Forms.Label
    Friend WithEvents lblSV_32 As System.Windows.Forms.Label
    Friend WithEvents lblSV_31 As System.Windows.Forms.Label
    Friend WithEvents lblSV_30 As System.Windows.Forms.Label
    Friend WithEvents lblSV_28 As System.Windows.Forms.Label
    Friend WithEvents lblSV_27 As System.Windows.Forms.Label
    Friend WithEvents lblSV_26 As System.Windows.Forms.Label
    Friend WithEvents lblSV_25 As System.Windows.Forms.Label
    Friend WithEvents lblSV_29 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_32 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_31 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_30 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_29 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_28 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_27 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_26 As System.Windows.Forms.Label
    Friend WithEvents lblSNR_25 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_32 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_31 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_30 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_29 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_28 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_27 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_26 As System.Windows.Forms.Label
    Friend WithEvents lblPPS_25 As System.Windows.Forms.Label
    Friend WithEvents cboPortList As System.Windows.Forms.ComboBox
    Friend WithEvents lblDataGuide_or As System.Windows.Forms.Label
    Friend WithEvents lblDataGuide_TM As System.Windows.Forms.Label
    Friend WithEvents lblDataGuide_GM As System.Windows.Forms.Label

    ''' <summary>
    ''' The Windows tick count is an unsigned 32-bit millisecond value that wraps to zero about
    ''' every 49.7 days. Take elapsed time as the difference of two readings rather than by
    ''' comparing absolute values.
    ''' </summary>
    Public Declare Function GetTickCount Lib "kernel32" () As UInteger    '   Millisecond timer.

    ''' <summary>
    ''' This binds the ANSI entry point, so file names and paths are converted to the system code
    ''' page, and characters outside it may not survive. By the Win32 contract, a result of 32 or
    ''' less means the launch failed. The strings are only read, so they go as plain LPStr: a
    ''' Declare's default by-reference string copy-back fails on Nothing under Mono.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpOperation As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFile As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpParameters As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ' Module Type Constants (ModuleType)
    Private Const SR As Integer = 1       '   Standard Read Mode (NMEA Messages).
    Private Const SG As Integer = 2       '   One NMEA GSV message per second.
    Private Const R4 As Integer = 3       '   Read FW4.XX Custom ASCII
    Private Const F4 As Integer = 4       '   Factory FW4.XX Test
    Private Const RM As Integer = 5       '   MTK System NMEA message
    Private Const FM As Integer = 6       '   MTK Factory NMEA message
    Private Const GM As Integer = 7       '   GM Firmware (in development).
    Private Const TM As Integer = 8       '   TM Firmware (in development).

    '   Test Mode Constants
    Private Const SF3 As Integer = 1      '   Read SF3 Factory Test Mode.
    ''' <summary>
    ''' These values reuse 1 to 3, which SR, SG and R4 also use. A test mode and a read mode must
    ''' therefore never share a variable or be compared with each other.
    ''' </summary>
    Private Const SF4 As Integer = 2      '   Read SF4 Factory Test Mode.
    Private Const MTK As Integer = 3      '   Test MTK GPS Module with Si3

    '   Satellite Display Constants
    Private Const SatDsply12 As Integer = 1
    ''' <summary>
    ''' Each step adds four satellite slots: slots = 8 + 4 × value. For example, SatDsply12 = 1
    ''' gives 8 + 4 = 12, and SatDsply28 = 5 gives 8 + 20 = 28. The largest setting, 32, matches the
    ''' highest label number declared above.
    ''' </summary>
    Private Const SatDsply16 As Integer = 2
    Private Const SatDsply20 As Integer = 3
    Private Const SatDsply24 As Integer = 4
    Private Const SatDsply28 As Integer = 5
    Private Const SatDsply32 As Integer = 6
    ''' <summary>
    ''' Like the other Integer fields it starts at 0, which no display constant uses.
    ''' </summary>
    Private PrevSatDisplay As Integer                       '   Tracks which satellites were displayed before a window resize, so they are not cleared.

    Private WriteCmd As String

    '   Tracks whether form has been resized.
    Private blnFormResized As Boolean

    '   Tracks whether Application Window is in its normal state.
    Private blnAppWinStNrml As Boolean

    '   Previous window state.
    Private PrevWindowState As Integer

    '   SNR Constants
    Private Const SNR_TopVal As Integer = 132
    Private Const SNR_HeightVal As Integer = 15

    Private comPortStream As Stream

End Class
