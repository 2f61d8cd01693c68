Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 90.0R)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.TabHome = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblStatUsedSum = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblStatPreLast = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblStatLast = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblStatLastStart = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblStatSumStart = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panAktiv = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.ProgressBar1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnAktivovat = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblStavAktivace = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panAktual = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnStáhnouNovouVerzi = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblWebVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblPcVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diProcento = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diVolnéMísto = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lbDrive = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.diVyužitéMísto = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diTyp = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diPopisJednotky = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diCelkováVelikost = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup12 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lbDatumScannu = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.cbNeidentifikovanéJednotky = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pbPrůběhZískávání = New DevExpress.XtraEditors.ProgressBarControl
        Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBarControl4 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblDrv4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ProgressBarControl3 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblDrv3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblDrv2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblDrv1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ListOfDrives = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TabActivation = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblAktivovanýProgram = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonListBox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.PanActZadávání = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbActOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbActOverMail = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.btnOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblActOverKlice = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TabSettings = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup14 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ProgressBarControl5 = New DevExpress.XtraEditors.ProgressBarControl
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup13 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cbKontrola = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonComboBox5 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panSetZměny = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.btnSetSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonComboBox4 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonComboBox3 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonComboBox2 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.numOpacity = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbHideToSysTray = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbInTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TabAbout = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.timActZapisovaniAktivace = New System.Windows.Forms.Timer(Me.components)
        Me.bgwActDateDown = New System.ComponentModel.BackgroundWorker
        Me.timKontrolaAktualizace = New System.Windows.Forms.Timer(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        Me.timZápisJumplistu = New System.Windows.Forms.Timer(Me.components)
        Me.niNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.timZpožděnéGetDriveInfo = New System.Windows.Forms.Timer(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.TabHome.SuspendLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup4.Panel.SuspendLayout()
        Me.KryptonGroup4.SuspendLayout()
        CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panAktiv.Panel.SuspendLayout()
        Me.panAktiv.SuspendLayout()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panAktual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panAktual.Panel.SuspendLayout()
        Me.panAktual.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup11.Panel.SuspendLayout()
        Me.KryptonGroup11.SuspendLayout()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup12.Panel.SuspendLayout()
        Me.KryptonGroup12.SuspendLayout()
        CType(Me.lbDatumScannu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbNeidentifikovanéJednotky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPrůběhZískávání.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup10.Panel.SuspendLayout()
        Me.KryptonGroup10.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabActivation.SuspendLayout()
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup7.Panel.SuspendLayout()
        Me.KryptonGroup7.SuspendLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup5.Panel.SuspendLayout()
        Me.KryptonGroup5.SuspendLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup6.Panel.SuspendLayout()
        Me.KryptonGroup6.SuspendLayout()
        CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanActZadávání.Panel.SuspendLayout()
        Me.PanActZadávání.SuspendLayout()
        Me.TabSettings.SuspendLayout()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup14.Panel.SuspendLayout()
        Me.KryptonGroup14.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup13.Panel.SuspendLayout()
        Me.KryptonGroup13.SuspendLayout()
        CType(Me.cbKontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSetZměny.Panel.SuspendLayout()
        Me.panSetZměny.SuspendLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup3.Panel.SuspendLayout()
        Me.KryptonGroup3.SuspendLayout()
        CType(Me.KryptonComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.TabAbout.SuspendLayout()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup8.Panel.SuspendLayout()
        Me.KryptonGroup8.SuspendLayout()
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup9.Panel.SuspendLayout()
        Me.KryptonGroup9.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.XtraTabControl2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(804, 585)
        Me.KryptonPanel1.TabIndex = 1
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl2.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl2.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.XtraTabControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl2.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.PaintStyleName = "Skin"
        Me.XtraTabControl2.SelectedTabPage = Me.TabHome
        Me.XtraTabControl2.Size = New System.Drawing.Size(804, 585)
        Me.XtraTabControl2.TabIndex = 1
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabHome, Me.XtraTabPage2, Me.TabActivation, Me.TabSettings, Me.TabAbout})
        '
        'TabHome
        '
        Me.TabHome.Controls.Add(Me.KryptonGroup4)
        Me.TabHome.Controls.Add(Me.panAktiv)
        Me.TabHome.Controls.Add(Me.panAktual)
        Me.TabHome.Controls.Add(Me.KryptonGroup2)
        Me.TabHome.Controls.Add(Me.KryptonLabel1)
        Me.TabHome.Image = CType(resources.GetObject("TabHome.Image"), System.Drawing.Image)
        Me.TabHome.Name = "TabHome"
        Me.TabHome.Size = New System.Drawing.Size(752, 577)
        Me.TabHome.TooltipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'KryptonGroup4
        '
        Me.KryptonGroup4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup4.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup4.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup4.Location = New System.Drawing.Point(8, 459)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        '
        'KryptonGroup4.Panel
        '
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatUsedSum)
        Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatPreLast)
        Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatLast)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel56)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel55)
        Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatLastStart)
        Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatSumStart)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel34)
        Me.KryptonGroup4.Size = New System.Drawing.Size(738, 112)
        Me.KryptonGroup4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup4.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup4.StateCommon.Border.Rounding = 4
        Me.KryptonGroup4.TabIndex = 11
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel59.LabelStyle = CType(6, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel59.Location = New System.Drawing.Point(608, 18)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(94, 26)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel59.TabIndex = 18
        Me.KryptonLabel59.Values.Text = "Změna využití"
        '
        'lblStatUsedSum
        '
        Me.lblStatUsedSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatUsedSum.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblStatUsedSum.Location = New System.Drawing.Point(627, 50)
        Me.lblStatUsedSum.Name = "lblStatUsedSum"
        Me.lblStatUsedSum.Size = New System.Drawing.Size(55, 29)
        Me.lblStatUsedSum.TabIndex = 17
        Me.lblStatUsedSum.Values.Text = "0,0%"
        '
        'lblStatPreLast
        '
        Me.lblStatPreLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatPreLast.Location = New System.Drawing.Point(563, 67)
        Me.lblStatPreLast.Name = "lblStatPreLast"
        Me.lblStatPreLast.Size = New System.Drawing.Size(37, 20)
        Me.lblStatPreLast.TabIndex = 16
        Me.lblStatPreLast.Values.Text = "0,0%"
        '
        'lblStatLast
        '
        Me.lblStatLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatLast.Location = New System.Drawing.Point(563, 41)
        Me.lblStatLast.Name = "lblStatLast"
        Me.lblStatLast.Size = New System.Drawing.Size(37, 20)
        Me.lblStatLast.TabIndex = 15
        Me.lblStatLast.Values.Text = "0,0%"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel56.Location = New System.Drawing.Point(424, 67)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(133, 20)
        Me.KryptonLabel56.TabIndex = 14
        Me.KryptonLabel56.Values.Text = "Předposlední kontrola:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel55.Location = New System.Drawing.Point(449, 41)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel55.TabIndex = 13
        Me.KryptonLabel55.Values.Text = "Poslední kontrola:"
        '
        'lblStatLastStart
        '
        Me.lblStatLastStart.Location = New System.Drawing.Point(190, 64)
        Me.lblStatLastStart.Name = "lblStatLastStart"
        Me.lblStatLastStart.Size = New System.Drawing.Size(26, 20)
        Me.lblStatLastStart.TabIndex = 12
        Me.lblStatLastStart.Values.Text = "-?-"
        '
        'lblStatSumStart
        '
        Me.lblStatSumStart.Location = New System.Drawing.Point(190, 38)
        Me.lblStatSumStart.Name = "lblStatSumStart"
        Me.lblStatSumStart.Size = New System.Drawing.Size(26, 20)
        Me.lblStatSumStart.TabIndex = 11
        Me.lblStatSumStart.Values.Text = "-?-"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(10, 64)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(166, 20)
        Me.KryptonLabel32.TabIndex = 10
        Me.KryptonLabel32.Values.Text = "Poslední spuštění programu:"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel33.TabIndex = 9
        Me.KryptonLabel33.Values.Text = "Počet spuštění programu:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(276, 29)
        Me.KryptonLabel34.TabIndex = 8
        Me.KryptonLabel34.Values.Text = "Statistika používání programu"
        '
        'panAktiv
        '
        Me.panAktiv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panAktiv.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.panAktiv.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.panAktiv.Location = New System.Drawing.Point(8, 335)
        Me.panAktiv.Name = "panAktiv"
        '
        'panAktiv.Panel
        '
        Me.panAktiv.Panel.Controls.Add(Me.ProgressBar1)
        Me.panAktiv.Panel.Controls.Add(Me.PictureBox2)
        Me.panAktiv.Panel.Controls.Add(Me.btnAktivovat)
        Me.panAktiv.Panel.Controls.Add(Me.lblStavAktivace)
        Me.panAktiv.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panAktiv.Size = New System.Drawing.Size(738, 118)
        Me.panAktiv.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktiv.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktiv.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.panAktiv.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panAktiv.StateCommon.Border.Rounding = 4
        Me.panAktiv.TabIndex = 10
        '
        'ProgressBar1
        '
        Me.ProgressBar1.EditValue = "0"
        Me.ProgressBar1.Location = New System.Drawing.Point(110, 85)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar1.Size = New System.Drawing.Size(475, 18)
        Me.ProgressBar1.TabIndex = 15
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(20, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'btnAktivovat
        '
        Me.btnAktivovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAktivovat.Location = New System.Drawing.Point(591, 86)
        Me.btnAktivovat.Name = "btnAktivovat"
        Me.btnAktivovat.Size = New System.Drawing.Size(140, 25)
        Me.btnAktivovat.TabIndex = 12
        Me.btnAktivovat.TabStop = False
        Me.btnAktivovat.Values.Text = "Aktivovat program"
        '
        'lblStavAktivace
        '
        Me.lblStavAktivace.Location = New System.Drawing.Point(110, 38)
        Me.lblStavAktivace.Name = "lblStavAktivace"
        Me.lblStavAktivace.Size = New System.Drawing.Size(543, 36)
        Me.lblStavAktivace.TabIndex = 9
        Me.lblStavAktivace.Values.Text = "Program ještě nebyl aktivován. Časová prodleva aktivována, některé funkce mohou b" & _
            "ýt uzamčeny." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aktivace je zdarma a proběhne online."
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(257, 29)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Kontrola aktivace programu"
        '
        'panAktual
        '
        Me.panAktual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panAktual.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.panAktual.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.panAktual.Location = New System.Drawing.Point(8, 211)
        Me.panAktual.Name = "panAktual"
        '
        'panAktual.Panel
        '
        Me.panAktual.Panel.Controls.Add(Me.PictureBox1)
        Me.panAktual.Panel.Controls.Add(Me.btnStáhnouNovouVerzi)
        Me.panAktual.Panel.Controls.Add(Me.lblWebVerze)
        Me.panAktual.Panel.Controls.Add(Me.lblPcVerze)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel17)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel16)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panAktual.Size = New System.Drawing.Size(738, 118)
        Me.panAktual.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktual.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktual.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.panAktual.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panAktual.StateCommon.Border.Rounding = 4
        Me.panAktual.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'btnStáhnouNovouVerzi
        '
        Me.btnStáhnouNovouVerzi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStáhnouNovouVerzi.Location = New System.Drawing.Point(591, 86)
        Me.btnStáhnouNovouVerzi.Name = "btnStáhnouNovouVerzi"
        Me.btnStáhnouNovouVerzi.Size = New System.Drawing.Size(140, 25)
        Me.btnStáhnouNovouVerzi.TabIndex = 11
        Me.btnStáhnouNovouVerzi.TabStop = False
        Me.btnStáhnouNovouVerzi.Values.Text = "Stáhnout novější verzi"
        Me.btnStáhnouNovouVerzi.Visible = False
        '
        'lblWebVerze
        '
        Me.lblWebVerze.Location = New System.Drawing.Point(207, 64)
        Me.lblWebVerze.Name = "lblWebVerze"
        Me.lblWebVerze.Size = New System.Drawing.Size(72, 20)
        Me.lblWebVerze.TabIndex = 10
        Me.lblWebVerze.Values.Text = "zjišťuje se..."
        '
        'lblPcVerze
        '
        Me.lblPcVerze.Location = New System.Drawing.Point(207, 38)
        Me.lblPcVerze.Name = "lblPcVerze"
        Me.lblPcVerze.Size = New System.Drawing.Size(72, 20)
        Me.lblPcVerze.TabIndex = 9
        Me.lblPcVerze.Values.Text = "zjišťuje se..."
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(110, 64)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel17.TabIndex = 8
        Me.KryptonLabel17.Values.Text = "Nejnovější verze:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(110, 38)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel16.TabIndex = 7
        Me.KryptonLabel16.Values.Text = "Používaná verze: "
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(280, 29)
        Me.KryptonLabel3.TabIndex = 6
        Me.KryptonLabel3.Values.Text = "Kontrola nové verze programu"
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup2.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup2.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup2.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        Me.KryptonGroup2.Size = New System.Drawing.Size(738, 160)
        Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup2.StateCommon.Back.Image = CType(resources.GetObject("KryptonGroup2.StateCommon.Back.Image"), System.Drawing.Image)
        Me.KryptonGroup2.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonGroup2.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.StateCommon.Border.Rounding = 4
        Me.KryptonGroup2.TabIndex = 8
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(142, 29)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Stav programu"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.KryptonButton4)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup12)
        Me.XtraTabPage2.Controls.Add(Me.KryptonLabel41)
        Me.XtraTabPage2.Controls.Add(Me.pbPrůběhZískávání)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup10)
        Me.XtraTabPage2.Controls.Add(Me.ListOfDrives)
        Me.XtraTabPage2.Controls.Add(Me.KryptonLabel38)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(752, 577)
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(365, 14)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton4.TabIndex = 5
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Text = "rescann"
        Me.KryptonButton4.Visible = False
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup11.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup11.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup11.Location = New System.Drawing.Point(461, 45)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diProcento)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diVolnéMísto)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lbDrive)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diVyužitéMísto)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diTyp)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diPopisJednotky)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup11.Panel.Controls.Add(Me.diCelkováVelikost)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroup11.Size = New System.Drawing.Size(285, 169)
        Me.KryptonGroup11.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup11.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup11.StateCommon.Border.Rounding = 4
        Me.KryptonGroup11.TabIndex = 25
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(137, 138)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(54, 20)
        Me.KryptonLabel44.TabIndex = 37
        Me.KryptonLabel44.Values.Text = "Využito:"
        '
        'diProcento
        '
        Me.diProcento.Location = New System.Drawing.Point(197, 138)
        Me.diProcento.Name = "diProcento"
        Me.diProcento.Size = New System.Drawing.Size(25, 20)
        Me.diProcento.TabIndex = 36
        Me.diProcento.Values.Text = "---"
        '
        'diVolnéMísto
        '
        Me.diVolnéMísto.Location = New System.Drawing.Point(197, 118)
        Me.diVolnéMísto.Name = "diVolnéMísto"
        Me.diVolnéMísto.Size = New System.Drawing.Size(25, 20)
        Me.diVolnéMísto.TabIndex = 35
        Me.diVolnéMísto.Values.Text = "---"
        '
        'lbDrive
        '
        Me.lbDrive.Location = New System.Drawing.Point(10, 38)
        Me.lbDrive.Name = "lbDrive"
        Me.lbDrive.Size = New System.Drawing.Size(81, 118)
        Me.lbDrive.TabIndex = 16
        Me.lbDrive.TabStop = False
        '
        'diVyužitéMísto
        '
        Me.diVyužitéMísto.Location = New System.Drawing.Point(197, 98)
        Me.diVyužitéMísto.Name = "diVyužitéMísto"
        Me.diVyužitéMísto.Size = New System.Drawing.Size(25, 20)
        Me.diVyužitéMísto.TabIndex = 34
        Me.diVyužitéMísto.Values.Text = "---"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel42.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(156, 29)
        Me.KryptonLabel42.TabIndex = 4
        Me.KryptonLabel42.Values.Text = "Detaily jednotky"
        '
        'diTyp
        '
        Me.diTyp.Location = New System.Drawing.Point(197, 58)
        Me.diTyp.Name = "diTyp"
        Me.diTyp.Size = New System.Drawing.Size(25, 20)
        Me.diTyp.TabIndex = 33
        Me.diTyp.Values.Text = "---"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(91, 78)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel43.TabIndex = 26
        Me.KryptonLabel43.Values.Text = "Celková velikost:"
        '
        'diPopisJednotky
        '
        Me.diPopisJednotky.Location = New System.Drawing.Point(197, 38)
        Me.diPopisJednotky.Name = "diPopisJednotky"
        Me.diPopisJednotky.Size = New System.Drawing.Size(25, 20)
        Me.diPopisJednotky.TabIndex = 32
        Me.diPopisJednotky.Values.Text = "---"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(97, 38)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel40.TabIndex = 27
        Me.KryptonLabel40.Values.Text = "Popis jednotky:"
        '
        'diCelkováVelikost
        '
        Me.diCelkováVelikost.Location = New System.Drawing.Point(197, 78)
        Me.diCelkováVelikost.Name = "diCelkováVelikost"
        Me.diCelkováVelikost.Size = New System.Drawing.Size(25, 20)
        Me.diCelkováVelikost.TabIndex = 31
        Me.diCelkováVelikost.Values.Text = "---"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(158, 58)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel39.TabIndex = 28
        Me.KryptonLabel39.Values.Text = "Typ:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(113, 118)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel35.TabIndex = 30
        Me.KryptonLabel35.Values.Text = "Volné místo:"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(104, 98)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel36.TabIndex = 29
        Me.KryptonLabel36.Values.Text = "Využité místo:"
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup12.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup12.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup12.Location = New System.Drawing.Point(8, 220)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonGroup12.Panel.Controls.Add(Me.lbDatumScannu)
        Me.KryptonGroup12.Panel.Controls.Add(Me.cbNeidentifikovanéJednotky)
        Me.KryptonGroup12.Panel.Controls.Add(Me.Chart1)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup12.Size = New System.Drawing.Size(738, 351)
        Me.KryptonGroup12.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup12.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup12.StateCommon.Border.Rounding = 4
        Me.KryptonGroup12.TabIndex = 26
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel50.Location = New System.Drawing.Point(272, 13)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel50.TabIndex = 41
        Me.KryptonLabel50.Values.Text = "Všechny jednotky:"
        '
        'lbDatumScannu
        '
        Me.lbDatumScannu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbDatumScannu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lbDatumScannu.DropDownWidth = 250
        Me.lbDatumScannu.Location = New System.Drawing.Point(541, 12)
        Me.lbDatumScannu.Name = "lbDatumScannu"
        Me.lbDatumScannu.Size = New System.Drawing.Size(183, 21)
        Me.lbDatumScannu.TabIndex = 39
        Me.lbDatumScannu.TabStop = False
        '
        'cbNeidentifikovanéJednotky
        '
        Me.cbNeidentifikovanéJednotky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbNeidentifikovanéJednotky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeidentifikovanéJednotky.DropDownWidth = 48
        Me.cbNeidentifikovanéJednotky.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cbNeidentifikovanéJednotky.Location = New System.Drawing.Point(387, 11)
        Me.cbNeidentifikovanéJednotky.Name = "cbNeidentifikovanéJednotky"
        Me.cbNeidentifikovanéJednotky.Size = New System.Drawing.Size(48, 21)
        Me.cbNeidentifikovanéJednotky.TabIndex = 38
        Me.cbNeidentifikovanéJednotky.TabStop = False
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderlineColor = System.Drawing.Color.Empty
        Me.Chart1.BorderSkin.BackColor = System.Drawing.Color.Black
        Me.Chart1.BorderSkin.BorderColor = System.Drawing.Color.DodgerBlue
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        ChartArea1.AxisY.Interval = 10.0R
        ChartArea1.AxisY.IsInterlaced = True
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(12, 38)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(246, Byte), Integer))
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastPoint
        Series5.Color = System.Drawing.Color.Transparent
        Series5.Name = "Series5"
        Series5.Points.Add(DataPoint1)
        Series5.Points.Add(DataPoint3)
        Series5.Points.Add(DataPoint4)
        Series5.Points.Add(DataPoint5)
        Series5.Points.Add(DataPoint6)
        Series5.Points.Add(DataPoint7)
        Series5.Points.Add(DataPoint8)
        Series5.Points.Add(DataPoint9)
        Series5.Points.Add(DataPoint10)
        Series5.Points.Add(DataPoint2)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(712, 306)
        Me.Chart1.TabIndex = 5
        Me.Chart1.Text = "Chart1"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel49.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(226, 29)
        Me.KryptonLabel49.TabIndex = 4
        Me.KryptonLabel49.Values.Text = "Historie využití jednotky"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel48.Location = New System.Drawing.Point(442, 13)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel48.TabIndex = 40
        Me.KryptonLabel48.Values.Text = "Číselný přehled:"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel41.Location = New System.Drawing.Point(493, 19)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel41.TabIndex = 24
        Me.KryptonLabel41.Values.Text = "Průběh:"
        '
        'pbPrůběhZískávání
        '
        Me.pbPrůběhZískávání.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbPrůběhZískávání.EditValue = "0"
        Me.pbPrůběhZískávání.Location = New System.Drawing.Point(551, 21)
        Me.pbPrůběhZískávání.Name = "pbPrůběhZískávání"
        Me.pbPrůběhZískávání.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.pbPrůběhZískávání.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbPrůběhZískávání.Size = New System.Drawing.Size(195, 18)
        Me.pbPrůběhZískávání.TabIndex = 23
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup10.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup10.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup10.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup10.Panel.Controls.Add(Me.ProgressBarControl1)
        Me.KryptonGroup10.Panel.Controls.Add(Me.ProgressBarControl4)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lblDrv4)
        Me.KryptonGroup10.Panel.Controls.Add(Me.ProgressBarControl3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lblDrv3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.ProgressBarControl2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lblDrv2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lblDrv1)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroup10.Size = New System.Drawing.Size(447, 169)
        Me.KryptonGroup10.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup10.StateCommon.Border.Rounding = 4
        Me.KryptonGroup10.TabIndex = 14
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(38, 136)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(404, 20)
        Me.KryptonLabel45.TabIndex = 38
        Me.KryptonLabel45.Values.Text = "Jednotky zobrazené v rychlém přehledu si změňte v nastavení programu"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(38, 36)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(389, 18)
        Me.ProgressBarControl1.TabIndex = 23
        '
        'ProgressBarControl4
        '
        Me.ProgressBarControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl4.EditValue = "0"
        Me.ProgressBarControl4.Location = New System.Drawing.Point(38, 108)
        Me.ProgressBarControl4.Name = "ProgressBarControl4"
        Me.ProgressBarControl4.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBarControl4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl4.Properties.ShowTitle = True
        Me.ProgressBarControl4.Size = New System.Drawing.Size(389, 18)
        Me.ProgressBarControl4.TabIndex = 22
        '
        'lblDrv4
        '
        Me.lblDrv4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrv4.LabelStyle = CType(6, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblDrv4.Location = New System.Drawing.Point(12, 104)
        Me.lblDrv4.Name = "lblDrv4"
        Me.lblDrv4.Size = New System.Drawing.Size(19, 26)
        Me.lblDrv4.TabIndex = 21
        Me.lblDrv4.Values.Text = "F"
        '
        'ProgressBarControl3
        '
        Me.ProgressBarControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl3.EditValue = "0"
        Me.ProgressBarControl3.Location = New System.Drawing.Point(38, 84)
        Me.ProgressBarControl3.Name = "ProgressBarControl3"
        Me.ProgressBarControl3.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBarControl3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl3.Properties.ShowTitle = True
        Me.ProgressBarControl3.Size = New System.Drawing.Size(389, 18)
        Me.ProgressBarControl3.TabIndex = 20
        '
        'lblDrv3
        '
        Me.lblDrv3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrv3.LabelStyle = CType(6, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblDrv3.Location = New System.Drawing.Point(12, 80)
        Me.lblDrv3.Name = "lblDrv3"
        Me.lblDrv3.Size = New System.Drawing.Size(19, 26)
        Me.lblDrv3.TabIndex = 19
        Me.lblDrv3.Values.Text = "E"
        '
        'ProgressBarControl2
        '
        Me.ProgressBarControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl2.EditValue = "0"
        Me.ProgressBarControl2.Location = New System.Drawing.Point(38, 60)
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBarControl2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl2.Properties.ShowTitle = True
        Me.ProgressBarControl2.Size = New System.Drawing.Size(389, 18)
        Me.ProgressBarControl2.TabIndex = 18
        '
        'lblDrv2
        '
        Me.lblDrv2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrv2.LabelStyle = CType(6, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblDrv2.Location = New System.Drawing.Point(12, 56)
        Me.lblDrv2.Name = "lblDrv2"
        Me.lblDrv2.Size = New System.Drawing.Size(22, 26)
        Me.lblDrv2.TabIndex = 17
        Me.lblDrv2.Values.Text = "D"
        '
        'lblDrv1
        '
        Me.lblDrv1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrv1.LabelStyle = CType(6, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblDrv1.Location = New System.Drawing.Point(12, 32)
        Me.lblDrv1.Name = "lblDrv1"
        Me.lblDrv1.Size = New System.Drawing.Size(20, 26)
        Me.lblDrv1.TabIndex = 5
        Me.lblDrv1.Values.Text = "C"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel37.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(205, 29)
        Me.KryptonLabel37.TabIndex = 4
        Me.KryptonLabel37.Values.Text = "Rychlý přehled využití"
        '
        'ListOfDrives
        '
        Me.ListOfDrives.Items.AddRange(New Object() {"C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ListOfDrives.Location = New System.Drawing.Point(698, 10)
        Me.ListOfDrives.Name = "ListOfDrives"
        Me.ListOfDrives.Size = New System.Drawing.Size(48, 29)
        Me.ListOfDrives.TabIndex = 15
        Me.ListOfDrives.TabStop = False
        Me.ListOfDrives.Visible = False
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel38.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(247, 29)
        Me.KryptonLabel38.TabIndex = 13
        Me.KryptonLabel38.Values.Text = "Využití diskových jednotek"
        '
        'TabActivation
        '
        Me.TabActivation.Appearance.PageClient.BackColor = System.Drawing.Color.Black
        Me.TabActivation.Appearance.PageClient.Options.UseBackColor = True
        Me.TabActivation.Controls.Add(Me.KryptonGroup7)
        Me.TabActivation.Controls.Add(Me.KryptonGroup5)
        Me.TabActivation.Controls.Add(Me.KryptonGroup6)
        Me.TabActivation.Controls.Add(Me.PanActZadávání)
        Me.TabActivation.Controls.Add(Me.KryptonLabel4)
        Me.TabActivation.Image = CType(resources.GetObject("TabActivation.Image"), System.Drawing.Image)
        Me.TabActivation.Name = "TabActivation"
        Me.TabActivation.Size = New System.Drawing.Size(752, 577)
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup7.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup7.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup7.Location = New System.Drawing.Point(8, 312)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        '
        'KryptonGroup7.Panel
        '
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup7.Size = New System.Drawing.Size(738, 103)
        Me.KryptonGroup7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup7.StateCommon.Border.Rounding = 4
        Me.KryptonGroup7.TabIndex = 15
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(245, 29)
        Me.KryptonLabel15.TabIndex = 13
        Me.KryptonLabel15.Values.Text = "Řešení problémů s aktivací"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel14.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(451, 52)
        Me.KryptonLabel14.TabIndex = 14
        Me.KryptonLabel14.Values.Text = resources.GetString("KryptonLabel14.Values.Text")
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup5.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup5.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup5.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Size = New System.Drawing.Size(738, 160)
        Me.KryptonGroup5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup5.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup5.StateCommon.Border.Rounding = 4
        Me.KryptonGroup5.TabIndex = 12
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton1.Location = New System.Drawing.Point(573, 125)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(158, 25)
        Me.KryptonButton1.TabIndex = 7
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Přejít na aktivační web"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel11.Location = New System.Drawing.Point(191, 125)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel11.TabIndex = 6
        Me.KryptonLabel11.Values.Text = "64403"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(522, 116)
        Me.KryptonLabel12.TabIndex = 5
        Me.KryptonLabel12.Values.Text = resources.GetString("KryptonLabel12.Values.Text")
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel13.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(225, 29)
        Me.KryptonLabel13.TabIndex = 4
        Me.KryptonLabel13.Values.Text = "Získání aktivačního klíče"
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup6.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup6.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup6.Location = New System.Drawing.Point(8, 421)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup6.Panel.Controls.Add(Me.lblAktivovanýProgram)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonListBox1)
        Me.KryptonGroup6.Size = New System.Drawing.Size(738, 149)
        Me.KryptonGroup6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup6.StateCommon.Border.Rounding = 4
        Me.KryptonGroup6.TabIndex = 11
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel10.Location = New System.Drawing.Point(418, 122)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(313, 20)
        Me.KryptonLabel10.TabIndex = 14
        Me.KryptonLabel10.Values.Text = "*Jsou rozpoznány raldaTro! programy verzí GUI 4 a vyšší"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel9.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(290, 29)
        Me.KryptonLabel9.TabIndex = 13
        Me.KryptonLabel9.Values.Text = "Aktivované raldaTro! programy*"
        '
        'lblAktivovanýProgram
        '
        Me.lblAktivovanýProgram.Location = New System.Drawing.Point(254, 64)
        Me.lblAktivovanýProgram.Name = "lblAktivovanýProgram"
        Me.lblAktivovanýProgram.Size = New System.Drawing.Size(139, 20)
        Me.lblAktivovanýProgram.TabIndex = 12
        Me.lblAktivovanýProgram.Values.Text = "Nebyl vybrán žádný klíč"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(230, 38)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(151, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Program přiřazený ke klíči"
        '
        'KryptonListBox1
        '
        Me.KryptonListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonListBox1.Location = New System.Drawing.Point(10, 38)
        Me.KryptonListBox1.Name = "KryptonListBox1"
        Me.KryptonListBox1.Size = New System.Drawing.Size(209, 97)
        Me.KryptonListBox1.TabIndex = 0
        Me.KryptonListBox1.TabStop = False
        '
        'PanActZadávání
        '
        Me.PanActZadávání.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanActZadávání.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.PanActZadávání.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.PanActZadávání.Location = New System.Drawing.Point(8, 211)
        Me.PanActZadávání.Name = "PanActZadávání"
        '
        'PanActZadávání.Panel
        '
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel8)
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel6)
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel5)
        Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverKlic)
        Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverMail)
        Me.PanActZadávání.Panel.Controls.Add(Me.btnOverKlic)
        Me.PanActZadávání.Panel.Controls.Add(Me.lblActOverKlice)
        Me.PanActZadávání.Size = New System.Drawing.Size(738, 95)
        Me.PanActZadávání.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PanActZadávání.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PanActZadávání.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.PanActZadávání.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PanActZadávání.StateCommon.Border.Rounding = 4
        Me.PanActZadávání.TabIndex = 10
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 64)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel8.TabIndex = 12
        Me.KryptonLabel8.Values.Text = "Aktivační klíč:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel6.TabIndex = 11
        Me.KryptonLabel6.Values.Text = "Email:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(122, 29)
        Me.KryptonLabel5.TabIndex = 10
        Me.KryptonLabel5.Values.Text = "Vložení klíče"
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Location = New System.Drawing.Point(100, 64)
        Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(130, 20)
        Me.tbActOverKlic.TabIndex = 1
        Me.tbActOverKlic.Text = "    -    -    -"
        '
        'tbActOverMail
        '
        Me.tbActOverMail.Location = New System.Drawing.Point(100, 38)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(130, 20)
        Me.tbActOverMail.TabIndex = 0
        '
        'btnOverKlic
        '
        Me.btnOverKlic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOverKlic.Location = New System.Drawing.Point(641, 63)
        Me.btnOverKlic.Name = "btnOverKlic"
        Me.btnOverKlic.Size = New System.Drawing.Size(90, 25)
        Me.btnOverKlic.TabIndex = 2
        Me.btnOverKlic.Values.Text = "Ověření klíče"
        '
        'lblActOverKlice
        '
        Me.lblActOverKlice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblActOverKlice.Location = New System.Drawing.Point(501, 68)
        Me.lblActOverKlice.Name = "lblActOverKlice"
        Me.lblActOverKlice.Size = New System.Drawing.Size(134, 20)
        Me.lblActOverKlice.TabIndex = 5
        Me.lblActOverKlice.Values.Text = "Čeká se za zadání klíče"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(180, 29)
        Me.KryptonLabel4.TabIndex = 9
        Me.KryptonLabel4.Values.Text = "Aktivace programu"
        '
        'TabSettings
        '
        Me.TabSettings.Controls.Add(Me.KryptonGroup14)
        Me.TabSettings.Controls.Add(Me.KryptonGroup13)
        Me.TabSettings.Controls.Add(Me.panSetZměny)
        Me.TabSettings.Controls.Add(Me.KryptonGroup3)
        Me.TabSettings.Controls.Add(Me.KryptonGroup1)
        Me.TabSettings.Controls.Add(Me.KryptonLabel18)
        Me.TabSettings.Image = CType(resources.GetObject("TabSettings.Image"), System.Drawing.Image)
        Me.TabSettings.Name = "TabSettings"
        Me.TabSettings.Size = New System.Drawing.Size(752, 577)
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup14.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup14.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup14.Location = New System.Drawing.Point(8, 410)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.PictureBox3)
        Me.KryptonGroup14.Panel.Controls.Add(Me.ProgressBarControl5)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton8)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel57)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonGroup14.Size = New System.Drawing.Size(738, 73)
        Me.KryptonGroup14.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup14.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup14.StateCommon.Border.Rounding = 4
        Me.KryptonGroup14.TabIndex = 16
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(187, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(363, 69)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 43
        Me.PictureBox3.TabStop = False
        '
        'ProgressBarControl5
        '
        Me.ProgressBarControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl5.EditValue = "0"
        Me.ProgressBarControl5.Location = New System.Drawing.Point(575, 17)
        Me.ProgressBarControl5.Name = "ProgressBarControl5"
        Me.ProgressBarControl5.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBarControl5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl5.Size = New System.Drawing.Size(156, 18)
        Me.ProgressBarControl5.TabIndex = 42
        Me.ProgressBarControl5.Visible = False
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton8.Location = New System.Drawing.Point(577, 41)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(154, 25)
        Me.KryptonButton8.TabIndex = 41
        Me.KryptonButton8.TabStop = False
        Me.KryptonButton8.Values.Text = "Provést"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(183, 20)
        Me.KryptonLabel57.TabIndex = 17
        Me.KryptonLabel57.Values.Text = "Odstraní z grafu stejné hodnoty"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel58.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(126, 29)
        Me.KryptonLabel58.TabIndex = 16
        Me.KryptonLabel58.Values.Text = "Pročistit graf"
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup13.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup13.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup13.Location = New System.Drawing.Point(8, 284)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup13.Panel.Controls.Add(Me.cbKontrola)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel53)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton5)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonComboBox5)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup13.Size = New System.Drawing.Size(738, 120)
        Me.KryptonGroup13.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup13.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup13.StateCommon.Border.Rounding = 4
        Me.KryptonGroup13.TabIndex = 15
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton7.Location = New System.Drawing.Point(577, 86)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(154, 25)
        Me.KryptonButton7.TabIndex = 41
        Me.KryptonButton7.TabStop = False
        Me.KryptonButton7.Values.Text = "Smazat zvolenou kontrolu"
        '
        'cbKontrola
        '
        Me.cbKontrola.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbKontrola.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKontrola.DropDownWidth = 250
        Me.cbKontrola.Location = New System.Drawing.Point(260, 90)
        Me.cbKontrola.Name = "cbKontrola"
        Me.cbKontrola.Size = New System.Drawing.Size(155, 21)
        Me.cbKontrola.TabIndex = 40
        Me.cbKontrola.TabStop = False
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(12, 91)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(250, 20)
        Me.KryptonLabel54.TabIndex = 22
        Me.KryptonLabel54.Values.Text = "Smazat pouze zvolenou kompletní kontrolu:"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton6.Location = New System.Drawing.Point(577, 60)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(154, 25)
        Me.KryptonButton6.TabIndex = 21
        Me.KryptonButton6.TabStop = False
        Me.KryptonButton6.Values.Text = "Smazat všechna data"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(10, 65)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(418, 20)
        Me.KryptonLabel53.TabIndex = 20
        Me.KryptonLabel53.Values.Text = "Smazat data, ze kterých jsou vytvářeny grafy historie využití všech jednotek"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton5.Location = New System.Drawing.Point(577, 34)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(154, 25)
        Me.KryptonButton5.TabIndex = 16
        Me.KryptonButton5.TabStop = False
        Me.KryptonButton5.Values.Text = "Smazat data"
        '
        'KryptonComboBox5
        '
        Me.KryptonComboBox5.AllowDrop = True
        Me.KryptonComboBox5.DropDownHeight = 500
        Me.KryptonComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox5.DropDownWidth = 20
        Me.KryptonComboBox5.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonComboBox5.Location = New System.Drawing.Point(365, 38)
        Me.KryptonComboBox5.MaxDropDownItems = 30
        Me.KryptonComboBox5.Name = "KryptonComboBox5"
        Me.KryptonComboBox5.Size = New System.Drawing.Size(50, 21)
        Me.KryptonComboBox5.TabIndex = 19
        Me.KryptonComboBox5.TabStop = False
        Me.KryptonComboBox5.Text = "C"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(361, 20)
        Me.KryptonLabel51.TabIndex = 17
        Me.KryptonLabel51.Values.Text = "Smazat data, ze kterých je vytvářen graf historie využití jednotky:"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel52.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(119, 29)
        Me.KryptonLabel52.TabIndex = 16
        Me.KryptonLabel52.Values.Text = "Smazání dat"
        '
        'panSetZměny
        '
        Me.panSetZměny.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panSetZměny.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.panSetZměny.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.panSetZměny.Location = New System.Drawing.Point(8, 489)
        Me.panSetZměny.Name = "panSetZměny"
        '
        'panSetZměny.Panel
        '
        Me.panSetZměny.Panel.Controls.Add(Me.btnSetSave)
        Me.panSetZměny.Panel.Controls.Add(Me.KryptonLabel24)
        Me.panSetZměny.Size = New System.Drawing.Size(738, 39)
        Me.panSetZměny.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panSetZměny.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panSetZměny.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.panSetZměny.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panSetZměny.StateCommon.Border.Rounding = 4
        Me.panSetZměny.TabIndex = 14
        '
        'btnSetSave
        '
        Me.btnSetSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetSave.Location = New System.Drawing.Point(577, 5)
        Me.btnSetSave.Name = "btnSetSave"
        Me.btnSetSave.Size = New System.Drawing.Size(152, 25)
        Me.btnSetSave.TabIndex = 15
        Me.btnSetSave.TabStop = False
        Me.btnSetSave.Values.Text = "Uložit změny"
        Me.btnSetSave.Visible = False
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(265, 29)
        Me.KryptonLabel24.TabIndex = 14
        Me.KryptonLabel24.Values.Text = "Stav nastavení: Žádné změny"
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup3.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup3.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup3.Location = New System.Drawing.Point(8, 201)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonComboBox4)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonComboBox3)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonComboBox2)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonComboBox1)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup3.Size = New System.Drawing.Size(738, 77)
        Me.KryptonGroup3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup3.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup3.StateCommon.Border.Rounding = 4
        Me.KryptonGroup3.TabIndex = 13
        '
        'KryptonComboBox4
        '
        Me.KryptonComboBox4.AllowDrop = True
        Me.KryptonComboBox4.DropDownHeight = 500
        Me.KryptonComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox4.DropDownWidth = 20
        Me.KryptonComboBox4.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonComboBox4.Location = New System.Drawing.Point(393, 38)
        Me.KryptonComboBox4.MaxDropDownItems = 30
        Me.KryptonComboBox4.Name = "KryptonComboBox4"
        Me.KryptonComboBox4.Size = New System.Drawing.Size(50, 21)
        Me.KryptonComboBox4.TabIndex = 21
        Me.KryptonComboBox4.TabStop = False
        Me.KryptonComboBox4.Text = "F"
        '
        'KryptonComboBox3
        '
        Me.KryptonComboBox3.AllowDrop = True
        Me.KryptonComboBox3.DropDownHeight = 500
        Me.KryptonComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox3.DropDownWidth = 20
        Me.KryptonComboBox3.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonComboBox3.Location = New System.Drawing.Point(337, 37)
        Me.KryptonComboBox3.MaxDropDownItems = 30
        Me.KryptonComboBox3.Name = "KryptonComboBox3"
        Me.KryptonComboBox3.Size = New System.Drawing.Size(50, 21)
        Me.KryptonComboBox3.TabIndex = 20
        Me.KryptonComboBox3.TabStop = False
        Me.KryptonComboBox3.Text = "E"
        '
        'KryptonComboBox2
        '
        Me.KryptonComboBox2.AllowDrop = True
        Me.KryptonComboBox2.DropDownHeight = 500
        Me.KryptonComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox2.DropDownWidth = 20
        Me.KryptonComboBox2.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonComboBox2.Location = New System.Drawing.Point(281, 37)
        Me.KryptonComboBox2.MaxDropDownItems = 30
        Me.KryptonComboBox2.Name = "KryptonComboBox2"
        Me.KryptonComboBox2.Size = New System.Drawing.Size(50, 21)
        Me.KryptonComboBox2.TabIndex = 19
        Me.KryptonComboBox2.TabStop = False
        Me.KryptonComboBox2.Text = "D"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.AllowDrop = True
        Me.KryptonComboBox1.DropDownHeight = 500
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 20
        Me.KryptonComboBox1.Items.AddRange(New Object() {"A", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(225, 37)
        Me.KryptonComboBox1.MaxDropDownItems = 30
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.KryptonComboBox1.TabIndex = 18
        Me.KryptonComboBox1.TabStop = False
        Me.KryptonComboBox1.Text = "C"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(209, 20)
        Me.KryptonLabel46.TabIndex = 17
        Me.KryptonLabel46.Values.Text = "Vyberte jednotky pro rychlý přehled:"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel47.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(256, 29)
        Me.KryptonLabel47.TabIndex = 16
        Me.KryptonLabel47.Values.Text = "Jednotky rychlého přehledu"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup1.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup1.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.numOpacity)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbHideToSysTray)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbInTask)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonGroup1.Size = New System.Drawing.Size(738, 150)
        Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.Rounding = 4
        Me.KryptonGroup1.TabIndex = 12
        '
        'numOpacity
        '
        Me.numOpacity.BackStyle = CType(36, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.numOpacity.DrawBackground = True
        Me.numOpacity.Location = New System.Drawing.Point(141, 38)
        Me.numOpacity.Maximum = 100
        Me.numOpacity.Minimum = 25
        Me.numOpacity.Name = "numOpacity"
        Me.numOpacity.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.numOpacity.Size = New System.Drawing.Size(214, 20)
        Me.numOpacity.TabIndex = 24
        Me.numOpacity.TabStop = False
        Me.numOpacity.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.numOpacity.Value = 100
        '
        'chbOnTop
        '
        Me.chbOnTop.Location = New System.Drawing.Point(185, 64)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 23
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'chbHideToSysTray
        '
        Me.chbHideToSysTray.Location = New System.Drawing.Point(233, 116)
        Me.chbHideToSysTray.Name = "chbHideToSysTray"
        Me.chbHideToSysTray.Size = New System.Drawing.Size(70, 20)
        Me.chbHideToSysTray.TabIndex = 22
        Me.chbHideToSysTray.TabStop = False
        Me.chbHideToSysTray.Values.Text = "Zapnuto"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(12, 116)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(215, 20)
        Me.KryptonLabel19.TabIndex = 21
        Me.KryptonLabel19.Values.Text = "Minimalizovat do oznamovací oblasti:"
        '
        'chbInTask
        '
        Me.chbInTask.Checked = True
        Me.chbInTask.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbInTask.Location = New System.Drawing.Point(189, 90)
        Me.chbInTask.Name = "chbInTask"
        Me.chbInTask.Size = New System.Drawing.Size(70, 20)
        Me.chbInTask.TabIndex = 20
        Me.chbInTask.TabStop = False
        Me.chbInTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(12, 90)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(171, 20)
        Me.KryptonLabel21.TabIndex = 19
        Me.KryptonLabel21.Values.Text = "Zobrazení na hlavním panelu:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(12, 64)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLabel22.TabIndex = 17
        Me.KryptonLabel22.Values.Text = "Zobrazení okna vždy nahoře:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(125, 20)
        Me.KryptonLabel23.TabIndex = 15
        Me.KryptonLabel23.Values.Text = "Neprůhlednost okna:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel20.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(142, 29)
        Me.KryptonLabel20.TabIndex = 13
        Me.KryptonLabel20.Values.Text = "Možnosti okna"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel18.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(191, 29)
        Me.KryptonLabel18.TabIndex = 10
        Me.KryptonLabel18.Values.Text = "Nastavení programu"
        '
        'TabAbout
        '
        Me.TabAbout.Controls.Add(Me.KryptonGroup8)
        Me.TabAbout.Controls.Add(Me.KryptonGroup9)
        Me.TabAbout.Controls.Add(Me.KryptonLabel30)
        Me.TabAbout.Image = CType(resources.GetObject("TabAbout.Image"), System.Drawing.Image)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Size = New System.Drawing.Size(752, 577)
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup8.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup8.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup8.Location = New System.Drawing.Point(8, 178)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        '
        'KryptonGroup8.Panel
        '
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton2)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton3)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup8.Size = New System.Drawing.Size(738, 137)
        Me.KryptonGroup8.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup8.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup8.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup8.StateCommon.Border.Rounding = 4
        Me.KryptonGroup8.TabIndex = 16
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton2.Location = New System.Drawing.Point(565, 102)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(164, 25)
        Me.KryptonButton2.TabIndex = 10
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Text = "Zaslat email autorovi"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(10, 91)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(558, 36)
        Me.KryptonLabel28.TabIndex = 9
        Me.KryptonLabel28.Values.Text = "Pokud máte jakékoli připomínky, nápady či problémy s programem, prosím kontaktujt" & _
            "e mě na mailu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "autor@mail.example. Kliknutím na tlačítko ""Zaslat email autorovi"" se otevře výchozí " & _
            "mailový klient"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(476, 20)
        Me.KryptonLabel29.TabIndex = 8
        Me.KryptonLabel29.Values.Text = "Navštivte domovskou stránku raldaTro! programů a objevte další zajímavé programy..." & _
            ""
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton3.Location = New System.Drawing.Point(565, 38)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(164, 25)
        Me.KryptonButton3.TabIndex = 6
        Me.KryptonButton3.TabStop = False
        Me.KryptonButton3.Values.Text = "Přejít na web programu"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel31.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(148, 29)
        Me.KryptonLabel31.TabIndex = 5
        Me.KryptonLabel31.Values.Text = "Program online"
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup9.GroupBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup9.GroupBorderStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup9.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonGroup9.Size = New System.Drawing.Size(738, 127)
        Me.KryptonGroup9.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup9.StateCommon.Back.ColorStyle = CType(32, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup9.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup9.StateCommon.Border.Rounding = 4
        Me.KryptonGroup9.TabIndex = 15
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(220, 34)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(104, 84)
        Me.KryptonLabel25.TabIndex = 13
        Me.KryptonLabel25.Values.Text = "Gold! DriveSpace" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "015-RTW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15.2.2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5.3"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(110, 34)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(104, 84)
        Me.KryptonLabel26.TabIndex = 12
        Me.KryptonLabel26.Values.Text = "Název programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sestavení:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datum uvol" & _
            "nění:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze GUI:"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(101, 115)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Image = CType(resources.GetObject("KryptonPanel2.StateCommon.Image"), System.Drawing.Image)
        Me.KryptonPanel2.StateCommon.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonPanel2.TabIndex = 11
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel27.Location = New System.Drawing.Point(110, 3)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(164, 29)
        Me.KryptonLabel27.TabIndex = 10
        Me.KryptonLabel27.Values.Text = "Informace o verzi"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(119, 29)
        Me.KryptonLabel30.TabIndex = 14
        Me.KryptonLabel30.Values.Text = "O programu"
        '
        'timActZapisovaniAktivace
        '
        Me.timActZapisovaniAktivace.Interval = 1500
        '
        'timKontrolaAktualizace
        '
        Me.timKontrolaAktualizace.Enabled = True
        Me.timKontrolaAktualizace.Interval = 1500
        '
        'timZápisJumplistu
        '
        Me.timZápisJumplistu.Enabled = True
        Me.timZápisJumplistu.Interval = 30000
        '
        'niNotify
        '
        Me.niNotify.Icon = CType(resources.GetObject("niNotify.Icon"), System.Drawing.Icon)
        Me.niNotify.Text = "Gold! DriveSpace"
        '
        'timZpožděnéGetDriveInfo
        '
        Me.timZpožděnéGetDriveInfo.Interval = 750
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 585)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(820, 623)
        Me.Name = "Form1"
        Me.StateInactive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Text = "Gold! DriveSpace 4.0"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.TabHome.ResumeLayout(False)
        Me.TabHome.PerformLayout()
        Me.KryptonGroup4.Panel.ResumeLayout(False)
        Me.KryptonGroup4.Panel.PerformLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.ResumeLayout(False)
        Me.panAktiv.Panel.ResumeLayout(False)
        Me.panAktiv.Panel.PerformLayout()
        CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktiv.ResumeLayout(False)
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.Panel.ResumeLayout(False)
        Me.panAktual.Panel.PerformLayout()
        CType(Me.panAktual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.KryptonGroup11.Panel.ResumeLayout(False)
        Me.KryptonGroup11.Panel.PerformLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.ResumeLayout(False)
        Me.KryptonGroup12.Panel.ResumeLayout(False)
        Me.KryptonGroup12.Panel.PerformLayout()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup12.ResumeLayout(False)
        CType(Me.lbDatumScannu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbNeidentifikovanéJednotky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPrůběhZískávání.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        Me.KryptonGroup10.Panel.PerformLayout()
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabActivation.ResumeLayout(False)
        Me.TabActivation.PerformLayout()
        Me.KryptonGroup7.Panel.ResumeLayout(False)
        Me.KryptonGroup7.Panel.PerformLayout()
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup7.ResumeLayout(False)
        Me.KryptonGroup5.Panel.ResumeLayout(False)
        Me.KryptonGroup5.Panel.PerformLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup5.ResumeLayout(False)
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        Me.KryptonGroup6.Panel.PerformLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.ResumeLayout(False)
        Me.PanActZadávání.Panel.ResumeLayout(False)
        Me.PanActZadávání.Panel.PerformLayout()
        CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanActZadávání.ResumeLayout(False)
        Me.TabSettings.ResumeLayout(False)
        Me.TabSettings.PerformLayout()
        Me.KryptonGroup14.Panel.ResumeLayout(False)
        Me.KryptonGroup14.Panel.PerformLayout()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup14.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.Panel.ResumeLayout(False)
        Me.KryptonGroup13.Panel.PerformLayout()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.ResumeLayout(False)
        CType(Me.cbKontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSetZměny.Panel.ResumeLayout(False)
        Me.panSetZměny.Panel.PerformLayout()
        CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSetZměny.ResumeLayout(False)
        Me.KryptonGroup3.Panel.ResumeLayout(False)
        Me.KryptonGroup3.Panel.PerformLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup3.ResumeLayout(False)
        CType(Me.KryptonComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        Me.KryptonGroup8.Panel.ResumeLayout(False)
        Me.KryptonGroup8.Panel.PerformLayout()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup8.ResumeLayout(False)
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        Me.KryptonGroup9.Panel.PerformLayout()
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
