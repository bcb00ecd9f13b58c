<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.CbkClose = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CbkUpdate = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LsbClose = New System.Windows.Forms.ListBox()
        Me.LsbUpdate = New System.Windows.Forms.ListBox()
        Me.RbtLow = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RbtMed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RbtHigh = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CmbRes = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CbkSide = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CbkFirst = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RbtNetOn = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RbtNetOff = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LsbFirst = New System.Windows.Forms.ListBox()
        Me.LsbSide = New System.Windows.Forms.ListBox()
        Me.BtnSave = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TxtSize = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TxtSelect = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'CbkClose
        '
        Me.CbkClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CbkClose.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CbkClose.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbkClose.ForeColor = System.Drawing.Color.Black
        Me.CbkClose.Location = New System.Drawing.Point(6, 32)
        Me.CbkClose.Name = "CbkClose"
        Me.CbkClose.Size = New System.Drawing.Size(191, 23)
        Me.CbkClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CbkClose.TabIndex = 3
        Me.CbkClose.Text = "Auto Close When Play Game"
        Me.ToolTip1.SetToolTip(Me.CbkClose, "Auto Close When Play Game")
        '
        'CbkUpdate
        '
        Me.CbkUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CbkUpdate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CbkUpdate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbkUpdate.ForeColor = System.Drawing.Color.Black
        Me.CbkUpdate.Location = New System.Drawing.Point(6, 3)
        Me.CbkUpdate.Name = "CbkUpdate"
        Me.CbkUpdate.Size = New System.Drawing.Size(137, 23)
        Me.CbkUpdate.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CbkUpdate.TabIndex = 2
        Me.CbkUpdate.Text = "Auto Check Update"
        Me.ToolTip1.SetToolTip(Me.CbkUpdate, "Auto Check Update")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(146, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "L"
        Me.Label1.Visible = False
        '
        'LsbClose
        '
        Me.LsbClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LsbClose.ForeColor = System.Drawing.Color.Black
        Me.LsbClose.FormattingEnabled = True
        Me.LsbClose.Items.AddRange(New Object() {"On", "Off"})
        Me.LsbClose.Location = New System.Drawing.Point(164, 16)
        Me.LsbClose.Name = "LsbClose"
        Me.LsbClose.Size = New System.Drawing.Size(19, 17)
        Me.LsbClose.TabIndex = 8
        Me.LsbClose.Visible = False
        '
        'LsbUpdate
        '
        Me.LsbUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LsbUpdate.ForeColor = System.Drawing.Color.Black
        Me.LsbUpdate.FormattingEnabled = True
        Me.LsbUpdate.Items.AddRange(New Object() {"On", "Off"})
        Me.LsbUpdate.Location = New System.Drawing.Point(149, -4)
        Me.LsbUpdate.Name = "LsbUpdate"
        Me.LsbUpdate.Size = New System.Drawing.Size(20, 17)
        Me.LsbUpdate.TabIndex = 7
        Me.LsbUpdate.Visible = False
        '
        'RbtLow
        '
        Me.RbtLow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RbtLow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtLow.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtLow.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtLow.Enabled = False
        Me.RbtLow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtLow.ForeColor = System.Drawing.Color.Black
        Me.RbtLow.Location = New System.Drawing.Point(7, 3)
        Me.RbtLow.Name = "RbtLow"
        Me.RbtLow.Size = New System.Drawing.Size(71, 23)
        Me.RbtLow.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RbtLow.TabIndex = 24
        Me.RbtLow.Text = "Low"
        Me.ToolTip1.SetToolTip(Me.RbtLow, "Lowest Picture Quality")
        '
        'RbtMed
        '
        Me.RbtMed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RbtMed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtMed.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtMed.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtMed.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtMed.ForeColor = System.Drawing.Color.Black
        Me.RbtMed.Location = New System.Drawing.Point(64, 3)
        Me.RbtMed.Name = "RbtMed"
        Me.RbtMed.Size = New System.Drawing.Size(69, 23)
        Me.RbtMed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RbtMed.TabIndex = 25
        Me.RbtMed.Text = "Medium"
        Me.ToolTip1.SetToolTip(Me.RbtMed, "Standard Picture Quality")
        '
        'RbtHigh
        '
        Me.RbtHigh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RbtHigh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtHigh.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtHigh.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtHigh.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtHigh.ForeColor = System.Drawing.Color.Black
        Me.RbtHigh.Location = New System.Drawing.Point(145, 3)
        Me.RbtHigh.Name = "RbtHigh"
        Me.RbtHigh.Size = New System.Drawing.Size(61, 23)
        Me.RbtHigh.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RbtHigh.TabIndex = 26
        Me.RbtHigh.Text = "High"
        Me.ToolTip1.SetToolTip(Me.RbtHigh, "Highest Picture Quality")
        '
        'CmbRes
        '
        Me.CmbRes.DisplayMember = "Text"
        Me.CmbRes.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CmbRes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRes.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbRes.ForeColor = System.Drawing.Color.Black
        Me.CmbRes.FormattingEnabled = True
        Me.CmbRes.ItemHeight = 19
        Me.CmbRes.Location = New System.Drawing.Point(7, 32)
        Me.CmbRes.Name = "CmbRes"
        Me.CmbRes.Size = New System.Drawing.Size(184, 25)
        Me.CmbRes.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CmbRes.TabIndex = 27
        Me.CmbRes.WatermarkText = "Screen Resolution"
        '
        'CbkSide
        '
        Me.CbkSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CbkSide.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CbkSide.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbkSide.ForeColor = System.Drawing.Color.Black
        Me.CbkSide.Location = New System.Drawing.Point(6, 3)
        Me.CbkSide.Name = "CbkSide"
        Me.CbkSide.Size = New System.Drawing.Size(154, 23)
        Me.CbkSide.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CbkSide.TabIndex = 43
        Me.CbkSide.Text = "Enable  Free Side Select"
        Me.ToolTip1.SetToolTip(Me.CbkSide, "Enable Entrance Scene")
        '
        'CbkFirst
        '
        Me.CbkFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CbkFirst.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CbkFirst.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CbkFirst.ForeColor = System.Drawing.Color.Black
        Me.CbkFirst.Location = New System.Drawing.Point(6, 32)
        Me.CbkFirst.Name = "CbkFirst"
        Me.CbkFirst.Size = New System.Drawing.Size(152, 23)
        Me.CbkFirst.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CbkFirst.TabIndex = 42
        Me.CbkFirst.Text = "Enable Free First Player"
        Me.ToolTip1.SetToolTip(Me.CbkFirst, "Enable Entrance Scene")
        '
        'RbtNetOn
        '
        Me.RbtNetOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RbtNetOn.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtNetOn.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtNetOn.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtNetOn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtNetOn.ForeColor = System.Drawing.Color.Black
        Me.RbtNetOn.Location = New System.Drawing.Point(7, 1)
        Me.RbtNetOn.Name = "RbtNetOn"
        Me.RbtNetOn.Size = New System.Drawing.Size(105, 23)
        Me.RbtNetOn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RbtNetOn.TabIndex = 25
        Me.RbtNetOn.Text = "Network On"
        Me.ToolTip1.SetToolTip(Me.RbtNetOn, "Enable Network Check")
        '
        'RbtNetOff
        '
        Me.RbtNetOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RbtNetOff.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtNetOff.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtNetOff.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtNetOff.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtNetOff.ForeColor = System.Drawing.Color.Black
        Me.RbtNetOff.Location = New System.Drawing.Point(7, 30)
        Me.RbtNetOff.Name = "RbtNetOff"
        Me.RbtNetOff.Size = New System.Drawing.Size(105, 23)
        Me.RbtNetOff.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RbtNetOff.TabIndex = 26
        Me.RbtNetOff.Text = "Network Off"
        Me.ToolTip1.SetToolTip(Me.RbtNetOff, "Disable Network Check (Faster Start of Game)")
        '
        'Timer1
        '
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LsbFirst)
        Me.GroupPanel1.Controls.Add(Me.LsbSide)
        Me.GroupPanel1.Controls.Add(Me.CbkSide)
        Me.GroupPanel1.Controls.Add(Me.CbkFirst)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(1, 93)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(203, 86)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 2
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 39
        Me.GroupPanel1.Text = "AutoSider"
        '
        'LsbFirst
        '
        Me.LsbFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LsbFirst.ForeColor = System.Drawing.Color.Black
        Me.LsbFirst.FormattingEnabled = True
        Me.LsbFirst.Items.AddRange(New Object() {"On", "Off"})
        Me.LsbFirst.Location = New System.Drawing.Point(177, 38)
        Me.LsbFirst.Name = "LsbFirst"
        Me.LsbFirst.Size = New System.Drawing.Size(20, 17)
        Me.LsbFirst.TabIndex = 46
        Me.LsbFirst.Visible = False
        '
        'LsbSide
        '
        Me.LsbSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LsbSide.ForeColor = System.Drawing.Color.Black
        Me.LsbSide.FormattingEnabled = True
        Me.LsbSide.Items.AddRange(New Object() {"On", "Off"})
        Me.LsbSide.Location = New System.Drawing.Point(177, 9)
        Me.LsbSide.Name = "LsbSide"
        Me.LsbSide.Size = New System.Drawing.Size(20, 17)
        Me.LsbSide.TabIndex = 45
        Me.LsbSide.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnSave.Location = New System.Drawing.Point(210, 188)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(203, 30)
        Me.BtnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.BtnSave.TabIndex = 40
        Me.BtnSave.Text = "SAVE"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.RbtMed)
        Me.GroupPanel2.Controls.Add(Me.RbtLow)
        Me.GroupPanel2.Controls.Add(Me.RbtHigh)
        Me.GroupPanel2.Controls.Add(Me.CmbRes)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(210, 0)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(203, 86)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 2
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 48
        Me.GroupPanel2.Text = "Picture Quality"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.CbkUpdate)
        Me.GroupPanel3.Controls.Add(Me.CbkClose)
        Me.GroupPanel3.Controls.Add(Me.Label1)
        Me.GroupPanel3.Controls.Add(Me.LsbUpdate)
        Me.GroupPanel3.Controls.Add(Me.LsbClose)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(1, 0)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(203, 85)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 2
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 49
        Me.GroupPanel3.Text = "Tools"
        '
        'TxtSize
        '
        Me.TxtSize.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TxtSize.Border.Class = "TextBoxBorder"
        Me.TxtSize.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtSize.ButtonCustom.Tooltip = ""
        Me.TxtSize.ButtonCustom2.Tooltip = ""
        Me.TxtSize.DisabledBackColor = System.Drawing.Color.White
        Me.TxtSize.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSize.ForeColor = System.Drawing.Color.Black
        Me.TxtSize.Location = New System.Drawing.Point(38, 192)
        Me.TxtSize.Name = "TxtSize"
        Me.TxtSize.PreventEnterBeep = True
        Me.TxtSize.Size = New System.Drawing.Size(44, 23)
        Me.TxtSize.TabIndex = 52
        Me.TxtSize.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(1, 188)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(31, 30)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX1.SubItemsExpandWidth = 10
        Me.ButtonX1.Symbol = ChrW(&HF002)
        Me.ButtonX1.SymbolSize = 15.0!
        Me.ButtonX1.TabIndex = 50
        '
        'TxtSelect
        '
        Me.TxtSelect.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TxtSelect.Border.Class = "TextBoxBorder"
        Me.TxtSelect.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtSelect.ButtonCustom.Tooltip = ""
        Me.TxtSelect.ButtonCustom2.Tooltip = ""
        Me.TxtSelect.DisabledBackColor = System.Drawing.Color.White
        Me.TxtSelect.Enabled = False
        Me.TxtSelect.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSelect.ForeColor = System.Drawing.Color.Black
        Me.TxtSelect.Location = New System.Drawing.Point(31, 192)
        Me.TxtSelect.Name = "TxtSelect"
        Me.TxtSelect.PreventEnterBeep = True
        Me.TxtSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSelect.Size = New System.Drawing.Size(173, 23)
        Me.TxtSelect.TabIndex = 51
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.RbtNetOn)
        Me.GroupPanel4.Controls.Add(Me.RbtNetOff)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(210, 93)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(203, 86)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 2
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 49
        Me.GroupPanel4.Text = "Network"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 219)
        Me.Controls.Add(Me.GroupPanel4)
        Me.Controls.Add(Me.TxtSize)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TxtSelect)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CbkClose As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CbkUpdate As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LsbClose As System.Windows.Forms.ListBox
    Friend WithEvents LsbUpdate As System.Windows.Forms.ListBox
    Friend WithEvents RbtLow As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RbtMed As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RbtHigh As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CmbRes As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LsbFirst As System.Windows.Forms.ListBox
    Friend WithEvents LsbSide As System.Windows.Forms.ListBox
    Friend WithEvents CbkSide As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CbkFirst As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BtnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TxtSize As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TxtSelect As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RbtNetOn As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RbtNetOff As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
