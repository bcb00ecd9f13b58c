Partial Class Form1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
    Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
    Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.TxtArtistRun = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TxtTittleRun = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TxtSample = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.ComboBox1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
    Me.LsbFK = New System.Windows.Forms.ListBox()
    Me.LblSong = New System.Windows.Forms.Label()
    Me.LsbBall = New System.Windows.Forms.ListBox()
    Me.LblUpdate = New System.Windows.Forms.Label()
    Me.txttittle = New System.Windows.Forms.TextBox()
    Me.BtnCreate = New DevComponents.DotNetBar.ButtonX()
    Me.BtnImport = New DevComponents.DotNetBar.ButtonX()
    Me.LsbMusic = New System.Windows.Forms.ListBox()
    Me.txtfile = New System.Windows.Forms.TextBox()
    Me.LsbReplace = New System.Windows.Forms.ListBox()
    Me.BtnExtract = New DevComponents.DotNetBar.ButtonX()
    Me.BtnConvert = New DevComponents.DotNetBar.ButtonX()
    Me.btnremove = New DevComponents.DotNetBar.ButtonX()
    Me.btnadd = New DevComponents.DotNetBar.ButtonX()
    Me.txtartist = New System.Windows.Forms.TextBox()
    Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
    Me.lsbfile = New System.Windows.Forms.ListBox()
    Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.TxtSize = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.txturl = New System.Windows.Forms.TextBox()
    Me.LblVersi = New System.Windows.Forms.Label()
    Me.BtnYt = New DevComponents.DotNetBar.ButtonX()
    Me.BtnBlog = New DevComponents.DotNetBar.ButtonX()
    Me.BtnFb = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSetting = New DevComponents.DotNetBar.ButtonX()
    Me.BtnPlay = New DevComponents.DotNetBar.ButtonX()
    Me.PctHome = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnRemMenu = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSaveMenu = New DevComponents.DotNetBar.ButtonX()
    Me.LsbMenu = New System.Windows.Forms.ListBox()
    Me.PctMenu = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem9 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel13 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.SwtFK = New DevComponents.DotNetBar.Controls.SwitchButton()
    Me.SwtBall = New DevComponents.DotNetBar.Controls.SwitchButton()
    Me.PctBall = New System.Windows.Forms.PictureBox()
    Me.PctFK = New System.Windows.Forms.PictureBox()
    Me.BtnSaveLine = New DevComponents.DotNetBar.ButtonX()
    Me.LsbLine = New System.Windows.Forms.ListBox()
    Me.PctLine = New System.Windows.Forms.PictureBox()
    Me.BtnRemGoal = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSaveGoal = New DevComponents.DotNetBar.ButtonX()
    Me.LsbGoal = New System.Windows.Forms.ListBox()
    Me.PctGoal = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem11 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnRemPitch = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSavePitch = New DevComponents.DotNetBar.ButtonX()
    Me.LsbPitch = New System.Windows.Forms.ListBox()
    Me.PctPitch = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem7 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel10 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.LsbButton = New System.Windows.Forms.ListBox()
    Me.RbtXbox = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.RbtPS = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.BtnSaveButton = New DevComponents.DotNetBar.ButtonX()
    Me.PctPad = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem10 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel12 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnRemStd = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSaveStd = New DevComponents.DotNetBar.ButtonX()
    Me.LsbStd = New System.Windows.Forms.ListBox()
    Me.PctStd = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem12 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnSaveCorner = New DevComponents.DotNetBar.ButtonX()
    Me.BtnRemCorner = New DevComponents.DotNetBar.ButtonX()
    Me.LsbCorner = New System.Windows.Forms.ListBox()
    Me.PctCorner = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem6 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.PctRef = New System.Windows.Forms.PictureBox()
    Me.BtnSaveRef = New DevComponents.DotNetBar.ButtonX()
    Me.BtnRemRev = New DevComponents.DotNetBar.ButtonX()
    Me.LsbRef = New System.Windows.Forms.ListBox()
    Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnSaveReplay = New DevComponents.DotNetBar.ButtonX()
    Me.BtnNext = New DevComponents.DotNetBar.ButtonX()
    Me.BtnPrev = New DevComponents.DotNetBar.ButtonX()
    Me.PctReplay = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.LsbLogo = New System.Windows.Forms.ListBox()
    Me.RbtNormal = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.BtnSaveLogo = New DevComponents.DotNetBar.ButtonX()
    Me.PctLogo2 = New System.Windows.Forms.PictureBox()
    Me.RbtGlossy = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.PctLogo1 = New System.Windows.Forms.PictureBox()
    Me.Rbt3D = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.PctLogo = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.BtnRemCrowd = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSaveCrowd = New DevComponents.DotNetBar.ButtonX()
    Me.LsbCrowd = New System.Windows.Forms.ListBox()
    Me.PctCrowd = New System.Windows.Forms.PictureBox()
    Me.SuperTabItem8 = New DevComponents.DotNetBar.SuperTabItem()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
    Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
    Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TmrLogo = New System.Windows.Forms.Timer(Me.components)
    Me.LblPES = New DevComponents.DotNetBar.LabelX()
    Me.TmrLogoSave = New System.Windows.Forms.Timer(Me.components)
    Me.TmrReplay = New System.Windows.Forms.Timer(Me.components)
    Me.TmrRefSav = New System.Windows.Forms.Timer(Me.components)
    Me.TmrRefRem = New System.Windows.Forms.Timer(Me.components)
    Me.TmrCornerSav = New System.Windows.Forms.Timer(Me.components)
    Me.TmrCornerRem = New System.Windows.Forms.Timer(Me.components)
    Me.TmrUpdate = New System.Windows.Forms.Timer(Me.components)
    Me.TmrAutoUpdate = New System.Windows.Forms.Timer(Me.components)
    Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
    Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
    Me.LblStats = New System.Windows.Forms.Label()
    Me.LblStat = New DevComponents.DotNetBar.LabelItem()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Other = New DevComponents.DotNetBar.SuperTabItem()
    Me.SuperTabControlPanel11 = New DevComponents.DotNetBar.SuperTabControlPanel()
    Me.TmrCrowd = New System.Windows.Forms.Timer(Me.components)
    Me.TmrStadium = New System.Windows.Forms.Timer(Me.components)
    Me.TmrMenu = New System.Windows.Forms.Timer(Me.components)
    Me.TmrButton = New System.Windows.Forms.Timer(Me.components)
    Me.TmrGoal = New System.Windows.Forms.Timer(Me.components)
    Me.TmrLine = New System.Windows.Forms.Timer(Me.components)
    Me.TmrBall = New System.Windows.Forms.Timer(Me.components)
    Me.TmrFK = New System.Windows.Forms.Timer(Me.components)
    Me.TmrPitch = New System.Windows.Forms.Timer(Me.components)
    Me.TxtRun = New System.Windows.Forms.TextBox()
    Me.TmrRun = New System.Windows.Forms.Timer(Me.components)
    Me.PictureBox3 = New System.Windows.Forms.PictureBox()
    Me.PictureBox4 = New System.Windows.Forms.PictureBox()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.PictureBox6 = New System.Windows.Forms.PictureBox()
    Me.TmrExtract = New System.Windows.Forms.Timer(Me.components)
    Me.TmrExtract1 = New System.Windows.Forms.Timer(Me.components)
    Me.TmrConvert = New System.Windows.Forms.Timer(Me.components)
    Me.TmrConvert1 = New System.Windows.Forms.Timer(Me.components)
    Me.TmrCreate = New System.Windows.Forms.Timer(Me.components)
    Me.TmrCreate1 = New System.Windows.Forms.Timer(Me.components)
    Me.TmrTittle = New System.Windows.Forms.Timer(Me.components)
    Me.TmrArtist = New System.Windows.Forms.Timer(Me.components)
    Me.TmrImport = New System.Windows.Forms.Timer(Me.components)
    Me.TmrImport1 = New System.Windows.Forms.Timer(Me.components)
    Me.TmrImport2 = New System.Windows.Forms.Timer(Me.components)
    Me.TmrDownload = New System.Windows.Forms.Timer(Me.components)
    CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControl1.SuspendLayout()
    Me.SuperTabControlPanel2.SuspendLayout()
    CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel1.SuspendLayout()
    CType(Me.PctHome, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel9.SuspendLayout()
    CType(Me.PctMenu, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel13.SuspendLayout()
    CType(Me.PctBall, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PctFK, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PctLine, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PctGoal, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel7.SuspendLayout()
    CType(Me.PctPitch, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel10.SuspendLayout()
    CType(Me.PctPad, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel12.SuspendLayout()
    CType(Me.PctStd, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel6.SuspendLayout()
    CType(Me.PctCorner, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel3.SuspendLayout()
    CType(Me.PctRef, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel4.SuspendLayout()
    CType(Me.PctReplay, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel5.SuspendLayout()
    CType(Me.PctLogo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PctLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PctLogo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuperTabControlPanel8.SuspendLayout()
    CType(Me.PctCrowd, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MenuStrip1.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'StyleManager1
    '
    Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
    Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer)))
    '
    'SuperTabControl1
    '
    Me.SuperTabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    '
    '
    '
    Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
    '
    '
    '
    Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
    Me.SuperTabControl1.ControlBox.Name = ""
    Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel13)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel12)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
    Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
    Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
    Me.SuperTabControl1.Location = New System.Drawing.Point(11, 29)
    Me.SuperTabControl1.Name = "SuperTabControl1"
    Me.SuperTabControl1.ReorderTabsEnabled = True
    Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
    Me.SuperTabControl1.SelectedTabIndex = 0
    Me.SuperTabControl1.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SuperTabControl1.TabHorizontalSpacing = 4
    Me.SuperTabControl1.TabIndex = 9
    Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem9, Me.SuperTabItem8, Me.SuperTabItem3, Me.SuperTabItem4, Me.SuperTabItem5, Me.SuperTabItem6, Me.SuperTabItem12, Me.SuperTabItem10, Me.SuperTabItem7, Me.SuperTabItem2, Me.SuperTabItem11})
    Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
    Me.SuperTabControl1.Text = "Tools"
    '
    'SuperTabControlPanel2
    '
    Me.SuperTabControlPanel2.Controls.Add(Me.TxtArtistRun)
    Me.SuperTabControlPanel2.Controls.Add(Me.TxtTittleRun)
    Me.SuperTabControlPanel2.Controls.Add(Me.TxtSample)
    Me.SuperTabControlPanel2.Controls.Add(Me.ComboBox1)
    Me.SuperTabControlPanel2.Controls.Add(Me.LsbFK)
    Me.SuperTabControlPanel2.Controls.Add(Me.LblSong)
    Me.SuperTabControlPanel2.Controls.Add(Me.LsbBall)
    Me.SuperTabControlPanel2.Controls.Add(Me.LblUpdate)
    Me.SuperTabControlPanel2.Controls.Add(Me.txttittle)
    Me.SuperTabControlPanel2.Controls.Add(Me.BtnCreate)
    Me.SuperTabControlPanel2.Controls.Add(Me.BtnImport)
    Me.SuperTabControlPanel2.Controls.Add(Me.LsbMusic)
    Me.SuperTabControlPanel2.Controls.Add(Me.txtfile)
    Me.SuperTabControlPanel2.Controls.Add(Me.LsbReplace)
    Me.SuperTabControlPanel2.Controls.Add(Me.BtnExtract)
    Me.SuperTabControlPanel2.Controls.Add(Me.BtnConvert)
    Me.SuperTabControlPanel2.Controls.Add(Me.btnremove)
    Me.SuperTabControlPanel2.Controls.Add(Me.btnadd)
    Me.SuperTabControlPanel2.Controls.Add(Me.txtartist)
    Me.SuperTabControlPanel2.Controls.Add(Me.AxWindowsMediaPlayer2)
    Me.SuperTabControlPanel2.Controls.Add(Me.lsbfile)
    Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
    Me.SuperTabControlPanel2.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel2.TabIndex = 0
    Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
    '
    'TxtArtistRun
    '
    Me.TxtArtistRun.BackColor = System.Drawing.Color.White
    '
    '
    '
    Me.TxtArtistRun.Border.Class = "TextBoxBorder"
    Me.TxtArtistRun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.TxtArtistRun.ButtonCustom.Tooltip = ""
    '
    '
    '
    Me.TxtArtistRun.ButtonCustom2.Tooltip = ""
    Me.TxtArtistRun.DisabledBackColor = System.Drawing.Color.White
    Me.TxtArtistRun.ForeColor = System.Drawing.Color.Black
    Me.TxtArtistRun.Location = New System.Drawing.Point(482, -1)
    Me.TxtArtistRun.Name = "TxtArtistRun"
    Me.TxtArtistRun.PreventEnterBeep = True
    Me.TxtArtistRun.Size = New System.Drawing.Size(108, 22)
    Me.TxtArtistRun.TabIndex = 40
    Me.TxtArtistRun.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.TxtArtistRun.WatermarkText = "Artist"
    '
    'TxtTittleRun
    '
    Me.TxtTittleRun.BackColor = System.Drawing.Color.White
    '
    '
    '
    Me.TxtTittleRun.Border.Class = "TextBoxBorder"
    Me.TxtTittleRun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.TxtTittleRun.ButtonCustom.Tooltip = ""
    '
    '
    '
    Me.TxtTittleRun.ButtonCustom2.Tooltip = ""
    Me.TxtTittleRun.DisabledBackColor = System.Drawing.Color.White
    Me.TxtTittleRun.ForeColor = System.Drawing.Color.Black
    Me.TxtTittleRun.Location = New System.Drawing.Point(363, -1)
    Me.TxtTittleRun.Name = "TxtTittleRun"
    Me.TxtTittleRun.PreventEnterBeep = True
    Me.TxtTittleRun.Size = New System.Drawing.Size(108, 22)
    Me.TxtTittleRun.TabIndex = 39
    Me.TxtTittleRun.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.TxtTittleRun.WatermarkText = "Tittle"
    '
    'TxtSample
    '
    Me.TxtSample.BackColor = System.Drawing.Color.White
    '
    '
    '
    Me.TxtSample.Border.Class = "TextBoxBorder"
    Me.TxtSample.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.TxtSample.ButtonCustom.Tooltip = ""
    '
    '
    '
    Me.TxtSample.ButtonCustom2.Tooltip = ""
    Me.TxtSample.DisabledBackColor = System.Drawing.Color.White
    Me.TxtSample.Enabled = False
    Me.TxtSample.ForeColor = System.Drawing.Color.Black
    Me.TxtSample.Location = New System.Drawing.Point(456, 250)
    Me.TxtSample.Name = "TxtSample"
    Me.TxtSample.PreventEnterBeep = True
    Me.TxtSample.Size = New System.Drawing.Size(84, 22)
    Me.TxtSample.TabIndex = 36
    Me.TxtSample.Visible = False
    '
    'ComboBox1
    '
    Me.ComboBox1.DisplayMember = "Text"
    Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox1.ForeColor = System.Drawing.SystemColors.GrayText
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.ItemHeight = 16
    Me.ComboBox1.Location = New System.Drawing.Point(602, -1)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(108, 22)
    Me.ComboBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.ComboBox1.TabIndex = 36
    Me.ComboBox1.WatermarkText = "Sample Rate"
    '
    'LsbFK
    '
    Me.LsbFK.FormattingEnabled = True
    Me.LsbFK.Items.AddRange(New Object() {"On", "Off"})
    Me.LsbFK.Location = New System.Drawing.Point(464, 278)
    Me.LsbFK.Name = "LsbFK"
    Me.LsbFK.Size = New System.Drawing.Size(66, 17)
    Me.LsbFK.TabIndex = 19
    Me.LsbFK.Visible = False
    '
    'LblSong
    '
    Me.LblSong.AutoSize = True
    Me.LblSong.BackColor = System.Drawing.Color.White
    Me.LblSong.Location = New System.Drawing.Point(117, 77)
    Me.LblSong.Name = "LblSong"
    Me.LblSong.Size = New System.Drawing.Size(135, 13)
    Me.LblSong.TabIndex = 31
    Me.LblSong.Text = "No Music Files To Display"
    Me.LblSong.Visible = False
    '
    'LsbBall
    '
    Me.LsbBall.FormattingEnabled = True
    Me.LsbBall.Items.AddRange(New Object() {"On", "Off"})
    Me.LsbBall.Location = New System.Drawing.Point(557, 278)
    Me.LsbBall.Name = "LsbBall"
    Me.LsbBall.Size = New System.Drawing.Size(66, 17)
    Me.LsbBall.TabIndex = 18
    Me.LsbBall.Visible = False
    '
    'LblUpdate
    '
    Me.LblUpdate.AutoSize = True
    Me.LblUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LblUpdate.ForeColor = System.Drawing.Color.Black
    Me.LblUpdate.Location = New System.Drawing.Point(413, 282)
    Me.LblUpdate.Name = "LblUpdate"
    Me.LblUpdate.Size = New System.Drawing.Size(45, 13)
    Me.LblUpdate.TabIndex = 12
    Me.LblUpdate.Text = "Update"
    Me.LblUpdate.Visible = False
    '
    'txttittle
    '
    Me.txttittle.Location = New System.Drawing.Point(359, 249)
    Me.txttittle.Name = "txttittle"
    Me.txttittle.Size = New System.Drawing.Size(43, 22)
    Me.txttittle.TabIndex = 20
    Me.txttittle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txttittle.Visible = False
    '
    'BtnCreate
    '
    Me.BtnCreate.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnCreate.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnCreate.Location = New System.Drawing.Point(541, 357)
    Me.BtnCreate.Name = "BtnCreate"
    Me.BtnCreate.Size = New System.Drawing.Size(169, 44)
    Me.BtnCreate.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnCreate.TabIndex = 29
    Me.BtnCreate.Text = "4. CREATE. cpk"
    '
    'BtnImport
    '
    Me.BtnImport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnImport.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnImport.Location = New System.Drawing.Point(361, 357)
    Me.BtnImport.Name = "BtnImport"
    Me.BtnImport.Size = New System.Drawing.Size(169, 44)
    Me.BtnImport.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnImport.TabIndex = 28
    Me.BtnImport.Text = "3. IMPORT .hca"
    '
    'LsbMusic
    '
    Me.LsbMusic.FormattingEnabled = True
    Me.LsbMusic.Items.AddRange(New Object() {"On", "Off"})
    Me.LsbMusic.Location = New System.Drawing.Point(633, 278)
    Me.LsbMusic.Name = "LsbMusic"
    Me.LsbMusic.Size = New System.Drawing.Size(66, 17)
    Me.LsbMusic.TabIndex = 17
    Me.LsbMusic.Visible = False
    '
    'txtfile
    '
    Me.txtfile.Location = New System.Drawing.Point(633, 250)
    Me.txtfile.Name = "txtfile"
    Me.txtfile.Size = New System.Drawing.Size(70, 22)
    Me.txtfile.TabIndex = 27
    Me.txtfile.Visible = False
    '
    'LsbReplace
    '
    Me.LsbReplace.FormattingEnabled = True
    Me.LsbReplace.Location = New System.Drawing.Point(363, 33)
    Me.LsbReplace.Name = "LsbReplace"
    Me.LsbReplace.Size = New System.Drawing.Size(347, 199)
    Me.LsbReplace.TabIndex = 26
    '
    'BtnExtract
    '
    Me.BtnExtract.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnExtract.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnExtract.Location = New System.Drawing.Point(0, 357)
    Me.BtnExtract.Name = "BtnExtract"
    Me.BtnExtract.Size = New System.Drawing.Size(169, 44)
    Me.BtnExtract.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnExtract.TabIndex = 25
    Me.BtnExtract.Text = "1. EXTRACT dt40.cpk"
    '
    'BtnConvert
    '
    Me.BtnConvert.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnConvert.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnConvert.Location = New System.Drawing.Point(181, 357)
    Me.BtnConvert.Name = "BtnConvert"
    Me.BtnConvert.Size = New System.Drawing.Size(169, 44)
    Me.BtnConvert.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnConvert.TabIndex = 24
    Me.BtnConvert.Text = "2. CONVERT && RELINK"
    '
    'btnremove
    '
    Me.btnremove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnremove.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.btnremove.Location = New System.Drawing.Point(181, 184)
    Me.btnremove.Name = "btnremove"
    Me.btnremove.Size = New System.Drawing.Size(169, 48)
    Me.btnremove.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnremove.TabIndex = 22
    Me.btnremove.Text = "REMOVE"
    '
    'btnadd
    '
    Me.btnadd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnadd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.btnadd.Location = New System.Drawing.Point(0, 184)
    Me.btnadd.Name = "btnadd"
    Me.btnadd.Size = New System.Drawing.Size(169, 48)
    Me.btnadd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnadd.TabIndex = 23
    Me.btnadd.Text = "ADD"
    '
    'txtartist
    '
    Me.txtartist.Location = New System.Drawing.Point(408, 249)
    Me.txtartist.Name = "txtartist"
    Me.txtartist.Size = New System.Drawing.Size(42, 22)
    Me.txtartist.TabIndex = 21
    Me.txtartist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txtartist.Visible = False
    '
    'AxWindowsMediaPlayer2
    '
    Me.AxWindowsMediaPlayer2.Enabled = True
    Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(0, 243)
    Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
    Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
    Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(710, 103)
    Me.AxWindowsMediaPlayer2.TabIndex = 19
    '
    'lsbfile
    '
    Me.lsbfile.FormattingEnabled = True
    Me.lsbfile.Location = New System.Drawing.Point(0, -1)
    Me.lsbfile.Name = "lsbfile"
    Me.lsbfile.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
    Me.lsbfile.Size = New System.Drawing.Size(350, 173)
    Me.lsbfile.TabIndex = 18
    '
    'SuperTabItem2
    '
    Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
    Me.SuperTabItem2.Enabled = False
    Me.SuperTabItem2.GlobalItem = False
    Me.SuperTabItem2.Name = "SuperTabItem2"
    Me.SuperTabItem2.Text = "Music Converter"
    '
    'SuperTabControlPanel1
    '
    Me.SuperTabControlPanel1.Controls.Add(Me.TxtSize)
    Me.SuperTabControlPanel1.Controls.Add(Me.txturl)
    Me.SuperTabControlPanel1.Controls.Add(Me.LblVersi)
    Me.SuperTabControlPanel1.Controls.Add(Me.BtnYt)
    Me.SuperTabControlPanel1.Controls.Add(Me.BtnBlog)
    Me.SuperTabControlPanel1.Controls.Add(Me.BtnFb)
    Me.SuperTabControlPanel1.Controls.Add(Me.BtnSetting)
    Me.SuperTabControlPanel1.Controls.Add(Me.BtnPlay)
    Me.SuperTabControlPanel1.Controls.Add(Me.PctHome)
    Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 25)
    Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
    Me.SuperTabControlPanel1.Size = New System.Drawing.Size(710, 401)
    Me.SuperTabControlPanel1.TabIndex = 0
    Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
    '
    'TxtSize
    '
    Me.TxtSize.BackColor = System.Drawing.Color.White
    '
    '
    '
    Me.TxtSize.Border.Class = "TextBoxBorder"
    Me.TxtSize.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.TxtSize.ButtonCustom.Tooltip = ""
    '
    '
    '
    Me.TxtSize.ButtonCustom2.Tooltip = ""
    Me.TxtSize.DisabledBackColor = System.Drawing.Color.White
    Me.TxtSize.Enabled = False
    Me.TxtSize.ForeColor = System.Drawing.Color.Black
    Me.TxtSize.Location = New System.Drawing.Point(650, 66)
    Me.TxtSize.Name = "TxtSize"
    Me.TxtSize.PreventEnterBeep = True
    Me.TxtSize.Size = New System.Drawing.Size(38, 22)
    Me.TxtSize.TabIndex = 35
    Me.TxtSize.Text = "File Size"
    Me.TxtSize.Visible = False
    Me.TxtSize.WatermarkText = "File Size"
    '
    'txturl
    '
    Me.txturl.Location = New System.Drawing.Point(574, 65)
    Me.txturl.Name = "txturl"
    Me.txturl.Size = New System.Drawing.Size(70, 22)
    Me.txturl.TabIndex = 31
    Me.txturl.Visible = False
    '
    'LblVersi
    '
    Me.LblVersi.AutoSize = True
    Me.LblVersi.BackColor = System.Drawing.Color.Transparent
    Me.LblVersi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.LblVersi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblVersi.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.LblVersi.Location = New System.Drawing.Point(319, 220)
    Me.LblVersi.Name = "LblVersi"
    Me.LblVersi.Size = New System.Drawing.Size(0, 17)
    Me.LblVersi.TabIndex = 13
    '
    'BtnYt
    '
    Me.BtnYt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnYt.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnYt.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnYt.Image = CType(resources.GetObject("BtnYt.Image"), System.Drawing.Image)
    Me.BtnYt.Location = New System.Drawing.Point(435, 333)
    Me.BtnYt.Name = "BtnYt"
    Me.BtnYt.Size = New System.Drawing.Size(124, 56)
    Me.BtnYt.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnYt.TabIndex = 12
    Me.BtnYt.Tooltip = "Subscribe My Channel"
    '
    'BtnBlog
    '
    Me.BtnBlog.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnBlog.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnBlog.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnBlog.Image = CType(resources.GetObject("BtnBlog.Image"), System.Drawing.Image)
    Me.BtnBlog.Location = New System.Drawing.Point(154, 333)
    Me.BtnBlog.Name = "BtnBlog"
    Me.BtnBlog.Size = New System.Drawing.Size(124, 56)
    Me.BtnBlog.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnBlog.TabIndex = 11
    Me.BtnBlog.Tooltip = "Follow My Blog"
    '
    'BtnFb
    '
    Me.BtnFb.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnFb.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnFb.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnFb.Image = CType(resources.GetObject("BtnFb.Image"), System.Drawing.Image)
    Me.BtnFb.Location = New System.Drawing.Point(295, 333)
    Me.BtnFb.Name = "BtnFb"
    Me.BtnFb.Size = New System.Drawing.Size(124, 56)
    Me.BtnFb.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnFb.TabIndex = 10
    Me.BtnFb.Tooltip = "Lkie My Fan Page"
    '
    'BtnSetting
    '
    Me.BtnSetting.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSetting.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSetting.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSetting.Image = CType(resources.GetObject("BtnSetting.Image"), System.Drawing.Image)
    Me.BtnSetting.Location = New System.Drawing.Point(14, 333)
    Me.BtnSetting.Name = "BtnSetting"
    Me.BtnSetting.Size = New System.Drawing.Size(124, 56)
    Me.BtnSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSetting.TabIndex = 9
    Me.BtnSetting.Tooltip = "PES 2016 Settings"
    '
    'BtnPlay
    '
    Me.BtnPlay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnPlay.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnPlay.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPlay.Image = CType(resources.GetObject("BtnPlay.Image"), System.Drawing.Image)
    Me.BtnPlay.Location = New System.Drawing.Point(574, 333)
    Me.BtnPlay.Name = "BtnPlay"
    Me.BtnPlay.Size = New System.Drawing.Size(124, 56)
    Me.BtnPlay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnPlay.TabIndex = 8
    Me.BtnPlay.Tooltip = "PLAY PES 2016"
    '
    'PctHome
    '
    Me.PctHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctHome.ForeColor = System.Drawing.Color.Black
    Me.PctHome.Image = CType(resources.GetObject("PctHome.Image"), System.Drawing.Image)
    Me.PctHome.Location = New System.Drawing.Point(-1, 0)
    Me.PctHome.Name = "PctHome"
    Me.PctHome.Size = New System.Drawing.Size(712, 399)
    Me.PctHome.TabIndex = 7
    Me.PctHome.TabStop = False
    '
    'SuperTabItem1
    '
    Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
    Me.SuperTabItem1.GlobalItem = False
    Me.SuperTabItem1.Name = "SuperTabItem1"
    Me.SuperTabItem1.Text = "Home"
    '
    'SuperTabControlPanel9
    '
    Me.SuperTabControlPanel9.Controls.Add(Me.BtnRemMenu)
    Me.SuperTabControlPanel9.Controls.Add(Me.BtnSaveMenu)
    Me.SuperTabControlPanel9.Controls.Add(Me.LsbMenu)
    Me.SuperTabControlPanel9.Controls.Add(Me.PctMenu)
    Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
    Me.SuperTabControlPanel9.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel9.TabIndex = 1
    Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem9
    '
    'BtnRemMenu
    '
    Me.BtnRemMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemMenu.Location = New System.Drawing.Point(239, 356)
    Me.BtnRemMenu.Name = "BtnRemMenu"
    Me.BtnRemMenu.Size = New System.Drawing.Size(232, 44)
    Me.BtnRemMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemMenu.TabIndex = 31
    Me.BtnRemMenu.Text = "REMOVE"
    '
    'BtnSaveMenu
    '
    Me.BtnSaveMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveMenu.Location = New System.Drawing.Point(0, 356)
    Me.BtnSaveMenu.Name = "BtnSaveMenu"
    Me.BtnSaveMenu.Size = New System.Drawing.Size(232, 44)
    Me.BtnSaveMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveMenu.TabIndex = 30
    Me.BtnSaveMenu.Text = "SAVE"
    '
    'LsbMenu
    '
    Me.LsbMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbMenu.ForeColor = System.Drawing.Color.Black
    Me.LsbMenu.FormattingEnabled = True
    Me.LsbMenu.Location = New System.Drawing.Point(478, 357)
    Me.LsbMenu.Name = "LsbMenu"
    Me.LsbMenu.Size = New System.Drawing.Size(232, 43)
    Me.LsbMenu.TabIndex = 29
    '
    'PctMenu
    '
    Me.PctMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctMenu.ForeColor = System.Drawing.Color.Black
    Me.PctMenu.Location = New System.Drawing.Point(0, 0)
    Me.PctMenu.Name = "PctMenu"
    Me.PctMenu.Size = New System.Drawing.Size(710, 350)
    Me.PctMenu.TabIndex = 23
    Me.PctMenu.TabStop = False
    '
    'SuperTabItem9
    '
    Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel9
    Me.SuperTabItem9.Enabled = False
    Me.SuperTabItem9.GlobalItem = False
    Me.SuperTabItem9.Name = "SuperTabItem9"
    Me.SuperTabItem9.Text = "Menu"
    '
    'SuperTabControlPanel13
    '
    Me.SuperTabControlPanel13.Controls.Add(Me.Label2)
    Me.SuperTabControlPanel13.Controls.Add(Me.Label1)
    Me.SuperTabControlPanel13.Controls.Add(Me.SwtFK)
    Me.SuperTabControlPanel13.Controls.Add(Me.SwtBall)
    Me.SuperTabControlPanel13.Controls.Add(Me.PctBall)
    Me.SuperTabControlPanel13.Controls.Add(Me.PctFK)
    Me.SuperTabControlPanel13.Controls.Add(Me.BtnSaveLine)
    Me.SuperTabControlPanel13.Controls.Add(Me.LsbLine)
    Me.SuperTabControlPanel13.Controls.Add(Me.PctLine)
    Me.SuperTabControlPanel13.Controls.Add(Me.BtnRemGoal)
    Me.SuperTabControlPanel13.Controls.Add(Me.BtnSaveGoal)
    Me.SuperTabControlPanel13.Controls.Add(Me.LsbGoal)
    Me.SuperTabControlPanel13.Controls.Add(Me.PctGoal)
    Me.SuperTabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel13.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel13.Name = "SuperTabControlPanel13"
    Me.SuperTabControlPanel13.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel13.TabIndex = 1
    Me.SuperTabControlPanel13.TabItem = Me.SuperTabItem11
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(603, 56)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(0, 13)
    Me.Label2.TabIndex = 56
    Me.Label2.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(596, 168)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(0, 13)
    Me.Label1.TabIndex = 55
    Me.Label1.Visible = False
    '
    'SwtFK
    '
    '
    '
    '
    Me.SwtFK.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.SwtFK.Location = New System.Drawing.Point(599, 73)
    Me.SwtFK.Name = "SwtFK"
    Me.SwtFK.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(20, Byte), Integer))
    Me.SwtFK.OffText = "FK Guide (Off)"
    Me.SwtFK.OffTextColor = System.Drawing.Color.White
    Me.SwtFK.OnBackColor = System.Drawing.Color.Green
    Me.SwtFK.OnText = "FK Guide (On)"
    Me.SwtFK.OnTextColor = System.Drawing.Color.White
    Me.SwtFK.Size = New System.Drawing.Size(110, 35)
    Me.SwtFK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.SwtFK.SwitchBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.SwtFK.SwitchBorderColor = System.Drawing.Color.White
    Me.SwtFK.SwitchWidth = 20
    Me.SwtFK.TabIndex = 54
    '
    'SwtBall
    '
    '
    '
    '
    Me.SwtBall.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.SwtBall.Location = New System.Drawing.Point(598, 191)
    Me.SwtBall.Name = "SwtBall"
    Me.SwtBall.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(20, Byte), Integer))
    Me.SwtBall.OffText = "Ball Cursor (Off)"
    Me.SwtBall.OffTextColor = System.Drawing.Color.White
    Me.SwtBall.OnBackColor = System.Drawing.Color.Green
    Me.SwtBall.OnText = "Ball Cursor (On)"
    Me.SwtBall.OnTextColor = System.Drawing.Color.White
    Me.SwtBall.Size = New System.Drawing.Size(111, 35)
    Me.SwtBall.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.SwtBall.SwitchBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.SwtBall.SwitchBorderColor = System.Drawing.Color.White
    Me.SwtBall.SwitchWidth = 20
    Me.SwtBall.TabIndex = 53
    '
    'PctBall
    '
    Me.PctBall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctBall.ForeColor = System.Drawing.Color.Black
    Me.PctBall.Location = New System.Drawing.Point(393, 118)
    Me.PctBall.Name = "PctBall"
    Me.PctBall.Size = New System.Drawing.Size(317, 109)
    Me.PctBall.TabIndex = 48
    Me.PctBall.TabStop = False
    '
    'PctFK
    '
    Me.PctFK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctFK.ForeColor = System.Drawing.Color.Black
    Me.PctFK.Image = CType(resources.GetObject("PctFK.Image"), System.Drawing.Image)
    Me.PctFK.Location = New System.Drawing.Point(393, 0)
    Me.PctFK.Name = "PctFK"
    Me.PctFK.Size = New System.Drawing.Size(317, 109)
    Me.PctFK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PctFK.TabIndex = 47
    Me.PctFK.TabStop = False
    '
    'BtnSaveLine
    '
    Me.BtnSaveLine.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveLine.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveLine.Location = New System.Drawing.Point(392, 356)
    Me.BtnSaveLine.Name = "BtnSaveLine"
    Me.BtnSaveLine.Size = New System.Drawing.Size(208, 44)
    Me.BtnSaveLine.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveLine.TabIndex = 45
    Me.BtnSaveLine.Text = "SAVE"
    '
    'LsbLine
    '
    Me.LsbLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbLine.ForeColor = System.Drawing.Color.Black
    Me.LsbLine.FormattingEnabled = True
    Me.LsbLine.Location = New System.Drawing.Point(606, 357)
    Me.LsbLine.Name = "LsbLine"
    Me.LsbLine.Size = New System.Drawing.Size(104, 43)
    Me.LsbLine.TabIndex = 44
    '
    'PctLine
    '
    Me.PctLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctLine.ForeColor = System.Drawing.Color.Black
    Me.PctLine.Location = New System.Drawing.Point(392, 237)
    Me.PctLine.Name = "PctLine"
    Me.PctLine.Size = New System.Drawing.Size(318, 113)
    Me.PctLine.TabIndex = 43
    Me.PctLine.TabStop = False
    '
    'BtnRemGoal
    '
    Me.BtnRemGoal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemGoal.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemGoal.Location = New System.Drawing.Point(130, 356)
    Me.BtnRemGoal.Name = "BtnRemGoal"
    Me.BtnRemGoal.Size = New System.Drawing.Size(130, 44)
    Me.BtnRemGoal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemGoal.TabIndex = 39
    Me.BtnRemGoal.Text = "REMOVE"
    '
    'BtnSaveGoal
    '
    Me.BtnSaveGoal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveGoal.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveGoal.Location = New System.Drawing.Point(0, 356)
    Me.BtnSaveGoal.Name = "BtnSaveGoal"
    Me.BtnSaveGoal.Size = New System.Drawing.Size(122, 44)
    Me.BtnSaveGoal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveGoal.TabIndex = 38
    Me.BtnSaveGoal.Text = "SAVE"
    '
    'LsbGoal
    '
    Me.LsbGoal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbGoal.ForeColor = System.Drawing.Color.Black
    Me.LsbGoal.FormattingEnabled = True
    Me.LsbGoal.Location = New System.Drawing.Point(265, 357)
    Me.LsbGoal.Name = "LsbGoal"
    Me.LsbGoal.Size = New System.Drawing.Size(121, 43)
    Me.LsbGoal.TabIndex = 37
    '
    'PctGoal
    '
    Me.PctGoal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctGoal.ForeColor = System.Drawing.Color.Black
    Me.PctGoal.Location = New System.Drawing.Point(0, 0)
    Me.PctGoal.Name = "PctGoal"
    Me.PctGoal.Size = New System.Drawing.Size(386, 350)
    Me.PctGoal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctGoal.TabIndex = 36
    Me.PctGoal.TabStop = False
    '
    'SuperTabItem11
    '
    Me.SuperTabItem11.AttachedControl = Me.SuperTabControlPanel13
    Me.SuperTabItem11.Enabled = False
    Me.SuperTabItem11.GlobalItem = False
    Me.SuperTabItem11.Name = "SuperTabItem11"
    Me.SuperTabItem11.Text = "Other"
    '
    'SuperTabControlPanel7
    '
    Me.SuperTabControlPanel7.Controls.Add(Me.BtnRemPitch)
    Me.SuperTabControlPanel7.Controls.Add(Me.BtnSavePitch)
    Me.SuperTabControlPanel7.Controls.Add(Me.LsbPitch)
    Me.SuperTabControlPanel7.Controls.Add(Me.PctPitch)
    Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
    Me.SuperTabControlPanel7.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel7.TabIndex = 0
    Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
    '
    'BtnRemPitch
    '
    Me.BtnRemPitch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemPitch.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemPitch.Location = New System.Drawing.Point(239, 356)
    Me.BtnRemPitch.Name = "BtnRemPitch"
    Me.BtnRemPitch.Size = New System.Drawing.Size(232, 44)
    Me.BtnRemPitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemPitch.TabIndex = 35
    Me.BtnRemPitch.Text = "REMOVE"
    '
    'BtnSavePitch
    '
    Me.BtnSavePitch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSavePitch.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSavePitch.Location = New System.Drawing.Point(0, 356)
    Me.BtnSavePitch.Name = "BtnSavePitch"
    Me.BtnSavePitch.Size = New System.Drawing.Size(232, 44)
    Me.BtnSavePitch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSavePitch.TabIndex = 34
    Me.BtnSavePitch.Text = "SAVE"
    '
    'LsbPitch
    '
    Me.LsbPitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbPitch.ForeColor = System.Drawing.Color.Black
    Me.LsbPitch.FormattingEnabled = True
    Me.LsbPitch.Location = New System.Drawing.Point(478, 357)
    Me.LsbPitch.Name = "LsbPitch"
    Me.LsbPitch.Size = New System.Drawing.Size(232, 43)
    Me.LsbPitch.TabIndex = 33
    '
    'PctPitch
    '
    Me.PctPitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctPitch.ForeColor = System.Drawing.Color.Black
    Me.PctPitch.Location = New System.Drawing.Point(0, 0)
    Me.PctPitch.Name = "PctPitch"
    Me.PctPitch.Size = New System.Drawing.Size(710, 350)
    Me.PctPitch.TabIndex = 32
    Me.PctPitch.TabStop = False
    '
    'SuperTabItem7
    '
    Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
    Me.SuperTabItem7.Enabled = False
    Me.SuperTabItem7.GlobalItem = False
    Me.SuperTabItem7.Name = "SuperTabItem7"
    Me.SuperTabItem7.Text = "Pitch"
    '
    'SuperTabControlPanel10
    '
    Me.SuperTabControlPanel10.Controls.Add(Me.LsbButton)
    Me.SuperTabControlPanel10.Controls.Add(Me.RbtXbox)
    Me.SuperTabControlPanel10.Controls.Add(Me.RbtPS)
    Me.SuperTabControlPanel10.Controls.Add(Me.BtnSaveButton)
    Me.SuperTabControlPanel10.Controls.Add(Me.PctPad)
    Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
    Me.SuperTabControlPanel10.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel10.TabIndex = 0
    Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem10
    '
    'LsbButton
    '
    Me.LsbButton.FormattingEnabled = True
    Me.LsbButton.Items.AddRange(New Object() {"1", "2"})
    Me.LsbButton.Location = New System.Drawing.Point(609, 331)
    Me.LsbButton.Name = "LsbButton"
    Me.LsbButton.Size = New System.Drawing.Size(101, 17)
    Me.LsbButton.TabIndex = 35
    Me.LsbButton.Visible = False
    '
    'RbtXbox
    '
    Me.RbtXbox.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.RbtXbox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RbtXbox.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RbtXbox.CheckSignSize = New System.Drawing.Size(15, 15)
    Me.RbtXbox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RbtXbox.ForeColor = System.Drawing.Color.Black
    Me.RbtXbox.Location = New System.Drawing.Point(609, 380)
    Me.RbtXbox.Name = "RbtXbox"
    Me.RbtXbox.Size = New System.Drawing.Size(98, 20)
    Me.RbtXbox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.RbtXbox.TabIndex = 34
    Me.RbtXbox.Text = "Xbox"
    Me.RbtXbox.TextColor = System.Drawing.Color.Black
    '
    'RbtPS
    '
    Me.RbtPS.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.RbtPS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RbtPS.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RbtPS.CheckSignSize = New System.Drawing.Size(15, 15)
    Me.RbtPS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RbtPS.ForeColor = System.Drawing.Color.Black
    Me.RbtPS.Location = New System.Drawing.Point(609, 356)
    Me.RbtPS.Name = "RbtPS"
    Me.RbtPS.Size = New System.Drawing.Size(98, 18)
    Me.RbtPS.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.RbtPS.TabIndex = 33
    Me.RbtPS.Text = "Playstation"
    Me.RbtPS.TextColor = System.Drawing.Color.Black
    '
    'BtnSaveButton
    '
    Me.BtnSaveButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveButton.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveButton.Location = New System.Drawing.Point(0, 356)
    Me.BtnSaveButton.Name = "BtnSaveButton"
    Me.BtnSaveButton.Size = New System.Drawing.Size(603, 44)
    Me.BtnSaveButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveButton.TabIndex = 32
    Me.BtnSaveButton.Text = "SAVE"
    '
    'PctPad
    '
    Me.PctPad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctPad.ForeColor = System.Drawing.Color.Black
    Me.PctPad.Location = New System.Drawing.Point(0, 0)
    Me.PctPad.Name = "PctPad"
    Me.PctPad.Size = New System.Drawing.Size(710, 350)
    Me.PctPad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctPad.TabIndex = 30
    Me.PctPad.TabStop = False
    '
    'SuperTabItem10
    '
    Me.SuperTabItem10.AttachedControl = Me.SuperTabControlPanel10
    Me.SuperTabItem10.Enabled = False
    Me.SuperTabItem10.GlobalItem = False
    Me.SuperTabItem10.Name = "SuperTabItem10"
    Me.SuperTabItem10.Text = "Buttons"
    '
    'SuperTabControlPanel12
    '
    Me.SuperTabControlPanel12.Controls.Add(Me.BtnRemStd)
    Me.SuperTabControlPanel12.Controls.Add(Me.BtnSaveStd)
    Me.SuperTabControlPanel12.Controls.Add(Me.LsbStd)
    Me.SuperTabControlPanel12.Controls.Add(Me.PctStd)
    Me.SuperTabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel12.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel12.Name = "SuperTabControlPanel12"
    Me.SuperTabControlPanel12.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel12.TabIndex = 0
    Me.SuperTabControlPanel12.TabItem = Me.SuperTabItem12
    '
    'BtnRemStd
    '
    Me.BtnRemStd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemStd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemStd.Location = New System.Drawing.Point(239, 356)
    Me.BtnRemStd.Name = "BtnRemStd"
    Me.BtnRemStd.Size = New System.Drawing.Size(232, 44)
    Me.BtnRemStd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemStd.TabIndex = 28
    Me.BtnRemStd.Text = "REMOVE"
    '
    'BtnSaveStd
    '
    Me.BtnSaveStd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveStd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveStd.Location = New System.Drawing.Point(0, 356)
    Me.BtnSaveStd.Name = "BtnSaveStd"
    Me.BtnSaveStd.Size = New System.Drawing.Size(232, 44)
    Me.BtnSaveStd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveStd.TabIndex = 27
    Me.BtnSaveStd.Text = "SAVE"
    '
    'LsbStd
    '
    Me.LsbStd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbStd.ForeColor = System.Drawing.Color.Black
    Me.LsbStd.FormattingEnabled = True
    Me.LsbStd.Location = New System.Drawing.Point(478, 357)
    Me.LsbStd.Name = "LsbStd"
    Me.LsbStd.Size = New System.Drawing.Size(232, 43)
    Me.LsbStd.TabIndex = 25
    '
    'PctStd
    '
    Me.PctStd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctStd.ForeColor = System.Drawing.Color.Black
    Me.PctStd.Location = New System.Drawing.Point(0, 0)
    Me.PctStd.Name = "PctStd"
    Me.PctStd.Size = New System.Drawing.Size(710, 350)
    Me.PctStd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctStd.TabIndex = 24
    Me.PctStd.TabStop = False
    '
    'SuperTabItem12
    '
    Me.SuperTabItem12.AttachedControl = Me.SuperTabControlPanel12
    Me.SuperTabItem12.Enabled = False
    Me.SuperTabItem12.GlobalItem = False
    Me.SuperTabItem12.Name = "SuperTabItem12"
    Me.SuperTabItem12.Text = "Stadium Preview"
    '
    'SuperTabControlPanel6
    '
    Me.SuperTabControlPanel6.Controls.Add(Me.BtnSaveCorner)
    Me.SuperTabControlPanel6.Controls.Add(Me.BtnRemCorner)
    Me.SuperTabControlPanel6.Controls.Add(Me.LsbCorner)
    Me.SuperTabControlPanel6.Controls.Add(Me.PctCorner)
    Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
    Me.SuperTabControlPanel6.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel6.TabIndex = 0
    Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
    '
    'BtnSaveCorner
    '
    Me.BtnSaveCorner.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveCorner.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveCorner.Location = New System.Drawing.Point(457, 307)
    Me.BtnSaveCorner.Name = "BtnSaveCorner"
    Me.BtnSaveCorner.Size = New System.Drawing.Size(253, 44)
    Me.BtnSaveCorner.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveCorner.TabIndex = 15
    Me.BtnSaveCorner.Text = "SAVE"
    '
    'BtnRemCorner
    '
    Me.BtnRemCorner.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemCorner.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemCorner.Location = New System.Drawing.Point(457, 357)
    Me.BtnRemCorner.Name = "BtnRemCorner"
    Me.BtnRemCorner.Size = New System.Drawing.Size(253, 44)
    Me.BtnRemCorner.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemCorner.TabIndex = 14
    Me.BtnRemCorner.Text = "REMOVE"
    '
    'LsbCorner
    '
    Me.LsbCorner.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbCorner.ForeColor = System.Drawing.Color.Black
    Me.LsbCorner.FormattingEnabled = True
    Me.LsbCorner.Location = New System.Drawing.Point(456, -1)
    Me.LsbCorner.Name = "LsbCorner"
    Me.LsbCorner.Size = New System.Drawing.Size(254, 303)
    Me.LsbCorner.TabIndex = 13
    '
    'PctCorner
    '
    Me.PctCorner.BackColor = System.Drawing.Color.Transparent
    Me.PctCorner.ForeColor = System.Drawing.Color.Black
    Me.PctCorner.Location = New System.Drawing.Point(0, 0)
    Me.PctCorner.Name = "PctCorner"
    Me.PctCorner.Size = New System.Drawing.Size(450, 401)
    Me.PctCorner.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctCorner.TabIndex = 12
    Me.PctCorner.TabStop = False
    '
    'SuperTabItem6
    '
    Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
    Me.SuperTabItem6.Enabled = False
    Me.SuperTabItem6.GlobalItem = False
    Me.SuperTabItem6.Name = "SuperTabItem6"
    Me.SuperTabItem6.Text = "Corner Flag"
    '
    'SuperTabControlPanel3
    '
    Me.SuperTabControlPanel3.Controls.Add(Me.PctRef)
    Me.SuperTabControlPanel3.Controls.Add(Me.BtnSaveRef)
    Me.SuperTabControlPanel3.Controls.Add(Me.BtnRemRev)
    Me.SuperTabControlPanel3.Controls.Add(Me.LsbRef)
    Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
    Me.SuperTabControlPanel3.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel3.TabIndex = 0
    Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem5
    '
    'PctRef
    '
    Me.PctRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctRef.ForeColor = System.Drawing.Color.Black
    Me.PctRef.Location = New System.Drawing.Point(0, -1)
    Me.PctRef.Name = "PctRef"
    Me.PctRef.Size = New System.Drawing.Size(710, 300)
    Me.PctRef.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctRef.TabIndex = 14
    Me.PctRef.TabStop = False
    '
    'BtnSaveRef
    '
    Me.BtnSaveRef.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveRef.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveRef.Location = New System.Drawing.Point(0, 306)
    Me.BtnSaveRef.Name = "BtnSaveRef"
    Me.BtnSaveRef.Size = New System.Drawing.Size(351, 44)
    Me.BtnSaveRef.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveRef.TabIndex = 13
    Me.BtnSaveRef.Text = "SAVE"
    '
    'BtnRemRev
    '
    Me.BtnRemRev.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemRev.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemRev.Location = New System.Drawing.Point(0, 356)
    Me.BtnRemRev.Name = "BtnRemRev"
    Me.BtnRemRev.Size = New System.Drawing.Size(351, 44)
    Me.BtnRemRev.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemRev.TabIndex = 12
    Me.BtnRemRev.Text = "REMOVE"
    '
    'LsbRef
    '
    Me.LsbRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbRef.ForeColor = System.Drawing.Color.Black
    Me.LsbRef.FormattingEnabled = True
    Me.LsbRef.Location = New System.Drawing.Point(359, 305)
    Me.LsbRef.Name = "LsbRef"
    Me.LsbRef.Size = New System.Drawing.Size(351, 95)
    Me.LsbRef.TabIndex = 11
    '
    'SuperTabItem5
    '
    Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel3
    Me.SuperTabItem5.Enabled = False
    Me.SuperTabItem5.GlobalItem = False
    Me.SuperTabItem5.Name = "SuperTabItem5"
    Me.SuperTabItem5.Text = "Referee Kit"
    '
    'SuperTabControlPanel4
    '
    Me.SuperTabControlPanel4.Controls.Add(Me.BtnSaveReplay)
    Me.SuperTabControlPanel4.Controls.Add(Me.BtnNext)
    Me.SuperTabControlPanel4.Controls.Add(Me.BtnPrev)
    Me.SuperTabControlPanel4.Controls.Add(Me.PctReplay)
    Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
    Me.SuperTabControlPanel4.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel4.TabIndex = 0
    Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
    '
    'BtnSaveReplay
    '
    Me.BtnSaveReplay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveReplay.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveReplay.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSaveReplay.Location = New System.Drawing.Point(196, 356)
    Me.BtnSaveReplay.Name = "BtnSaveReplay"
    Me.BtnSaveReplay.Size = New System.Drawing.Size(318, 44)
    Me.BtnSaveReplay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveReplay.TabIndex = 22
    '
    'BtnNext
    '
    Me.BtnNext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnNext.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnNext.Location = New System.Drawing.Point(520, 356)
    Me.BtnNext.Name = "BtnNext"
    Me.BtnNext.Size = New System.Drawing.Size(190, 44)
    Me.BtnNext.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnNext.TabIndex = 21
    Me.BtnNext.Text = "Next"
    '
    'BtnPrev
    '
    Me.BtnPrev.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnPrev.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnPrev.Location = New System.Drawing.Point(0, 356)
    Me.BtnPrev.Name = "BtnPrev"
    Me.BtnPrev.Size = New System.Drawing.Size(190, 44)
    Me.BtnPrev.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnPrev.TabIndex = 20
    Me.BtnPrev.Text = "Previous"
    '
    'PctReplay
    '
    Me.PctReplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctReplay.ForeColor = System.Drawing.Color.Black
    Me.PctReplay.Location = New System.Drawing.Point(0, 0)
    Me.PctReplay.Name = "PctReplay"
    Me.PctReplay.Size = New System.Drawing.Size(710, 350)
    Me.PctReplay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctReplay.TabIndex = 19
    Me.PctReplay.TabStop = False
    '
    'SuperTabItem4
    '
    Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
    Me.SuperTabItem4.Enabled = False
    Me.SuperTabItem4.GlobalItem = False
    Me.SuperTabItem4.Name = "SuperTabItem4"
    Me.SuperTabItem4.Text = "Replay Logo"
    '
    'SuperTabControlPanel5
    '
    Me.SuperTabControlPanel5.Controls.Add(Me.LsbLogo)
    Me.SuperTabControlPanel5.Controls.Add(Me.RbtNormal)
    Me.SuperTabControlPanel5.Controls.Add(Me.BtnSaveLogo)
    Me.SuperTabControlPanel5.Controls.Add(Me.PctLogo2)
    Me.SuperTabControlPanel5.Controls.Add(Me.RbtGlossy)
    Me.SuperTabControlPanel5.Controls.Add(Me.PctLogo1)
    Me.SuperTabControlPanel5.Controls.Add(Me.Rbt3D)
    Me.SuperTabControlPanel5.Controls.Add(Me.PctLogo)
    Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
    Me.SuperTabControlPanel5.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel5.TabIndex = 0
    Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem3
    '
    'LsbLogo
    '
    Me.LsbLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbLogo.ForeColor = System.Drawing.Color.Black
    Me.LsbLogo.FormattingEnabled = True
    Me.LsbLogo.Location = New System.Drawing.Point(3, 346)
    Me.LsbLogo.Name = "LsbLogo"
    Me.LsbLogo.Size = New System.Drawing.Size(120, 17)
    Me.LsbLogo.TabIndex = 21
    Me.LsbLogo.Visible = False
    '
    'RbtNormal
    '
    Me.RbtNormal.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.RbtNormal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RbtNormal.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RbtNormal.CheckSignSize = New System.Drawing.Size(15, 15)
    Me.RbtNormal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RbtNormal.ForeColor = System.Drawing.Color.Black
    Me.RbtNormal.Location = New System.Drawing.Point(246, 370)
    Me.RbtNormal.Name = "RbtNormal"
    Me.RbtNormal.Size = New System.Drawing.Size(112, 22)
    Me.RbtNormal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.RbtNormal.TabIndex = 20
    Me.RbtNormal.Text = " Normal Logo"
    Me.RbtNormal.TextColor = System.Drawing.Color.White
    '
    'BtnSaveLogo
    '
    Me.BtnSaveLogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveLogo.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveLogo.Location = New System.Drawing.Point(392, 369)
    Me.BtnSaveLogo.Name = "BtnSaveLogo"
    Me.BtnSaveLogo.Size = New System.Drawing.Size(308, 23)
    Me.BtnSaveLogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveLogo.TabIndex = 19
    Me.BtnSaveLogo.Text = "Save"
    '
    'PctLogo2
    '
    Me.PctLogo2.BackColor = System.Drawing.Color.Transparent
    Me.PctLogo2.ForeColor = System.Drawing.Color.Black
    Me.PctLogo2.Location = New System.Drawing.Point(408, 102)
    Me.PctLogo2.Name = "PctLogo2"
    Me.PctLogo2.Size = New System.Drawing.Size(102, 104)
    Me.PctLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctLogo2.TabIndex = 18
    Me.PctLogo2.TabStop = False
    '
    'RbtGlossy
    '
    Me.RbtGlossy.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.RbtGlossy.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RbtGlossy.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RbtGlossy.CheckSignSize = New System.Drawing.Size(15, 15)
    Me.RbtGlossy.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RbtGlossy.ForeColor = System.Drawing.Color.Black
    Me.RbtGlossy.Location = New System.Drawing.Point(114, 369)
    Me.RbtGlossy.Name = "RbtGlossy"
    Me.RbtGlossy.Size = New System.Drawing.Size(98, 23)
    Me.RbtGlossy.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.RbtGlossy.TabIndex = 17
    Me.RbtGlossy.Text = " Glossy Logo"
    Me.RbtGlossy.TextColor = System.Drawing.Color.White
    '
    'PctLogo1
    '
    Me.PctLogo1.BackColor = System.Drawing.Color.Transparent
    Me.PctLogo1.ForeColor = System.Drawing.Color.Black
    Me.PctLogo1.Location = New System.Drawing.Point(20, 102)
    Me.PctLogo1.Name = "PctLogo1"
    Me.PctLogo1.Size = New System.Drawing.Size(102, 104)
    Me.PctLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctLogo1.TabIndex = 16
    Me.PctLogo1.TabStop = False
    '
    'Rbt3D
    '
    Me.Rbt3D.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Rbt3D.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Rbt3D.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.Rbt3D.CheckSignSize = New System.Drawing.Size(15, 15)
    Me.Rbt3D.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Rbt3D.ForeColor = System.Drawing.Color.Black
    Me.Rbt3D.Location = New System.Drawing.Point(13, 369)
    Me.Rbt3D.Name = "Rbt3D"
    Me.Rbt3D.Size = New System.Drawing.Size(85, 23)
    Me.Rbt3D.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.Rbt3D.TabIndex = 15
    Me.Rbt3D.Text = " 3D Logo"
    Me.Rbt3D.TextColor = System.Drawing.Color.White
    '
    'PctLogo
    '
    Me.PctLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PctLogo.ForeColor = System.Drawing.Color.Black
    Me.PctLogo.Image = CType(resources.GetObject("PctLogo.Image"), System.Drawing.Image)
    Me.PctLogo.Location = New System.Drawing.Point(-2, 0)
    Me.PctLogo.Name = "PctLogo"
    Me.PctLogo.Size = New System.Drawing.Size(715, 401)
    Me.PctLogo.TabIndex = 14
    Me.PctLogo.TabStop = False
    '
    'SuperTabItem3
    '
    Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel5
    Me.SuperTabItem3.Enabled = False
    Me.SuperTabItem3.GlobalItem = False
    Me.SuperTabItem3.Name = "SuperTabItem3"
    Me.SuperTabItem3.Text = "Logo"
    '
    'SuperTabControlPanel8
    '
    Me.SuperTabControlPanel8.Controls.Add(Me.BtnRemCrowd)
    Me.SuperTabControlPanel8.Controls.Add(Me.BtnSaveCrowd)
    Me.SuperTabControlPanel8.Controls.Add(Me.LsbCrowd)
    Me.SuperTabControlPanel8.Controls.Add(Me.PctCrowd)
    Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel8.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
    Me.SuperTabControlPanel8.Size = New System.Drawing.Size(710, 426)
    Me.SuperTabControlPanel8.TabIndex = 0
    Me.SuperTabControlPanel8.TabItem = Me.SuperTabItem8
    '
    'BtnRemCrowd
    '
    Me.BtnRemCrowd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRemCrowd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnRemCrowd.Location = New System.Drawing.Point(239, 356)
    Me.BtnRemCrowd.Name = "BtnRemCrowd"
    Me.BtnRemCrowd.Size = New System.Drawing.Size(232, 44)
    Me.BtnRemCrowd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnRemCrowd.TabIndex = 29
    Me.BtnRemCrowd.Text = "REMOVE"
    '
    'BtnSaveCrowd
    '
    Me.BtnSaveCrowd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSaveCrowd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
    Me.BtnSaveCrowd.Location = New System.Drawing.Point(0, 356)
    Me.BtnSaveCrowd.Name = "BtnSaveCrowd"
    Me.BtnSaveCrowd.Size = New System.Drawing.Size(232, 44)
    Me.BtnSaveCrowd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.BtnSaveCrowd.TabIndex = 23
    Me.BtnSaveCrowd.Text = "SAVE"
    '
    'LsbCrowd
    '
    Me.LsbCrowd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LsbCrowd.ForeColor = System.Drawing.Color.Black
    Me.LsbCrowd.FormattingEnabled = True
    Me.LsbCrowd.Location = New System.Drawing.Point(478, 357)
    Me.LsbCrowd.Name = "LsbCrowd"
    Me.LsbCrowd.Size = New System.Drawing.Size(232, 43)
    Me.LsbCrowd.TabIndex = 22
    '
    'PctCrowd
    '
    Me.PctCrowd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PctCrowd.ForeColor = System.Drawing.Color.Black
    Me.PctCrowd.Location = New System.Drawing.Point(0, 0)
    Me.PctCrowd.Name = "PctCrowd"
    Me.PctCrowd.Size = New System.Drawing.Size(710, 350)
    Me.PctCrowd.TabIndex = 21
    Me.PctCrowd.TabStop = False
    '
    'SuperTabItem8
    '
    Me.SuperTabItem8.AttachedControl = Me.SuperTabControlPanel8
    Me.SuperTabItem8.Enabled = False
    Me.SuperTabItem8.GlobalItem = False
    Me.SuperTabItem8.Name = "SuperTabItem8"
    Me.SuperTabItem8.Text = "Crowd"
    '
    'MenuStrip1
    '
    Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.MenuStrip1.ForeColor = System.Drawing.Color.Black
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.CheckUpdateToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
    Me.MenuStrip1.Size = New System.Drawing.Size(732, 24)
    Me.MenuStrip1.TabIndex = 10
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    'FileToolStripMenuItem
    '
    Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
    Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
    Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
    Me.FileToolStripMenuItem.Text = "File"
    '
    'ExitToolStripMenuItem
    '
    Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
    Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
    Me.ExitToolStripMenuItem.Text = "Exit"
    '
    'ToolsToolStripMenuItem
    '
    Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem1})
    Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
    Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
    Me.ToolsToolStripMenuItem.Text = "Tools"
    '
    'OptionsToolStripMenuItem1
    '
    Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
    Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
    Me.OptionsToolStripMenuItem1.Text = "Settings"
    '
    'HelpToolStripMenuItem
    '
    Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
    Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
    Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
    Me.HelpToolStripMenuItem.Text = "Help"
    '
    'ContentsToolStripMenuItem
    '
    Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
    Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
    Me.ContentsToolStripMenuItem.Text = "Contents"
    '
    'toolStripSeparator5
    '
    Me.toolStripSeparator5.Name = "toolStripSeparator5"
    Me.toolStripSeparator5.Size = New System.Drawing.Size(119, 6)
    '
    'AboutToolStripMenuItem
    '
    Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
    Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
    Me.AboutToolStripMenuItem.Text = "&About..."
    '
    'CheckUpdateToolStripMenuItem
    '
    Me.CheckUpdateToolStripMenuItem.Name = "CheckUpdateToolStripMenuItem"
    Me.CheckUpdateToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
    Me.CheckUpdateToolStripMenuItem.Text = "Check for Updates"
    '
    'TmrLogo
    '
    Me.TmrLogo.Enabled = True
    Me.TmrLogo.Interval = 1000
    '
    'LblPES
    '
    Me.LblPES.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    '
    '
    '
    Me.LblPES.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LblPES.ForeColor = System.Drawing.Color.Black
    Me.LblPES.Location = New System.Drawing.Point(347, 1)
    Me.LblPES.Name = "LblPES"
    Me.LblPES.Size = New System.Drawing.Size(75, 23)
    Me.LblPES.TabIndex = 11
    Me.LblPES.Visible = False
    '
    'TmrLogoSave
    '
    Me.TmrLogoSave.Interval = 15
    '
    'TmrReplay
    '
    Me.TmrReplay.Interval = 15
    '
    'TmrRefSav
    '
    Me.TmrRefSav.Interval = 15
    '
    'TmrRefRem
    '
    Me.TmrRefRem.Interval = 15
    '
    'TmrCornerSav
    '
    Me.TmrCornerSav.Interval = 15
    '
    'TmrCornerRem
    '
    Me.TmrCornerRem.Interval = 15
    '
    'TmrUpdate
    '
    Me.TmrUpdate.Interval = 18
    '
    'TmrAutoUpdate
    '
    Me.TmrAutoUpdate.Interval = 17
    '
    'SwitchButton1
    '
    '
    '
    '
    Me.SwitchButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.SwitchButton1.Location = New System.Drawing.Point(644, 1)
    Me.SwitchButton1.Name = "SwitchButton1"
    Me.SwitchButton1.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(20, Byte), Integer))
    Me.SwitchButton1.OffText = "Music (Off)"
    Me.SwitchButton1.OffTextColor = System.Drawing.Color.White
    Me.SwitchButton1.OnBackColor = System.Drawing.Color.Green
    Me.SwitchButton1.OnText = "Music (On)"
    Me.SwitchButton1.OnTextColor = System.Drawing.Color.White
    Me.SwitchButton1.Size = New System.Drawing.Size(77, 23)
    Me.SwitchButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.SwitchButton1.SwitchBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.SwitchButton1.SwitchBorderColor = System.Drawing.Color.White
    Me.SwitchButton1.SwitchWidth = 15
    Me.SwitchButton1.TabIndex = 16
    '
    'ProgressBarX1
    '
    Me.ProgressBarX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    '
    '
    '
    Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.ProgressBarX1.ForeColor = System.Drawing.Color.Black
    Me.ProgressBarX1.Location = New System.Drawing.Point(533, 469)
    Me.ProgressBarX1.Name = "ProgressBarX1"
    Me.ProgressBarX1.Size = New System.Drawing.Size(198, 20)
    Me.ProgressBarX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
    Me.ProgressBarX1.TabIndex = 7
    Me.ProgressBarX1.Text = "ProgressBarX1"
    '
    'LblStats
    '
    Me.LblStats.AutoSize = True
    Me.LblStats.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.LblStats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.LblStats.Font = New System.Drawing.Font("Segoe UI", 9.8!, System.Drawing.FontStyle.Bold)
    Me.LblStats.ForeColor = System.Drawing.Color.White
    Me.LblStats.Location = New System.Drawing.Point(3, 469)
    Me.LblStats.Name = "LblStats"
    Me.LblStats.Size = New System.Drawing.Size(241, 19)
    Me.LblStats.TabIndex = 15
    Me.LblStats.Text = "Copyright © 2015 Ralledor Sytezo™"
    '
    'LblStat
    '
    Me.LblStat.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
    Me.LblStat.Name = "LblStat"
    Me.LblStat.PaddingBottom = 3
    Me.LblStat.Text = "Copyright © 2014 Ralledor Sytezo™"
    '
    'PictureBox1
    '
    Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.PictureBox1.Location = New System.Drawing.Point(0, 467)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(733, 24)
    Me.PictureBox1.TabIndex = 16
    Me.PictureBox1.TabStop = False
    '
    'Other
    '
    Me.Other.AttachedControl = Me.SuperTabControlPanel11
    Me.Other.GlobalItem = False
    Me.Other.Name = "Other"
    Me.Other.Text = "SuperTabItem11"
    '
    'SuperTabControlPanel11
    '
    Me.SuperTabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SuperTabControlPanel11.Location = New System.Drawing.Point(0, 0)
    Me.SuperTabControlPanel11.Name = "SuperTabControlPanel11"
    Me.SuperTabControlPanel11.Size = New System.Drawing.Size(710, 25)
    Me.SuperTabControlPanel11.TabIndex = 0
    Me.SuperTabControlPanel11.TabItem = Me.Other
    '
    'TmrCrowd
    '
    Me.TmrCrowd.Interval = 15
    '
    'TmrStadium
    '
    Me.TmrStadium.Interval = 15
    '
    'TmrMenu
    '
    Me.TmrMenu.Interval = 15
    '
    'TmrButton
    '
    Me.TmrButton.Interval = 15
    '
    'TmrGoal
    '
    Me.TmrGoal.Interval = 15
    '
    'TmrLine
    '
    Me.TmrLine.Interval = 15
    '
    'TmrBall
    '
    Me.TmrBall.Interval = 15
    '
    'TmrFK
    '
    Me.TmrFK.Interval = 15
    '
    'TmrPitch
    '
    Me.TmrPitch.Interval = 15
    '
    'TxtRun
    '
    Me.TxtRun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TxtRun.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TxtRun.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtRun.Location = New System.Drawing.Point(533, 469)
    Me.TxtRun.Name = "TxtRun"
    Me.TxtRun.ReadOnly = True
    Me.TxtRun.Size = New System.Drawing.Size(198, 22)
    Me.TxtRun.TabIndex = 20
    '
    'TmrRun
    '
    '
    'PictureBox3
    '
    Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.PictureBox3.Location = New System.Drawing.Point(532, 468)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(199, 2)
    Me.PictureBox3.TabIndex = 21
    Me.PictureBox3.TabStop = False
    '
    'PictureBox4
    '
    Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.PictureBox4.Location = New System.Drawing.Point(533, 488)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(199, 2)
    Me.PictureBox4.TabIndex = 22
    Me.PictureBox4.TabStop = False
    '
    'PictureBox5
    '
    Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.PictureBox5.Location = New System.Drawing.Point(512, 468)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(22, 22)
    Me.PictureBox5.TabIndex = 23
    Me.PictureBox5.TabStop = False
    '
    'PictureBox6
    '
    Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(154, Byte), Integer))
    Me.PictureBox6.Location = New System.Drawing.Point(730, 469)
    Me.PictureBox6.Name = "PictureBox6"
    Me.PictureBox6.Size = New System.Drawing.Size(2, 22)
    Me.PictureBox6.TabIndex = 24
    Me.PictureBox6.TabStop = False
    '
    'TmrExtract
    '
    Me.TmrExtract.Interval = 80
    '
    'TmrExtract1
    '
    Me.TmrExtract1.Interval = 15
    '
    'TmrConvert
    '
    Me.TmrConvert.Interval = 30
    '
    'TmrConvert1
    '
    Me.TmrConvert1.Interval = 15
    '
    'TmrCreate
    '
    '
    'TmrCreate1
    '
    Me.TmrCreate1.Interval = 15
    '
    'TmrTittle
    '
    '
    'TmrArtist
    '
    '
    'TmrImport
    '
    Me.TmrImport.Interval = 10
    '
    'TmrImport1
    '
    Me.TmrImport1.Interval = 15
    '
    'TmrImport2
    '
    Me.TmrImport2.Interval = 60
    '
    'TmrDownload
    '
    Me.TmrDownload.Interval = 5000
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(732, 491)
    Me.Controls.Add(Me.PictureBox6)
    Me.Controls.Add(Me.PictureBox5)
    Me.Controls.Add(Me.PictureBox4)
    Me.Controls.Add(Me.PictureBox3)
    Me.Controls.Add(Me.TxtRun)
    Me.Controls.Add(Me.LblStats)
    Me.Controls.Add(Me.ProgressBarX1)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.SwitchButton1)
    Me.Controls.Add(Me.LblPES)
    Me.Controls.Add(Me.MenuStrip1)
    Me.Controls.Add(Me.SuperTabControl1)
    Me.DoubleBuffered = True
    Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "PES 2016 Selector Tool"
    CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControl1.ResumeLayout(False)
    Me.SuperTabControlPanel2.ResumeLayout(False)
    Me.SuperTabControlPanel2.PerformLayout()
    CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel1.ResumeLayout(False)
    Me.SuperTabControlPanel1.PerformLayout()
    CType(Me.PctHome, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel9.ResumeLayout(False)
    CType(Me.PctMenu, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel13.ResumeLayout(False)
    Me.SuperTabControlPanel13.PerformLayout()
    CType(Me.PctBall, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PctFK, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PctLine, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PctGoal, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel7.ResumeLayout(False)
    CType(Me.PctPitch, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel10.ResumeLayout(False)
    CType(Me.PctPad, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel12.ResumeLayout(False)
    CType(Me.PctStd, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel6.ResumeLayout(False)
    CType(Me.PctCorner, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel3.ResumeLayout(False)
    CType(Me.PctRef, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel4.ResumeLayout(False)
    CType(Me.PctReplay, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel5.ResumeLayout(False)
    CType(Me.PctLogo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PctLogo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PctLogo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SuperTabControlPanel8.ResumeLayout(False)
    CType(Me.PctCrowd, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
