Partial Class frmLGChange
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLGChange))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtTouka = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.beforeLayerF = New System.Windows.Forms.Label
        Me.beforeLayerE = New System.Windows.Forms.Label
        Me.beforeLayerD = New System.Windows.Forms.Label
        Me.beforeLayerC = New System.Windows.Forms.Label
        Me.beforeLayerB = New System.Windows.Forms.Label
        Me.beforeLayerA = New System.Windows.Forms.Label
        Me.beforeLayer9 = New System.Windows.Forms.Label
        Me.beforeLayer8 = New System.Windows.Forms.Label
        Me.beforeLayer7 = New System.Windows.Forms.Label
        Me.beforeLayer6 = New System.Windows.Forms.Label
        Me.beforeLayer5 = New System.Windows.Forms.Label
        Me.beforeLayer4 = New System.Windows.Forms.Label
        Me.beforeLayer3 = New System.Windows.Forms.Label
        Me.beforeLayer2 = New System.Windows.Forms.Label
        Me.beforeLayer1 = New System.Windows.Forms.Label
        Me.beforeLayer0 = New System.Windows.Forms.Label
        Me.txtAfterLayerF = New System.Windows.Forms.TextBox
        Me.txtAfterLayerE = New System.Windows.Forms.TextBox
        Me.txtAfterLayerD = New System.Windows.Forms.TextBox
        Me.txtAfterLayerC = New System.Windows.Forms.TextBox
        Me.txtAfterLayerB = New System.Windows.Forms.TextBox
        Me.txtAfterLayerA = New System.Windows.Forms.TextBox
        Me.txtAfterLayer9 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer8 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer7 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer6 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer5 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer4 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer3 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer2 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer1 = New System.Windows.Forms.TextBox
        Me.txtAfterLayer0 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAfterGroupF = New System.Windows.Forms.TextBox
        Me.txtAfterGroupE = New System.Windows.Forms.TextBox
        Me.txtAfterGroupD = New System.Windows.Forms.TextBox
        Me.txtAfterGroupC = New System.Windows.Forms.TextBox
        Me.txtAfterGroupB = New System.Windows.Forms.TextBox
        Me.txtAfterGroupA = New System.Windows.Forms.TextBox
        Me.txtAfterGroup9 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup8 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup7 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup6 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup5 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup4 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup3 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup2 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup1 = New System.Windows.Forms.TextBox
        Me.txtAfterGroup0 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboBeforeGroup = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnResetLayer = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboAfterColor8 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor7 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor6 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor5 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor4 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor3 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor2 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor1 = New System.Windows.Forms.ComboBox
        Me.cboAfterColor0 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLineColor8 = New System.Windows.Forms.Label
        Me.lblLineColor7 = New System.Windows.Forms.Label
        Me.lblLineColor6 = New System.Windows.Forms.Label
        Me.lblLineColor5 = New System.Windows.Forms.Label
        Me.lblLineColor4 = New System.Windows.Forms.Label
        Me.lblLineColor3 = New System.Windows.Forms.Label
        Me.lblLineColor2 = New System.Windows.Forms.Label
        Me.lblLineColor1 = New System.Windows.Forms.Label
        Me.lblLineColor0 = New System.Windows.Forms.Label
        Me.btnResetColor = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboMojiFont9 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont8 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont7 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont6 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont5 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont4 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont3 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont2 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont1 = New System.Windows.Forms.ComboBox
        Me.cboMojiFont0 = New System.Windows.Forms.ComboBox
        Me.cboMojishu9 = New System.Windows.Forms.ComboBox
        Me.cboMojishu8 = New System.Windows.Forms.ComboBox
        Me.cboMojishu7 = New System.Windows.Forms.ComboBox
        Me.cboMojishu6 = New System.Windows.Forms.ComboBox
        Me.cboMojishu5 = New System.Windows.Forms.ComboBox
        Me.cboMojishu4 = New System.Windows.Forms.ComboBox
        Me.cboMojishu3 = New System.Windows.Forms.ComboBox
        Me.cboMojishu2 = New System.Windows.Forms.ComboBox
        Me.cboMojishu1 = New System.Windows.Forms.ComboBox
        Me.cboMojishu0 = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblMojiColor8 = New System.Windows.Forms.Label
        Me.lblMojiColor9 = New System.Windows.Forms.Label
        Me.lblMojiColor6 = New System.Windows.Forms.Label
        Me.lblMojiColor7 = New System.Windows.Forms.Label
        Me.lblMojiColor5 = New System.Windows.Forms.Label
        Me.lblMojiColor4 = New System.Windows.Forms.Label
        Me.lblMojiColor2 = New System.Windows.Forms.Label
        Me.lblMojiColor3 = New System.Windows.Forms.Label
        Me.lblMojiColor1 = New System.Windows.Forms.Label
        Me.lblMojiColor0 = New System.Windows.Forms.Label
        Me.lblMojiSpace8 = New System.Windows.Forms.Label
        Me.lblMojiSpace9 = New System.Windows.Forms.Label
        Me.lblMojiSpace6 = New System.Windows.Forms.Label
        Me.lblMojiSpace7 = New System.Windows.Forms.Label
        Me.lblMojiSpace5 = New System.Windows.Forms.Label
        Me.lblMojiSpace4 = New System.Windows.Forms.Label
        Me.lblMojiSpace2 = New System.Windows.Forms.Label
        Me.lblMojiSpace3 = New System.Windows.Forms.Label
        Me.lblMojiSpace1 = New System.Windows.Forms.Label
        Me.lblMojiSpace0 = New System.Windows.Forms.Label
        Me.lblMojiHeight8 = New System.Windows.Forms.Label
        Me.lblMojiHeight9 = New System.Windows.Forms.Label
        Me.lblMojiHeight6 = New System.Windows.Forms.Label
        Me.lblMojiHeight7 = New System.Windows.Forms.Label
        Me.lblMojiHeight5 = New System.Windows.Forms.Label
        Me.lblMojiHeight4 = New System.Windows.Forms.Label
        Me.lblMojiHeight2 = New System.Windows.Forms.Label
        Me.lblMojiHeight3 = New System.Windows.Forms.Label
        Me.lblMojiHeight1 = New System.Windows.Forms.Label
        Me.lblMojiHeight0 = New System.Windows.Forms.Label
        Me.lblMojiWidth8 = New System.Windows.Forms.Label
        Me.lblMojiWidth9 = New System.Windows.Forms.Label
        Me.lblMojiWidth6 = New System.Windows.Forms.Label
        Me.lblMojiWidth7 = New System.Windows.Forms.Label
        Me.lblMojiWidth5 = New System.Windows.Forms.Label
        Me.lblMojiWidth4 = New System.Windows.Forms.Label
        Me.lblMojiWidth2 = New System.Windows.Forms.Label
        Me.lblMojiWidth3 = New System.Windows.Forms.Label
        Me.lblMojiWidth1 = New System.Windows.Forms.Label
        Me.lblMojiWidth0 = New System.Windows.Forms.Label
        Me.lblMojishu8 = New System.Windows.Forms.Label
        Me.lblMojishu9 = New System.Windows.Forms.Label
        Me.lblMojishu6 = New System.Windows.Forms.Label
        Me.lblMojishu7 = New System.Windows.Forms.Label
        Me.lblMojishu5 = New System.Windows.Forms.Label
        Me.lblMojishu4 = New System.Windows.Forms.Label
        Me.lblMojishu2 = New System.Windows.Forms.Label
        Me.lblMojishu3 = New System.Windows.Forms.Label
        Me.lblMojishu1 = New System.Windows.Forms.Label
        Me.lblMojishu0 = New System.Windows.Forms.Label
        Me.btnResetMoji = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewLayer = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewTouka = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.chkChangeLayerOff = New System.Windows.Forms.CheckBox
        Me.chkChangeColorOff = New System.Windows.Forms.CheckBox
        Me.chkChangeMojiOff = New System.Windows.Forms.CheckBox
        Me.btnChange = New System.Windows.Forms.Button
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog
        Me.SFD1 = New System.Windows.Forms.SaveFileDialog
        Me.lblSaved = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(5, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(498, 319)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtTouka)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.beforeLayerF)
        Me.TabPage1.Controls.Add(Me.beforeLayerE)
        Me.TabPage1.Controls.Add(Me.beforeLayerD)
        Me.TabPage1.Controls.Add(Me.beforeLayerC)
        Me.TabPage1.Controls.Add(Me.beforeLayerB)
        Me.TabPage1.Controls.Add(Me.beforeLayerA)
        Me.TabPage1.Controls.Add(Me.beforeLayer9)
        Me.TabPage1.Controls.Add(Me.beforeLayer8)
        Me.TabPage1.Controls.Add(Me.beforeLayer7)
        Me.TabPage1.Controls.Add(Me.beforeLayer6)
        Me.TabPage1.Controls.Add(Me.beforeLayer5)
        Me.TabPage1.Controls.Add(Me.beforeLayer4)
        Me.TabPage1.Controls.Add(Me.beforeLayer3)
        Me.TabPage1.Controls.Add(Me.beforeLayer2)
        Me.TabPage1.Controls.Add(Me.beforeLayer1)
        Me.TabPage1.Controls.Add(Me.beforeLayer0)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerF)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerE)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerD)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerC)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerB)
        Me.TabPage1.Controls.Add(Me.txtAfterLayerA)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer9)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer8)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer7)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer6)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer5)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer4)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer3)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer2)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer1)
        Me.TabPage1.Controls.Add(Me.txtAfterLayer0)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupF)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupE)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupD)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupC)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupB)
        Me.TabPage1.Controls.Add(Me.txtAfterGroupA)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup9)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup8)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup7)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup6)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup5)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup4)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup3)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup2)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup1)
        Me.TabPage1.Controls.Add(Me.txtAfterGroup0)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cboBeforeGroup)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.btnResetLayer)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(490, 294)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "レイヤ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtTouka
        '
        Me.txtTouka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTouka.Location = New System.Drawing.Point(428, 260)
        Me.txtTouka.MaxLength = 3
        Me.txtTouka.Name = "txtTouka"
        Me.txtTouka.Size = New System.Drawing.Size(41, 19)
        Me.txtTouka.TabIndex = 56
        Me.txtTouka.Text = "100"
        Me.txtTouka.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(57, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 12)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "対象レイヤ："
        '
        'beforeLayerF
        '
        Me.beforeLayerF.AutoSize = True
        Me.beforeLayerF.Location = New System.Drawing.Point(426, 162)
        Me.beforeLayerF.Name = "beforeLayerF"
        Me.beforeLayerF.Size = New System.Drawing.Size(12, 12)
        Me.beforeLayerF.TabIndex = 53
        Me.beforeLayerF.Text = "F"
        '
        'beforeLayerE
        '
        Me.beforeLayerE.AutoSize = True
        Me.beforeLayerE.Location = New System.Drawing.Point(407, 162)
        Me.beforeLayerE.Name = "beforeLayerE"
        Me.beforeLayerE.Size = New System.Drawing.Size(12, 12)
        Me.beforeLayerE.TabIndex = 52
        Me.beforeLayerE.Text = "E"
        '
        'beforeLayerD
        '
        Me.beforeLayerD.AutoSize = True
        Me.beforeLayerD.Location = New System.Drawing.Point(388, 162)
        Me.beforeLayerD.Name = "beforeLayerD"
        Me.beforeLayerD.Size = New System.Drawing.Size(13, 12)
        Me.beforeLayerD.TabIndex = 51
        Me.beforeLayerD.Text = "D"
        '
        'beforeLayerC
        '
        Me.beforeLayerC.AutoSize = True
        Me.beforeLayerC.Location = New System.Drawing.Point(369, 162)
        Me.beforeLayerC.Name = "beforeLayerC"
        Me.beforeLayerC.Size = New System.Drawing.Size(13, 12)
        Me.beforeLayerC.TabIndex = 50
        Me.beforeLayerC.Text = "C"
        '
        'beforeLayerB
        '
        Me.beforeLayerB.AutoSize = True
        Me.beforeLayerB.Location = New System.Drawing.Point(345, 162)
        Me.beforeLayerB.Name = "beforeLayerB"
        Me.beforeLayerB.Size = New System.Drawing.Size(13, 12)
        Me.beforeLayerB.TabIndex = 49
        Me.beforeLayerB.Text = "B"
        '
        'beforeLayerA
        '
        Me.beforeLayerA.AutoSize = True
        Me.beforeLayerA.Location = New System.Drawing.Point(326, 162)
        Me.beforeLayerA.Name = "beforeLayerA"
        Me.beforeLayerA.Size = New System.Drawing.Size(13, 12)
        Me.beforeLayerA.TabIndex = 48
        Me.beforeLayerA.Text = "A"
        '
        'beforeLayer9
        '
        Me.beforeLayer9.AutoSize = True
        Me.beforeLayer9.Location = New System.Drawing.Point(307, 162)
        Me.beforeLayer9.Name = "beforeLayer9"
        Me.beforeLayer9.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer9.TabIndex = 47
        Me.beforeLayer9.Text = "9"
        '
        'beforeLayer8
        '
        Me.beforeLayer8.AutoSize = True
        Me.beforeLayer8.Location = New System.Drawing.Point(288, 162)
        Me.beforeLayer8.Name = "beforeLayer8"
        Me.beforeLayer8.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer8.TabIndex = 46
        Me.beforeLayer8.Text = "8"
        '
        'beforeLayer7
        '
        Me.beforeLayer7.AutoSize = True
        Me.beforeLayer7.Location = New System.Drawing.Point(263, 162)
        Me.beforeLayer7.Name = "beforeLayer7"
        Me.beforeLayer7.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer7.TabIndex = 45
        Me.beforeLayer7.Text = "7"
        '
        'beforeLayer6
        '
        Me.beforeLayer6.AutoSize = True
        Me.beforeLayer6.Location = New System.Drawing.Point(244, 162)
        Me.beforeLayer6.Name = "beforeLayer6"
        Me.beforeLayer6.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer6.TabIndex = 44
        Me.beforeLayer6.Text = "6"
        '
        'beforeLayer5
        '
        Me.beforeLayer5.AutoSize = True
        Me.beforeLayer5.Location = New System.Drawing.Point(225, 162)
        Me.beforeLayer5.Name = "beforeLayer5"
        Me.beforeLayer5.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer5.TabIndex = 43
        Me.beforeLayer5.Text = "5"
        '
        'beforeLayer4
        '
        Me.beforeLayer4.AutoSize = True
        Me.beforeLayer4.Location = New System.Drawing.Point(206, 162)
        Me.beforeLayer4.Name = "beforeLayer4"
        Me.beforeLayer4.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer4.TabIndex = 42
        Me.beforeLayer4.Text = "4"
        '
        'beforeLayer3
        '
        Me.beforeLayer3.AutoSize = True
        Me.beforeLayer3.Location = New System.Drawing.Point(182, 162)
        Me.beforeLayer3.Name = "beforeLayer3"
        Me.beforeLayer3.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer3.TabIndex = 41
        Me.beforeLayer3.Text = "3"
        '
        'beforeLayer2
        '
        Me.beforeLayer2.AutoSize = True
        Me.beforeLayer2.Location = New System.Drawing.Point(163, 162)
        Me.beforeLayer2.Name = "beforeLayer2"
        Me.beforeLayer2.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer2.TabIndex = 40
        Me.beforeLayer2.Text = "2"
        '
        'beforeLayer1
        '
        Me.beforeLayer1.AutoSize = True
        Me.beforeLayer1.Location = New System.Drawing.Point(144, 162)
        Me.beforeLayer1.Name = "beforeLayer1"
        Me.beforeLayer1.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer1.TabIndex = 39
        Me.beforeLayer1.Text = "1"
        '
        'beforeLayer0
        '
        Me.beforeLayer0.AutoSize = True
        Me.beforeLayer0.Location = New System.Drawing.Point(125, 162)
        Me.beforeLayer0.Name = "beforeLayer0"
        Me.beforeLayer0.Size = New System.Drawing.Size(11, 12)
        Me.beforeLayer0.TabIndex = 38
        Me.beforeLayer0.Text = "0"
        '
        'txtAfterLayerF
        '
        Me.txtAfterLayerF.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerF.Location = New System.Drawing.Point(422, 183)
        Me.txtAfterLayerF.MaxLength = 1
        Me.txtAfterLayerF.Name = "txtAfterLayerF"
        Me.txtAfterLayerF.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerF.TabIndex = 37
        Me.txtAfterLayerF.Text = "F"
        '
        'txtAfterLayerE
        '
        Me.txtAfterLayerE.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerE.Location = New System.Drawing.Point(403, 183)
        Me.txtAfterLayerE.MaxLength = 1
        Me.txtAfterLayerE.Name = "txtAfterLayerE"
        Me.txtAfterLayerE.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerE.TabIndex = 36
        Me.txtAfterLayerE.Text = "E"
        '
        'txtAfterLayerD
        '
        Me.txtAfterLayerD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerD.Location = New System.Drawing.Point(384, 183)
        Me.txtAfterLayerD.MaxLength = 1
        Me.txtAfterLayerD.Name = "txtAfterLayerD"
        Me.txtAfterLayerD.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerD.TabIndex = 35
        Me.txtAfterLayerD.Text = "D"
        '
        'txtAfterLayerC
        '
        Me.txtAfterLayerC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerC.Location = New System.Drawing.Point(365, 183)
        Me.txtAfterLayerC.MaxLength = 1
        Me.txtAfterLayerC.Name = "txtAfterLayerC"
        Me.txtAfterLayerC.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerC.TabIndex = 34
        Me.txtAfterLayerC.Text = "C"
        '
        'txtAfterLayerB
        '
        Me.txtAfterLayerB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerB.Location = New System.Drawing.Point(341, 183)
        Me.txtAfterLayerB.MaxLength = 1
        Me.txtAfterLayerB.Name = "txtAfterLayerB"
        Me.txtAfterLayerB.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerB.TabIndex = 33
        Me.txtAfterLayerB.Text = "B"
        '
        'txtAfterLayerA
        '
        Me.txtAfterLayerA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayerA.Location = New System.Drawing.Point(322, 183)
        Me.txtAfterLayerA.MaxLength = 1
        Me.txtAfterLayerA.Name = "txtAfterLayerA"
        Me.txtAfterLayerA.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayerA.TabIndex = 32
        Me.txtAfterLayerA.Text = "A"
        '
        'txtAfterLayer9
        '
        Me.txtAfterLayer9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer9.Location = New System.Drawing.Point(303, 183)
        Me.txtAfterLayer9.MaxLength = 1
        Me.txtAfterLayer9.Name = "txtAfterLayer9"
        Me.txtAfterLayer9.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer9.TabIndex = 31
        Me.txtAfterLayer9.Text = "9"
        '
        'txtAfterLayer8
        '
        Me.txtAfterLayer8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer8.Location = New System.Drawing.Point(284, 183)
        Me.txtAfterLayer8.MaxLength = 1
        Me.txtAfterLayer8.Name = "txtAfterLayer8"
        Me.txtAfterLayer8.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer8.TabIndex = 30
        Me.txtAfterLayer8.Text = "8"
        '
        'txtAfterLayer7
        '
        Me.txtAfterLayer7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer7.Location = New System.Drawing.Point(260, 183)
        Me.txtAfterLayer7.MaxLength = 1
        Me.txtAfterLayer7.Name = "txtAfterLayer7"
        Me.txtAfterLayer7.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer7.TabIndex = 29
        Me.txtAfterLayer7.Text = "7"
        '
        'txtAfterLayer6
        '
        Me.txtAfterLayer6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer6.Location = New System.Drawing.Point(241, 183)
        Me.txtAfterLayer6.MaxLength = 1
        Me.txtAfterLayer6.Name = "txtAfterLayer6"
        Me.txtAfterLayer6.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer6.TabIndex = 28
        Me.txtAfterLayer6.Text = "6"
        '
        'txtAfterLayer5
        '
        Me.txtAfterLayer5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer5.Location = New System.Drawing.Point(222, 183)
        Me.txtAfterLayer5.MaxLength = 1
        Me.txtAfterLayer5.Name = "txtAfterLayer5"
        Me.txtAfterLayer5.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer5.TabIndex = 27
        Me.txtAfterLayer5.Text = "5"
        '
        'txtAfterLayer4
        '
        Me.txtAfterLayer4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer4.Location = New System.Drawing.Point(203, 183)
        Me.txtAfterLayer4.MaxLength = 1
        Me.txtAfterLayer4.Name = "txtAfterLayer4"
        Me.txtAfterLayer4.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer4.TabIndex = 26
        Me.txtAfterLayer4.Text = "4"
        '
        'txtAfterLayer3
        '
        Me.txtAfterLayer3.AcceptsTab = True
        Me.txtAfterLayer3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer3.Location = New System.Drawing.Point(179, 183)
        Me.txtAfterLayer3.MaxLength = 1
        Me.txtAfterLayer3.Name = "txtAfterLayer3"
        Me.txtAfterLayer3.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer3.TabIndex = 25
        Me.txtAfterLayer3.Text = "3"
        '
        'txtAfterLayer2
        '
        Me.txtAfterLayer2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer2.Location = New System.Drawing.Point(160, 183)
        Me.txtAfterLayer2.MaxLength = 1
        Me.txtAfterLayer2.Name = "txtAfterLayer2"
        Me.txtAfterLayer2.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer2.TabIndex = 24
        Me.txtAfterLayer2.Text = "2"
        '
        'txtAfterLayer1
        '
        Me.txtAfterLayer1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer1.Location = New System.Drawing.Point(141, 183)
        Me.txtAfterLayer1.MaxLength = 1
        Me.txtAfterLayer1.Name = "txtAfterLayer1"
        Me.txtAfterLayer1.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer1.TabIndex = 23
        Me.txtAfterLayer1.Text = "1"
        '
        'txtAfterLayer0
        '
        Me.txtAfterLayer0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterLayer0.Location = New System.Drawing.Point(122, 183)
        Me.txtAfterLayer0.MaxLength = 1
        Me.txtAfterLayer0.Name = "txtAfterLayer0"
        Me.txtAfterLayer0.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterLayer0.TabIndex = 22
        Me.txtAfterLayer0.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(57, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "変更レイヤ："
        '
        'txtAfterGroupF
        '
        Me.txtAfterGroupF.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupF.Location = New System.Drawing.Point(422, 106)
        Me.txtAfterGroupF.MaxLength = 1
        Me.txtAfterGroupF.Name = "txtAfterGroupF"
        Me.txtAfterGroupF.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupF.TabIndex = 20
        Me.txtAfterGroupF.Text = "A"
        '
        'txtAfterGroupE
        '
        Me.txtAfterGroupE.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupE.Location = New System.Drawing.Point(403, 106)
        Me.txtAfterGroupE.MaxLength = 1
        Me.txtAfterGroupE.Name = "txtAfterGroupE"
        Me.txtAfterGroupE.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupE.TabIndex = 19
        Me.txtAfterGroupE.Text = "A"
        '
        'txtAfterGroupD
        '
        Me.txtAfterGroupD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupD.Location = New System.Drawing.Point(384, 106)
        Me.txtAfterGroupD.MaxLength = 1
        Me.txtAfterGroupD.Name = "txtAfterGroupD"
        Me.txtAfterGroupD.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupD.TabIndex = 18
        Me.txtAfterGroupD.Text = "A"
        '
        'txtAfterGroupC
        '
        Me.txtAfterGroupC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupC.Location = New System.Drawing.Point(365, 106)
        Me.txtAfterGroupC.MaxLength = 1
        Me.txtAfterGroupC.Name = "txtAfterGroupC"
        Me.txtAfterGroupC.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupC.TabIndex = 17
        Me.txtAfterGroupC.Text = "A"
        '
        'txtAfterGroupB
        '
        Me.txtAfterGroupB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupB.Location = New System.Drawing.Point(341, 106)
        Me.txtAfterGroupB.MaxLength = 1
        Me.txtAfterGroupB.Name = "txtAfterGroupB"
        Me.txtAfterGroupB.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupB.TabIndex = 16
        Me.txtAfterGroupB.Text = "A"
        '
        'txtAfterGroupA
        '
        Me.txtAfterGroupA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroupA.Location = New System.Drawing.Point(322, 106)
        Me.txtAfterGroupA.MaxLength = 1
        Me.txtAfterGroupA.Name = "txtAfterGroupA"
        Me.txtAfterGroupA.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroupA.TabIndex = 15
        Me.txtAfterGroupA.Text = "A"
        '
        'txtAfterGroup9
        '
        Me.txtAfterGroup9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup9.Location = New System.Drawing.Point(303, 106)
        Me.txtAfterGroup9.MaxLength = 1
        Me.txtAfterGroup9.Name = "txtAfterGroup9"
        Me.txtAfterGroup9.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup9.TabIndex = 14
        Me.txtAfterGroup9.Text = "A"
        '
        'txtAfterGroup8
        '
        Me.txtAfterGroup8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup8.Location = New System.Drawing.Point(284, 106)
        Me.txtAfterGroup8.MaxLength = 1
        Me.txtAfterGroup8.Name = "txtAfterGroup8"
        Me.txtAfterGroup8.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup8.TabIndex = 13
        Me.txtAfterGroup8.Text = "A"
        '
        'txtAfterGroup7
        '
        Me.txtAfterGroup7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup7.Location = New System.Drawing.Point(260, 106)
        Me.txtAfterGroup7.MaxLength = 1
        Me.txtAfterGroup7.Name = "txtAfterGroup7"
        Me.txtAfterGroup7.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup7.TabIndex = 12
        Me.txtAfterGroup7.Text = "A"
        '
        'txtAfterGroup6
        '
        Me.txtAfterGroup6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup6.Location = New System.Drawing.Point(241, 106)
        Me.txtAfterGroup6.MaxLength = 1
        Me.txtAfterGroup6.Name = "txtAfterGroup6"
        Me.txtAfterGroup6.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup6.TabIndex = 11
        Me.txtAfterGroup6.Text = "A"
        '
        'txtAfterGroup5
        '
        Me.txtAfterGroup5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup5.Location = New System.Drawing.Point(222, 106)
        Me.txtAfterGroup5.MaxLength = 1
        Me.txtAfterGroup5.Name = "txtAfterGroup5"
        Me.txtAfterGroup5.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup5.TabIndex = 10
        Me.txtAfterGroup5.Text = "A"
        '
        'txtAfterGroup4
        '
        Me.txtAfterGroup4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup4.Location = New System.Drawing.Point(203, 106)
        Me.txtAfterGroup4.MaxLength = 1
        Me.txtAfterGroup4.Name = "txtAfterGroup4"
        Me.txtAfterGroup4.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup4.TabIndex = 9
        Me.txtAfterGroup4.Text = "A"
        '
        'txtAfterGroup3
        '
        Me.txtAfterGroup3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup3.Location = New System.Drawing.Point(179, 106)
        Me.txtAfterGroup3.MaxLength = 1
        Me.txtAfterGroup3.Name = "txtAfterGroup3"
        Me.txtAfterGroup3.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup3.TabIndex = 8
        Me.txtAfterGroup3.Text = "A"
        '
        'txtAfterGroup2
        '
        Me.txtAfterGroup2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup2.Location = New System.Drawing.Point(160, 106)
        Me.txtAfterGroup2.MaxLength = 1
        Me.txtAfterGroup2.Name = "txtAfterGroup2"
        Me.txtAfterGroup2.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup2.TabIndex = 6
        Me.txtAfterGroup2.Text = "A"
        '
        'txtAfterGroup1
        '
        Me.txtAfterGroup1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup1.Location = New System.Drawing.Point(141, 106)
        Me.txtAfterGroup1.MaxLength = 1
        Me.txtAfterGroup1.Name = "txtAfterGroup1"
        Me.txtAfterGroup1.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup1.TabIndex = 5
        Me.txtAfterGroup1.Text = "A"
        '
        'txtAfterGroup0
        '
        Me.txtAfterGroup0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAfterGroup0.Location = New System.Drawing.Point(122, 106)
        Me.txtAfterGroup0.MaxLength = 1
        Me.txtAfterGroup0.Name = "txtAfterGroup0"
        Me.txtAfterGroup0.Size = New System.Drawing.Size(18, 19)
        Me.txtAfterGroup0.TabIndex = 4
        Me.txtAfterGroup0.Text = "A"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "変更グループ："
        '
        'cboBeforeGroup
        '
        Me.cboBeforeGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBeforeGroup.FormattingEnabled = True
        Me.cboBeforeGroup.Location = New System.Drawing.Point(122, 66)
        Me.cboBeforeGroup.Name = "cboBeforeGroup"
        Me.cboBeforeGroup.Size = New System.Drawing.Size(37, 20)
        Me.cboBeforeGroup.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "対象グループ："
        '
        'btnResetLayer
        '
        Me.btnResetLayer.Location = New System.Drawing.Point(16, 254)
        Me.btnResetLayer.Name = "btnResetLayer"
        Me.btnResetLayer.Size = New System.Drawing.Size(89, 30)
        Me.btnResetLayer.TabIndex = 0
        Me.btnResetLayer.Text = "設定のリセット"
        Me.btnResetLayer.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.cboAfterColor8)
        Me.TabPage2.Controls.Add(Me.cboAfterColor7)
        Me.TabPage2.Controls.Add(Me.cboAfterColor6)
        Me.TabPage2.Controls.Add(Me.cboAfterColor5)
        Me.TabPage2.Controls.Add(Me.cboAfterColor4)
        Me.TabPage2.Controls.Add(Me.cboAfterColor3)
        Me.TabPage2.Controls.Add(Me.cboAfterColor2)
        Me.TabPage2.Controls.Add(Me.cboAfterColor1)
        Me.TabPage2.Controls.Add(Me.cboAfterColor0)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.lblLineColor8)
        Me.TabPage2.Controls.Add(Me.lblLineColor7)
        Me.TabPage2.Controls.Add(Me.lblLineColor6)
        Me.TabPage2.Controls.Add(Me.lblLineColor5)
        Me.TabPage2.Controls.Add(Me.lblLineColor4)
        Me.TabPage2.Controls.Add(Me.lblLineColor3)
        Me.TabPage2.Controls.Add(Me.lblLineColor2)
        Me.TabPage2.Controls.Add(Me.lblLineColor1)
        Me.TabPage2.Controls.Add(Me.lblLineColor0)
        Me.TabPage2.Controls.Add(Me.btnResetColor)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(490, 294)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "線  色"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(157, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(190, 12)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "ここの色設定は変更しないでください"
        Me.Label12.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(353, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 21)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "→"
        '
        'cboAfterColor8
        '
        Me.cboAfterColor8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor8.FormattingEnabled = True
        Me.cboAfterColor8.Location = New System.Drawing.Point(404, 182)
        Me.cboAfterColor8.Name = "cboAfterColor8"
        Me.cboAfterColor8.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor8.TabIndex = 21
        '
        'cboAfterColor7
        '
        Me.cboAfterColor7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor7.FormattingEnabled = True
        Me.cboAfterColor7.Location = New System.Drawing.Point(404, 146)
        Me.cboAfterColor7.Name = "cboAfterColor7"
        Me.cboAfterColor7.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor7.TabIndex = 20
        '
        'cboAfterColor6
        '
        Me.cboAfterColor6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor6.FormattingEnabled = True
        Me.cboAfterColor6.Location = New System.Drawing.Point(404, 109)
        Me.cboAfterColor6.Name = "cboAfterColor6"
        Me.cboAfterColor6.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor6.TabIndex = 19
        '
        'cboAfterColor5
        '
        Me.cboAfterColor5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor5.FormattingEnabled = True
        Me.cboAfterColor5.Location = New System.Drawing.Point(404, 72)
        Me.cboAfterColor5.Name = "cboAfterColor5"
        Me.cboAfterColor5.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor5.TabIndex = 18
        '
        'cboAfterColor4
        '
        Me.cboAfterColor4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor4.FormattingEnabled = True
        Me.cboAfterColor4.Location = New System.Drawing.Point(168, 202)
        Me.cboAfterColor4.Name = "cboAfterColor4"
        Me.cboAfterColor4.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor4.TabIndex = 17
        '
        'cboAfterColor3
        '
        Me.cboAfterColor3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor3.FormattingEnabled = True
        Me.cboAfterColor3.Location = New System.Drawing.Point(168, 165)
        Me.cboAfterColor3.Name = "cboAfterColor3"
        Me.cboAfterColor3.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor3.TabIndex = 16
        '
        'cboAfterColor2
        '
        Me.cboAfterColor2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor2.FormattingEnabled = True
        Me.cboAfterColor2.Location = New System.Drawing.Point(168, 128)
        Me.cboAfterColor2.Name = "cboAfterColor2"
        Me.cboAfterColor2.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor2.TabIndex = 15
        '
        'cboAfterColor1
        '
        Me.cboAfterColor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor1.FormattingEnabled = True
        Me.cboAfterColor1.Location = New System.Drawing.Point(168, 91)
        Me.cboAfterColor1.Name = "cboAfterColor1"
        Me.cboAfterColor1.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor1.TabIndex = 14
        '
        'cboAfterColor0
        '
        Me.cboAfterColor0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAfterColor0.FormattingEnabled = True
        Me.cboAfterColor0.Location = New System.Drawing.Point(168, 54)
        Me.cboAfterColor0.Name = "cboAfterColor0"
        Me.cboAfterColor0.Size = New System.Drawing.Size(48, 20)
        Me.cboAfterColor0.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(117, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 21)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "→"
        '
        'lblLineColor8
        '
        Me.lblLineColor8.AutoSize = True
        Me.lblLineColor8.BackColor = System.Drawing.Color.Orchid
        Me.lblLineColor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor8.Location = New System.Drawing.Point(283, 185)
        Me.lblLineColor8.Name = "lblLineColor8"
        Me.lblLineColor8.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor8.TabIndex = 11
        Me.lblLineColor8.Text = "補助線９"
        Me.lblLineColor8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor7
        '
        Me.lblLineColor7.BackColor = System.Drawing.Color.Red
        Me.lblLineColor7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor7.Location = New System.Drawing.Point(283, 148)
        Me.lblLineColor7.Name = "lblLineColor7"
        Me.lblLineColor7.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor7.TabIndex = 10
        Me.lblLineColor7.Text = "線　色８"
        Me.lblLineColor7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor6
        '
        Me.lblLineColor6.BackColor = System.Drawing.Color.DarkCyan
        Me.lblLineColor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor6.ForeColor = System.Drawing.Color.White
        Me.lblLineColor6.Location = New System.Drawing.Point(283, 111)
        Me.lblLineColor6.Name = "lblLineColor6"
        Me.lblLineColor6.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor6.TabIndex = 9
        Me.lblLineColor6.Text = "線　色７"
        Me.lblLineColor6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor5
        '
        Me.lblLineColor5.BackColor = System.Drawing.Color.Blue
        Me.lblLineColor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor5.ForeColor = System.Drawing.Color.White
        Me.lblLineColor5.Location = New System.Drawing.Point(283, 74)
        Me.lblLineColor5.Name = "lblLineColor5"
        Me.lblLineColor5.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor5.TabIndex = 8
        Me.lblLineColor5.Text = "線　色６"
        Me.lblLineColor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor4
        '
        Me.lblLineColor4.BackColor = System.Drawing.Color.Magenta
        Me.lblLineColor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor4.Location = New System.Drawing.Point(47, 204)
        Me.lblLineColor4.Name = "lblLineColor4"
        Me.lblLineColor4.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor4.TabIndex = 6
        Me.lblLineColor4.Text = "線　色５"
        Me.lblLineColor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor3
        '
        Me.lblLineColor3.BackColor = System.Drawing.Color.Yellow
        Me.lblLineColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor3.Location = New System.Drawing.Point(47, 167)
        Me.lblLineColor3.Name = "lblLineColor3"
        Me.lblLineColor3.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor3.TabIndex = 5
        Me.lblLineColor3.Text = "線　色４"
        Me.lblLineColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor2
        '
        Me.lblLineColor2.BackColor = System.Drawing.Color.Chartreuse
        Me.lblLineColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor2.Location = New System.Drawing.Point(47, 130)
        Me.lblLineColor2.Name = "lblLineColor2"
        Me.lblLineColor2.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor2.TabIndex = 4
        Me.lblLineColor2.Text = "線　色３"
        Me.lblLineColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor1
        '
        Me.lblLineColor1.BackColor = System.Drawing.Color.Black
        Me.lblLineColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor1.ForeColor = System.Drawing.Color.White
        Me.lblLineColor1.Location = New System.Drawing.Point(47, 93)
        Me.lblLineColor1.Name = "lblLineColor1"
        Me.lblLineColor1.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor1.TabIndex = 3
        Me.lblLineColor1.Text = "線　色２"
        Me.lblLineColor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineColor0
        '
        Me.lblLineColor0.BackColor = System.Drawing.Color.Cyan
        Me.lblLineColor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineColor0.Location = New System.Drawing.Point(47, 56)
        Me.lblLineColor0.Name = "lblLineColor0"
        Me.lblLineColor0.Size = New System.Drawing.Size(51, 14)
        Me.lblLineColor0.TabIndex = 2
        Me.lblLineColor0.Text = "線　色１"
        Me.lblLineColor0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnResetColor
        '
        Me.btnResetColor.Location = New System.Drawing.Point(16, 254)
        Me.btnResetColor.Name = "btnResetColor"
        Me.btnResetColor.Size = New System.Drawing.Size(89, 30)
        Me.btnResetColor.TabIndex = 1
        Me.btnResetColor.Text = "設定のリセット"
        Me.btnResetColor.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.cboMojiFont9)
        Me.TabPage3.Controls.Add(Me.cboMojiFont8)
        Me.TabPage3.Controls.Add(Me.cboMojiFont7)
        Me.TabPage3.Controls.Add(Me.cboMojiFont6)
        Me.TabPage3.Controls.Add(Me.cboMojiFont5)
        Me.TabPage3.Controls.Add(Me.cboMojiFont4)
        Me.TabPage3.Controls.Add(Me.cboMojiFont3)
        Me.TabPage3.Controls.Add(Me.cboMojiFont2)
        Me.TabPage3.Controls.Add(Me.cboMojiFont1)
        Me.TabPage3.Controls.Add(Me.cboMojiFont0)
        Me.TabPage3.Controls.Add(Me.cboMojishu9)
        Me.TabPage3.Controls.Add(Me.cboMojishu8)
        Me.TabPage3.Controls.Add(Me.cboMojishu7)
        Me.TabPage3.Controls.Add(Me.cboMojishu6)
        Me.TabPage3.Controls.Add(Me.cboMojishu5)
        Me.TabPage3.Controls.Add(Me.cboMojishu4)
        Me.TabPage3.Controls.Add(Me.cboMojishu3)
        Me.TabPage3.Controls.Add(Me.cboMojishu2)
        Me.TabPage3.Controls.Add(Me.cboMojishu1)
        Me.TabPage3.Controls.Add(Me.cboMojishu0)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.lblMojiColor8)
        Me.TabPage3.Controls.Add(Me.lblMojiColor9)
        Me.TabPage3.Controls.Add(Me.lblMojiColor6)
        Me.TabPage3.Controls.Add(Me.lblMojiColor7)
        Me.TabPage3.Controls.Add(Me.lblMojiColor5)
        Me.TabPage3.Controls.Add(Me.lblMojiColor4)
        Me.TabPage3.Controls.Add(Me.lblMojiColor2)
        Me.TabPage3.Controls.Add(Me.lblMojiColor3)
        Me.TabPage3.Controls.Add(Me.lblMojiColor1)
        Me.TabPage3.Controls.Add(Me.lblMojiColor0)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace8)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace9)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace6)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace7)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace5)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace4)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace2)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace3)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace1)
        Me.TabPage3.Controls.Add(Me.lblMojiSpace0)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight8)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight9)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight6)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight7)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight5)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight4)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight2)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight3)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight1)
        Me.TabPage3.Controls.Add(Me.lblMojiHeight0)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth8)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth9)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth6)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth7)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth5)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth4)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth2)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth3)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth1)
        Me.TabPage3.Controls.Add(Me.lblMojiWidth0)
        Me.TabPage3.Controls.Add(Me.lblMojishu8)
        Me.TabPage3.Controls.Add(Me.lblMojishu9)
        Me.TabPage3.Controls.Add(Me.lblMojishu6)
        Me.TabPage3.Controls.Add(Me.lblMojishu7)
        Me.TabPage3.Controls.Add(Me.lblMojishu5)
        Me.TabPage3.Controls.Add(Me.lblMojishu4)
        Me.TabPage3.Controls.Add(Me.lblMojishu2)
        Me.TabPage3.Controls.Add(Me.lblMojishu3)
        Me.TabPage3.Controls.Add(Me.lblMojishu1)
        Me.TabPage3.Controls.Add(Me.lblMojishu0)
        Me.TabPage3.Controls.Add(Me.btnResetMoji)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(490, 294)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "文  字"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(396, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 12)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "フォント"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(284, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "文字種"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(216, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "色"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(170, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "間隔"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(133, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "縦"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(90, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "横"
        '
        'cboMojiFont9
        '
        Me.cboMojiFont9.FormattingEnabled = True
        Me.cboMojiFont9.Location = New System.Drawing.Point(340, 218)
        Me.cboMojiFont9.Name = "cboMojiFont9"
        Me.cboMojiFont9.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont9.TabIndex = 73
        '
        'cboMojiFont8
        '
        Me.cboMojiFont8.FormattingEnabled = True
        Me.cboMojiFont8.Location = New System.Drawing.Point(340, 197)
        Me.cboMojiFont8.Name = "cboMojiFont8"
        Me.cboMojiFont8.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont8.TabIndex = 72
        '
        'cboMojiFont7
        '
        Me.cboMojiFont7.FormattingEnabled = True
        Me.cboMojiFont7.Location = New System.Drawing.Point(340, 176)
        Me.cboMojiFont7.Name = "cboMojiFont7"
        Me.cboMojiFont7.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont7.TabIndex = 71
        '
        'cboMojiFont6
        '
        Me.cboMojiFont6.FormattingEnabled = True
        Me.cboMojiFont6.Location = New System.Drawing.Point(340, 155)
        Me.cboMojiFont6.Name = "cboMojiFont6"
        Me.cboMojiFont6.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont6.TabIndex = 70
        '
        'cboMojiFont5
        '
        Me.cboMojiFont5.FormattingEnabled = True
        Me.cboMojiFont5.Location = New System.Drawing.Point(340, 134)
        Me.cboMojiFont5.Name = "cboMojiFont5"
        Me.cboMojiFont5.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont5.TabIndex = 69
        '
        'cboMojiFont4
        '
        Me.cboMojiFont4.FormattingEnabled = True
        Me.cboMojiFont4.Location = New System.Drawing.Point(340, 113)
        Me.cboMojiFont4.Name = "cboMojiFont4"
        Me.cboMojiFont4.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont4.TabIndex = 68
        '
        'cboMojiFont3
        '
        Me.cboMojiFont3.FormattingEnabled = True
        Me.cboMojiFont3.Location = New System.Drawing.Point(340, 92)
        Me.cboMojiFont3.Name = "cboMojiFont3"
        Me.cboMojiFont3.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont3.TabIndex = 67
        '
        'cboMojiFont2
        '
        Me.cboMojiFont2.FormattingEnabled = True
        Me.cboMojiFont2.Location = New System.Drawing.Point(340, 71)
        Me.cboMojiFont2.Name = "cboMojiFont2"
        Me.cboMojiFont2.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont2.TabIndex = 66
        '
        'cboMojiFont1
        '
        Me.cboMojiFont1.FormattingEnabled = True
        Me.cboMojiFont1.Location = New System.Drawing.Point(340, 50)
        Me.cboMojiFont1.Name = "cboMojiFont1"
        Me.cboMojiFont1.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont1.TabIndex = 65
        '
        'cboMojiFont0
        '
        Me.cboMojiFont0.FormattingEnabled = True
        Me.cboMojiFont0.Location = New System.Drawing.Point(340, 29)
        Me.cboMojiFont0.Name = "cboMojiFont0"
        Me.cboMojiFont0.Size = New System.Drawing.Size(151, 20)
        Me.cboMojiFont0.TabIndex = 64
        '
        'cboMojishu9
        '
        Me.cboMojishu9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu9.FormattingEnabled = True
        Me.cboMojishu9.Location = New System.Drawing.Point(280, 220)
        Me.cboMojishu9.Name = "cboMojishu9"
        Me.cboMojishu9.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu9.TabIndex = 63
        '
        'cboMojishu8
        '
        Me.cboMojishu8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu8.FormattingEnabled = True
        Me.cboMojishu8.Location = New System.Drawing.Point(280, 199)
        Me.cboMojishu8.Name = "cboMojishu8"
        Me.cboMojishu8.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu8.TabIndex = 62
        '
        'cboMojishu7
        '
        Me.cboMojishu7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu7.FormattingEnabled = True
        Me.cboMojishu7.Location = New System.Drawing.Point(280, 178)
        Me.cboMojishu7.Name = "cboMojishu7"
        Me.cboMojishu7.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu7.TabIndex = 61
        '
        'cboMojishu6
        '
        Me.cboMojishu6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu6.FormattingEnabled = True
        Me.cboMojishu6.Location = New System.Drawing.Point(280, 157)
        Me.cboMojishu6.Name = "cboMojishu6"
        Me.cboMojishu6.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu6.TabIndex = 60
        '
        'cboMojishu5
        '
        Me.cboMojishu5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu5.FormattingEnabled = True
        Me.cboMojishu5.Location = New System.Drawing.Point(280, 136)
        Me.cboMojishu5.Name = "cboMojishu5"
        Me.cboMojishu5.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu5.TabIndex = 59
        '
        'cboMojishu4
        '
        Me.cboMojishu4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu4.FormattingEnabled = True
        Me.cboMojishu4.Location = New System.Drawing.Point(280, 115)
        Me.cboMojishu4.Name = "cboMojishu4"
        Me.cboMojishu4.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu4.TabIndex = 58
        '
        'cboMojishu3
        '
        Me.cboMojishu3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu3.FormattingEnabled = True
        Me.cboMojishu3.Location = New System.Drawing.Point(280, 94)
        Me.cboMojishu3.Name = "cboMojishu3"
        Me.cboMojishu3.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu3.TabIndex = 57
        '
        'cboMojishu2
        '
        Me.cboMojishu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu2.FormattingEnabled = True
        Me.cboMojishu2.Location = New System.Drawing.Point(280, 73)
        Me.cboMojishu2.Name = "cboMojishu2"
        Me.cboMojishu2.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu2.TabIndex = 56
        '
        'cboMojishu1
        '
        Me.cboMojishu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu1.FormattingEnabled = True
        Me.cboMojishu1.Location = New System.Drawing.Point(280, 52)
        Me.cboMojishu1.Name = "cboMojishu1"
        Me.cboMojishu1.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu1.TabIndex = 55
        '
        'cboMojishu0
        '
        Me.cboMojishu0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMojishu0.FormattingEnabled = True
        Me.cboMojishu0.Location = New System.Drawing.Point(280, 31)
        Me.cboMojishu0.Name = "cboMojishu0"
        Me.cboMojishu0.Size = New System.Drawing.Size(48, 20)
        Me.cboMojishu0.TabIndex = 54
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(242, 115)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(32, 21)
        Me.Label56.TabIndex = 53
        Me.Label56.Text = "→"
        '
        'lblMojiColor8
        '
        Me.lblMojiColor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor8.Location = New System.Drawing.Point(212, 203)
        Me.lblMojiColor8.Name = "lblMojiColor8"
        Me.lblMojiColor8.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor8.TabIndex = 52
        Me.lblMojiColor8.Text = "1"
        Me.lblMojiColor8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor9
        '
        Me.lblMojiColor9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor9.Location = New System.Drawing.Point(212, 224)
        Me.lblMojiColor9.Name = "lblMojiColor9"
        Me.lblMojiColor9.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor9.TabIndex = 51
        Me.lblMojiColor9.Text = "1"
        Me.lblMojiColor9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor6
        '
        Me.lblMojiColor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor6.Location = New System.Drawing.Point(212, 161)
        Me.lblMojiColor6.Name = "lblMojiColor6"
        Me.lblMojiColor6.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor6.TabIndex = 50
        Me.lblMojiColor6.Text = "1"
        Me.lblMojiColor6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor7
        '
        Me.lblMojiColor7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor7.Location = New System.Drawing.Point(212, 182)
        Me.lblMojiColor7.Name = "lblMojiColor7"
        Me.lblMojiColor7.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor7.TabIndex = 49
        Me.lblMojiColor7.Text = "1"
        Me.lblMojiColor7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor5
        '
        Me.lblMojiColor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor5.Location = New System.Drawing.Point(212, 140)
        Me.lblMojiColor5.Name = "lblMojiColor5"
        Me.lblMojiColor5.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor5.TabIndex = 48
        Me.lblMojiColor5.Text = "1"
        Me.lblMojiColor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor4
        '
        Me.lblMojiColor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor4.Location = New System.Drawing.Point(212, 119)
        Me.lblMojiColor4.Name = "lblMojiColor4"
        Me.lblMojiColor4.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor4.TabIndex = 47
        Me.lblMojiColor4.Text = "1"
        Me.lblMojiColor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor2
        '
        Me.lblMojiColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor2.Location = New System.Drawing.Point(212, 77)
        Me.lblMojiColor2.Name = "lblMojiColor2"
        Me.lblMojiColor2.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor2.TabIndex = 46
        Me.lblMojiColor2.Text = "1"
        Me.lblMojiColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor3
        '
        Me.lblMojiColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor3.Location = New System.Drawing.Point(212, 98)
        Me.lblMojiColor3.Name = "lblMojiColor3"
        Me.lblMojiColor3.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor3.TabIndex = 45
        Me.lblMojiColor3.Text = "1"
        Me.lblMojiColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor1
        '
        Me.lblMojiColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor1.Location = New System.Drawing.Point(212, 56)
        Me.lblMojiColor1.Name = "lblMojiColor1"
        Me.lblMojiColor1.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor1.TabIndex = 44
        Me.lblMojiColor1.Text = "1"
        Me.lblMojiColor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiColor0
        '
        Me.lblMojiColor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMojiColor0.Location = New System.Drawing.Point(212, 35)
        Me.lblMojiColor0.Name = "lblMojiColor0"
        Me.lblMojiColor0.Size = New System.Drawing.Size(25, 12)
        Me.lblMojiColor0.TabIndex = 43
        Me.lblMojiColor0.Text = "1"
        Me.lblMojiColor0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMojiSpace8
        '
        Me.lblMojiSpace8.Location = New System.Drawing.Point(169, 203)
        Me.lblMojiSpace8.Name = "lblMojiSpace8"
        Me.lblMojiSpace8.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace8.TabIndex = 42
        Me.lblMojiSpace8.Text = "00.00"
        Me.lblMojiSpace8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace9
        '
        Me.lblMojiSpace9.Location = New System.Drawing.Point(169, 224)
        Me.lblMojiSpace9.Name = "lblMojiSpace9"
        Me.lblMojiSpace9.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace9.TabIndex = 41
        Me.lblMojiSpace9.Text = "00.00"
        Me.lblMojiSpace9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace6
        '
        Me.lblMojiSpace6.Location = New System.Drawing.Point(169, 161)
        Me.lblMojiSpace6.Name = "lblMojiSpace6"
        Me.lblMojiSpace6.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace6.TabIndex = 40
        Me.lblMojiSpace6.Text = "00.00"
        Me.lblMojiSpace6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace7
        '
        Me.lblMojiSpace7.Location = New System.Drawing.Point(169, 182)
        Me.lblMojiSpace7.Name = "lblMojiSpace7"
        Me.lblMojiSpace7.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace7.TabIndex = 39
        Me.lblMojiSpace7.Text = "00.00"
        Me.lblMojiSpace7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace5
        '
        Me.lblMojiSpace5.Location = New System.Drawing.Point(169, 140)
        Me.lblMojiSpace5.Name = "lblMojiSpace5"
        Me.lblMojiSpace5.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace5.TabIndex = 38
        Me.lblMojiSpace5.Text = "00.00"
        Me.lblMojiSpace5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace4
        '
        Me.lblMojiSpace4.Location = New System.Drawing.Point(169, 119)
        Me.lblMojiSpace4.Name = "lblMojiSpace4"
        Me.lblMojiSpace4.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace4.TabIndex = 37
        Me.lblMojiSpace4.Text = "00.00"
        Me.lblMojiSpace4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace2
        '
        Me.lblMojiSpace2.Location = New System.Drawing.Point(169, 77)
        Me.lblMojiSpace2.Name = "lblMojiSpace2"
        Me.lblMojiSpace2.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace2.TabIndex = 36
        Me.lblMojiSpace2.Text = "00.00"
        Me.lblMojiSpace2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace3
        '
        Me.lblMojiSpace3.Location = New System.Drawing.Point(169, 98)
        Me.lblMojiSpace3.Name = "lblMojiSpace3"
        Me.lblMojiSpace3.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace3.TabIndex = 35
        Me.lblMojiSpace3.Text = "00.00"
        Me.lblMojiSpace3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace1
        '
        Me.lblMojiSpace1.Location = New System.Drawing.Point(169, 56)
        Me.lblMojiSpace1.Name = "lblMojiSpace1"
        Me.lblMojiSpace1.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace1.TabIndex = 34
        Me.lblMojiSpace1.Text = "00.00"
        Me.lblMojiSpace1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiSpace0
        '
        Me.lblMojiSpace0.Location = New System.Drawing.Point(169, 35)
        Me.lblMojiSpace0.Name = "lblMojiSpace0"
        Me.lblMojiSpace0.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiSpace0.TabIndex = 33
        Me.lblMojiSpace0.Text = "00.00"
        Me.lblMojiSpace0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight8
        '
        Me.lblMojiHeight8.Location = New System.Drawing.Point(126, 203)
        Me.lblMojiHeight8.Name = "lblMojiHeight8"
        Me.lblMojiHeight8.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight8.TabIndex = 32
        Me.lblMojiHeight8.Text = "00.00"
        Me.lblMojiHeight8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight9
        '
        Me.lblMojiHeight9.Location = New System.Drawing.Point(126, 224)
        Me.lblMojiHeight9.Name = "lblMojiHeight9"
        Me.lblMojiHeight9.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight9.TabIndex = 31
        Me.lblMojiHeight9.Text = "00.00"
        Me.lblMojiHeight9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight6
        '
        Me.lblMojiHeight6.Location = New System.Drawing.Point(126, 161)
        Me.lblMojiHeight6.Name = "lblMojiHeight6"
        Me.lblMojiHeight6.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight6.TabIndex = 30
        Me.lblMojiHeight6.Text = "00.00"
        Me.lblMojiHeight6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight7
        '
        Me.lblMojiHeight7.Location = New System.Drawing.Point(126, 182)
        Me.lblMojiHeight7.Name = "lblMojiHeight7"
        Me.lblMojiHeight7.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight7.TabIndex = 29
        Me.lblMojiHeight7.Text = "00.00"
        Me.lblMojiHeight7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight5
        '
        Me.lblMojiHeight5.Location = New System.Drawing.Point(126, 140)
        Me.lblMojiHeight5.Name = "lblMojiHeight5"
        Me.lblMojiHeight5.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight5.TabIndex = 28
        Me.lblMojiHeight5.Text = "00.00"
        Me.lblMojiHeight5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight4
        '
        Me.lblMojiHeight4.Location = New System.Drawing.Point(126, 119)
        Me.lblMojiHeight4.Name = "lblMojiHeight4"
        Me.lblMojiHeight4.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight4.TabIndex = 27
        Me.lblMojiHeight4.Text = "00.00"
        Me.lblMojiHeight4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight2
        '
        Me.lblMojiHeight2.Location = New System.Drawing.Point(126, 77)
        Me.lblMojiHeight2.Name = "lblMojiHeight2"
        Me.lblMojiHeight2.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight2.TabIndex = 26
        Me.lblMojiHeight2.Text = "00.00"
        Me.lblMojiHeight2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight3
        '
        Me.lblMojiHeight3.Location = New System.Drawing.Point(126, 98)
        Me.lblMojiHeight3.Name = "lblMojiHeight3"
        Me.lblMojiHeight3.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight3.TabIndex = 25
        Me.lblMojiHeight3.Text = "00.00"
        Me.lblMojiHeight3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight1
        '
        Me.lblMojiHeight1.Location = New System.Drawing.Point(126, 56)
        Me.lblMojiHeight1.Name = "lblMojiHeight1"
        Me.lblMojiHeight1.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight1.TabIndex = 24
        Me.lblMojiHeight1.Text = "00.00"
        Me.lblMojiHeight1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiHeight0
        '
        Me.lblMojiHeight0.Location = New System.Drawing.Point(126, 35)
        Me.lblMojiHeight0.Name = "lblMojiHeight0"
        Me.lblMojiHeight0.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiHeight0.TabIndex = 23
        Me.lblMojiHeight0.Text = "00.00"
        Me.lblMojiHeight0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth8
        '
        Me.lblMojiWidth8.Location = New System.Drawing.Point(83, 203)
        Me.lblMojiWidth8.Name = "lblMojiWidth8"
        Me.lblMojiWidth8.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth8.TabIndex = 22
        Me.lblMojiWidth8.Text = "00.00"
        Me.lblMojiWidth8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth9
        '
        Me.lblMojiWidth9.Location = New System.Drawing.Point(83, 224)
        Me.lblMojiWidth9.Name = "lblMojiWidth9"
        Me.lblMojiWidth9.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth9.TabIndex = 21
        Me.lblMojiWidth9.Text = "00.00"
        Me.lblMojiWidth9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth6
        '
        Me.lblMojiWidth6.Location = New System.Drawing.Point(83, 161)
        Me.lblMojiWidth6.Name = "lblMojiWidth6"
        Me.lblMojiWidth6.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth6.TabIndex = 20
        Me.lblMojiWidth6.Text = "00.00"
        Me.lblMojiWidth6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth7
        '
        Me.lblMojiWidth7.Location = New System.Drawing.Point(83, 182)
        Me.lblMojiWidth7.Name = "lblMojiWidth7"
        Me.lblMojiWidth7.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth7.TabIndex = 19
        Me.lblMojiWidth7.Text = "00.00"
        Me.lblMojiWidth7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth5
        '
        Me.lblMojiWidth5.Location = New System.Drawing.Point(83, 140)
        Me.lblMojiWidth5.Name = "lblMojiWidth5"
        Me.lblMojiWidth5.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth5.TabIndex = 18
        Me.lblMojiWidth5.Text = "00.00"
        Me.lblMojiWidth5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth4
        '
        Me.lblMojiWidth4.Location = New System.Drawing.Point(83, 119)
        Me.lblMojiWidth4.Name = "lblMojiWidth4"
        Me.lblMojiWidth4.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth4.TabIndex = 17
        Me.lblMojiWidth4.Text = "00.00"
        Me.lblMojiWidth4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth2
        '
        Me.lblMojiWidth2.Location = New System.Drawing.Point(83, 77)
        Me.lblMojiWidth2.Name = "lblMojiWidth2"
        Me.lblMojiWidth2.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth2.TabIndex = 16
        Me.lblMojiWidth2.Text = "00.00"
        Me.lblMojiWidth2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth3
        '
        Me.lblMojiWidth3.Location = New System.Drawing.Point(83, 98)
        Me.lblMojiWidth3.Name = "lblMojiWidth3"
        Me.lblMojiWidth3.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth3.TabIndex = 15
        Me.lblMojiWidth3.Text = "00.00"
        Me.lblMojiWidth3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth1
        '
        Me.lblMojiWidth1.Location = New System.Drawing.Point(83, 56)
        Me.lblMojiWidth1.Name = "lblMojiWidth1"
        Me.lblMojiWidth1.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth1.TabIndex = 14
        Me.lblMojiWidth1.Text = "00.00"
        Me.lblMojiWidth1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojiWidth0
        '
        Me.lblMojiWidth0.Location = New System.Drawing.Point(83, 35)
        Me.lblMojiWidth0.Name = "lblMojiWidth0"
        Me.lblMojiWidth0.Size = New System.Drawing.Size(31, 12)
        Me.lblMojiWidth0.TabIndex = 13
        Me.lblMojiWidth0.Text = "00.00"
        Me.lblMojiWidth0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMojishu8
        '
        Me.lblMojishu8.AutoSize = True
        Me.lblMojishu8.Location = New System.Drawing.Point(14, 203)
        Me.lblMojishu8.Name = "lblMojishu8"
        Me.lblMojishu8.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu8.TabIndex = 12
        Me.lblMojishu8.Text = "文字種９"
        '
        'lblMojishu9
        '
        Me.lblMojishu9.AutoSize = True
        Me.lblMojishu9.Location = New System.Drawing.Point(14, 224)
        Me.lblMojishu9.Name = "lblMojishu9"
        Me.lblMojishu9.Size = New System.Drawing.Size(53, 12)
        Me.lblMojishu9.TabIndex = 11
        Me.lblMojishu9.Text = "文字種10"
        '
        'lblMojishu6
        '
        Me.lblMojishu6.AutoSize = True
        Me.lblMojishu6.Location = New System.Drawing.Point(14, 161)
        Me.lblMojishu6.Name = "lblMojishu6"
        Me.lblMojishu6.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu6.TabIndex = 10
        Me.lblMojishu6.Text = "文字種７"
        '
        'lblMojishu7
        '
        Me.lblMojishu7.AutoSize = True
        Me.lblMojishu7.Location = New System.Drawing.Point(14, 182)
        Me.lblMojishu7.Name = "lblMojishu7"
        Me.lblMojishu7.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu7.TabIndex = 9
        Me.lblMojishu7.Text = "文字種８"
        '
        'lblMojishu5
        '
        Me.lblMojishu5.AutoSize = True
        Me.lblMojishu5.Location = New System.Drawing.Point(14, 140)
        Me.lblMojishu5.Name = "lblMojishu5"
        Me.lblMojishu5.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu5.TabIndex = 8
        Me.lblMojishu5.Text = "文字種６"
        '
        'lblMojishu4
        '
        Me.lblMojishu4.AutoSize = True
        Me.lblMojishu4.Location = New System.Drawing.Point(14, 119)
        Me.lblMojishu4.Name = "lblMojishu4"
        Me.lblMojishu4.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu4.TabIndex = 7
        Me.lblMojishu4.Text = "文字種５"
        '
        'lblMojishu2
        '
        Me.lblMojishu2.AutoSize = True
        Me.lblMojishu2.Location = New System.Drawing.Point(14, 77)
        Me.lblMojishu2.Name = "lblMojishu2"
        Me.lblMojishu2.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu2.TabIndex = 6
        Me.lblMojishu2.Text = "文字種３"
        '
        'lblMojishu3
        '
        Me.lblMojishu3.AutoSize = True
        Me.lblMojishu3.Location = New System.Drawing.Point(14, 98)
        Me.lblMojishu3.Name = "lblMojishu3"
        Me.lblMojishu3.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu3.TabIndex = 5
        Me.lblMojishu3.Text = "文字種４"
        '
        'lblMojishu1
        '
        Me.lblMojishu1.AutoSize = True
        Me.lblMojishu1.Location = New System.Drawing.Point(14, 56)
        Me.lblMojishu1.Name = "lblMojishu1"
        Me.lblMojishu1.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu1.TabIndex = 4
        Me.lblMojishu1.Text = "文字種２"
        '
        'lblMojishu0
        '
        Me.lblMojishu0.AutoSize = True
        Me.lblMojishu0.Location = New System.Drawing.Point(14, 35)
        Me.lblMojishu0.Name = "lblMojishu0"
        Me.lblMojishu0.Size = New System.Drawing.Size(49, 12)
        Me.lblMojishu0.TabIndex = 3
        Me.lblMojishu0.Text = "文字種１"
        '
        'btnResetMoji
        '
        Me.btnResetMoji.Location = New System.Drawing.Point(16, 254)
        Me.btnResetMoji.Name = "btnResetMoji"
        Me.btnResetMoji.Size = New System.Drawing.Size(89, 30)
        Me.btnResetMoji.TabIndex = 2
        Me.btnResetMoji.Text = "設定のリセット"
        Me.btnResetMoji.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(508, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileOpen, Me.ToolStripMenuItem1, Me.mnuFileSave, Me.mnuFileSaveAs, Me.ToolStripMenuItem2, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(67, 20)
        Me.mnuFile.Text = "ファイル(&F)"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileOpen.Size = New System.Drawing.Size(200, 22)
        Me.mnuFileOpen.Text = "開く(&F)..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(197, 6)
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSave.Size = New System.Drawing.Size(200, 22)
        Me.mnuFileSave.Text = "上書き保存(&S)"
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(200, 22)
        Me.mnuFileSaveAs.Text = "名前を付けて保存(&A)..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(197, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(200, 22)
        Me.mnuFileExit.Text = "終了(&X)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewLayer, Me.mnuViewTouka})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuView.Size = New System.Drawing.Size(57, 20)
        Me.mnuView.Text = "表示(&V)"
        '
        'mnuViewLayer
        '
        Me.mnuViewLayer.Name = "mnuViewLayer"
        Me.mnuViewLayer.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuViewLayer.Size = New System.Drawing.Size(223, 22)
        Me.mnuViewLayer.Text = "変更レイヤ一覧(&L)..."
        '
        'mnuViewTouka
        '
        Me.mnuViewTouka.Name = "mnuViewTouka"
        Me.mnuViewTouka.Size = New System.Drawing.Size(223, 22)
        Me.mnuViewTouka.Text = "透過率表示"
        Me.mnuViewTouka.Visible = False
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpVersion})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(63, 20)
        Me.mnuHelp.Text = "ヘルプ(&H)"
        '
        'mnuHelpVersion
        '
        Me.mnuHelpVersion.Name = "mnuHelpVersion"
        Me.mnuHelpVersion.Size = New System.Drawing.Size(181, 22)
        Me.mnuHelpVersion.Text = "バージョン情報(&A)..."
        '
        'chkChangeLayerOff
        '
        Me.chkChangeLayerOff.AutoSize = True
        Me.chkChangeLayerOff.Location = New System.Drawing.Point(9, 368)
        Me.chkChangeLayerOff.Name = "chkChangeLayerOff"
        Me.chkChangeLayerOff.Size = New System.Drawing.Size(196, 16)
        Me.chkChangeLayerOff.TabIndex = 2
        Me.chkChangeLayerOff.Text = "レイヤ・レイヤグループの変更をしない"
        Me.chkChangeLayerOff.UseVisualStyleBackColor = True
        '
        'chkChangeColorOff
        '
        Me.chkChangeColorOff.AutoSize = True
        Me.chkChangeColorOff.Location = New System.Drawing.Point(9, 390)
        Me.chkChangeColorOff.Name = "chkChangeColorOff"
        Me.chkChangeColorOff.Size = New System.Drawing.Size(120, 16)
        Me.chkChangeColorOff.TabIndex = 3
        Me.chkChangeColorOff.Text = "線色の変更をしない"
        Me.chkChangeColorOff.UseVisualStyleBackColor = True
        '
        'chkChangeMojiOff
        '
        Me.chkChangeMojiOff.AutoSize = True
        Me.chkChangeMojiOff.Location = New System.Drawing.Point(9, 412)
        Me.chkChangeMojiOff.Name = "chkChangeMojiOff"
        Me.chkChangeMojiOff.Size = New System.Drawing.Size(120, 16)
        Me.chkChangeMojiOff.TabIndex = 4
        Me.chkChangeMojiOff.Text = "文字の変更をしない"
        Me.chkChangeMojiOff.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(408, 397)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(95, 31)
        Me.btnChange.TabIndex = 5
        Me.btnChange.Text = "設定変更"
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'lblSaved
        '
        Me.lblSaved.AutoSize = True
        Me.lblSaved.ForeColor = System.Drawing.Color.Red
        Me.lblSaved.Location = New System.Drawing.Point(359, 368)
        Me.lblSaved.Name = "lblSaved"
        Me.lblSaved.Size = New System.Drawing.Size(144, 12)
        Me.lblSaved.TabIndex = 6
        Me.lblSaved.Text = "★設定ファイルを保存しました"
        Me.lblSaved.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'frmLGChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 435)
        Me.Controls.Add(Me.lblSaved)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.chkChangeMojiOff)
        Me.Controls.Add(Me.chkChangeColorOff)
        Me.Controls.Add(Me.chkChangeLayerOff)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmLGChange"
        Me.Text = "属性変更ツール2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
