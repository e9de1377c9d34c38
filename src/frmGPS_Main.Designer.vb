Partial Class frmGPS_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGPS_Main))
        Me.RD_Tmr = New System.Windows.Forms.Timer(Me.components)
        Me.pnlAppWindow = New System.Windows.Forms.Panel()
        Me.lblDataGuide_or = New System.Windows.Forms.Label()
        Me.lblDataGuide_TM = New System.Windows.Forms.Label()
        Me.lblDataGuide_GM = New System.Windows.Forms.Label()
        Me.cboPortList = New System.Windows.Forms.ComboBox()
        Me.pnlSatChart = New System.Windows.Forms.Panel()
        Me.lblC_No = New System.Windows.Forms.Label()
        Me.lblAz = New System.Windows.Forms.Label()
        Me.lblEl = New System.Windows.Forms.Label()
        Me.lblAz_32 = New System.Windows.Forms.Label()
        Me.lblAz_31 = New System.Windows.Forms.Label()
        Me.lblAz_30 = New System.Windows.Forms.Label()
        Me.lblAz_29 = New System.Windows.Forms.Label()
        Me.lblAz_28 = New System.Windows.Forms.Label()
        Me.lblAz_27 = New System.Windows.Forms.Label()
        Me.lblAz_26 = New System.Windows.Forms.Label()
        Me.lblAz_25 = New System.Windows.Forms.Label()
        Me.lblEl_32 = New System.Windows.Forms.Label()
        Me.lblEl_31 = New System.Windows.Forms.Label()
        Me.lblEl_30 = New System.Windows.Forms.Label()
        Me.lblEl_29 = New System.Windows.Forms.Label()
        Me.lblEl_28 = New System.Windows.Forms.Label()
        Me.lblEl_27 = New System.Windows.Forms.Label()
        Me.lblEl_26 = New System.Windows.Forms.Label()
        Me.lblEl_25 = New System.Windows.Forms.Label()
        Me.lblSV_32 = New System.Windows.Forms.Label()
        Me.lblSV_31 = New System.Windows.Forms.Label()
        Me.lblSV_30 = New System.Windows.Forms.Label()
        Me.lblSV_28 = New System.Windows.Forms.Label()
        Me.lblSV_27 = New System.Windows.Forms.Label()
        Me.lblSV_26 = New System.Windows.Forms.Label()
        Me.lblSV_25 = New System.Windows.Forms.Label()
        Me.lblSV_29 = New System.Windows.Forms.Label()
        Me.lblSNR_32 = New System.Windows.Forms.Label()
        Me.lblSNR_31 = New System.Windows.Forms.Label()
        Me.lblSNR_30 = New System.Windows.Forms.Label()
        Me.lblSNR_29 = New System.Windows.Forms.Label()
        Me.lblSNR_28 = New System.Windows.Forms.Label()
        Me.lblSNR_27 = New System.Windows.Forms.Label()
        Me.lblSNR_26 = New System.Windows.Forms.Label()
        Me.lblSNR_25 = New System.Windows.Forms.Label()
        Me.lblSNR_1 = New System.Windows.Forms.Label()
        Me.lblAz_24 = New System.Windows.Forms.Label()
        Me.lblAz_23 = New System.Windows.Forms.Label()
        Me.lblAz_22 = New System.Windows.Forms.Label()
        Me.lblAz_21 = New System.Windows.Forms.Label()
        Me.lblEl_24 = New System.Windows.Forms.Label()
        Me.lblEl_23 = New System.Windows.Forms.Label()
        Me.lblEl_22 = New System.Windows.Forms.Label()
        Me.lblEl_21 = New System.Windows.Forms.Label()
        Me.lblAz_20 = New System.Windows.Forms.Label()
        Me.lblAz_19 = New System.Windows.Forms.Label()
        Me.lblAz_18 = New System.Windows.Forms.Label()
        Me.lblAz_17 = New System.Windows.Forms.Label()
        Me.lblAz_16 = New System.Windows.Forms.Label()
        Me.lblAz_15 = New System.Windows.Forms.Label()
        Me.lblAz_14 = New System.Windows.Forms.Label()
        Me.lblAz_13 = New System.Windows.Forms.Label()
        Me.lblAz_12 = New System.Windows.Forms.Label()
        Me.lblAz_11 = New System.Windows.Forms.Label()
        Me.lblAz_10 = New System.Windows.Forms.Label()
        Me.lblAz_9 = New System.Windows.Forms.Label()
        Me.lblAz_8 = New System.Windows.Forms.Label()
        Me.lblAz_7 = New System.Windows.Forms.Label()
        Me.lblAz_6 = New System.Windows.Forms.Label()
        Me.lblAz_5 = New System.Windows.Forms.Label()
        Me.lblAz_4 = New System.Windows.Forms.Label()
        Me.lblAz_3 = New System.Windows.Forms.Label()
        Me.lblAz_2 = New System.Windows.Forms.Label()
        Me.lblAz_1 = New System.Windows.Forms.Label()
        Me.lblEl_20 = New System.Windows.Forms.Label()
        Me.lblEl_19 = New System.Windows.Forms.Label()
        Me.lblEl_18 = New System.Windows.Forms.Label()
        Me.lblEl_17 = New System.Windows.Forms.Label()
        Me.lblEl_16 = New System.Windows.Forms.Label()
        Me.lblEl_15 = New System.Windows.Forms.Label()
        Me.lblEl_14 = New System.Windows.Forms.Label()
        Me.lblEl_13 = New System.Windows.Forms.Label()
        Me.lblEl_12 = New System.Windows.Forms.Label()
        Me.lblEl_11 = New System.Windows.Forms.Label()
        Me.lblEl_10 = New System.Windows.Forms.Label()
        Me.lblEl_9 = New System.Windows.Forms.Label()
        Me.lblEl_8 = New System.Windows.Forms.Label()
        Me.lblEl_7 = New System.Windows.Forms.Label()
        Me.lblEl_6 = New System.Windows.Forms.Label()
        Me.lblEl_5 = New System.Windows.Forms.Label()
        Me.lblEl_4 = New System.Windows.Forms.Label()
        Me.lblEl_3 = New System.Windows.Forms.Label()
        Me.lblEl_2 = New System.Windows.Forms.Label()
        Me.lblEl_1 = New System.Windows.Forms.Label()
        Me.lblSV_12 = New System.Windows.Forms.Label()
        Me.lblSV_11 = New System.Windows.Forms.Label()
        Me.lblSV_10 = New System.Windows.Forms.Label()
        Me.lblSV_8 = New System.Windows.Forms.Label()
        Me.lblSV_7 = New System.Windows.Forms.Label()
        Me.lblSV_6 = New System.Windows.Forms.Label()
        Me.lblSV_5 = New System.Windows.Forms.Label()
        Me.lblSV_4 = New System.Windows.Forms.Label()
        Me.lblSV_3 = New System.Windows.Forms.Label()
        Me.lblSV_2 = New System.Windows.Forms.Label()
        Me.lblSV_1 = New System.Windows.Forms.Label()
        Me.lblSV_9 = New System.Windows.Forms.Label()
        Me.lblSV_24 = New System.Windows.Forms.Label()
        Me.lblSV_23 = New System.Windows.Forms.Label()
        Me.lblSV_22 = New System.Windows.Forms.Label()
        Me.lblSV_21 = New System.Windows.Forms.Label()
        Me.lblSV_20 = New System.Windows.Forms.Label()
        Me.lblSV_19 = New System.Windows.Forms.Label()
        Me.lblSV_18 = New System.Windows.Forms.Label()
        Me.lblSV_17 = New System.Windows.Forms.Label()
        Me.lblSV_16 = New System.Windows.Forms.Label()
        Me.lblSV_15 = New System.Windows.Forms.Label()
        Me.lblSV_14 = New System.Windows.Forms.Label()
        Me.lblSV_13 = New System.Windows.Forms.Label()
        Me.lblSNR_23 = New System.Windows.Forms.Label()
        Me.lblSNR_22 = New System.Windows.Forms.Label()
        Me.lblSNR_21 = New System.Windows.Forms.Label()
        Me.lblSNR_20 = New System.Windows.Forms.Label()
        Me.lblSNR_19 = New System.Windows.Forms.Label()
        Me.lblSNR_18 = New System.Windows.Forms.Label()
        Me.lblSNR_17 = New System.Windows.Forms.Label()
        Me.lblSNR_16 = New System.Windows.Forms.Label()
        Me.lblSNR_15 = New System.Windows.Forms.Label()
        Me.lblSNR_14 = New System.Windows.Forms.Label()
        Me.lblSNR_13 = New System.Windows.Forms.Label()
        Me.lblSNR_12 = New System.Windows.Forms.Label()
        Me.lblSNR_11 = New System.Windows.Forms.Label()
        Me.lblSNR_10 = New System.Windows.Forms.Label()
        Me.lblSNR_9 = New System.Windows.Forms.Label()
        Me.lblSNR_8 = New System.Windows.Forms.Label()
        Me.lblSNR_7 = New System.Windows.Forms.Label()
        Me.lblSNR_6 = New System.Windows.Forms.Label()
        Me.lblSNR_5 = New System.Windows.Forms.Label()
        Me.lblSNR_4 = New System.Windows.Forms.Label()
        Me.lblSNR_3 = New System.Windows.Forms.Label()
        Me.lblSNR_2 = New System.Windows.Forms.Label()
        Me.lblSV = New System.Windows.Forms.Label()
        Me.lblSNR_24 = New System.Windows.Forms.Label()
        Me.cboRestart = New System.Windows.Forms.ComboBox()
        Me.cboSelectBaud = New System.Windows.Forms.ComboBox()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.AutomaticUpdater1 = New wyDay.Controls.AutomaticUpdater()
        Me.lblCourse = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.lblAltitude = New System.Windows.Forms.Label()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.lblSatellites = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblLocTime = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cboSelectRdMd = New System.Windows.Forms.ComboBox()
        Me.pnlPolarPlots = New System.Windows.Forms.Panel()
        Me.lblPPS_32 = New System.Windows.Forms.Label()
        Me.lblPPS_31 = New System.Windows.Forms.Label()
        Me.lblPPS_30 = New System.Windows.Forms.Label()
        Me.lblPPS_29 = New System.Windows.Forms.Label()
        Me.lblPPS_28 = New System.Windows.Forms.Label()
        Me.lblPPS_27 = New System.Windows.Forms.Label()
        Me.lblPPS_26 = New System.Windows.Forms.Label()
        Me.lblPPS_25 = New System.Windows.Forms.Label()
        Me.lblPPS_24 = New System.Windows.Forms.Label()
        Me.lblPPS_23 = New System.Windows.Forms.Label()
        Me.lblPPS_22 = New System.Windows.Forms.Label()
        Me.lblPPS_21 = New System.Windows.Forms.Label()
        Me.lblPPS_20 = New System.Windows.Forms.Label()
        Me.lblPPS_19 = New System.Windows.Forms.Label()
        Me.lblPPS_18 = New System.Windows.Forms.Label()
        Me.lblPPS_17 = New System.Windows.Forms.Label()
        Me.lblPPS_16 = New System.Windows.Forms.Label()
        Me.lblPPS_15 = New System.Windows.Forms.Label()
        Me.lblPPS_14 = New System.Windows.Forms.Label()
        Me.lblPPS_13 = New System.Windows.Forms.Label()
        Me.lblPPS_12 = New System.Windows.Forms.Label()
        Me.lblPPS_11 = New System.Windows.Forms.Label()
        Me.lblPPS_10 = New System.Windows.Forms.Label()
        Me.lblPPS_9 = New System.Windows.Forms.Label()
        Me.lblPPS_8 = New System.Windows.Forms.Label()
        Me.lblPPS_7 = New System.Windows.Forms.Label()
        Me.lblPPS_6 = New System.Windows.Forms.Label()
        Me.lblPPS_5 = New System.Windows.Forms.Label()
        Me.lblPPS_4 = New System.Windows.Forms.Label()
        Me.lblPPS_3 = New System.Windows.Forms.Label()
        Me.lblPPS_2 = New System.Windows.Forms.Label()
        Me.lblPPS_1 = New System.Windows.Forms.Label()
        Me.pnlRdData = New System.Windows.Forms.Panel()
        Me.lblRdData = New System.Windows.Forms.Label()
        Me.pbxSystemManual = New System.Windows.Forms.PictureBox()
        Me.pbxBeltaroWebsite = New System.Windows.Forms.PictureBox()
        Me.pbxBeltaroWebsiteEn = New System.Windows.Forms.PictureBox()
        Me.pbxSystemManualEn = New System.Windows.Forms.PictureBox()
        Me.pbxMapItUp = New System.Windows.Forms.PictureBox()
        Me.pbxMapItDn = New System.Windows.Forms.PictureBox()
        Me.pbxSoftwareHelp = New System.Windows.Forms.PictureBox()
        Me.pbxSoftwareHelpEn = New System.Windows.Forms.PictureBox()
        Me.pbxGPS_Paused = New System.Windows.Forms.PictureBox()
        Me.pbxGPS_Reading = New System.Windows.Forms.PictureBox()
        Me.pbxModuleGuide = New System.Windows.Forms.PictureBox()
        Me.pbxModuleGuideEn = New System.Windows.Forms.PictureBox()
        Me.Init_Tmr = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAutoUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.USB_VCP = New System.IO.Ports.SerialPort(Me.components)
        Me.pnlAppWindow.SuspendLayout()
        Me.pnlSatChart.SuspendLayout()
        CType(Me.AutomaticUpdater1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPolarPlots.SuspendLayout()
        Me.pnlRdData.SuspendLayout()
        CType(Me.pbxSystemManual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxBeltaroWebsite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxBeltaroWebsiteEn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSystemManualEn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMapItUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMapItDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSoftwareHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSoftwareHelpEn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGPS_Paused, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGPS_Reading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxModuleGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxModuleGuideEn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RD_Tmr
        '
        Me.RD_Tmr.Interval = 200
        '
        'pnlAppWindow
        '
        Me.pnlAppWindow.BackColor = System.Drawing.Color.Transparent
        Me.pnlAppWindow.BackgroundImage = CType(resources.GetObject("pnlAppWindow.BackgroundImage"), System.Drawing.Image)
        Me.pnlAppWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlAppWindow.Controls.Add(Me.lblDataGuide_or)
        Me.pnlAppWindow.Controls.Add(Me.lblDataGuide_TM)
        Me.pnlAppWindow.Controls.Add(Me.lblDataGuide_GM)
        Me.pnlAppWindow.Controls.Add(Me.cboPortList)
        Me.pnlAppWindow.Controls.Add(Me.pnlSatChart)
        Me.pnlAppWindow.Controls.Add(Me.cboRestart)
        Me.pnlAppWindow.Controls.Add(Me.cboSelectBaud)
        Me.pnlAppWindow.Controls.Add(Me.lblMode)
        Me.pnlAppWindow.Controls.Add(Me.AutomaticUpdater1)
        Me.pnlAppWindow.Controls.Add(Me.lblCourse)
        Me.pnlAppWindow.Controls.Add(Me.lblSpeed)
        Me.pnlAppWindow.Controls.Add(Me.lblAltitude)
        Me.pnlAppWindow.Controls.Add(Me.lblLongitude)
        Me.pnlAppWindow.Controls.Add(Me.lblLatitude)
        Me.pnlAppWindow.Controls.Add(Me.lblSatellites)
        Me.pnlAppWindow.Controls.Add(Me.lblStatus)
        Me.pnlAppWindow.Controls.Add(Me.lblLocTime)
        Me.pnlAppWindow.Controls.Add(Me.lblTime)
        Me.pnlAppWindow.Controls.Add(Me.lblDate)
        Me.pnlAppWindow.Controls.Add(Me.cboSelectRdMd)
        Me.pnlAppWindow.Controls.Add(Me.pnlPolarPlots)
        Me.pnlAppWindow.Controls.Add(Me.pnlRdData)
        Me.pnlAppWindow.Controls.Add(Me.pbxSystemManual)
        Me.pnlAppWindow.Controls.Add(Me.pbxBeltaroWebsite)
        Me.pnlAppWindow.Controls.Add(Me.pbxBeltaroWebsiteEn)
        Me.pnlAppWindow.Controls.Add(Me.pbxSystemManualEn)
        Me.pnlAppWindow.Controls.Add(Me.pbxMapItUp)
        Me.pnlAppWindow.Controls.Add(Me.pbxMapItDn)
        Me.pnlAppWindow.Controls.Add(Me.pbxSoftwareHelp)
        Me.pnlAppWindow.Controls.Add(Me.pbxSoftwareHelpEn)
        Me.pnlAppWindow.Controls.Add(Me.pbxGPS_Paused)
        Me.pnlAppWindow.Controls.Add(Me.pbxGPS_Reading)
        Me.pnlAppWindow.Controls.Add(Me.pbxModuleGuide)
        Me.pnlAppWindow.Controls.Add(Me.pbxModuleGuideEn)
        Me.pnlAppWindow.Location = New System.Drawing.Point(1, 0)
        Me.pnlAppWindow.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlAppWindow.Name = "pnlAppWindow"
        Me.pnlAppWindow.Size = New System.Drawing.Size(1023, 771)
        Me.pnlAppWindow.TabIndex = 91
        Me.pnlAppWindow.Visible = False
        '
        'lblDataGuide_or
        '
        Me.lblDataGuide_or.AutoSize = True
        Me.lblDataGuide_or.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataGuide_or.ForeColor = System.Drawing.Color.White
        Me.lblDataGuide_or.Location = New System.Drawing.Point(944, 51)
        Me.lblDataGuide_or.Name = "lblDataGuide_or"
        Me.lblDataGuide_or.Size = New System.Drawing.Size(21, 18)
        Me.lblDataGuide_or.TabIndex = 157
        Me.lblDataGuide_or.Text = "or"
        Me.lblDataGuide_or.Visible = False
        '
        'lblDataGuide_TM
        '
        Me.lblDataGuide_TM.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataGuide_TM.ForeColor = System.Drawing.Color.White
        Me.lblDataGuide_TM.Location = New System.Drawing.Point(963, 48)
        Me.lblDataGuide_TM.Name = "lblDataGuide_TM"
        Me.lblDataGuide_TM.Size = New System.Drawing.Size(50, 25)
        Me.lblDataGuide_TM.TabIndex = 156
        Me.lblDataGuide_TM.Text = "  TM    "
        Me.lblDataGuide_TM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDataGuide_TM.Visible = False
        '
        'lblDataGuide_GM
        '
        Me.lblDataGuide_GM.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataGuide_GM.ForeColor = System.Drawing.Color.White
        Me.lblDataGuide_GM.Location = New System.Drawing.Point(897, 48)
        Me.lblDataGuide_GM.Name = "lblDataGuide_GM"
        Me.lblDataGuide_GM.Size = New System.Drawing.Size(50, 25)
        Me.lblDataGuide_GM.TabIndex = 155
        Me.lblDataGuide_GM.Text = "    GM  "
        Me.lblDataGuide_GM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDataGuide_GM.Visible = False
        '
        'cboPortList
        '
        Me.cboPortList.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPortList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPortList.ForeColor = System.Drawing.Color.White
        Me.cboPortList.IntegralHeight = False
        Me.cboPortList.Items.AddRange(New Object() {"", ""})
        Me.cboPortList.Location = New System.Drawing.Point(593, 330)
        Me.cboPortList.MaxDropDownItems = 100
        Me.cboPortList.Name = "cboPortList"
        Me.cboPortList.Size = New System.Drawing.Size(118, 23)
        Me.cboPortList.TabIndex = 154
        Me.cboPortList.Text = "COM Port"
        '
        'pnlSatChart
        '
        Me.pnlSatChart.BackColor = System.Drawing.Color.Transparent
        Me.pnlSatChart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlSatChart.Controls.Add(Me.lblC_No)
        Me.pnlSatChart.Controls.Add(Me.lblAz)
        Me.pnlSatChart.Controls.Add(Me.lblEl)
        Me.pnlSatChart.Controls.Add(Me.lblAz_32)
        Me.pnlSatChart.Controls.Add(Me.lblAz_31)
        Me.pnlSatChart.Controls.Add(Me.lblAz_30)
        Me.pnlSatChart.Controls.Add(Me.lblAz_29)
        Me.pnlSatChart.Controls.Add(Me.lblAz_28)
        Me.pnlSatChart.Controls.Add(Me.lblAz_27)
        Me.pnlSatChart.Controls.Add(Me.lblAz_26)
        Me.pnlSatChart.Controls.Add(Me.lblAz_25)
        Me.pnlSatChart.Controls.Add(Me.lblEl_32)
        Me.pnlSatChart.Controls.Add(Me.lblEl_31)
        Me.pnlSatChart.Controls.Add(Me.lblEl_30)
        Me.pnlSatChart.Controls.Add(Me.lblEl_29)
        Me.pnlSatChart.Controls.Add(Me.lblEl_28)
        Me.pnlSatChart.Controls.Add(Me.lblEl_27)
        Me.pnlSatChart.Controls.Add(Me.lblEl_26)
        Me.pnlSatChart.Controls.Add(Me.lblEl_25)
        Me.pnlSatChart.Controls.Add(Me.lblSV_32)
        Me.pnlSatChart.Controls.Add(Me.lblSV_31)
        Me.pnlSatChart.Controls.Add(Me.lblSV_30)
        Me.pnlSatChart.Controls.Add(Me.lblSV_28)
        Me.pnlSatChart.Controls.Add(Me.lblSV_27)
        Me.pnlSatChart.Controls.Add(Me.lblSV_26)
        Me.pnlSatChart.Controls.Add(Me.lblSV_25)
        Me.pnlSatChart.Controls.Add(Me.lblSV_29)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_32)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_31)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_30)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_29)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_28)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_27)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_26)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_25)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_1)
        Me.pnlSatChart.Controls.Add(Me.lblAz_24)
        Me.pnlSatChart.Controls.Add(Me.lblAz_23)
        Me.pnlSatChart.Controls.Add(Me.lblAz_22)
        Me.pnlSatChart.Controls.Add(Me.lblAz_21)
        Me.pnlSatChart.Controls.Add(Me.lblEl_24)
        Me.pnlSatChart.Controls.Add(Me.lblEl_23)
        Me.pnlSatChart.Controls.Add(Me.lblEl_22)
        Me.pnlSatChart.Controls.Add(Me.lblEl_21)
        Me.pnlSatChart.Controls.Add(Me.lblAz_20)
        Me.pnlSatChart.Controls.Add(Me.lblAz_19)
        Me.pnlSatChart.Controls.Add(Me.lblAz_18)
        Me.pnlSatChart.Controls.Add(Me.lblAz_17)
        Me.pnlSatChart.Controls.Add(Me.lblAz_16)
        Me.pnlSatChart.Controls.Add(Me.lblAz_15)
        Me.pnlSatChart.Controls.Add(Me.lblAz_14)
        Me.pnlSatChart.Controls.Add(Me.lblAz_13)
        Me.pnlSatChart.Controls.Add(Me.lblAz_12)
        Me.pnlSatChart.Controls.Add(Me.lblAz_11)
        Me.pnlSatChart.Controls.Add(Me.lblAz_10)
        Me.pnlSatChart.Controls.Add(Me.lblAz_9)
        Me.pnlSatChart.Controls.Add(Me.lblAz_8)
        Me.pnlSatChart.Controls.Add(Me.lblAz_7)
        Me.pnlSatChart.Controls.Add(Me.lblAz_6)
        Me.pnlSatChart.Controls.Add(Me.lblAz_5)
        Me.pnlSatChart.Controls.Add(Me.lblAz_4)
        Me.pnlSatChart.Controls.Add(Me.lblAz_3)
        Me.pnlSatChart.Controls.Add(Me.lblAz_2)
        Me.pnlSatChart.Controls.Add(Me.lblAz_1)
        Me.pnlSatChart.Controls.Add(Me.lblEl_20)
        Me.pnlSatChart.Controls.Add(Me.lblEl_19)
        Me.pnlSatChart.Controls.Add(Me.lblEl_18)
        Me.pnlSatChart.Controls.Add(Me.lblEl_17)
        Me.pnlSatChart.Controls.Add(Me.lblEl_16)
        Me.pnlSatChart.Controls.Add(Me.lblEl_15)
        Me.pnlSatChart.Controls.Add(Me.lblEl_14)
        Me.pnlSatChart.Controls.Add(Me.lblEl_13)
        Me.pnlSatChart.Controls.Add(Me.lblEl_12)
        Me.pnlSatChart.Controls.Add(Me.lblEl_11)
        Me.pnlSatChart.Controls.Add(Me.lblEl_10)
        Me.pnlSatChart.Controls.Add(Me.lblEl_9)
        Me.pnlSatChart.Controls.Add(Me.lblEl_8)
        Me.pnlSatChart.Controls.Add(Me.lblEl_7)
        Me.pnlSatChart.Controls.Add(Me.lblEl_6)
        Me.pnlSatChart.Controls.Add(Me.lblEl_5)
        Me.pnlSatChart.Controls.Add(Me.lblEl_4)
        Me.pnlSatChart.Controls.Add(Me.lblEl_3)
        Me.pnlSatChart.Controls.Add(Me.lblEl_2)
        Me.pnlSatChart.Controls.Add(Me.lblEl_1)
        Me.pnlSatChart.Controls.Add(Me.lblSV_12)
        Me.pnlSatChart.Controls.Add(Me.lblSV_11)
        Me.pnlSatChart.Controls.Add(Me.lblSV_10)
        Me.pnlSatChart.Controls.Add(Me.lblSV_8)
        Me.pnlSatChart.Controls.Add(Me.lblSV_7)
        Me.pnlSatChart.Controls.Add(Me.lblSV_6)
        Me.pnlSatChart.Controls.Add(Me.lblSV_5)
        Me.pnlSatChart.Controls.Add(Me.lblSV_4)
        Me.pnlSatChart.Controls.Add(Me.lblSV_3)
        Me.pnlSatChart.Controls.Add(Me.lblSV_2)
        Me.pnlSatChart.Controls.Add(Me.lblSV_1)
        Me.pnlSatChart.Controls.Add(Me.lblSV_9)
        Me.pnlSatChart.Controls.Add(Me.lblSV_24)
        Me.pnlSatChart.Controls.Add(Me.lblSV_23)
        Me.pnlSatChart.Controls.Add(Me.lblSV_22)
        Me.pnlSatChart.Controls.Add(Me.lblSV_21)
        Me.pnlSatChart.Controls.Add(Me.lblSV_20)
        Me.pnlSatChart.Controls.Add(Me.lblSV_19)
        Me.pnlSatChart.Controls.Add(Me.lblSV_18)
        Me.pnlSatChart.Controls.Add(Me.lblSV_17)
        Me.pnlSatChart.Controls.Add(Me.lblSV_16)
        Me.pnlSatChart.Controls.Add(Me.lblSV_15)
        Me.pnlSatChart.Controls.Add(Me.lblSV_14)
        Me.pnlSatChart.Controls.Add(Me.lblSV_13)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_23)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_22)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_21)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_20)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_19)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_18)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_17)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_16)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_15)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_14)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_13)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_12)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_11)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_10)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_9)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_8)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_7)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_6)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_5)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_4)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_3)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_2)
        Me.pnlSatChart.Controls.Add(Me.lblSV)
        Me.pnlSatChart.Controls.Add(Me.lblSNR_24)
        Me.pnlSatChart.Location = New System.Drawing.Point(186, 96)
        Me.pnlSatChart.Name = "pnlSatChart"
        Me.pnlSatChart.Size = New System.Drawing.Size(605, 197)
        Me.pnlSatChart.TabIndex = 1
        '
        'lblC_No
        '
        Me.lblC_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblC_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC_No.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblC_No.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC_No.Location = New System.Drawing.Point(1, SNR_TopVal)
        Me.lblC_No.Name = "lblC_No"
        Me.lblC_No.Size = New System.Drawing.Size(46, SNR_HeightVal)
        Me.lblC_No.TabIndex = 392
        Me.lblC_No.Text = "SNR"
        Me.lblC_No.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz
        '
        Me.lblAz.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lblAz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblAz.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz.Location = New System.Drawing.Point(1, 146)
        Me.lblAz.Name = "lblAz"
        Me.lblAz.Size = New System.Drawing.Size(46, 15)
        Me.lblAz.TabIndex = 406
        Me.lblAz.Text = "Azim"
        Me.lblAz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl
        '
        Me.lblEl.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblEl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblEl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl.Location = New System.Drawing.Point(1, 160)
        Me.lblEl.Name = "lblEl"
        Me.lblEl.Size = New System.Drawing.Size(46, 15)
        Me.lblEl.TabIndex = 407
        Me.lblEl.Text = "Elev"
        Me.lblEl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_32
        '
        Me.lblAz_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_32.Location = New System.Drawing.Point(762, 146)
        Me.lblAz_32.Name = "lblAz_32"
        Me.lblAz_32.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_32.TabIndex = 515
        Me.lblAz_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_31
        '
        Me.lblAz_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_31.Location = New System.Drawing.Point(739, 146)
        Me.lblAz_31.Name = "lblAz_31"
        Me.lblAz_31.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_31.TabIndex = 514
        Me.lblAz_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_30
        '
        Me.lblAz_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_30.Location = New System.Drawing.Point(716, 146)
        Me.lblAz_30.Name = "lblAz_30"
        Me.lblAz_30.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_30.TabIndex = 513
        Me.lblAz_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_29
        '
        Me.lblAz_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_29.Location = New System.Drawing.Point(693, 146)
        Me.lblAz_29.Name = "lblAz_29"
        Me.lblAz_29.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_29.TabIndex = 512
        Me.lblAz_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_28
        '
        Me.lblAz_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_28.Location = New System.Drawing.Point(670, 146)
        Me.lblAz_28.Name = "lblAz_28"
        Me.lblAz_28.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_28.TabIndex = 511
        Me.lblAz_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_27
        '
        Me.lblAz_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_27.Location = New System.Drawing.Point(647, 146)
        Me.lblAz_27.Name = "lblAz_27"
        Me.lblAz_27.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_27.TabIndex = 510
        Me.lblAz_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_26
        '
        Me.lblAz_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_26.Location = New System.Drawing.Point(624, 146)
        Me.lblAz_26.Name = "lblAz_26"
        Me.lblAz_26.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_26.TabIndex = 509
        Me.lblAz_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_25
        '
        Me.lblAz_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_25.Location = New System.Drawing.Point(601, 146)
        Me.lblAz_25.Name = "lblAz_25"
        Me.lblAz_25.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_25.TabIndex = 508
        Me.lblAz_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_32
        '
        Me.lblEl_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_32.Location = New System.Drawing.Point(762, 160)
        Me.lblEl_32.Name = "lblEl_32"
        Me.lblEl_32.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_32.TabIndex = 523
        Me.lblEl_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_31
        '
        Me.lblEl_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_31.Location = New System.Drawing.Point(739, 160)
        Me.lblEl_31.Name = "lblEl_31"
        Me.lblEl_31.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_31.TabIndex = 522
        Me.lblEl_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_30
        '
        Me.lblEl_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_30.Location = New System.Drawing.Point(716, 160)
        Me.lblEl_30.Name = "lblEl_30"
        Me.lblEl_30.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_30.TabIndex = 521
        Me.lblEl_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_29
        '
        Me.lblEl_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_29.Location = New System.Drawing.Point(693, 160)
        Me.lblEl_29.Name = "lblEl_29"
        Me.lblEl_29.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_29.TabIndex = 520
        Me.lblEl_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_28
        '
        Me.lblEl_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_28.Location = New System.Drawing.Point(670, 160)
        Me.lblEl_28.Name = "lblEl_28"
        Me.lblEl_28.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_28.TabIndex = 519
        Me.lblEl_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_27
        '
        Me.lblEl_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_27.Location = New System.Drawing.Point(647, 160)
        Me.lblEl_27.Name = "lblEl_27"
        Me.lblEl_27.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_27.TabIndex = 518
        Me.lblEl_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_26
        '
        Me.lblEl_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_26.Location = New System.Drawing.Point(624, 160)
        Me.lblEl_26.Name = "lblEl_26"
        Me.lblEl_26.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_26.TabIndex = 517
        Me.lblEl_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_25
        '
        Me.lblEl_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_25.Location = New System.Drawing.Point(601, 160)
        Me.lblEl_25.Name = "lblEl_25"
        Me.lblEl_25.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_25.TabIndex = 516
        Me.lblEl_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_32
        '
        Me.lblSV_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_32.Location = New System.Drawing.Point(762, 174)
        Me.lblSV_32.Name = "lblSV_32"
        Me.lblSV_32.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_32.TabIndex = 507
        Me.lblSV_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_31
        '
        Me.lblSV_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_31.Location = New System.Drawing.Point(739, 174)
        Me.lblSV_31.Name = "lblSV_31"
        Me.lblSV_31.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_31.TabIndex = 506
        Me.lblSV_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_30
        '
        Me.lblSV_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_30.Location = New System.Drawing.Point(716, 174)
        Me.lblSV_30.Name = "lblSV_30"
        Me.lblSV_30.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_30.TabIndex = 505
        Me.lblSV_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_28
        '
        Me.lblSV_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_28.Location = New System.Drawing.Point(670, 174)
        Me.lblSV_28.Name = "lblSV_28"
        Me.lblSV_28.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_28.TabIndex = 503
        Me.lblSV_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_27
        '
        Me.lblSV_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_27.Location = New System.Drawing.Point(647, 174)
        Me.lblSV_27.Name = "lblSV_27"
        Me.lblSV_27.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_27.TabIndex = 502
        Me.lblSV_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_26
        '
        Me.lblSV_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_26.Location = New System.Drawing.Point(624, 174)
        Me.lblSV_26.Name = "lblSV_26"
        Me.lblSV_26.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_26.TabIndex = 501
        Me.lblSV_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_25
        '
        Me.lblSV_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_25.Location = New System.Drawing.Point(601, 174)
        Me.lblSV_25.Name = "lblSV_25"
        Me.lblSV_25.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_25.TabIndex = 500
        Me.lblSV_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_29
        '
        Me.lblSV_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_29.Location = New System.Drawing.Point(693, 174)
        Me.lblSV_29.Name = "lblSV_29"
        Me.lblSV_29.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_29.TabIndex = 504
        Me.lblSV_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_32
        '
        Me.lblSNR_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_32.Location = New System.Drawing.Point(762, SNR_TopVal)
        Me.lblSNR_32.Name = "lblSNR_32"
        Me.lblSNR_32.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_32.TabIndex = 499
        Me.lblSNR_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_31
        '
        Me.lblSNR_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_31.Location = New System.Drawing.Point(739, SNR_TopVal)
        Me.lblSNR_31.Name = "lblSNR_31"
        Me.lblSNR_31.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_31.TabIndex = 498
        Me.lblSNR_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_30
        '
        Me.lblSNR_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_30.Location = New System.Drawing.Point(716, SNR_TopVal)
        Me.lblSNR_30.Name = "lblSNR_30"
        Me.lblSNR_30.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_30.TabIndex = 497
        Me.lblSNR_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_29
        '
        Me.lblSNR_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_29.Location = New System.Drawing.Point(693, SNR_TopVal)
        Me.lblSNR_29.Name = "lblSNR_29"
        Me.lblSNR_29.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_29.TabIndex = 496
        Me.lblSNR_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_28
        '
        Me.lblSNR_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_28.Location = New System.Drawing.Point(670, SNR_TopVal)
        Me.lblSNR_28.Name = "lblSNR_28"
        Me.lblSNR_28.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_28.TabIndex = 495
        Me.lblSNR_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_27
        '
        Me.lblSNR_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_27.Location = New System.Drawing.Point(647, SNR_TopVal)
        Me.lblSNR_27.Name = "lblSNR_27"
        Me.lblSNR_27.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_27.TabIndex = 494
        Me.lblSNR_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_26
        '
        Me.lblSNR_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_26.Location = New System.Drawing.Point(624, SNR_TopVal)
        Me.lblSNR_26.Name = "lblSNR_26"
        Me.lblSNR_26.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_26.TabIndex = 493
        Me.lblSNR_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_25
        '
        Me.lblSNR_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_25.Location = New System.Drawing.Point(601, SNR_TopVal)
        Me.lblSNR_25.Name = "lblSNR_25"
        Me.lblSNR_25.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_25.TabIndex = 492
        Me.lblSNR_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_1
        '
        Me.lblSNR_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSNR_1.Location = New System.Drawing.Point(48, SNR_TopVal)
        Me.lblSNR_1.Name = "lblSNR_1"
        Me.lblSNR_1.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_1.TabIndex = 393
        Me.lblSNR_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_24
        '
        Me.lblAz_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_24.Location = New System.Drawing.Point(577, 146)
        Me.lblAz_24.Name = "lblAz_24"
        Me.lblAz_24.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_24.TabIndex = 490
        Me.lblAz_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_23
        '
        Me.lblAz_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_23.Location = New System.Drawing.Point(554, 146)
        Me.lblAz_23.Name = "lblAz_23"
        Me.lblAz_23.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_23.TabIndex = 487
        Me.lblAz_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_22
        '
        Me.lblAz_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_22.Location = New System.Drawing.Point(531, 146)
        Me.lblAz_22.Name = "lblAz_22"
        Me.lblAz_22.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_22.TabIndex = 484
        Me.lblAz_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_21
        '
        Me.lblAz_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_21.Location = New System.Drawing.Point(508, 146)
        Me.lblAz_21.Name = "lblAz_21"
        Me.lblAz_21.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_21.TabIndex = 481
        Me.lblAz_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_24
        '
        Me.lblEl_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_24.Location = New System.Drawing.Point(577, 160)
        Me.lblEl_24.Name = "lblEl_24"
        Me.lblEl_24.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_24.TabIndex = 491
        Me.lblEl_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_23
        '
        Me.lblEl_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_23.Location = New System.Drawing.Point(554, 160)
        Me.lblEl_23.Name = "lblEl_23"
        Me.lblEl_23.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_23.TabIndex = 488
        Me.lblEl_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_22
        '
        Me.lblEl_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_22.Location = New System.Drawing.Point(531, 160)
        Me.lblEl_22.Name = "lblEl_22"
        Me.lblEl_22.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_22.TabIndex = 485
        Me.lblEl_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_21
        '
        Me.lblEl_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_21.Location = New System.Drawing.Point(508, 160)
        Me.lblEl_21.Name = "lblEl_21"
        Me.lblEl_21.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_21.TabIndex = 482
        Me.lblEl_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_20
        '
        Me.lblAz_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_20.Location = New System.Drawing.Point(485, 146)
        Me.lblAz_20.Name = "lblAz_20"
        Me.lblAz_20.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_20.TabIndex = 474
        Me.lblAz_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_19
        '
        Me.lblAz_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_19.Location = New System.Drawing.Point(462, 146)
        Me.lblAz_19.Name = "lblAz_19"
        Me.lblAz_19.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_19.TabIndex = 470
        Me.lblAz_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_18
        '
        Me.lblAz_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_18.Location = New System.Drawing.Point(439, 146)
        Me.lblAz_18.Name = "lblAz_18"
        Me.lblAz_18.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_18.TabIndex = 466
        Me.lblAz_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_17
        '
        Me.lblAz_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_17.Location = New System.Drawing.Point(416, 146)
        Me.lblAz_17.Name = "lblAz_17"
        Me.lblAz_17.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_17.TabIndex = 462
        Me.lblAz_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_16
        '
        Me.lblAz_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_16.Location = New System.Drawing.Point(393, 146)
        Me.lblAz_16.Name = "lblAz_16"
        Me.lblAz_16.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_16.TabIndex = 458
        Me.lblAz_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_15
        '
        Me.lblAz_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_15.Location = New System.Drawing.Point(370, 146)
        Me.lblAz_15.Name = "lblAz_15"
        Me.lblAz_15.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_15.TabIndex = 454
        Me.lblAz_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_14
        '
        Me.lblAz_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_14.Location = New System.Drawing.Point(347, 146)
        Me.lblAz_14.Name = "lblAz_14"
        Me.lblAz_14.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_14.TabIndex = 450
        Me.lblAz_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_13
        '
        Me.lblAz_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_13.Location = New System.Drawing.Point(324, 146)
        Me.lblAz_13.Name = "lblAz_13"
        Me.lblAz_13.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_13.TabIndex = 446
        Me.lblAz_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_12
        '
        Me.lblAz_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_12.Location = New System.Drawing.Point(301, 146)
        Me.lblAz_12.Name = "lblAz_12"
        Me.lblAz_12.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_12.TabIndex = 431
        Me.lblAz_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_11
        '
        Me.lblAz_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_11.Location = New System.Drawing.Point(278, 146)
        Me.lblAz_11.Name = "lblAz_11"
        Me.lblAz_11.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_11.TabIndex = 430
        Me.lblAz_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_10
        '
        Me.lblAz_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_10.Location = New System.Drawing.Point(255, 146)
        Me.lblAz_10.Name = "lblAz_10"
        Me.lblAz_10.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_10.TabIndex = 429
        Me.lblAz_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_9
        '
        Me.lblAz_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_9.Location = New System.Drawing.Point(232, 146)
        Me.lblAz_9.Name = "lblAz_9"
        Me.lblAz_9.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_9.TabIndex = 428
        Me.lblAz_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_8
        '
        Me.lblAz_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_8.Location = New System.Drawing.Point(209, 146)
        Me.lblAz_8.Name = "lblAz_8"
        Me.lblAz_8.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_8.TabIndex = 427
        Me.lblAz_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_7
        '
        Me.lblAz_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_7.Location = New System.Drawing.Point(186, 146)
        Me.lblAz_7.Name = "lblAz_7"
        Me.lblAz_7.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_7.TabIndex = 426
        Me.lblAz_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_6
        '
        Me.lblAz_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_6.Location = New System.Drawing.Point(163, 146)
        Me.lblAz_6.Name = "lblAz_6"
        Me.lblAz_6.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_6.TabIndex = 425
        Me.lblAz_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_5
        '
        Me.lblAz_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_5.Location = New System.Drawing.Point(140, 146)
        Me.lblAz_5.Name = "lblAz_5"
        Me.lblAz_5.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_5.TabIndex = 424
        Me.lblAz_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_4
        '
        Me.lblAz_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_4.Location = New System.Drawing.Point(117, 146)
        Me.lblAz_4.Name = "lblAz_4"
        Me.lblAz_4.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_4.TabIndex = 423
        Me.lblAz_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_3
        '
        Me.lblAz_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_3.Location = New System.Drawing.Point(94, 146)
        Me.lblAz_3.Name = "lblAz_3"
        Me.lblAz_3.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_3.TabIndex = 422
        Me.lblAz_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_2
        '
        Me.lblAz_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_2.Location = New System.Drawing.Point(71, 146)
        Me.lblAz_2.Name = "lblAz_2"
        Me.lblAz_2.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_2.TabIndex = 421
        Me.lblAz_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAz_1
        '
        Me.lblAz_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblAz_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAz_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAz_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAz_1.Location = New System.Drawing.Point(48, 146)
        Me.lblAz_1.Name = "lblAz_1"
        Me.lblAz_1.Size = New System.Drawing.Size(24, 15)
        Me.lblAz_1.TabIndex = 420
        Me.lblAz_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_20
        '
        Me.lblEl_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_20.Location = New System.Drawing.Point(485, 160)
        Me.lblEl_20.Name = "lblEl_20"
        Me.lblEl_20.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_20.TabIndex = 475
        Me.lblEl_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_19
        '
        Me.lblEl_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_19.Location = New System.Drawing.Point(462, 160)
        Me.lblEl_19.Name = "lblEl_19"
        Me.lblEl_19.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_19.TabIndex = 471
        Me.lblEl_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_18
        '
        Me.lblEl_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_18.Location = New System.Drawing.Point(439, 160)
        Me.lblEl_18.Name = "lblEl_18"
        Me.lblEl_18.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_18.TabIndex = 467
        Me.lblEl_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_17
        '
        Me.lblEl_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_17.Location = New System.Drawing.Point(416, 160)
        Me.lblEl_17.Name = "lblEl_17"
        Me.lblEl_17.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_17.TabIndex = 463
        Me.lblEl_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_16
        '
        Me.lblEl_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_16.Location = New System.Drawing.Point(393, 160)
        Me.lblEl_16.Name = "lblEl_16"
        Me.lblEl_16.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_16.TabIndex = 459
        Me.lblEl_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_15
        '
        Me.lblEl_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_15.Location = New System.Drawing.Point(370, 160)
        Me.lblEl_15.Name = "lblEl_15"
        Me.lblEl_15.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_15.TabIndex = 455
        Me.lblEl_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_14
        '
        Me.lblEl_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_14.Location = New System.Drawing.Point(347, 160)
        Me.lblEl_14.Name = "lblEl_14"
        Me.lblEl_14.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_14.TabIndex = 451
        Me.lblEl_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_13
        '
        Me.lblEl_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_13.Location = New System.Drawing.Point(324, 160)
        Me.lblEl_13.Name = "lblEl_13"
        Me.lblEl_13.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_13.TabIndex = 447
        Me.lblEl_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_12
        '
        Me.lblEl_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_12.Location = New System.Drawing.Point(301, 160)
        Me.lblEl_12.Name = "lblEl_12"
        Me.lblEl_12.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_12.TabIndex = 443
        Me.lblEl_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_11
        '
        Me.lblEl_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_11.Location = New System.Drawing.Point(278, 160)
        Me.lblEl_11.Name = "lblEl_11"
        Me.lblEl_11.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_11.TabIndex = 442
        Me.lblEl_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_10
        '
        Me.lblEl_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_10.Location = New System.Drawing.Point(255, 160)
        Me.lblEl_10.Name = "lblEl_10"
        Me.lblEl_10.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_10.TabIndex = 441
        Me.lblEl_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_9
        '
        Me.lblEl_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_9.Location = New System.Drawing.Point(232, 160)
        Me.lblEl_9.Name = "lblEl_9"
        Me.lblEl_9.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_9.TabIndex = 440
        Me.lblEl_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_8
        '
        Me.lblEl_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_8.Location = New System.Drawing.Point(209, 160)
        Me.lblEl_8.Name = "lblEl_8"
        Me.lblEl_8.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_8.TabIndex = 439
        Me.lblEl_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_7
        '
        Me.lblEl_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_7.Location = New System.Drawing.Point(186, 160)
        Me.lblEl_7.Name = "lblEl_7"
        Me.lblEl_7.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_7.TabIndex = 438
        Me.lblEl_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_6
        '
        Me.lblEl_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_6.Location = New System.Drawing.Point(163, 160)
        Me.lblEl_6.Name = "lblEl_6"
        Me.lblEl_6.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_6.TabIndex = 437
        Me.lblEl_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_5
        '
        Me.lblEl_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_5.Location = New System.Drawing.Point(140, 160)
        Me.lblEl_5.Name = "lblEl_5"
        Me.lblEl_5.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_5.TabIndex = 436
        Me.lblEl_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_4
        '
        Me.lblEl_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_4.Location = New System.Drawing.Point(117, 160)
        Me.lblEl_4.Name = "lblEl_4"
        Me.lblEl_4.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_4.TabIndex = 435
        Me.lblEl_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_3
        '
        Me.lblEl_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_3.Location = New System.Drawing.Point(94, 160)
        Me.lblEl_3.Name = "lblEl_3"
        Me.lblEl_3.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_3.TabIndex = 434
        Me.lblEl_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_2
        '
        Me.lblEl_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_2.Location = New System.Drawing.Point(71, 160)
        Me.lblEl_2.Name = "lblEl_2"
        Me.lblEl_2.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_2.TabIndex = 433
        Me.lblEl_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEl_1
        '
        Me.lblEl_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblEl_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEl_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEl_1.Location = New System.Drawing.Point(48, 160)
        Me.lblEl_1.Name = "lblEl_1"
        Me.lblEl_1.Size = New System.Drawing.Size(24, 15)
        Me.lblEl_1.TabIndex = 432
        Me.lblEl_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_12
        '
        Me.lblSV_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_12.Location = New System.Drawing.Point(301, 174)
        Me.lblSV_12.Name = "lblSV_12"
        Me.lblSV_12.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_12.TabIndex = 419
        Me.lblSV_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_11
        '
        Me.lblSV_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_11.Location = New System.Drawing.Point(278, 174)
        Me.lblSV_11.Name = "lblSV_11"
        Me.lblSV_11.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_11.TabIndex = 418
        Me.lblSV_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_10
        '
        Me.lblSV_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_10.Location = New System.Drawing.Point(255, 174)
        Me.lblSV_10.Name = "lblSV_10"
        Me.lblSV_10.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_10.TabIndex = 417
        Me.lblSV_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_8
        '
        Me.lblSV_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_8.Location = New System.Drawing.Point(209, 174)
        Me.lblSV_8.Name = "lblSV_8"
        Me.lblSV_8.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_8.TabIndex = 415
        Me.lblSV_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_7
        '
        Me.lblSV_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_7.Location = New System.Drawing.Point(186, 174)
        Me.lblSV_7.Name = "lblSV_7"
        Me.lblSV_7.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_7.TabIndex = 414
        Me.lblSV_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_6
        '
        Me.lblSV_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_6.Location = New System.Drawing.Point(163, 174)
        Me.lblSV_6.Name = "lblSV_6"
        Me.lblSV_6.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_6.TabIndex = 413
        Me.lblSV_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_5
        '
        Me.lblSV_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_5.Location = New System.Drawing.Point(140, 174)
        Me.lblSV_5.Name = "lblSV_5"
        Me.lblSV_5.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_5.TabIndex = 412
        Me.lblSV_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_4
        '
        Me.lblSV_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_4.Location = New System.Drawing.Point(117, 174)
        Me.lblSV_4.Name = "lblSV_4"
        Me.lblSV_4.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_4.TabIndex = 411
        Me.lblSV_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_3
        '
        Me.lblSV_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_3.Location = New System.Drawing.Point(94, 174)
        Me.lblSV_3.Name = "lblSV_3"
        Me.lblSV_3.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_3.TabIndex = 410
        Me.lblSV_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_2
        '
        Me.lblSV_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_2.Location = New System.Drawing.Point(71, 174)
        Me.lblSV_2.Name = "lblSV_2"
        Me.lblSV_2.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_2.TabIndex = 409
        Me.lblSV_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_1
        '
        Me.lblSV_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_1.Location = New System.Drawing.Point(48, 174)
        Me.lblSV_1.Name = "lblSV_1"
        Me.lblSV_1.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_1.TabIndex = 408
        Me.lblSV_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_9
        '
        Me.lblSV_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_9.Location = New System.Drawing.Point(232, 174)
        Me.lblSV_9.Name = "lblSV_9"
        Me.lblSV_9.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_9.TabIndex = 416
        Me.lblSV_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_24
        '
        Me.lblSV_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_24.Location = New System.Drawing.Point(577, 174)
        Me.lblSV_24.Name = "lblSV_24"
        Me.lblSV_24.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_24.TabIndex = 479
        Me.lblSV_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_23
        '
        Me.lblSV_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_23.Location = New System.Drawing.Point(554, 174)
        Me.lblSV_23.Name = "lblSV_23"
        Me.lblSV_23.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_23.TabIndex = 478
        Me.lblSV_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_22
        '
        Me.lblSV_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_22.Location = New System.Drawing.Point(531, 174)
        Me.lblSV_22.Name = "lblSV_22"
        Me.lblSV_22.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_22.TabIndex = 477
        Me.lblSV_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_21
        '
        Me.lblSV_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_21.Location = New System.Drawing.Point(508, 174)
        Me.lblSV_21.Name = "lblSV_21"
        Me.lblSV_21.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_21.TabIndex = 476
        Me.lblSV_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_20
        '
        Me.lblSV_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_20.Location = New System.Drawing.Point(485, 174)
        Me.lblSV_20.Name = "lblSV_20"
        Me.lblSV_20.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_20.TabIndex = 473
        Me.lblSV_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_19
        '
        Me.lblSV_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_19.Location = New System.Drawing.Point(462, 174)
        Me.lblSV_19.Name = "lblSV_19"
        Me.lblSV_19.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_19.TabIndex = 469
        Me.lblSV_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_18
        '
        Me.lblSV_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_18.Location = New System.Drawing.Point(439, 174)
        Me.lblSV_18.Name = "lblSV_18"
        Me.lblSV_18.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_18.TabIndex = 465
        Me.lblSV_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_17
        '
        Me.lblSV_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_17.Location = New System.Drawing.Point(416, 174)
        Me.lblSV_17.Name = "lblSV_17"
        Me.lblSV_17.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_17.TabIndex = 461
        Me.lblSV_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_16
        '
        Me.lblSV_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_16.Location = New System.Drawing.Point(393, 174)
        Me.lblSV_16.Name = "lblSV_16"
        Me.lblSV_16.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_16.TabIndex = 457
        Me.lblSV_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_15
        '
        Me.lblSV_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_15.Location = New System.Drawing.Point(370, 174)
        Me.lblSV_15.Name = "lblSV_15"
        Me.lblSV_15.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_15.TabIndex = 453
        Me.lblSV_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_14
        '
        Me.lblSV_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_14.Location = New System.Drawing.Point(347, 174)
        Me.lblSV_14.Name = "lblSV_14"
        Me.lblSV_14.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_14.TabIndex = 449
        Me.lblSV_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV_13
        '
        Me.lblSV_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSV_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV_13.Location = New System.Drawing.Point(324, 174)
        Me.lblSV_13.Name = "lblSV_13"
        Me.lblSV_13.Size = New System.Drawing.Size(24, 15)
        Me.lblSV_13.TabIndex = 445
        Me.lblSV_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_23
        '
        Me.lblSNR_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_23.Location = New System.Drawing.Point(554, SNR_TopVal)
        Me.lblSNR_23.Name = "lblSNR_23"
        Me.lblSNR_23.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_23.TabIndex = 486
        Me.lblSNR_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_22
        '
        Me.lblSNR_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_22.Location = New System.Drawing.Point(531, SNR_TopVal)
        Me.lblSNR_22.Name = "lblSNR_22"
        Me.lblSNR_22.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_22.TabIndex = 483
        Me.lblSNR_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_21
        '
        Me.lblSNR_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_21.Location = New System.Drawing.Point(508, SNR_TopVal)
        Me.lblSNR_21.Name = "lblSNR_21"
        Me.lblSNR_21.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_21.TabIndex = 480
        Me.lblSNR_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_20
        '
        Me.lblSNR_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_20.Location = New System.Drawing.Point(485, SNR_TopVal)
        Me.lblSNR_20.Name = "lblSNR_20"
        Me.lblSNR_20.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_20.TabIndex = 472
        Me.lblSNR_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_19
        '
        Me.lblSNR_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_19.Location = New System.Drawing.Point(462, SNR_TopVal)
        Me.lblSNR_19.Name = "lblSNR_19"
        Me.lblSNR_19.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_19.TabIndex = 468
        Me.lblSNR_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_18
        '
        Me.lblSNR_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_18.Location = New System.Drawing.Point(439, SNR_TopVal)
        Me.lblSNR_18.Name = "lblSNR_18"
        Me.lblSNR_18.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_18.TabIndex = 464
        Me.lblSNR_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_17
        '
        Me.lblSNR_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_17.Location = New System.Drawing.Point(416, SNR_TopVal)
        Me.lblSNR_17.Name = "lblSNR_17"
        Me.lblSNR_17.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_17.TabIndex = 460
        Me.lblSNR_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_16
        '
        Me.lblSNR_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_16.Location = New System.Drawing.Point(393, SNR_TopVal)
        Me.lblSNR_16.Name = "lblSNR_16"
        Me.lblSNR_16.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_16.TabIndex = 456
        Me.lblSNR_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_15
        '
        Me.lblSNR_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_15.Location = New System.Drawing.Point(370, SNR_TopVal)
        Me.lblSNR_15.Name = "lblSNR_15"
        Me.lblSNR_15.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_15.TabIndex = 452
        Me.lblSNR_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_14
        '
        Me.lblSNR_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_14.Location = New System.Drawing.Point(347, SNR_TopVal)
        Me.lblSNR_14.Name = "lblSNR_14"
        Me.lblSNR_14.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_14.TabIndex = 448
        Me.lblSNR_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_13
        '
        Me.lblSNR_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_13.Location = New System.Drawing.Point(324, SNR_TopVal)
        Me.lblSNR_13.Name = "lblSNR_13"
        Me.lblSNR_13.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_13.TabIndex = 444
        Me.lblSNR_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_12
        '
        Me.lblSNR_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_12.Location = New System.Drawing.Point(301, SNR_TopVal)
        Me.lblSNR_12.Name = "lblSNR_12"
        Me.lblSNR_12.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_12.TabIndex = 404
        Me.lblSNR_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_11
        '
        Me.lblSNR_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_11.Location = New System.Drawing.Point(278, SNR_TopVal)
        Me.lblSNR_11.Name = "lblSNR_11"
        Me.lblSNR_11.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_11.TabIndex = 403
        Me.lblSNR_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_10
        '
        Me.lblSNR_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_10.Location = New System.Drawing.Point(255, SNR_TopVal)
        Me.lblSNR_10.Name = "lblSNR_10"
        Me.lblSNR_10.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_10.TabIndex = 402
        Me.lblSNR_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_9
        '
        Me.lblSNR_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_9.Location = New System.Drawing.Point(232, SNR_TopVal)
        Me.lblSNR_9.Name = "lblSNR_9"
        Me.lblSNR_9.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_9.TabIndex = 401
        Me.lblSNR_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_8
        '
        Me.lblSNR_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_8.Location = New System.Drawing.Point(209, SNR_TopVal)
        Me.lblSNR_8.Name = "lblSNR_8"
        Me.lblSNR_8.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_8.TabIndex = 400
        Me.lblSNR_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_7
        '
        Me.lblSNR_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_7.Location = New System.Drawing.Point(186, SNR_TopVal)
        Me.lblSNR_7.Name = "lblSNR_7"
        Me.lblSNR_7.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_7.TabIndex = 399
        Me.lblSNR_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_6
        '
        Me.lblSNR_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_6.Location = New System.Drawing.Point(163, SNR_TopVal)
        Me.lblSNR_6.Name = "lblSNR_6"
        Me.lblSNR_6.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_6.TabIndex = 398
        Me.lblSNR_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_5
        '
        Me.lblSNR_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_5.Location = New System.Drawing.Point(140, SNR_TopVal)
        Me.lblSNR_5.Name = "lblSNR_5"
        Me.lblSNR_5.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_5.TabIndex = 397
        Me.lblSNR_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_4
        '
        Me.lblSNR_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_4.Location = New System.Drawing.Point(117, SNR_TopVal)
        Me.lblSNR_4.Name = "lblSNR_4"
        Me.lblSNR_4.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_4.TabIndex = 396
        Me.lblSNR_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_3
        '
        Me.lblSNR_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_3.Location = New System.Drawing.Point(94, SNR_TopVal)
        Me.lblSNR_3.Name = "lblSNR_3"
        Me.lblSNR_3.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_3.TabIndex = 395
        Me.lblSNR_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_2
        '
        Me.lblSNR_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_2.Location = New System.Drawing.Point(71, SNR_TopVal)
        Me.lblSNR_2.Name = "lblSNR_2"
        Me.lblSNR_2.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_2.TabIndex = 394
        Me.lblSNR_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSV
        '
        Me.lblSV.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lblSV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblSV.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSV.Location = New System.Drawing.Point(1, 174)
        Me.lblSV.Name = "lblSV"
        Me.lblSV.Size = New System.Drawing.Size(46, 15)
        Me.lblSV.TabIndex = 405
        Me.lblSV.Text = "SatID"
        Me.lblSV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSNR_24
        '
        Me.lblSNR_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblSNR_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNR_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNR_24.Location = New System.Drawing.Point(577, SNR_TopVal)
        Me.lblSNR_24.Name = "lblSNR_24"
        Me.lblSNR_24.Size = New System.Drawing.Size(24, SNR_HeightVal)
        Me.lblSNR_24.TabIndex = 489
        Me.lblSNR_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboRestart
        '
        Me.cboRestart.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboRestart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRestart.ForeColor = System.Drawing.Color.White
        Me.cboRestart.FormattingEnabled = True
        Me.cboRestart.Items.AddRange(New Object() {"Hot Start", "Warm Start", "Cold Start", "Restore Defaults"})
        Me.cboRestart.Location = New System.Drawing.Point(337, 330)
        Me.cboRestart.Name = "cboRestart"
        Me.cboRestart.Size = New System.Drawing.Size(120, 23)
        Me.cboRestart.TabIndex = 149
        Me.cboRestart.Text = "Restart"
        '
        'cboSelectBaud
        '
        Me.cboSelectBaud.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSelectBaud.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelectBaud.ForeColor = System.Drawing.Color.White
        Me.cboSelectBaud.FormattingEnabled = True
        Me.cboSelectBaud.Items.AddRange(New Object() {"4800", "9600", "14400", "19200", "38400", "57600", "115200"})
        Me.cboSelectBaud.Location = New System.Drawing.Point(465, 330)
        Me.cboSelectBaud.Name = "cboSelectBaud"
        Me.cboSelectBaud.Size = New System.Drawing.Size(120, 23)
        Me.cboSelectBaud.TabIndex = 148
        Me.cboSelectBaud.Text = "Baud Rate"
        '
        'lblMode
        '
        Me.lblMode.BackColor = System.Drawing.Color.Transparent
        Me.lblMode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.White
        Me.lblMode.Location = New System.Drawing.Point(73, 168)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(90, 18)
        Me.lblMode.TabIndex = 114
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutomaticUpdater1
        '
        Me.AutomaticUpdater1.ContainerForm = Me
        Me.AutomaticUpdater1.DaysBetweenChecks = 0
        Me.AutomaticUpdater1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.AutomaticUpdater1.GUID = "c851809c-1e73-4502-86d3-eff416a1ab43"
        Me.AutomaticUpdater1.Location = New System.Drawing.Point(156, 27)
        Me.AutomaticUpdater1.Name = "AutomaticUpdater1"
        Me.AutomaticUpdater1.Size = New System.Drawing.Size(16, 16)
        Me.AutomaticUpdater1.TabIndex = 147
        Me.AutomaticUpdater1.WaitBeforeCheckSecs = 1
        Me.AutomaticUpdater1.wyUpdateCommandline = Nothing
        '
        'lblCourse
        '
        Me.lblCourse.BackColor = System.Drawing.Color.Transparent
        Me.lblCourse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCourse.ForeColor = System.Drawing.Color.White
        Me.lblCourse.Location = New System.Drawing.Point(73, 275)
        Me.lblCourse.Name = "lblCourse"
        Me.lblCourse.Size = New System.Drawing.Size(90, 18)
        Me.lblCourse.TabIndex = 109
        Me.lblCourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeed
        '
        Me.lblSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lblSpeed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.ForeColor = System.Drawing.Color.White
        Me.lblSpeed.Location = New System.Drawing.Point(73, 257)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(90, 18)
        Me.lblSpeed.TabIndex = 108
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAltitude
        '
        Me.lblAltitude.BackColor = System.Drawing.Color.Transparent
        Me.lblAltitude.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltitude.ForeColor = System.Drawing.Color.White
        Me.lblAltitude.Location = New System.Drawing.Point(73, 240)
        Me.lblAltitude.Name = "lblAltitude"
        Me.lblAltitude.Size = New System.Drawing.Size(90, 18)
        Me.lblAltitude.TabIndex = 104
        Me.lblAltitude.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLongitude
        '
        Me.lblLongitude.BackColor = System.Drawing.Color.Transparent
        Me.lblLongitude.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.ForeColor = System.Drawing.Color.White
        Me.lblLongitude.Location = New System.Drawing.Point(73, 222)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(90, 18)
        Me.lblLongitude.TabIndex = 103
        Me.lblLongitude.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLatitude
        '
        Me.lblLatitude.BackColor = System.Drawing.Color.Transparent
        Me.lblLatitude.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.ForeColor = System.Drawing.Color.White
        Me.lblLatitude.Location = New System.Drawing.Point(73, 204)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(90, 18)
        Me.lblLatitude.TabIndex = 102
        Me.lblLatitude.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSatellites
        '
        Me.lblSatellites.BackColor = System.Drawing.Color.Transparent
        Me.lblSatellites.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSatellites.ForeColor = System.Drawing.Color.White
        Me.lblSatellites.Location = New System.Drawing.Point(73, 186)
        Me.lblSatellites.Name = "lblSatellites"
        Me.lblSatellites.Size = New System.Drawing.Size(90, 18)
        Me.lblSatellites.TabIndex = 110
        Me.lblSatellites.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(73, 150)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(90, 18)
        Me.lblStatus.TabIndex = 119
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLocTime
        '
        Me.lblLocTime.BackColor = System.Drawing.Color.Transparent
        Me.lblLocTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocTime.ForeColor = System.Drawing.Color.White
        Me.lblLocTime.Location = New System.Drawing.Point(73, 132)
        Me.lblLocTime.Name = "lblLocTime"
        Me.lblLocTime.Size = New System.Drawing.Size(90, 18)
        Me.lblLocTime.TabIndex = 112
        Me.lblLocTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(73, 114)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(90, 18)
        Me.lblTime.TabIndex = 101
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.Color.White
        Me.lblDate.Location = New System.Drawing.Point(73, 96)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(90, 18)
        Me.lblDate.TabIndex = 100
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboSelectRdMd
        '
        Me.cboSelectRdMd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSelectRdMd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelectRdMd.ForeColor = System.Drawing.Color.White
        Me.cboSelectRdMd.FormattingEnabled = True
        Me.cboSelectRdMd.Items.AddRange(New Object() {"NMEA records received", "GGA - global positioning system fixed data", "GLL - geographic position, latitude/longitude", "GSA - GNSS DOP and active satellites", "GSV - GNSS satellites in view", "RMC - recommended minimum GNSS data", "VTG - course/speed over ground", "Non-parsed streaming NMEA data "})
        Me.cboSelectRdMd.Location = New System.Drawing.Point(17, 330)
        Me.cboSelectRdMd.Name = "cboSelectRdMd"
        Me.cboSelectRdMd.Size = New System.Drawing.Size(312, 23)
        Me.cboSelectRdMd.TabIndex = 92
        Me.cboSelectRdMd.Text = "NMEA records received"
        '
        'pnlPolarPlots
        '
        Me.pnlPolarPlots.BackColor = System.Drawing.Color.Transparent
        Me.pnlPolarPlots.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_32)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_31)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_30)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_29)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_28)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_27)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_26)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_25)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_24)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_23)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_22)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_21)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_20)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_19)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_18)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_17)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_16)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_15)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_14)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_13)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_12)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_11)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_10)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_9)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_8)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_7)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_6)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_5)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_4)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_3)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_2)
        Me.pnlPolarPlots.Controls.Add(Me.lblPPS_1)
        Me.pnlPolarPlots.Location = New System.Drawing.Point(820, 107)
        Me.pnlPolarPlots.Name = "pnlPolarPlots"
        Me.pnlPolarPlots.Size = New System.Drawing.Size(178, 178)
        Me.pnlPolarPlots.TabIndex = 2
        '
        'lblPPS_32
        '
        Me.lblPPS_32.AutoSize = True
        Me.lblPPS_32.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_32.Location = New System.Drawing.Point(67, 67)
        Me.lblPPS_32.Name = "lblPPS_32"
        Me.lblPPS_32.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_32.TabIndex = 31
        Me.lblPPS_32.Text = "32"
        Me.lblPPS_32.Visible = False
        '
        'lblPPS_31
        '
        Me.lblPPS_31.AutoSize = True
        Me.lblPPS_31.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_31.Location = New System.Drawing.Point(67, 96)
        Me.lblPPS_31.Name = "lblPPS_31"
        Me.lblPPS_31.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_31.TabIndex = 30
        Me.lblPPS_31.Text = "31"
        Me.lblPPS_31.Visible = False
        '
        'lblPPS_30
        '
        Me.lblPPS_30.AutoSize = True
        Me.lblPPS_30.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_30.Location = New System.Drawing.Point(96, 95)
        Me.lblPPS_30.Name = "lblPPS_30"
        Me.lblPPS_30.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_30.TabIndex = 29
        Me.lblPPS_30.Text = "30"
        Me.lblPPS_30.Visible = False
        '
        'lblPPS_29
        '
        Me.lblPPS_29.AutoSize = True
        Me.lblPPS_29.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_29.Location = New System.Drawing.Point(97, 67)
        Me.lblPPS_29.Name = "lblPPS_29"
        Me.lblPPS_29.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_29.TabIndex = 28
        Me.lblPPS_29.Text = "29"
        Me.lblPPS_29.Visible = False
        '
        'lblPPS_28
        '
        Me.lblPPS_28.AutoSize = True
        Me.lblPPS_28.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_28.Location = New System.Drawing.Point(69, 31)
        Me.lblPPS_28.Name = "lblPPS_28"
        Me.lblPPS_28.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_28.TabIndex = 27
        Me.lblPPS_28.Text = "28"
        Me.lblPPS_28.Visible = False
        '
        'lblPPS_27
        '
        Me.lblPPS_27.AutoSize = True
        Me.lblPPS_27.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_27.Location = New System.Drawing.Point(47, 48)
        Me.lblPPS_27.Name = "lblPPS_27"
        Me.lblPPS_27.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_27.TabIndex = 26
        Me.lblPPS_27.Text = "27"
        Me.lblPPS_27.Visible = False
        '
        'lblPPS_26
        '
        Me.lblPPS_26.AutoSize = True
        Me.lblPPS_26.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_26.Location = New System.Drawing.Point(34, 69)
        Me.lblPPS_26.Name = "lblPPS_26"
        Me.lblPPS_26.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_26.TabIndex = 25
        Me.lblPPS_26.Text = "26"
        Me.lblPPS_26.Visible = False
        '
        'lblPPS_25
        '
        Me.lblPPS_25.AutoSize = True
        Me.lblPPS_25.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_25.Location = New System.Drawing.Point(34, 94)
        Me.lblPPS_25.Name = "lblPPS_25"
        Me.lblPPS_25.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_25.TabIndex = 24
        Me.lblPPS_25.Text = "25"
        Me.lblPPS_25.Visible = False
        '
        'lblPPS_24
        '
        Me.lblPPS_24.AutoSize = True
        Me.lblPPS_24.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_24.Location = New System.Drawing.Point(47, 118)
        Me.lblPPS_24.Name = "lblPPS_24"
        Me.lblPPS_24.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_24.TabIndex = 23
        Me.lblPPS_24.Text = "24"
        Me.lblPPS_24.Visible = False
        '
        'lblPPS_23
        '
        Me.lblPPS_23.AutoSize = True
        Me.lblPPS_23.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_23.Location = New System.Drawing.Point(69, 131)
        Me.lblPPS_23.Name = "lblPPS_23"
        Me.lblPPS_23.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_23.TabIndex = 22
        Me.lblPPS_23.Text = "23"
        Me.lblPPS_23.Visible = False
        '
        'lblPPS_22
        '
        Me.lblPPS_22.AutoSize = True
        Me.lblPPS_22.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_22.Location = New System.Drawing.Point(96, 131)
        Me.lblPPS_22.Name = "lblPPS_22"
        Me.lblPPS_22.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_22.TabIndex = 21
        Me.lblPPS_22.Text = "22"
        Me.lblPPS_22.Visible = False
        '
        'lblPPS_21
        '
        Me.lblPPS_21.AutoSize = True
        Me.lblPPS_21.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_21.Location = New System.Drawing.Point(118, 118)
        Me.lblPPS_21.Name = "lblPPS_21"
        Me.lblPPS_21.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_21.TabIndex = 20
        Me.lblPPS_21.Text = "21"
        Me.lblPPS_21.Visible = False
        '
        'lblPPS_20
        '
        Me.lblPPS_20.AutoSize = True
        Me.lblPPS_20.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_20.Location = New System.Drawing.Point(129, 96)
        Me.lblPPS_20.Name = "lblPPS_20"
        Me.lblPPS_20.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_20.TabIndex = 19
        Me.lblPPS_20.Text = "20"
        Me.lblPPS_20.Visible = False
        '
        'lblPPS_19
        '
        Me.lblPPS_19.AutoSize = True
        Me.lblPPS_19.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_19.Location = New System.Drawing.Point(130, 67)
        Me.lblPPS_19.Name = "lblPPS_19"
        Me.lblPPS_19.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_19.TabIndex = 18
        Me.lblPPS_19.Text = "19"
        Me.lblPPS_19.Visible = False
        '
        'lblPPS_18
        '
        Me.lblPPS_18.AutoSize = True
        Me.lblPPS_18.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_18.Location = New System.Drawing.Point(121, 42)
        Me.lblPPS_18.Name = "lblPPS_18"
        Me.lblPPS_18.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_18.TabIndex = 17
        Me.lblPPS_18.Text = "18"
        Me.lblPPS_18.Visible = False
        '
        'lblPPS_17
        '
        Me.lblPPS_17.AutoSize = True
        Me.lblPPS_17.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_17.Location = New System.Drawing.Point(95, 31)
        Me.lblPPS_17.Name = "lblPPS_17"
        Me.lblPPS_17.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_17.TabIndex = 16
        Me.lblPPS_17.Text = "17"
        Me.lblPPS_17.Visible = False
        '
        'lblPPS_16
        '
        Me.lblPPS_16.AutoSize = True
        Me.lblPPS_16.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_16.Location = New System.Drawing.Point(80, 0)
        Me.lblPPS_16.Name = "lblPPS_16"
        Me.lblPPS_16.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_16.TabIndex = 15
        Me.lblPPS_16.Text = "16"
        Me.lblPPS_16.Visible = False
        '
        'lblPPS_15
        '
        Me.lblPPS_15.AutoSize = True
        Me.lblPPS_15.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_15.Location = New System.Drawing.Point(51, 7)
        Me.lblPPS_15.Name = "lblPPS_15"
        Me.lblPPS_15.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_15.TabIndex = 14
        Me.lblPPS_15.Text = "15"
        Me.lblPPS_15.Visible = False
        '
        'lblPPS_14
        '
        Me.lblPPS_14.AutoSize = True
        Me.lblPPS_14.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_14.Location = New System.Drawing.Point(21, 23)
        Me.lblPPS_14.Name = "lblPPS_14"
        Me.lblPPS_14.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_14.TabIndex = 13
        Me.lblPPS_14.Text = "14"
        Me.lblPPS_14.Visible = False
        '
        'lblPPS_13
        '
        Me.lblPPS_13.AutoSize = True
        Me.lblPPS_13.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_13.Location = New System.Drawing.Point(7, 48)
        Me.lblPPS_13.Name = "lblPPS_13"
        Me.lblPPS_13.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_13.TabIndex = 12
        Me.lblPPS_13.Text = "13"
        Me.lblPPS_13.Visible = False
        '
        'lblPPS_12
        '
        Me.lblPPS_12.AutoSize = True
        Me.lblPPS_12.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_12.Location = New System.Drawing.Point(1, 81)
        Me.lblPPS_12.Name = "lblPPS_12"
        Me.lblPPS_12.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_12.TabIndex = 11
        Me.lblPPS_12.Text = "12"
        Me.lblPPS_12.Visible = False
        '
        'lblPPS_11
        '
        Me.lblPPS_11.AutoSize = True
        Me.lblPPS_11.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_11.Location = New System.Drawing.Point(6, 112)
        Me.lblPPS_11.Name = "lblPPS_11"
        Me.lblPPS_11.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_11.TabIndex = 10
        Me.lblPPS_11.Text = "11"
        Me.lblPPS_11.Visible = False
        '
        'lblPPS_10
        '
        Me.lblPPS_10.AutoSize = True
        Me.lblPPS_10.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_10.Location = New System.Drawing.Point(23, 139)
        Me.lblPPS_10.Name = "lblPPS_10"
        Me.lblPPS_10.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_10.TabIndex = 9
        Me.lblPPS_10.Text = "10"
        Me.lblPPS_10.Visible = False
        '
        'lblPPS_9
        '
        Me.lblPPS_9.AutoSize = True
        Me.lblPPS_9.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_9.Location = New System.Drawing.Point(51, 154)
        Me.lblPPS_9.Name = "lblPPS_9"
        Me.lblPPS_9.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_9.TabIndex = 8
        Me.lblPPS_9.Text = "09"
        Me.lblPPS_9.Visible = False
        '
        'lblPPS_8
        '
        Me.lblPPS_8.AutoSize = True
        Me.lblPPS_8.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_8.Location = New System.Drawing.Point(80, 160)
        Me.lblPPS_8.Name = "lblPPS_8"
        Me.lblPPS_8.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_8.TabIndex = 7
        Me.lblPPS_8.Text = "08"
        Me.lblPPS_8.Visible = False
        '
        'lblPPS_7
        '
        Me.lblPPS_7.AutoSize = True
        Me.lblPPS_7.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_7.Location = New System.Drawing.Point(114, 157)
        Me.lblPPS_7.Name = "lblPPS_7"
        Me.lblPPS_7.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_7.TabIndex = 6
        Me.lblPPS_7.Text = "07"
        Me.lblPPS_7.Visible = False
        '
        'lblPPS_6
        '
        Me.lblPPS_6.AutoSize = True
        Me.lblPPS_6.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_6.Location = New System.Drawing.Point(141, 140)
        Me.lblPPS_6.Name = "lblPPS_6"
        Me.lblPPS_6.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_6.TabIndex = 5
        Me.lblPPS_6.Text = "06"
        Me.lblPPS_6.Visible = False
        '
        'lblPPS_5
        '
        Me.lblPPS_5.AutoSize = True
        Me.lblPPS_5.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_5.Location = New System.Drawing.Point(153, 112)
        Me.lblPPS_5.Name = "lblPPS_5"
        Me.lblPPS_5.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_5.TabIndex = 4
        Me.lblPPS_5.Text = "05"
        Me.lblPPS_5.Visible = False
        '
        'lblPPS_4
        '
        Me.lblPPS_4.AutoSize = True
        Me.lblPPS_4.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_4.Location = New System.Drawing.Point(158, 81)
        Me.lblPPS_4.Name = "lblPPS_4"
        Me.lblPPS_4.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_4.TabIndex = 3
        Me.lblPPS_4.Text = "04"
        Me.lblPPS_4.Visible = False
        '
        'lblPPS_3
        '
        Me.lblPPS_3.AutoSize = True
        Me.lblPPS_3.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_3.Location = New System.Drawing.Point(152, 51)
        Me.lblPPS_3.Name = "lblPPS_3"
        Me.lblPPS_3.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_3.TabIndex = 2
        Me.lblPPS_3.Text = "03"
        Me.lblPPS_3.Visible = False
        '
        'lblPPS_2
        '
        Me.lblPPS_2.AutoSize = True
        Me.lblPPS_2.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_2.Location = New System.Drawing.Point(142, 23)
        Me.lblPPS_2.Name = "lblPPS_2"
        Me.lblPPS_2.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_2.TabIndex = 1
        Me.lblPPS_2.Text = "02"
        Me.lblPPS_2.Visible = False
        '
        'lblPPS_1
        '
        Me.lblPPS_1.AutoSize = True
        Me.lblPPS_1.BackColor = System.Drawing.Color.LightGray
        Me.lblPPS_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPPS_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPS_1.Location = New System.Drawing.Point(113, 6)
        Me.lblPPS_1.Name = "lblPPS_1"
        Me.lblPPS_1.Size = New System.Drawing.Size(19, 17)
        Me.lblPPS_1.TabIndex = 0
        Me.lblPPS_1.Text = "01"
        Me.lblPPS_1.Visible = False
        '
        'pnlRdData
        '
        Me.pnlRdData.AutoScroll = True
        Me.pnlRdData.BackColor = System.Drawing.Color.Transparent
        Me.pnlRdData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlRdData.Controls.Add(Me.lblRdData)
        Me.pnlRdData.ForeColor = System.Drawing.Color.Red
        Me.pnlRdData.Location = New System.Drawing.Point(0, 377)
        Me.pnlRdData.Name = "pnlRdData"
        Me.pnlRdData.Size = New System.Drawing.Size(1021, 387)
        Me.pnlRdData.TabIndex = 3
        '
        'lblRdData
        '
        Me.lblRdData.AutoSize = True
        Me.lblRdData.BackColor = System.Drawing.Color.Transparent
        Me.lblRdData.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRdData.ForeColor = System.Drawing.Color.White
        Me.lblRdData.Location = New System.Drawing.Point(0, 0)
        Me.lblRdData.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRdData.MinimumSize = New System.Drawing.Size(998, 0)
        Me.lblRdData.Name = "lblRdData"
        Me.lblRdData.Size = New System.Drawing.Size(557, 17)
        Me.lblRdData.TabIndex = 4
        Me.lblRdData.Text = "This is an auto sizing label. It will initialize on FormLoad."
        '
        'pbxSystemManual
        '
        Me.pbxSystemManual.Image = CType(resources.GetObject("pbxSystemManual.Image"), System.Drawing.Image)
        Me.pbxSystemManual.InitialImage = CType(resources.GetObject("pbxSystemManual.InitialImage"), System.Drawing.Image)
        Me.pbxSystemManual.Location = New System.Drawing.Point(788, 53)
        Me.pbxSystemManual.Name = "pbxSystemManual"
        Me.pbxSystemManual.Size = New System.Drawing.Size(105, 17)
        Me.pbxSystemManual.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSystemManual.TabIndex = 142
        Me.pbxSystemManual.TabStop = False
        '
        'pbxBeltaroWebsite
        '
        Me.pbxBeltaroWebsite.Image = CType(resources.GetObject("pbxBeltaroWebsite.Image"), System.Drawing.Image)
        Me.pbxBeltaroWebsite.InitialImage = CType(resources.GetObject("pbxBeltaroWebsite.InitialImage"), System.Drawing.Image)
        Me.pbxBeltaroWebsite.Location = New System.Drawing.Point(593, 53)
        Me.pbxBeltaroWebsite.Name = "pbxBeltaroWebsite"
        Me.pbxBeltaroWebsite.Size = New System.Drawing.Size(89, 17)
        Me.pbxBeltaroWebsite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxBeltaroWebsite.TabIndex = 140
        Me.pbxBeltaroWebsite.TabStop = False
        '
        'pbxBeltaroWebsiteEn
        '
        Me.pbxBeltaroWebsiteEn.Image = CType(resources.GetObject("pbxBeltaroWebsiteEn.Image"), System.Drawing.Image)
        Me.pbxBeltaroWebsiteEn.InitialImage = CType(resources.GetObject("pbxBeltaroWebsiteEn.InitialImage"), System.Drawing.Image)
        Me.pbxBeltaroWebsiteEn.Location = New System.Drawing.Point(593, 53)
        Me.pbxBeltaroWebsiteEn.Name = "pbxBeltaroWebsiteEn"
        Me.pbxBeltaroWebsiteEn.Size = New System.Drawing.Size(89, 17)
        Me.pbxBeltaroWebsiteEn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxBeltaroWebsiteEn.TabIndex = 139
        Me.pbxBeltaroWebsiteEn.TabStop = False
        '
        'pbxSystemManualEn
        '
        Me.pbxSystemManualEn.Image = CType(resources.GetObject("pbxSystemManualEn.Image"), System.Drawing.Image)
        Me.pbxSystemManualEn.InitialImage = CType(resources.GetObject("pbxSystemManualEn.InitialImage"), System.Drawing.Image)
        Me.pbxSystemManualEn.Location = New System.Drawing.Point(788, 53)
        Me.pbxSystemManualEn.Name = "pbxSystemManualEn"
        Me.pbxSystemManualEn.Size = New System.Drawing.Size(105, 17)
        Me.pbxSystemManualEn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSystemManualEn.TabIndex = 145
        Me.pbxSystemManualEn.TabStop = False
        '
        'pbxMapItUp
        '
        Me.pbxMapItUp.Image = CType(resources.GetObject("pbxMapItUp.Image"), System.Drawing.Image)
        Me.pbxMapItUp.InitialImage = CType(resources.GetObject("pbxMapItUp.InitialImage"), System.Drawing.Image)
        Me.pbxMapItUp.Location = New System.Drawing.Point(880, 321)
        Me.pbxMapItUp.Name = "pbxMapItUp"
        Me.pbxMapItUp.Size = New System.Drawing.Size(136, 44)
        Me.pbxMapItUp.TabIndex = 134
        Me.pbxMapItUp.TabStop = False
        '
        'pbxMapItDn
        '
        Me.pbxMapItDn.Image = CType(resources.GetObject("pbxMapItDn.Image"), System.Drawing.Image)
        Me.pbxMapItDn.InitialImage = CType(resources.GetObject("pbxMapItDn.InitialImage"), System.Drawing.Image)
        Me.pbxMapItDn.Location = New System.Drawing.Point(880, 321)
        Me.pbxMapItDn.Name = "pbxMapItDn"
        Me.pbxMapItDn.Size = New System.Drawing.Size(136, 44)
        Me.pbxMapItDn.TabIndex = 133
        Me.pbxMapItDn.TabStop = False
        '
        'pbxSoftwareHelp
        '
        Me.pbxSoftwareHelp.Image = CType(resources.GetObject("pbxSoftwareHelp.Image"), System.Drawing.Image)
        Me.pbxSoftwareHelp.InitialImage = CType(resources.GetObject("pbxSoftwareHelp.InitialImage"), System.Drawing.Image)
        Me.pbxSoftwareHelp.Location = New System.Drawing.Point(682, 53)
        Me.pbxSoftwareHelp.Name = "pbxSoftwareHelp"
        Me.pbxSoftwareHelp.Size = New System.Drawing.Size(106, 17)
        Me.pbxSoftwareHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSoftwareHelp.TabIndex = 141
        Me.pbxSoftwareHelp.TabStop = False
        '
        'pbxSoftwareHelpEn
        '
        Me.pbxSoftwareHelpEn.Image = CType(resources.GetObject("pbxSoftwareHelpEn.Image"), System.Drawing.Image)
        Me.pbxSoftwareHelpEn.InitialImage = CType(resources.GetObject("pbxSoftwareHelpEn.InitialImage"), System.Drawing.Image)
        Me.pbxSoftwareHelpEn.Location = New System.Drawing.Point(682, 53)
        Me.pbxSoftwareHelpEn.Name = "pbxSoftwareHelpEn"
        Me.pbxSoftwareHelpEn.Size = New System.Drawing.Size(106, 17)
        Me.pbxSoftwareHelpEn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSoftwareHelpEn.TabIndex = 144
        Me.pbxSoftwareHelpEn.TabStop = False
        '
        'pbxGPS_Paused
        '
        Me.pbxGPS_Paused.Image = CType(resources.GetObject("pbxGPS_Paused.Image"), System.Drawing.Image)
        Me.pbxGPS_Paused.InitialImage = CType(resources.GetObject("pbxGPS_Paused.InitialImage"), System.Drawing.Image)
        Me.pbxGPS_Paused.Location = New System.Drawing.Point(738, 321)
        Me.pbxGPS_Paused.Name = "pbxGPS_Paused"
        Me.pbxGPS_Paused.Size = New System.Drawing.Size(136, 44)
        Me.pbxGPS_Paused.TabIndex = 131
        Me.pbxGPS_Paused.TabStop = False
        '
        'pbxGPS_Reading
        '
        Me.pbxGPS_Reading.Image = CType(resources.GetObject("pbxGPS_Reading.Image"), System.Drawing.Image)
        Me.pbxGPS_Reading.InitialImage = CType(resources.GetObject("pbxGPS_Reading.InitialImage"), System.Drawing.Image)
        Me.pbxGPS_Reading.Location = New System.Drawing.Point(738, 321)
        Me.pbxGPS_Reading.Name = "pbxGPS_Reading"
        Me.pbxGPS_Reading.Size = New System.Drawing.Size(136, 44)
        Me.pbxGPS_Reading.TabIndex = 132
        Me.pbxGPS_Reading.TabStop = False
        '
        'pbxModuleGuide
        '
        Me.pbxModuleGuide.Image = CType(resources.GetObject("pbxModuleGuide.Image"), System.Drawing.Image)
        Me.pbxModuleGuide.InitialImage = CType(resources.GetObject("pbxModuleGuide.InitialImage"), System.Drawing.Image)
        Me.pbxModuleGuide.Location = New System.Drawing.Point(891, 53)
        Me.pbxModuleGuide.Name = "pbxModuleGuide"
        Me.pbxModuleGuide.Size = New System.Drawing.Size(124, 17)
        Me.pbxModuleGuide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxModuleGuide.TabIndex = 143
        Me.pbxModuleGuide.TabStop = False
        '
        'pbxModuleGuideEn
        '
        Me.pbxModuleGuideEn.Image = CType(resources.GetObject("pbxModuleGuideEn.Image"), System.Drawing.Image)
        Me.pbxModuleGuideEn.InitialImage = CType(resources.GetObject("pbxModuleGuideEn.InitialImage"), System.Drawing.Image)
        Me.pbxModuleGuideEn.Location = New System.Drawing.Point(891, 53)
        Me.pbxModuleGuideEn.Name = "pbxModuleGuideEn"
        Me.pbxModuleGuideEn.Size = New System.Drawing.Size(124, 17)
        Me.pbxModuleGuideEn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxModuleGuideEn.TabIndex = 146
        Me.pbxModuleGuideEn.TabStop = False
        '
        'Init_Tmr
        '
        Me.Init_Tmr.Interval = 500
        '
        'tmrAutoUpdate
        '
        Me.tmrAutoUpdate.Enabled = True
        Me.tmrAutoUpdate.Interval = 1000
        '
        'USB_VCP
        '
        Me.USB_VCP.ReadBufferSize = 10000
        Me.USB_VCP.ReadTimeout = 10
        Me.USB_VCP.WriteBufferSize = 128
        Me.USB_VCP.WriteTimeout = 10
        '
        'frmGPS_Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1027, 780)
        Me.Controls.Add(Me.pnlAppWindow)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGPS_Main"
        Me.Text = "Beltaro GPS Master Development System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlAppWindow.ResumeLayout(False)
        Me.pnlAppWindow.PerformLayout()
        Me.pnlSatChart.ResumeLayout(False)
        CType(Me.AutomaticUpdater1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPolarPlots.ResumeLayout(False)
        Me.pnlPolarPlots.PerformLayout()
        Me.pnlRdData.ResumeLayout(False)
        Me.pnlRdData.PerformLayout()
        CType(Me.pbxSystemManual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxBeltaroWebsite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxBeltaroWebsiteEn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSystemManualEn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMapItUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMapItDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSoftwareHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSoftwareHelpEn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGPS_Paused, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGPS_Reading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxModuleGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxModuleGuideEn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
