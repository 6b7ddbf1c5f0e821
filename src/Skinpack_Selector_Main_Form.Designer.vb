<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Skinpack_Selector_Main_Form
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Skinpack_Selector_Main_Form))
        Me.GBMenu = New System.Windows.Forms.GroupBox()
        Me.GBInfo = New System.Windows.Forms.GroupBox()
        Me.cmdModHub = New System.Windows.Forms.Button()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.pbClan = New System.Windows.Forms.PictureBox()
        Me.cmdClan = New System.Windows.Forms.Button()
        Me.lblFAQ = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.lblHowTo1 = New System.Windows.Forms.Label()
        Me.lblHowTo = New System.Windows.Forms.Label()
        Me.gbSetup = New System.Windows.Forms.GroupBox()
        Me.cmdClean = New System.Windows.Forms.Button()
        Me.cmdInstallAll = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.PBInstallation = New System.Windows.Forms.ProgressBar()
        Me.cmdPath = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.cmdInstallSelected = New System.Windows.Forms.Button()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.gpbSelect = New System.Windows.Forms.GroupBox()
        Me.TCNations = New System.Windows.Forms.TabControl()
        Me.TPGermany = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbVK1602 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbTiger131 = New System.Windows.Forms.CheckBox()
        Me.cbVK2801 = New System.Windows.Forms.CheckBox()
        Me.cbVK3002M = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbSkorpionG = New System.Windows.Forms.CheckBox()
        Me.cb88Tiger = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbLeopard1 = New System.Windows.Forms.CheckBox()
        Me.lblTierX = New System.Windows.Forms.Label()
        Me.TPUSA = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbM56 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbT32 = New System.Windows.Forms.CheckBox()
        Me.cbT34B = New System.Windows.Forms.CheckBox()
        Me.cbM6A2E1 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TPChina = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cb121B = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TPFrance = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cbG1R = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbAMX1375 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cbELCEven90 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TPUK = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cbFV4005 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TPItaly = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cbProgettoM35 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TPSweden = New System.Windows.Forms.TabPage()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.cbSTRVS1 = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TPPoland = New System.Windows.Forms.TabPage()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TPUSSR = New System.Windows.Forms.TabPage()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.GBPreview = New System.Windows.Forms.GroupBox()
        Me.GBPreviewLeftRight = New System.Windows.Forms.GroupBox()
        Me.PBRechts = New System.Windows.Forms.PictureBox()
        Me.PBLinks = New System.Windows.Forms.PictureBox()
        Me.GBPreviewFrontBack = New System.Windows.Forms.GroupBox()
        Me.PBHeck = New System.Windows.Forms.PictureBox()
        Me.PBFront = New System.Windows.Forms.PictureBox()
        Me.fbdPath = New System.Windows.Forms.FolderBrowserDialog()
        Me.GBMenu.SuspendLayout()
        Me.GBInfo.SuspendLayout()
        CType(Me.pbClan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSetup.SuspendLayout()
        Me.gpbSelect.SuspendLayout()
        Me.TCNations.SuspendLayout()
        Me.TPGermany.SuspendLayout()
        Me.TPUSA.SuspendLayout()
        Me.TPChina.SuspendLayout()
        Me.TPFrance.SuspendLayout()
        Me.TPUK.SuspendLayout()
        Me.TPItaly.SuspendLayout()
        Me.TPSweden.SuspendLayout()
        Me.TPPoland.SuspendLayout()
        Me.TPUSSR.SuspendLayout()
        Me.GBPreview.SuspendLayout()
        Me.GBPreviewLeftRight.SuspendLayout()
        CType(Me.PBRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPreviewFrontBack.SuspendLayout()
        CType(Me.PBHeck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFront, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBMenu
        '
        Me.GBMenu.Controls.Add(Me.GBInfo)
        Me.GBMenu.Controls.Add(Me.gbSetup)
        Me.GBMenu.Controls.Add(Me.gpbSelect)
        Me.GBMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.GBMenu.Location = New System.Drawing.Point(0, 0)
        Me.GBMenu.Name = "GBMenu"
        Me.GBMenu.Size = New System.Drawing.Size(272, 861)
        Me.GBMenu.TabIndex = 0
        Me.GBMenu.TabStop = False
        Me.GBMenu.Text = "Skin Selector"
        '
        'GBInfo
        '
        Me.GBInfo.Controls.Add(Me.cmdModHub)
        Me.GBInfo.Controls.Add(Me.Label82)
        Me.GBInfo.Controls.Add(Me.Label81)
        Me.GBInfo.Controls.Add(Me.pbClan)
        Me.GBInfo.Controls.Add(Me.cmdClan)
        Me.GBInfo.Controls.Add(Me.lblFAQ)
        Me.GBInfo.Controls.Add(Me.TextBox1)
        Me.GBInfo.Controls.Add(Me.Label80)
        Me.GBInfo.Controls.Add(Me.lblHowTo1)
        Me.GBInfo.Controls.Add(Me.lblHowTo)
        Me.GBInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBInfo.Location = New System.Drawing.Point(3, 466)
        Me.GBInfo.Name = "GBInfo"
        Me.GBInfo.Size = New System.Drawing.Size(266, 392)
        Me.GBInfo.TabIndex = 5
        Me.GBInfo.TabStop = False
        Me.GBInfo.Text = "Information"
        '
        'cmdModHub
        '
        Me.cmdModHub.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdModHub.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdModHub.Location = New System.Drawing.Point(3, 94)
        Me.cmdModHub.Name = "cmdModHub"
        Me.cmdModHub.Size = New System.Drawing.Size(260, 23)
        Me.cmdModHub.TabIndex = 17
        Me.cmdModHub.Text = "Open mod hub page to ask questions."
        Me.cmdModHub.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label82.Location = New System.Drawing.Point(3, 81)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(249, 13)
        Me.Label82.TabIndex = 27
        Me.Label82.Text = "With patch 1.2 I have to rework all skins, I am on it."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label81.Location = New System.Drawing.Point(3, 68)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(150, 13)
        Me.Label81.TabIndex = 26
        Me.Label81.Text = "When will skin X come back? "
        '
        'pbClan
        '
        Me.pbClan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbClan.Image = My.Resources.Resources.Brand
        Me.pbClan.Location = New System.Drawing.Point(3, 165)
        Me.pbClan.Name = "pbClan"
        Me.pbClan.Size = New System.Drawing.Size(260, 159)
        Me.pbClan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbClan.TabIndex = 22
        Me.pbClan.TabStop = False
        '
        'cmdClan
        '
        Me.cmdClan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdClan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClan.Location = New System.Drawing.Point(3, 324)
        Me.cmdClan.Name = "cmdClan"
        Me.cmdClan.Size = New System.Drawing.Size(260, 23)
        Me.cmdClan.TabIndex = 24
        Me.cmdClan.Text = "Open clan page"
        Me.cmdClan.UseVisualStyleBackColor = True
        '
        'lblFAQ
        '
        Me.lblFAQ.AutoSize = True
        Me.lblFAQ.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFAQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAQ.Location = New System.Drawing.Point(3, 55)
        Me.lblFAQ.Name = "lblFAQ"
        Me.lblFAQ.Size = New System.Drawing.Size(43, 13)
        Me.lblFAQ.TabIndex = 20
        Me.lblFAQ.Text = "F.A.Q."
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox1.Location = New System.Drawing.Point(3, 347)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(260, 42)
        Me.TextBox1.TabIndex = 23
        Me.TextBox1.Text = "Our Love is solo random, that's why we are the the solo brotherhood of random. Joi" &
    "n us to play solo and get EP Boosts from time to time."
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(3, 42)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(190, 13)
        Me.Label80.TabIndex = 25
        Me.Label80.Text = "Hover over the skins, to get a preview."
        '
        'lblHowTo1
        '
        Me.lblHowTo1.AutoSize = True
        Me.lblHowTo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHowTo1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHowTo1.Location = New System.Drawing.Point(3, 29)
        Me.lblHowTo1.Name = "lblHowTo1"
        Me.lblHowTo1.Size = New System.Drawing.Size(220, 13)
        Me.lblHowTo1.TabIndex = 0
        Me.lblHowTo1.Text = "Select the skins you want to use or install all. "
        '
        'lblHowTo
        '
        Me.lblHowTo.AutoSize = True
        Me.lblHowTo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHowTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowTo.Location = New System.Drawing.Point(3, 16)
        Me.lblHowTo.Name = "lblHowTo"
        Me.lblHowTo.Size = New System.Drawing.Size(124, 13)
        Me.lblHowTo.TabIndex = 19
        Me.lblHowTo.Text = "How to use this tool:"
        '
        'gbSetup
        '
        Me.gbSetup.Controls.Add(Me.cmdClean)
        Me.gbSetup.Controls.Add(Me.cmdInstallAll)
        Me.gbSetup.Controls.Add(Me.lblStatus)
        Me.gbSetup.Controls.Add(Me.PBInstallation)
        Me.gbSetup.Controls.Add(Me.cmdPath)
        Me.gbSetup.Controls.Add(Me.txtPath)
        Me.gbSetup.Controls.Add(Me.cmdInstallSelected)
        Me.gbSetup.Controls.Add(Me.lblPath)
        Me.gbSetup.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbSetup.Location = New System.Drawing.Point(3, 315)
        Me.gbSetup.Name = "gbSetup"
        Me.gbSetup.Size = New System.Drawing.Size(266, 151)
        Me.gbSetup.TabIndex = 4
        Me.gbSetup.TabStop = False
        Me.gbSetup.Text = "Menu"
        '
        'cmdClean
        '
        Me.cmdClean.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClean.Location = New System.Drawing.Point(3, 58)
        Me.cmdClean.Name = "cmdClean"
        Me.cmdClean.Size = New System.Drawing.Size(136, 23)
        Me.cmdClean.TabIndex = 9
        Me.cmdClean.Text = "Clean vehicle folder"
        Me.cmdClean.UseVisualStyleBackColor = True
        '
        'cmdInstallAll
        '
        Me.cmdInstallAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdInstallAll.Location = New System.Drawing.Point(145, 87)
        Me.cmdInstallAll.Name = "cmdInstallAll"
        Me.cmdInstallAll.Size = New System.Drawing.Size(110, 23)
        Me.cmdInstallAll.TabIndex = 8
        Me.cmdInstallAll.Text = "Install all skins"
        Me.cmdInstallAll.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblStatus.Location = New System.Drawing.Point(3, 112)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 13)
        Me.lblStatus.TabIndex = 7
        Me.lblStatus.Text = "Installation status"
        '
        'PBInstallation
        '
        Me.PBInstallation.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PBInstallation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PBInstallation.Location = New System.Drawing.Point(3, 125)
        Me.PBInstallation.Name = "PBInstallation"
        Me.PBInstallation.Size = New System.Drawing.Size(260, 23)
        Me.PBInstallation.TabIndex = 6
        '
        'cmdPath
        '
        Me.cmdPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPath.Location = New System.Drawing.Point(145, 58)
        Me.cmdPath.Name = "cmdPath"
        Me.cmdPath.Size = New System.Drawing.Size(110, 23)
        Me.cmdPath.TabIndex = 5
        Me.cmdPath.Text = "Change Path"
        Me.cmdPath.UseVisualStyleBackColor = True
        '
        'txtPath
        '
        Me.txtPath.BackColor = System.Drawing.Color.White
        Me.txtPath.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPath.Location = New System.Drawing.Point(3, 29)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.ReadOnly = True
        Me.txtPath.Size = New System.Drawing.Size(260, 20)
        Me.txtPath.TabIndex = 3
        '
        'cmdInstallSelected
        '
        Me.cmdInstallSelected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdInstallSelected.Location = New System.Drawing.Point(3, 87)
        Me.cmdInstallSelected.Name = "cmdInstallSelected"
        Me.cmdInstallSelected.Size = New System.Drawing.Size(136, 23)
        Me.cmdInstallSelected.TabIndex = 2
        Me.cmdInstallSelected.Text = "Install selected skins"
        Me.cmdInstallSelected.UseVisualStyleBackColor = True
        '
        'lblPath
        '
        Me.lblPath.AutoSize = True
        Me.lblPath.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPath.Location = New System.Drawing.Point(3, 16)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(205, 13)
        Me.lblPath.TabIndex = 4
        Me.lblPath.Text = "WoT Path (/mod/GameVersion/vehicles):"
        '
        'gpbSelect
        '
        Me.gpbSelect.Controls.Add(Me.TCNations)
        Me.gpbSelect.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpbSelect.Location = New System.Drawing.Point(3, 16)
        Me.gpbSelect.Name = "gpbSelect"
        Me.gpbSelect.Size = New System.Drawing.Size(266, 299)
        Me.gpbSelect.TabIndex = 1
        Me.gpbSelect.TabStop = False
        Me.gpbSelect.Text = "Nation"
        '
        'TCNations
        '
        Me.TCNations.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TCNations.Controls.Add(Me.TPGermany)
        Me.TCNations.Controls.Add(Me.TPUSA)
        Me.TCNations.Controls.Add(Me.TPChina)
        Me.TCNations.Controls.Add(Me.TPFrance)
        Me.TCNations.Controls.Add(Me.TPUK)
        Me.TCNations.Controls.Add(Me.TPItaly)
        Me.TCNations.Controls.Add(Me.TPSweden)
        Me.TCNations.Controls.Add(Me.TPPoland)
        Me.TCNations.Controls.Add(Me.TPUSSR)
        Me.TCNations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCNations.HotTrack = True
        Me.TCNations.Location = New System.Drawing.Point(3, 16)
        Me.TCNations.Name = "TCNations"
        Me.TCNations.SelectedIndex = 0
        Me.TCNations.Size = New System.Drawing.Size(260, 280)
        Me.TCNations.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TCNations.TabIndex = 0
        '
        'TPGermany
        '
        Me.TPGermany.BackColor = System.Drawing.Color.White
        Me.TPGermany.Controls.Add(Me.Label9)
        Me.TPGermany.Controls.Add(Me.Label8)
        Me.TPGermany.Controls.Add(Me.Label7)
        Me.TPGermany.Controls.Add(Me.Label6)
        Me.TPGermany.Controls.Add(Me.cbVK1602)
        Me.TPGermany.Controls.Add(Me.Label5)
        Me.TPGermany.Controls.Add(Me.cbTiger131)
        Me.TPGermany.Controls.Add(Me.cbVK2801)
        Me.TPGermany.Controls.Add(Me.cbVK3002M)
        Me.TPGermany.Controls.Add(Me.Label4)
        Me.TPGermany.Controls.Add(Me.Label3)
        Me.TPGermany.Controls.Add(Me.cbSkorpionG)
        Me.TPGermany.Controls.Add(Me.cb88Tiger)
        Me.TPGermany.Controls.Add(Me.Label2)
        Me.TPGermany.Controls.Add(Me.Label1)
        Me.TPGermany.Controls.Add(Me.cbLeopard1)
        Me.TPGermany.Controls.Add(Me.lblTierX)
        Me.TPGermany.Location = New System.Drawing.Point(4, 25)
        Me.TPGermany.Name = "TPGermany"
        Me.TPGermany.Padding = New System.Windows.Forms.Padding(3)
        Me.TPGermany.Size = New System.Drawing.Size(252, 251)
        Me.TPGermany.TabIndex = 1
        Me.TPGermany.Text = "Germany"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Tier I"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Tier II"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 213)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Tier III"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Tier IV"
        '
        'cbVK1602
        '
        Me.cbVK1602.AutoSize = True
        Me.cbVK1602.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbVK1602.Location = New System.Drawing.Point(3, 183)
        Me.cbVK1602.Name = "cbVK1602"
        Me.cbVK1602.Size = New System.Drawing.Size(246, 17)
        Me.cbVK1602.TabIndex = 11
        Me.cbVK1602.Text = "VK16.02 Leopard ""Love Bomb"""
        Me.cbVK1602.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Tier V"
        '
        'cbTiger131
        '
        Me.cbTiger131.AutoSize = True
        Me.cbTiger131.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbTiger131.Location = New System.Drawing.Point(3, 153)
        Me.cbTiger131.Name = "cbTiger131"
        Me.cbTiger131.Size = New System.Drawing.Size(246, 17)
        Me.cbTiger131.TabIndex = 16
        Me.cbTiger131.Text = "Tiger 131 Re-Skin Tiger 217 ""Otto Carius"""
        Me.cbTiger131.UseVisualStyleBackColor = True
        '
        'cbVK2801
        '
        Me.cbVK2801.AutoSize = True
        Me.cbVK2801.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbVK2801.Location = New System.Drawing.Point(3, 136)
        Me.cbVK2801.Name = "cbVK2801"
        Me.cbVK2801.Size = New System.Drawing.Size(246, 17)
        Me.cbVK2801.TabIndex = 13
        Me.cbVK2801.Text = "VK 28.01 ""Bat Edition"""
        Me.cbVK2801.UseVisualStyleBackColor = True
        '
        'cbVK3002M
        '
        Me.cbVK3002M.AutoSize = True
        Me.cbVK3002M.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbVK3002M.Location = New System.Drawing.Point(3, 119)
        Me.cbVK3002M.Name = "cbVK3002M"
        Me.cbVK3002M.Size = New System.Drawing.Size(246, 17)
        Me.cbVK3002M.TabIndex = 12
        Me.cbVK3002M.Text = "VK 30.02 M ""Proto Panther"""
        Me.cbVK3002M.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Tier VI"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Tier VII"
        '
        'cbSkorpionG
        '
        Me.cbSkorpionG.AutoSize = True
        Me.cbSkorpionG.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbSkorpionG.Location = New System.Drawing.Point(3, 76)
        Me.cbSkorpionG.Name = "cbSkorpionG"
        Me.cbSkorpionG.Size = New System.Drawing.Size(246, 17)
        Me.cbSkorpionG.TabIndex = 15
        Me.cbSkorpionG.Text = "Rheinmetall Skorpion G ""Skin-Free"""
        Me.cbSkorpionG.UseVisualStyleBackColor = True
        '
        'cb88Tiger
        '
        Me.cb88Tiger.AutoSize = True
        Me.cb88Tiger.Dock = System.Windows.Forms.DockStyle.Top
        Me.cb88Tiger.Location = New System.Drawing.Point(3, 59)
        Me.cb88Tiger.Name = "cb88Tiger"
        Me.cb88Tiger.Size = New System.Drawing.Size(246, 17)
        Me.cb88Tiger.TabIndex = 14
        Me.cb88Tiger.Text = "8.8 cm Pak 43 Jagdtiger ""Greentiger"""
        Me.cb88Tiger.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tier VIII"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tier IX"
        '
        'cbLeopard1
        '
        Me.cbLeopard1.AutoSize = True
        Me.cbLeopard1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbLeopard1.Location = New System.Drawing.Point(3, 16)
        Me.cbLeopard1.Name = "cbLeopard1"
        Me.cbLeopard1.Size = New System.Drawing.Size(246, 17)
        Me.cbLeopard1.TabIndex = 0
        Me.cbLeopard1.Text = "Leopard 1 ""Rally Edition"""
        Me.cbLeopard1.UseVisualStyleBackColor = True
        '
        'lblTierX
        '
        Me.lblTierX.AutoSize = True
        Me.lblTierX.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTierX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTierX.Location = New System.Drawing.Point(3, 3)
        Me.lblTierX.Name = "lblTierX"
        Me.lblTierX.Size = New System.Drawing.Size(41, 13)
        Me.lblTierX.TabIndex = 1
        Me.lblTierX.Text = "Tier X"
        '
        'TPUSA
        '
        Me.TPUSA.BackColor = System.Drawing.Color.White
        Me.TPUSA.Controls.Add(Me.Label10)
        Me.TPUSA.Controls.Add(Me.Label11)
        Me.TPUSA.Controls.Add(Me.Label12)
        Me.TPUSA.Controls.Add(Me.Label13)
        Me.TPUSA.Controls.Add(Me.Label14)
        Me.TPUSA.Controls.Add(Me.Label15)
        Me.TPUSA.Controls.Add(Me.cbM56)
        Me.TPUSA.Controls.Add(Me.Label16)
        Me.TPUSA.Controls.Add(Me.cbT32)
        Me.TPUSA.Controls.Add(Me.cbT34B)
        Me.TPUSA.Controls.Add(Me.cbM6A2E1)
        Me.TPUSA.Controls.Add(Me.Label17)
        Me.TPUSA.Controls.Add(Me.Label18)
        Me.TPUSA.Controls.Add(Me.Label19)
        Me.TPUSA.Location = New System.Drawing.Point(4, 25)
        Me.TPUSA.Name = "TPUSA"
        Me.TPUSA.Padding = New System.Windows.Forms.Padding(3)
        Me.TPUSA.Size = New System.Drawing.Size(252, 251)
        Me.TPUSA.TabIndex = 0
        Me.TPUSA.Text = "USA"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 188)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Tier I"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Tier II"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 162)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Tier III"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Tier IV"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Tier V"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Tier VI"
        '
        'cbM56
        '
        Me.cbM56.AutoSize = True
        Me.cbM56.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbM56.Location = New System.Drawing.Point(3, 106)
        Me.cbM56.Name = "cbM56"
        Me.cbM56.Size = New System.Drawing.Size(246, 17)
        Me.cbM56.TabIndex = 22
        Me.cbM56.Text = "M56 Scorpion ""Carbon Scorpion"""
        Me.cbM56.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Tier VII"
        '
        'cbT32
        '
        Me.cbT32.AutoSize = True
        Me.cbT32.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbT32.Location = New System.Drawing.Point(3, 76)
        Me.cbT32.Name = "cbT32"
        Me.cbT32.Size = New System.Drawing.Size(246, 17)
        Me.cbT32.TabIndex = 24
        Me.cbT32.Text = "T32 ""Golden Eagle"""
        Me.cbT32.UseVisualStyleBackColor = True
        '
        'cbT34B
        '
        Me.cbT34B.AutoSize = True
        Me.cbT34B.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbT34B.Location = New System.Drawing.Point(3, 59)
        Me.cbT34B.Name = "cbT34B"
        Me.cbT34B.Size = New System.Drawing.Size(246, 17)
        Me.cbT34B.TabIndex = 23
        Me.cbT34B.Text = "T34B ""Silver Eagle"""
        Me.cbT34B.UseVisualStyleBackColor = True
        '
        'cbM6A2E1
        '
        Me.cbM6A2E1.AutoSize = True
        Me.cbM6A2E1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbM6A2E1.Location = New System.Drawing.Point(3, 42)
        Me.cbM6A2E1.Name = "cbM6A2E1"
        Me.cbM6A2E1.Size = New System.Drawing.Size(246, 17)
        Me.cbM6A2E1.TabIndex = 21
        Me.cbM6A2E1.Text = "M6A2E1 ""Xenomorph"""
        Me.cbM6A2E1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Tier VIII"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Tier IX"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Tier X"
        '
        'TPChina
        '
        Me.TPChina.BackColor = System.Drawing.Color.White
        Me.TPChina.Controls.Add(Me.Label20)
        Me.TPChina.Controls.Add(Me.Label21)
        Me.TPChina.Controls.Add(Me.Label22)
        Me.TPChina.Controls.Add(Me.Label23)
        Me.TPChina.Controls.Add(Me.Label24)
        Me.TPChina.Controls.Add(Me.Label25)
        Me.TPChina.Controls.Add(Me.Label26)
        Me.TPChina.Controls.Add(Me.Label27)
        Me.TPChina.Controls.Add(Me.Label28)
        Me.TPChina.Controls.Add(Me.cb121B)
        Me.TPChina.Controls.Add(Me.Label29)
        Me.TPChina.Location = New System.Drawing.Point(4, 25)
        Me.TPChina.Name = "TPChina"
        Me.TPChina.Padding = New System.Windows.Forms.Padding(3)
        Me.TPChina.Size = New System.Drawing.Size(252, 251)
        Me.TPChina.TabIndex = 2
        Me.TPChina.Text = "China"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 137)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Tier I"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 13)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Tier II"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Tier III"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 98)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Tier IV"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Tier V"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Tier VI"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Tier VII"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 46)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 13)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Tier VIII"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 33)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Tier IX"
        '
        'cb121B
        '
        Me.cb121B.AutoSize = True
        Me.cb121B.Dock = System.Windows.Forms.DockStyle.Top
        Me.cb121B.Location = New System.Drawing.Point(3, 16)
        Me.cb121B.Name = "cb121B"
        Me.cb121B.Size = New System.Drawing.Size(246, 17)
        Me.cb121B.TabIndex = 23
        Me.cb121B.Text = "121 ""Blue Storm"""
        Me.cb121B.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Tier X"
        '
        'TPFrance
        '
        Me.TPFrance.BackColor = System.Drawing.Color.White
        Me.TPFrance.Controls.Add(Me.Label30)
        Me.TPFrance.Controls.Add(Me.Label31)
        Me.TPFrance.Controls.Add(Me.Label32)
        Me.TPFrance.Controls.Add(Me.Label33)
        Me.TPFrance.Controls.Add(Me.cbG1R)
        Me.TPFrance.Controls.Add(Me.Label34)
        Me.TPFrance.Controls.Add(Me.Label35)
        Me.TPFrance.Controls.Add(Me.cbAMX1375)
        Me.TPFrance.Controls.Add(Me.Label36)
        Me.TPFrance.Controls.Add(Me.cbELCEven90)
        Me.TPFrance.Controls.Add(Me.Label37)
        Me.TPFrance.Controls.Add(Me.Label38)
        Me.TPFrance.Controls.Add(Me.Label39)
        Me.TPFrance.Location = New System.Drawing.Point(4, 25)
        Me.TPFrance.Name = "TPFrance"
        Me.TPFrance.Padding = New System.Windows.Forms.Padding(3)
        Me.TPFrance.Size = New System.Drawing.Size(252, 251)
        Me.TPFrance.TabIndex = 4
        Me.TPFrance.Text = "France"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 171)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 13)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Tier I"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Tier II"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(3, 145)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Tier III"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "Tier IV"
        '
        'cbG1R
        '
        Me.cbG1R.AutoSize = True
        Me.cbG1R.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbG1R.Location = New System.Drawing.Point(3, 115)
        Me.cbG1R.Name = "cbG1R"
        Me.cbG1R.Size = New System.Drawing.Size(246, 17)
        Me.cbG1R.TabIndex = 24
        Me.cbG1R.Text = "G1R ""VIVE LA FRANCE Dragon"""
        Me.cbG1R.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 102)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 13)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Tier V"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 89)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "Tier VI"
        '
        'cbAMX1375
        '
        Me.cbAMX1375.AutoSize = True
        Me.cbAMX1375.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbAMX1375.Location = New System.Drawing.Point(3, 72)
        Me.cbAMX1375.Name = "cbAMX1375"
        Me.cbAMX1375.Size = New System.Drawing.Size(246, 17)
        Me.cbAMX1375.TabIndex = 23
        Me.cbAMX1375.Text = "AMX 13 75 ""Swamp Monster"""
        Me.cbAMX1375.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 59)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 13)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "Tier VII"
        '
        'cbELCEven90
        '
        Me.cbELCEven90.AutoSize = True
        Me.cbELCEven90.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbELCEven90.Location = New System.Drawing.Point(3, 42)
        Me.cbELCEven90.Name = "cbELCEven90"
        Me.cbELCEven90.Size = New System.Drawing.Size(246, 17)
        Me.cbELCEven90.TabIndex = 22
        Me.cbELCEven90.Text = "ELC EVEN 90 ""Watchguard"""
        Me.cbELCEven90.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "Tier VIII"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(3, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "Tier IX"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 13)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Tier X"
        '
        'TPUK
        '
        Me.TPUK.BackColor = System.Drawing.Color.White
        Me.TPUK.Controls.Add(Me.Label40)
        Me.TPUK.Controls.Add(Me.Label41)
        Me.TPUK.Controls.Add(Me.Label42)
        Me.TPUK.Controls.Add(Me.Label43)
        Me.TPUK.Controls.Add(Me.Label44)
        Me.TPUK.Controls.Add(Me.Label45)
        Me.TPUK.Controls.Add(Me.Label46)
        Me.TPUK.Controls.Add(Me.Label47)
        Me.TPUK.Controls.Add(Me.Label48)
        Me.TPUK.Controls.Add(Me.cbFV4005)
        Me.TPUK.Controls.Add(Me.Label49)
        Me.TPUK.Location = New System.Drawing.Point(4, 25)
        Me.TPUK.Name = "TPUK"
        Me.TPUK.Padding = New System.Windows.Forms.Padding(3)
        Me.TPUK.Size = New System.Drawing.Size(252, 251)
        Me.TPUK.TabIndex = 5
        Me.TPUK.Text = "UK"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 137)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(37, 13)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Tier I"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(3, 124)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 13)
        Me.Label41.TabIndex = 19
        Me.Label41.Text = "Tier II"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(3, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Tier III"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(3, 98)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "Tier IV"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(3, 85)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 13)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Tier V"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(3, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Tier VI"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(3, 59)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(49, 13)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "Tier VII"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 13)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "Tier VIII"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(3, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "Tier IX"
        '
        'cbFV4005
        '
        Me.cbFV4005.AutoSize = True
        Me.cbFV4005.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbFV4005.Location = New System.Drawing.Point(3, 16)
        Me.cbFV4005.Name = "cbFV4005"
        Me.cbFV4005.Size = New System.Drawing.Size(246, 17)
        Me.cbFV4005.TabIndex = 21
        Me.cbFV4005.Text = "FV4005 Stage II ""Rusty Scoprion"""
        Me.cbFV4005.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 13)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "Tier X"
        '
        'TPItaly
        '
        Me.TPItaly.BackColor = System.Drawing.Color.White
        Me.TPItaly.Controls.Add(Me.Label50)
        Me.TPItaly.Controls.Add(Me.Label51)
        Me.TPItaly.Controls.Add(Me.Label52)
        Me.TPItaly.Controls.Add(Me.Label53)
        Me.TPItaly.Controls.Add(Me.Label54)
        Me.TPItaly.Controls.Add(Me.Label55)
        Me.TPItaly.Controls.Add(Me.Label56)
        Me.TPItaly.Controls.Add(Me.cbProgettoM35)
        Me.TPItaly.Controls.Add(Me.Label57)
        Me.TPItaly.Controls.Add(Me.Label58)
        Me.TPItaly.Controls.Add(Me.Label59)
        Me.TPItaly.Location = New System.Drawing.Point(4, 25)
        Me.TPItaly.Name = "TPItaly"
        Me.TPItaly.Padding = New System.Windows.Forms.Padding(3)
        Me.TPItaly.Size = New System.Drawing.Size(252, 251)
        Me.TPItaly.TabIndex = 9
        Me.TPItaly.Text = "Italy"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 137)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(37, 13)
        Me.Label50.TabIndex = 20
        Me.Label50.Text = "Tier I"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 124)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 13)
        Me.Label51.TabIndex = 19
        Me.Label51.Text = "Tier II"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(3, 111)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 13)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "Tier III"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 98)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 13)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "Tier IV"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 85)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 13)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "Tier V"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(3, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "Tier VI"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 13)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "Tier VII"
        '
        'cbProgettoM35
        '
        Me.cbProgettoM35.AutoSize = True
        Me.cbProgettoM35.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbProgettoM35.Location = New System.Drawing.Point(3, 42)
        Me.cbProgettoM35.Name = "cbProgettoM35"
        Me.cbProgettoM35.Size = New System.Drawing.Size(246, 17)
        Me.cbProgettoM35.TabIndex = 22
        Me.cbProgettoM35.Text = "ProgettoM35 ""Spaghetto"""
        Me.cbProgettoM35.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(3, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 13)
        Me.Label57.TabIndex = 13
        Me.Label57.Text = "Tier VIII"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 13)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "Tier IX"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(3, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 13)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = "Tier X"
        '
        'TPSweden
        '
        Me.TPSweden.BackColor = System.Drawing.Color.White
        Me.TPSweden.Controls.Add(Me.Label60)
        Me.TPSweden.Controls.Add(Me.Label61)
        Me.TPSweden.Controls.Add(Me.Label62)
        Me.TPSweden.Controls.Add(Me.Label63)
        Me.TPSweden.Controls.Add(Me.Label64)
        Me.TPSweden.Controls.Add(Me.Label65)
        Me.TPSweden.Controls.Add(Me.Label66)
        Me.TPSweden.Controls.Add(Me.cbSTRVS1)
        Me.TPSweden.Controls.Add(Me.Label67)
        Me.TPSweden.Controls.Add(Me.Label68)
        Me.TPSweden.Controls.Add(Me.Label69)
        Me.TPSweden.Location = New System.Drawing.Point(4, 25)
        Me.TPSweden.Name = "TPSweden"
        Me.TPSweden.Padding = New System.Windows.Forms.Padding(3)
        Me.TPSweden.Size = New System.Drawing.Size(252, 251)
        Me.TPSweden.TabIndex = 10
        Me.TPSweden.Text = "Sweden"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 137)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(37, 13)
        Me.Label60.TabIndex = 20
        Me.Label60.Text = "Tier I"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(3, 124)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 13)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "Tier II"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(3, 111)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Tier III"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(3, 98)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 13)
        Me.Label63.TabIndex = 17
        Me.Label63.Text = "Tier IV"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(3, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 13)
        Me.Label64.TabIndex = 16
        Me.Label64.Text = "Tier V"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(3, 72)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 13)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "Tier VI"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 59)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 13)
        Me.Label66.TabIndex = 14
        Me.Label66.Text = "Tier VII"
        '
        'cbSTRVS1
        '
        Me.cbSTRVS1.AutoSize = True
        Me.cbSTRVS1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbSTRVS1.Location = New System.Drawing.Point(3, 42)
        Me.cbSTRVS1.Name = "cbSTRVS1"
        Me.cbSTRVS1.Size = New System.Drawing.Size(246, 17)
        Me.cbSTRVS1.TabIndex = 21
        Me.cbSTRVS1.Text = "Strv S1 ""Sweden"""
        Me.cbSTRVS1.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 29)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 13)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "Tier VIII"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(3, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 13)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Tier IX"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(3, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 13)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "Tier X"
        '
        'TPPoland
        '
        Me.TPPoland.Controls.Add(Me.Label70)
        Me.TPPoland.Controls.Add(Me.Label71)
        Me.TPPoland.Controls.Add(Me.Label72)
        Me.TPPoland.Controls.Add(Me.Label73)
        Me.TPPoland.Controls.Add(Me.Label74)
        Me.TPPoland.Controls.Add(Me.Label75)
        Me.TPPoland.Controls.Add(Me.Label76)
        Me.TPPoland.Controls.Add(Me.Label77)
        Me.TPPoland.Controls.Add(Me.Label78)
        Me.TPPoland.Controls.Add(Me.Label79)
        Me.TPPoland.Location = New System.Drawing.Point(4, 25)
        Me.TPPoland.Name = "TPPoland"
        Me.TPPoland.Size = New System.Drawing.Size(252, 251)
        Me.TPPoland.TabIndex = 11
        Me.TPPoland.Text = "Poland"
        Me.TPPoland.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(0, 117)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(37, 13)
        Me.Label70.TabIndex = 20
        Me.Label70.Text = "Tier I"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(0, 104)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(41, 13)
        Me.Label71.TabIndex = 19
        Me.Label71.Text = "Tier II"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(0, 91)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 13)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "Tier III"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 78)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 13)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "Tier IV"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(0, 65)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(41, 13)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Tier V"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(0, 52)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(45, 13)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "Tier VI"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(0, 39)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 13)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "Tier VII"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(0, 26)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(53, 13)
        Me.Label77.TabIndex = 13
        Me.Label77.Text = "Tier VIII"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(0, 13)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 13)
        Me.Label78.TabIndex = 12
        Me.Label78.Text = "Tier IX"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(0, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 13)
        Me.Label79.TabIndex = 11
        Me.Label79.Text = "Tier X"
        '
        'TPUSSR
        '
        Me.TPUSSR.Controls.Add(Me.Label83)
        Me.TPUSSR.Controls.Add(Me.Label84)
        Me.TPUSSR.Controls.Add(Me.Label85)
        Me.TPUSSR.Controls.Add(Me.Label86)
        Me.TPUSSR.Controls.Add(Me.Label87)
        Me.TPUSSR.Controls.Add(Me.Label88)
        Me.TPUSSR.Controls.Add(Me.Label89)
        Me.TPUSSR.Controls.Add(Me.Label90)
        Me.TPUSSR.Controls.Add(Me.Label91)
        Me.TPUSSR.Controls.Add(Me.Label92)
        Me.TPUSSR.Location = New System.Drawing.Point(4, 25)
        Me.TPUSSR.Name = "TPUSSR"
        Me.TPUSSR.Size = New System.Drawing.Size(252, 251)
        Me.TPUSSR.TabIndex = 13
        Me.TPUSSR.Text = "USSR"
        Me.TPUSSR.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(0, 117)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(37, 13)
        Me.Label83.TabIndex = 20
        Me.Label83.Text = "Tier I"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(0, 104)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 13)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = "Tier II"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(0, 91)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 13)
        Me.Label85.TabIndex = 18
        Me.Label85.Text = "Tier III"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(0, 78)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 13)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "Tier IV"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 65)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 13)
        Me.Label87.TabIndex = 16
        Me.Label87.Text = "Tier V"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(0, 52)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 13)
        Me.Label88.TabIndex = 15
        Me.Label88.Text = "Tier VI"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(0, 39)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(49, 13)
        Me.Label89.TabIndex = 14
        Me.Label89.Text = "Tier VII"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 26)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(53, 13)
        Me.Label90.TabIndex = 13
        Me.Label90.Text = "Tier VIII"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(0, 13)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 13)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "Tier IX"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(41, 13)
        Me.Label92.TabIndex = 11
        Me.Label92.Text = "Tier X"
        '
        'GBPreview
        '
        Me.GBPreview.Controls.Add(Me.GBPreviewLeftRight)
        Me.GBPreview.Controls.Add(Me.GBPreviewFrontBack)
        Me.GBPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBPreview.Location = New System.Drawing.Point(272, 0)
        Me.GBPreview.Name = "GBPreview"
        Me.GBPreview.Size = New System.Drawing.Size(912, 861)
        Me.GBPreview.TabIndex = 1
        Me.GBPreview.TabStop = False
        Me.GBPreview.Text = "Preview"
        '
        'GBPreviewLeftRight
        '
        Me.GBPreviewLeftRight.Controls.Add(Me.PBRechts)
        Me.GBPreviewLeftRight.Controls.Add(Me.PBLinks)
        Me.GBPreviewLeftRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBPreviewLeftRight.Location = New System.Drawing.Point(3, 437)
        Me.GBPreviewLeftRight.Name = "GBPreviewLeftRight"
        Me.GBPreviewLeftRight.Size = New System.Drawing.Size(906, 421)
        Me.GBPreviewLeftRight.TabIndex = 1
        Me.GBPreviewLeftRight.TabStop = False
        Me.GBPreviewLeftRight.Text = "Left / Right"
        '
        'PBRechts
        '
        Me.PBRechts.Dock = System.Windows.Forms.DockStyle.Right
        Me.PBRechts.Image = CType(resources.GetObject("PBRechts.Image"), System.Drawing.Image)
        Me.PBRechts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PBRechts.InitialImage = CType(resources.GetObject("PBRechts.InitialImage"), System.Drawing.Image)
        Me.PBRechts.Location = New System.Drawing.Point(457, 16)
        Me.PBRechts.Name = "PBRechts"
        Me.PBRechts.Size = New System.Drawing.Size(446, 402)
        Me.PBRechts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBRechts.TabIndex = 1
        Me.PBRechts.TabStop = False
        '
        'PBLinks
        '
        Me.PBLinks.Dock = System.Windows.Forms.DockStyle.Left
        Me.PBLinks.Image = CType(resources.GetObject("PBLinks.Image"), System.Drawing.Image)
        Me.PBLinks.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PBLinks.InitialImage = CType(resources.GetObject("PBLinks.InitialImage"), System.Drawing.Image)
        Me.PBLinks.Location = New System.Drawing.Point(3, 16)
        Me.PBLinks.Name = "PBLinks"
        Me.PBLinks.Size = New System.Drawing.Size(446, 402)
        Me.PBLinks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBLinks.TabIndex = 0
        Me.PBLinks.TabStop = False
        '
        'GBPreviewFrontBack
        '
        Me.GBPreviewFrontBack.Controls.Add(Me.PBHeck)
        Me.GBPreviewFrontBack.Controls.Add(Me.PBFront)
        Me.GBPreviewFrontBack.Dock = System.Windows.Forms.DockStyle.Top
        Me.GBPreviewFrontBack.Location = New System.Drawing.Point(3, 16)
        Me.GBPreviewFrontBack.Name = "GBPreviewFrontBack"
        Me.GBPreviewFrontBack.Size = New System.Drawing.Size(906, 421)
        Me.GBPreviewFrontBack.TabIndex = 0
        Me.GBPreviewFrontBack.TabStop = False
        Me.GBPreviewFrontBack.Text = "Front / Back"
        '
        'PBHeck
        '
        Me.PBHeck.Dock = System.Windows.Forms.DockStyle.Right
        Me.PBHeck.Image = CType(resources.GetObject("PBHeck.Image"), System.Drawing.Image)
        Me.PBHeck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PBHeck.InitialImage = CType(resources.GetObject("PBHeck.InitialImage"), System.Drawing.Image)
        Me.PBHeck.Location = New System.Drawing.Point(457, 16)
        Me.PBHeck.Name = "PBHeck"
        Me.PBHeck.Size = New System.Drawing.Size(446, 402)
        Me.PBHeck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBHeck.TabIndex = 1
        Me.PBHeck.TabStop = False
        '
        'PBFront
        '
        Me.PBFront.Dock = System.Windows.Forms.DockStyle.Left
        Me.PBFront.Image = My.Resources.Resources.Preview
        Me.PBFront.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PBFront.InitialImage = Nothing
        Me.PBFront.Location = New System.Drawing.Point(3, 16)
        Me.PBFront.Name = "PBFront"
        Me.PBFront.Size = New System.Drawing.Size(446, 402)
        Me.PBFront.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBFront.TabIndex = 2
        Me.PBFront.TabStop = False
        '
        'Skinpack_Selector_Main_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 861)
        Me.Controls.Add(Me.GBPreview)
        Me.Controls.Add(Me.GBMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Skinpack_Selector_Main_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AlbeVia's Skinpack Selector v 1.3.0.2"
        Me.GBMenu.ResumeLayout(False)
        Me.GBInfo.ResumeLayout(False)
        Me.GBInfo.PerformLayout()
        CType(Me.pbClan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSetup.ResumeLayout(False)
        Me.gbSetup.PerformLayout()
        Me.gpbSelect.ResumeLayout(False)
        Me.TCNations.ResumeLayout(False)
        Me.TPGermany.ResumeLayout(False)
        Me.TPGermany.PerformLayout()
        Me.TPUSA.ResumeLayout(False)
        Me.TPUSA.PerformLayout()
        Me.TPChina.ResumeLayout(False)
        Me.TPChina.PerformLayout()
        Me.TPFrance.ResumeLayout(False)
        Me.TPFrance.PerformLayout()
        Me.TPUK.ResumeLayout(False)
        Me.TPUK.PerformLayout()
        Me.TPItaly.ResumeLayout(False)
        Me.TPItaly.PerformLayout()
        Me.TPSweden.ResumeLayout(False)
        Me.TPSweden.PerformLayout()
        Me.TPPoland.ResumeLayout(False)
        Me.TPPoland.PerformLayout()
        Me.TPUSSR.ResumeLayout(False)
        Me.TPUSSR.PerformLayout()
        Me.GBPreview.ResumeLayout(False)
        Me.GBPreviewLeftRight.ResumeLayout(False)
        CType(Me.PBRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLinks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPreviewFrontBack.ResumeLayout(False)
        CType(Me.PBHeck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFront, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GBMenu As System.Windows.Forms.GroupBox
    Friend WithEvents GBInfo As System.Windows.Forms.GroupBox
    Friend WithEvents cmdModHub As System.Windows.Forms.Button
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents pbClan As System.Windows.Forms.PictureBox
    Friend WithEvents cmdClan As System.Windows.Forms.Button
    Friend WithEvents lblFAQ As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents lblHowTo1 As System.Windows.Forms.Label
    Friend WithEvents lblHowTo As System.Windows.Forms.Label
    Friend WithEvents cmdClean As System.Windows.Forms.Button
    Friend WithEvents cmdInstallAll As System.Windows.Forms.Button
    Friend WithEvents cmdPath As System.Windows.Forms.Button
    Friend WithEvents cmdInstallSelected As System.Windows.Forms.Button
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents gpbSelect As System.Windows.Forms.GroupBox
    Friend WithEvents TCNations As System.Windows.Forms.TabControl
    Friend WithEvents TPGermany As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTierX As System.Windows.Forms.Label
    Friend WithEvents TPUSA As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TPChina As System.Windows.Forms.TabPage
    Friend WithEvents GBPreview As System.Windows.Forms.GroupBox
    Friend WithEvents GBPreviewLeftRight As System.Windows.Forms.GroupBox
    Friend WithEvents GBPreviewFrontBack As System.Windows.Forms.GroupBox

End Class
