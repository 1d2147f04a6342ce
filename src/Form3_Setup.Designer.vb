<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3_Setup
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3_Setup))
        Me.TextBoxStartSql = New System.Windows.Forms.TextBox()
        Me.ButtonSqlTest = New System.Windows.Forms.Button()
        Me.TabControl2 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Hotkey8 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey7 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey6 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey5 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey4 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey3 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey2 = New System.Windows.Forms.TextBox()
        Me.TB_Hotkey1 = New System.Windows.Forms.TextBox()
        Me.CB_SwStartStop = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxSqlTable = New System.Windows.Forms.TextBox()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.dgvKonfig = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.col_FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FieldText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Visible = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.col_SQLField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX_Typ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_HoldNUM4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldNUM3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldNUM2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldNUM1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldDT2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldDT1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_HoldF1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxStartSql
        '
        Me.TextBoxStartSql.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxStartSql.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxStartSql.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStartSql.ForeColor = System.Drawing.Color.Red
        Me.TextBoxStartSql.Location = New System.Drawing.Point(74, 8)
        Me.TextBoxStartSql.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxStartSql.Multiline = True
        Me.TextBoxStartSql.Name = "TextBoxStartSql"
        Me.TextBoxStartSql.ReadOnly = True
        Me.TextBoxStartSql.Size = New System.Drawing.Size(157, 29)
        Me.TextBoxStartSql.TabIndex = 19
        Me.TextBoxStartSql.Text = "t_StartSQLMode"
        Me.TextBoxStartSql.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxStartSql.Visible = False
        '
        'ButtonSqlTest
        '
        Me.ButtonSqlTest.Enabled = False
        Me.ButtonSqlTest.Location = New System.Drawing.Point(14, 8)
        Me.ButtonSqlTest.Name = "ButtonSqlTest"
        Me.ButtonSqlTest.Size = New System.Drawing.Size(55, 40)
        Me.ButtonSqlTest.TabIndex = 18
        Me.ButtonSqlTest.Text = "Test!"
        Me.ButtonSqlTest.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        '
        '
        '
        '
        '
        '
        Me.TabControl2.CanReorderTabs = True
        Me.TabControl2.Controls.Add(Me.TabControlPanel5)
        Me.TabControl2.Controls.Add(Me.TabControlPanel4)
        Me.TabControl2.Controls.Add(Me.TabControlPanel1)
        Me.TabControl2.Location = New System.Drawing.Point(9, 10)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.TabControl2.SelectedTabIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(724, 440)
        Me.TabControl2.TabIndex = 2
        Me.TabControl2.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl2.Tabs.Add(Me.TabItem4)
        Me.TabControl2.Tabs.Add(Me.TabItem1)
        Me.TabControl2.Tabs.Add(Me.TabItem5)
        Me.TabControl2.Text = "TabControl2"
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel2)
        Me.TabControlPanel5.Controls.Add(Me.CB_SwStartStop)
        Me.TabControlPanel5.Controls.Add(Me.Panel1)
        '
        '
        '
        Me.TabControlPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(724, 414)
        '
        '
        '
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 5
        Me.TabControlPanel5.TabItem = Me.TabItem5
        '
        'GroupPanel2
        '
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey8)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey7)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey6)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey5)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey4)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey3)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey2)
        Me.GroupPanel2.Controls.Add(Me.TB_Hotkey1)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(395, 27)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(309, 352)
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
        Me.GroupPanel2.Style.CornerDiameter = 4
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
        Me.GroupPanel2.TabIndex = 22
        Me.GroupPanel2.Text = "Hotkeys"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(3, 185)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(83, 23)
        Me.LabelX8.TabIndex = 18
        Me.LabelX8.Text = "Hotkey8"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(3, 161)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(83, 23)
        Me.LabelX7.TabIndex = 17
        Me.LabelX7.Text = "Hotkey7"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 137)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(83, 23)
        Me.LabelX6.TabIndex = 16
        Me.LabelX6.Text = "Hotkey6"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(3, 113)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(83, 23)
        Me.LabelX5.TabIndex = 15
        Me.LabelX5.Text = "Hotkey5"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 89)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(83, 23)
        Me.LabelX4.TabIndex = 14
        Me.LabelX4.Text = "Hotkey4"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 65)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 23)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "Hotkey3"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 41)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(83, 23)
        Me.LabelX2.TabIndex = 12
        Me.LabelX2.Text = "Hotkey2"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(3, 19)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(83, 23)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "Hotkey1"
        '
        'TB_Hotkey8
        '
        Me.TB_Hotkey8.Location = New System.Drawing.Point(91, 187)
        Me.TB_Hotkey8.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey8.Name = "TB_Hotkey8"
        Me.TB_Hotkey8.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey8.TabIndex = 10
        Me.TB_Hotkey8.TabStop = False
        '
        'TB_Hotkey7
        '
        Me.TB_Hotkey7.Location = New System.Drawing.Point(91, 163)
        Me.TB_Hotkey7.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey7.Name = "TB_Hotkey7"
        Me.TB_Hotkey7.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey7.TabIndex = 9
        Me.TB_Hotkey7.TabStop = False
        '
        'TB_Hotkey6
        '
        Me.TB_Hotkey6.Location = New System.Drawing.Point(91, 139)
        Me.TB_Hotkey6.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey6.Name = "TB_Hotkey6"
        Me.TB_Hotkey6.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey6.TabIndex = 8
        Me.TB_Hotkey6.TabStop = False
        '
        'TB_Hotkey5
        '
        Me.TB_Hotkey5.Location = New System.Drawing.Point(91, 115)
        Me.TB_Hotkey5.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey5.Name = "TB_Hotkey5"
        Me.TB_Hotkey5.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey5.TabIndex = 7
        Me.TB_Hotkey5.TabStop = False
        '
        'TB_Hotkey4
        '
        Me.TB_Hotkey4.Location = New System.Drawing.Point(91, 91)
        Me.TB_Hotkey4.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey4.Name = "TB_Hotkey4"
        Me.TB_Hotkey4.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey4.TabIndex = 6
        Me.TB_Hotkey4.TabStop = False
        '
        'TB_Hotkey3
        '
        Me.TB_Hotkey3.Location = New System.Drawing.Point(91, 67)
        Me.TB_Hotkey3.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey3.Name = "TB_Hotkey3"
        Me.TB_Hotkey3.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey3.TabIndex = 5
        Me.TB_Hotkey3.TabStop = False
        '
        'TB_Hotkey2
        '
        Me.TB_Hotkey2.Location = New System.Drawing.Point(91, 43)
        Me.TB_Hotkey2.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey2.Name = "TB_Hotkey2"
        Me.TB_Hotkey2.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey2.TabIndex = 4
        Me.TB_Hotkey2.TabStop = False
        '
        'TB_Hotkey1
        '
        Me.TB_Hotkey1.Location = New System.Drawing.Point(91, 21)
        Me.TB_Hotkey1.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Hotkey1.Name = "TB_Hotkey1"
        Me.TB_Hotkey1.Size = New System.Drawing.Size(165, 20)
        Me.TB_Hotkey1.TabIndex = 3
        Me.TB_Hotkey1.TabStop = False
        '
        'CB_SwStartStop
        '
        Me.CB_SwStartStop.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_SwStartStop.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_SwStartStop.Location = New System.Drawing.Point(14, 121)
        Me.CB_SwStartStop.Name = "CB_SwStartStop"
        Me.CB_SwStartStop.Size = New System.Drawing.Size(241, 23)
        Me.CB_SwStartStop.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_SwStartStop.TabIndex = 21
        Me.CB_SwStartStop.Text = "Logging Software Start / Stop"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSqlTest)
        Me.Panel1.Controls.Add(Me.TextBoxStartSql)
        Me.Panel1.Location = New System.Drawing.Point(14, 27)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(241, 57)
        Me.Panel1.TabIndex = 20
        '
        'TabItem5
        '
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "Div"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.TextBox2)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel6)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel5)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel4.Controls.Add(Me.TextBox1)
        '
        '
        '
        Me.TabControlPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(724, 414)
        '
        '
        '
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.TabItem4
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(486, 361)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(230, 44)
        Me.TextBox2.TabIndex = 24
        Me.TextBox2.Text = "t_Leer_Wenn_Nicht_Benoetigt"
        '
        'GroupPanel6
        '
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.TextBoxSqlTable)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(486, 62)
        Me.GroupPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(235, 49)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 22
        Me.GroupPanel6.Text = "t_SQLZieltabelle"
        '
        'TextBoxSqlTable
        '
        Me.TextBoxSqlTable.Location = New System.Drawing.Point(2, 2)
        Me.TextBoxSqlTable.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlTable.Name = "TextBoxSqlTable"
        Me.TextBoxSqlTable.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxSqlTable.TabIndex = 2
        Me.TextBoxSqlTable.TabStop = False
        '
        'GroupPanel5
        '
        '
        '
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.dgvKonfig)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(11, 3)
        Me.GroupPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(459, 363)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 13
        Me.GroupPanel5.Text = "Table"
        '
        'dgvKonfig
        '
        Me.dgvKonfig.AllowUserToAddRows = False
        Me.dgvKonfig.AllowUserToDeleteRows = False
        Me.dgvKonfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKonfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_FieldName, Me.col_FieldText, Me.col_Visible, Me.col_SQLField})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKonfig.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvKonfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvKonfig.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dgvKonfig.Location = New System.Drawing.Point(0, 0)
        Me.dgvKonfig.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvKonfig.Name = "dgvKonfig"
        Me.dgvKonfig.RowTemplate.Height = 24
        Me.dgvKonfig.Size = New System.Drawing.Size(453, 342)
        Me.dgvKonfig.TabIndex = 3
        '
        'col_FieldName
        '
        Me.col_FieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.col_FieldName.HeaderText = "Internal Name"
        Me.col_FieldName.Name = "col_FieldName"
        Me.col_FieldName.ReadOnly = True
        Me.col_FieldName.Width = 90
        '
        'col_FieldText
        '
        Me.col_FieldText.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.col_FieldText.HeaderText = "Display Text"
        Me.col_FieldText.MinimumWidth = 98
        Me.col_FieldText.Name = "col_FieldText"
        Me.col_FieldText.Width = 98
        '
        'col_Visible
        '
        Me.col_Visible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.col_Visible.HeaderText = "Used"
        Me.col_Visible.Name = "col_Visible"
        Me.col_Visible.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_Visible.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.col_Visible.Width = 57
        '
        'col_SQLField
        '
        Me.col_SQLField.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.col_SQLField.HeaderText = "Write SQLField *"
        Me.col_SQLField.Name = "col_SQLField"
        Me.col_SQLField.Width = 101
        '
        'GroupPanel1
        '
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_Typ)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(486, 3)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(235, 55)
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
        Me.GroupPanel1.Style.CornerDiameter = 4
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
        Me.GroupPanel1.TabIndex = 10
        Me.GroupPanel1.Text = "Typ / ID"
        '
        'TextBoxX_Typ
        '
        '
        '
        '
        Me.TextBoxX_Typ.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Typ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Typ.Location = New System.Drawing.Point(2, 7)
        Me.TextBoxX_Typ.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Typ.Name = "TextBoxX_Typ"
        Me.TextBoxX_Typ.PreventEnterBeep = True
        Me.TextBoxX_Typ.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxX_Typ.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(11, 371)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(456, 34)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = "t_BitteSetupneustarten"
        '
        'TabItem4
        '
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.Text = "Data"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel4)
        '
        '
        '
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(724, 414)
        '
        '
        '
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 12
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'GroupPanel4
        '
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.CB_HoldNUM4)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldNUM3)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldNUM2)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldNUM1)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldDT2)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldDT1)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF5)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF4)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF6)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF3)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF2)
        Me.GroupPanel4.Controls.Add(Me.CB_HoldF1)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(13, 11)
        Me.GroupPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(323, 197)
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
        Me.GroupPanel4.Style.CornerDiameter = 4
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
        Me.GroupPanel4.TabIndex = 13
        Me.GroupPanel4.Text = "t_Nach_RX_Eingaben"
        '
        'CB_HoldNUM4
        '
        Me.CB_HoldNUM4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldNUM4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldNUM4.Location = New System.Drawing.Point(170, 148)
        Me.CB_HoldNUM4.Name = "CB_HoldNUM4"
        Me.CB_HoldNUM4.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldNUM4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldNUM4.TabIndex = 17
        Me.CB_HoldNUM4.TabStop = False
        Me.CB_HoldNUM4.Text = "CB_HoldNUM4"
        '
        'CB_HoldNUM3
        '
        Me.CB_HoldNUM3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldNUM3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldNUM3.Location = New System.Drawing.Point(170, 119)
        Me.CB_HoldNUM3.Name = "CB_HoldNUM3"
        Me.CB_HoldNUM3.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldNUM3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldNUM3.TabIndex = 16
        Me.CB_HoldNUM3.TabStop = False
        Me.CB_HoldNUM3.Text = "CB_HoldNUM3"
        '
        'CB_HoldNUM2
        '
        Me.CB_HoldNUM2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldNUM2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldNUM2.Location = New System.Drawing.Point(170, 90)
        Me.CB_HoldNUM2.Name = "CB_HoldNUM2"
        Me.CB_HoldNUM2.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldNUM2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldNUM2.TabIndex = 15
        Me.CB_HoldNUM2.TabStop = False
        Me.CB_HoldNUM2.Text = "CB_HoldNUM2"
        '
        'CB_HoldNUM1
        '
        Me.CB_HoldNUM1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldNUM1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldNUM1.Location = New System.Drawing.Point(170, 62)
        Me.CB_HoldNUM1.Name = "CB_HoldNUM1"
        Me.CB_HoldNUM1.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldNUM1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldNUM1.TabIndex = 14
        Me.CB_HoldNUM1.TabStop = False
        Me.CB_HoldNUM1.Text = "CB_HoldNUM1"
        '
        'CB_HoldDT2
        '
        Me.CB_HoldDT2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldDT2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldDT2.Location = New System.Drawing.Point(170, 32)
        Me.CB_HoldDT2.Name = "CB_HoldDT2"
        Me.CB_HoldDT2.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldDT2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldDT2.TabIndex = 13
        Me.CB_HoldDT2.TabStop = False
        Me.CB_HoldDT2.Text = "CB_HoldDT2"
        '
        'CB_HoldDT1
        '
        Me.CB_HoldDT1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldDT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldDT1.Location = New System.Drawing.Point(170, 3)
        Me.CB_HoldDT1.Name = "CB_HoldDT1"
        Me.CB_HoldDT1.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldDT1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldDT1.TabIndex = 12
        Me.CB_HoldDT1.TabStop = False
        Me.CB_HoldDT1.Text = "CB_HoldDT1"
        '
        'CB_HoldF5
        '
        Me.CB_HoldF5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF5.Location = New System.Drawing.Point(5, 119)
        Me.CB_HoldF5.Name = "CB_HoldF5"
        Me.CB_HoldF5.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF5.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF5.TabIndex = 11
        Me.CB_HoldF5.TabStop = False
        Me.CB_HoldF5.Text = "CB_HoldF5"
        '
        'CB_HoldF4
        '
        Me.CB_HoldF4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF4.Location = New System.Drawing.Point(5, 90)
        Me.CB_HoldF4.Name = "CB_HoldF4"
        Me.CB_HoldF4.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF4.TabIndex = 10
        Me.CB_HoldF4.TabStop = False
        Me.CB_HoldF4.Text = "CB_HoldF4"
        '
        'CB_HoldF6
        '
        Me.CB_HoldF6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF6.Location = New System.Drawing.Point(5, 148)
        Me.CB_HoldF6.Name = "CB_HoldF6"
        Me.CB_HoldF6.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF6.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF6.TabIndex = 9
        Me.CB_HoldF6.TabStop = False
        Me.CB_HoldF6.Text = "CB_HoldF6"
        '
        'CB_HoldF3
        '
        Me.CB_HoldF3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF3.Location = New System.Drawing.Point(5, 61)
        Me.CB_HoldF3.Name = "CB_HoldF3"
        Me.CB_HoldF3.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF3.TabIndex = 8
        Me.CB_HoldF3.TabStop = False
        Me.CB_HoldF3.Text = "CB_HoldF3"
        '
        'CB_HoldF2
        '
        Me.CB_HoldF2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF2.Location = New System.Drawing.Point(5, 32)
        Me.CB_HoldF2.Name = "CB_HoldF2"
        Me.CB_HoldF2.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF2.TabIndex = 7
        Me.CB_HoldF2.TabStop = False
        Me.CB_HoldF2.Text = "CB_HoldF2"
        '
        'CB_HoldF1
        '
        Me.CB_HoldF1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_HoldF1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_HoldF1.Location = New System.Drawing.Point(5, 3)
        Me.CB_HoldF1.Name = "CB_HoldF1"
        Me.CB_HoldF1.Size = New System.Drawing.Size(100, 23)
        Me.CB_HoldF1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CB_HoldF1.TabIndex = 6
        Me.CB_HoldF1.TabStop = False
        Me.CB_HoldF1.Text = "CB_HoldF1"
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Layout"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(0, 484)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(742, 47)
        Me.ButtonX3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX3.TabIndex = 1
        Me.ButtonX3.Text = "OK"
        '
        'Form3_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 531)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.TabControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3_Setup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "xxx"
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel4.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSqlTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxStartSql As System.Windows.Forms.TextBox
    Friend WithEvents TabControl2 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem5 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Friend WithEvents dgvKonfig As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_Typ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxSqlTable As System.Windows.Forms.TextBox
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_HoldNUM4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldNUM3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldNUM2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldNUM1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldDT2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldDT1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_HoldF1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents col_FieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FieldText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Visible As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents col_SQLField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CB_SwStartStop As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Hotkey8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Hotkey1 As System.Windows.Forms.TextBox
End Class
