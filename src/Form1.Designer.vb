Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_StartSql = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_Exit = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_Data = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_XlsExportTab = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_XlsExportSemik = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_XmlExport = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_PagePreview = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_TablePrint = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_Extras = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_DebugMode = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_LogFile = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_ServiceOpenIni = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_ServiceDelIni = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_Setup = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_Info = New DevComponents.DotNetBar.ButtonItem()
        Me.LBVersion = New DevComponents.DotNetBar.LabelItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LB_NUM4 = New DevComponents.DotNetBar.LabelX()
        Me.LB_NUM3 = New DevComponents.DotNetBar.LabelX()
        Me.LB_NUM2 = New DevComponents.DotNetBar.LabelX()
        Me.LB_NUM1 = New DevComponents.DotNetBar.LabelX()
        Me.LB_DT2 = New DevComponents.DotNetBar.LabelX()
        Me.LB_DT1 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F6 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F5 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F4 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F3 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F2 = New DevComponents.DotNetBar.LabelX()
        Me.Label_F1 = New DevComponents.DotNetBar.LabelX()
        Me.TB_NUM4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_NUM3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_NUM2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_NUM1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateTimeInput_DT2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.DateTimeInput_DT1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.TextBoxX_F6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_F5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_F4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_F2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_F3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_F1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_Save = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PanelDemo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgv1 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem()
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem()
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.TimeStamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MachineLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DT1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DT2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUM1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUM2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUM3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUM4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_Location = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_User = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Type = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PanelEx_Sql = New DevComponents.DotNetBar.PanelEx()
        Me.RB_SqlConnection = New System.Windows.Forms.RadioButton()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.LabelItem_DataFile = New DevComponents.DotNetBar.LabelItem()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.DateTimeInput_DT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInput_DT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel2.SuspendLayout()
        Me.PanelDemo.SuspendLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel3.SuspendLayout()
        Me.PanelEx_Sql.SuspendLayout()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.BT_Data, Me.ButtonItem2, Me.ButtonItem_Extras, Me.ButtonItem7, Me.LBVersion})
        Me.Bar1.ItemSpacing = 5
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1101, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.AutoExpandOnClick = True
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.ShowSubItems = False
        Me.ButtonItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_StartSql, Me.BT_Exit})
        Me.ButtonItem5.Text = "Software"
        '
        'BT_StartSql
        '
        Me.BT_StartSql.Image = CType(resources.GetObject("BT_StartSql.Image"), System.Drawing.Image)
        Me.BT_StartSql.Name = "BT_StartSql"
        Me.BT_StartSql.Text = "Start SQL Mode: Connect"
        '
        'BT_Exit
        '
        Me.BT_Exit.BeginGroup = True
        Me.BT_Exit.Image = CType(resources.GetObject("BT_Exit.Image"), System.Drawing.Image)
        Me.BT_Exit.Name = "BT_Exit"
        Me.BT_Exit.Text = "Exit"
        '
        'BT_Data
        '
        Me.BT_Data.AutoExpandOnClick = True
        Me.BT_Data.Name = "BT_Data"
        Me.BT_Data.ShowSubItems = False
        Me.BT_Data.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6, Me.BT_XmlExport, Me.BT_PagePreview, Me.BT_TablePrint})
        Me.BT_Data.Text = "Daten"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_XlsExportTab, Me.BT_XlsExportSemik})
        Me.ButtonItem6.Text = "Save XLS / CSV ..."
        '
        'BT_XlsExportTab
        '
        Me.BT_XlsExportTab.Name = "BT_XlsExportTab"
        Me.BT_XlsExportTab.Text = "Delimiter TAB"
        '
        'BT_XlsExportSemik
        '
        Me.BT_XlsExportSemik.Name = "BT_XlsExportSemik"
        Me.BT_XlsExportSemik.Text = "Delimiter ;"
        '
        'BT_XmlExport
        '
        Me.BT_XmlExport.Image = CType(resources.GetObject("BT_XmlExport.Image"), System.Drawing.Image)
        Me.BT_XmlExport.Name = "BT_XmlExport"
        Me.BT_XmlExport.Text = "Save XML"
        '
        'BT_PagePreview
        '
        Me.BT_PagePreview.BeginGroup = True
        Me.BT_PagePreview.Image = CType(resources.GetObject("BT_PagePreview.Image"), System.Drawing.Image)
        Me.BT_PagePreview.Name = "BT_PagePreview"
        Me.BT_PagePreview.Text = "Tabelle Seitenansicht"
        '
        'BT_TablePrint
        '
        Me.BT_TablePrint.Image = CType(resources.GetObject("BT_TablePrint.Image"), System.Drawing.Image)
        Me.BT_TablePrint.Name = "BT_TablePrint"
        Me.BT_TablePrint.Text = "Tabelle Drucken"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.ShowSubItems = False
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4})
        Me.ButtonItem2.Text = "Listen"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Tätigkeiten"
        '
        'ButtonItem_Extras
        '
        Me.ButtonItem_Extras.AutoExpandOnClick = True
        Me.ButtonItem_Extras.Name = "ButtonItem_Extras"
        Me.ButtonItem_Extras.ShowSubItems = False
        Me.ButtonItem_Extras.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_DebugMode, Me.ButtonItem_LogFile, Me.ButtonItem1, Me.ButtonItem3, Me.ButtonItem8, Me.BT_Setup})
        Me.ButtonItem_Extras.Text = "Extras"
        '
        'BT_DebugMode
        '
        Me.BT_DebugMode.AutoCheckOnClick = True
        Me.BT_DebugMode.Name = "BT_DebugMode"
        Me.BT_DebugMode.Text = "Start/Stop Debug Mode"
        '
        'ButtonItem_LogFile
        '
        Me.ButtonItem_LogFile.AutoCheckOnClick = True
        Me.ButtonItem_LogFile.Enabled = False
        Me.ButtonItem_LogFile.Name = "ButtonItem_LogFile"
        Me.ButtonItem_LogFile.Text = "Start/Stop Service Log"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Sreen Resolution"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Test"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.BeginGroup = True
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_ServiceOpenIni, Me.BT_ServiceDelIni})
        Me.ButtonItem8.Text = "Service"
        '
        'BT_ServiceOpenIni
        '
        Me.BT_ServiceOpenIni.BeginGroup = True
        Me.BT_ServiceOpenIni.Name = "BT_ServiceOpenIni"
        Me.BT_ServiceOpenIni.Text = "Open Service Path"
        '
        'BT_ServiceDelIni
        '
        Me.BT_ServiceDelIni.Name = "BT_ServiceDelIni"
        Me.BT_ServiceDelIni.Text = "Delete INI File"
        '
        'BT_Setup
        '
        Me.BT_Setup.BeginGroup = True
        Me.BT_Setup.Image = CType(resources.GetObject("BT_Setup.Image"), System.Drawing.Image)
        Me.BT_Setup.Name = "BT_Setup"
        Me.BT_Setup.Text = "Settings / Options"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.ShowSubItems = False
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Info})
        Me.ButtonItem7.Text = "?"
        '
        'BT_Info
        '
        Me.BT_Info.Name = "BT_Info"
        Me.BT_Info.Text = "Info"
        '
        'LBVersion
        '
        Me.LBVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBVersion.BeginGroup = True
        Me.LBVersion.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LBVersion.Name = "LBVersion"
        Me.LBVersion.Text = "LBVersion"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.GroupPanel1.Controls.Add(Me.LB_NUM4)
        Me.GroupPanel1.Controls.Add(Me.LB_NUM3)
        Me.GroupPanel1.Controls.Add(Me.LB_NUM2)
        Me.GroupPanel1.Controls.Add(Me.LB_NUM1)
        Me.GroupPanel1.Controls.Add(Me.LB_DT2)
        Me.GroupPanel1.Controls.Add(Me.LB_DT1)
        Me.GroupPanel1.Controls.Add(Me.Label_F6)
        Me.GroupPanel1.Controls.Add(Me.Label_F5)
        Me.GroupPanel1.Controls.Add(Me.Label_F4)
        Me.GroupPanel1.Controls.Add(Me.Label_F3)
        Me.GroupPanel1.Controls.Add(Me.Label_F2)
        Me.GroupPanel1.Controls.Add(Me.Label_F1)
        Me.GroupPanel1.Controls.Add(Me.TB_NUM4)
        Me.GroupPanel1.Controls.Add(Me.TB_NUM3)
        Me.GroupPanel1.Controls.Add(Me.TB_NUM2)
        Me.GroupPanel1.Controls.Add(Me.TB_NUM1)
        Me.GroupPanel1.Controls.Add(Me.DateTimeInput_DT2)
        Me.GroupPanel1.Controls.Add(Me.DateTimeInput_DT1)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F6)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F5)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F4)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F2)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F3)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_F1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(117, 123)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(864, 217)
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
        Me.GroupPanel1.TabIndex = 18
        Me.GroupPanel1.Text = "t_Benutzereingaben"
        '
        'LB_NUM4
        '
        Me.LB_NUM4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_NUM4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_NUM4.Location = New System.Drawing.Point(516, 165)
        Me.LB_NUM4.Name = "LB_NUM4"
        Me.LB_NUM4.Size = New System.Drawing.Size(75, 23)
        Me.LB_NUM4.TabIndex = 66
        Me.LB_NUM4.Text = "t_Label_NUM4"
        '
        'LB_NUM3
        '
        Me.LB_NUM3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_NUM3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_NUM3.Location = New System.Drawing.Point(516, 133)
        Me.LB_NUM3.Name = "LB_NUM3"
        Me.LB_NUM3.Size = New System.Drawing.Size(75, 23)
        Me.LB_NUM3.TabIndex = 65
        Me.LB_NUM3.Text = "t_Label_NUM3"
        '
        'LB_NUM2
        '
        Me.LB_NUM2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_NUM2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_NUM2.Location = New System.Drawing.Point(516, 101)
        Me.LB_NUM2.Name = "LB_NUM2"
        Me.LB_NUM2.Size = New System.Drawing.Size(75, 23)
        Me.LB_NUM2.TabIndex = 64
        Me.LB_NUM2.Text = "t_Label_NUM2"
        '
        'LB_NUM1
        '
        Me.LB_NUM1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_NUM1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_NUM1.Location = New System.Drawing.Point(516, 69)
        Me.LB_NUM1.Name = "LB_NUM1"
        Me.LB_NUM1.Size = New System.Drawing.Size(75, 23)
        Me.LB_NUM1.TabIndex = 63
        Me.LB_NUM1.Text = "t_Label_NUM1"
        '
        'LB_DT2
        '
        Me.LB_DT2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_DT2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_DT2.Location = New System.Drawing.Point(516, 37)
        Me.LB_DT2.Name = "LB_DT2"
        Me.LB_DT2.Size = New System.Drawing.Size(75, 23)
        Me.LB_DT2.TabIndex = 62
        Me.LB_DT2.Text = "t_Label_DT2"
        '
        'LB_DT1
        '
        Me.LB_DT1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_DT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_DT1.Location = New System.Drawing.Point(516, 5)
        Me.LB_DT1.Name = "LB_DT1"
        Me.LB_DT1.Size = New System.Drawing.Size(75, 23)
        Me.LB_DT1.TabIndex = 61
        Me.LB_DT1.Text = "t_Label_DT1"
        '
        'Label_F6
        '
        Me.Label_F6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F6.Location = New System.Drawing.Point(8, 165)
        Me.Label_F6.Name = "Label_F6"
        Me.Label_F6.Size = New System.Drawing.Size(75, 23)
        Me.Label_F6.TabIndex = 60
        Me.Label_F6.Text = "t_Label_F6"
        '
        'Label_F5
        '
        Me.Label_F5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F5.Location = New System.Drawing.Point(8, 133)
        Me.Label_F5.Name = "Label_F5"
        Me.Label_F5.Size = New System.Drawing.Size(75, 23)
        Me.Label_F5.TabIndex = 59
        Me.Label_F5.Text = "t_Label_F5"
        '
        'Label_F4
        '
        Me.Label_F4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F4.Location = New System.Drawing.Point(8, 101)
        Me.Label_F4.Name = "Label_F4"
        Me.Label_F4.Size = New System.Drawing.Size(75, 23)
        Me.Label_F4.TabIndex = 58
        Me.Label_F4.Text = "t_Label_F4"
        '
        'Label_F3
        '
        Me.Label_F3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F3.Location = New System.Drawing.Point(8, 69)
        Me.Label_F3.Name = "Label_F3"
        Me.Label_F3.Size = New System.Drawing.Size(75, 23)
        Me.Label_F3.TabIndex = 57
        Me.Label_F3.Text = "t_Label_F3"
        '
        'Label_F2
        '
        Me.Label_F2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F2.Location = New System.Drawing.Point(8, 37)
        Me.Label_F2.Name = "Label_F2"
        Me.Label_F2.Size = New System.Drawing.Size(75, 23)
        Me.Label_F2.TabIndex = 56
        Me.Label_F2.Text = "t_Label_F2"
        '
        'Label_F1
        '
        Me.Label_F1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_F1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_F1.Location = New System.Drawing.Point(8, 5)
        Me.Label_F1.Name = "Label_F1"
        Me.Label_F1.Size = New System.Drawing.Size(75, 23)
        Me.Label_F1.TabIndex = 55
        Me.Label_F1.Text = "t_Label_F1"
        '
        'TB_NUM4
        '
        '
        '
        '
        Me.TB_NUM4.Border.Class = "TextBoxBorder"
        Me.TB_NUM4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_NUM4.ButtonCustom.Image = CType(resources.GetObject("TB_NUM4.ButtonCustom.Image"), System.Drawing.Image)
        Me.TB_NUM4.ButtonCustom.Visible = True
        Me.TB_NUM4.FocusHighlightEnabled = True
        Me.TB_NUM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NUM4.Location = New System.Drawing.Point(696, 163)
        Me.TB_NUM4.Name = "TB_NUM4"
        Me.TB_NUM4.Size = New System.Drawing.Size(152, 26)
        Me.TB_NUM4.TabIndex = 20
        Me.TB_NUM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_NUM3
        '
        '
        '
        '
        Me.TB_NUM3.Border.Class = "TextBoxBorder"
        Me.TB_NUM3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_NUM3.ButtonCustom.Image = CType(resources.GetObject("TB_NUM3.ButtonCustom.Image"), System.Drawing.Image)
        Me.TB_NUM3.ButtonCustom.Visible = True
        Me.TB_NUM3.FocusHighlightEnabled = True
        Me.TB_NUM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NUM3.Location = New System.Drawing.Point(696, 131)
        Me.TB_NUM3.Name = "TB_NUM3"
        Me.TB_NUM3.Size = New System.Drawing.Size(152, 26)
        Me.TB_NUM3.TabIndex = 19
        Me.TB_NUM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_NUM2
        '
        '
        '
        '
        Me.TB_NUM2.Border.Class = "TextBoxBorder"
        Me.TB_NUM2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_NUM2.ButtonCustom.Image = CType(resources.GetObject("TB_NUM2.ButtonCustom.Image"), System.Drawing.Image)
        Me.TB_NUM2.ButtonCustom.Visible = True
        Me.TB_NUM2.FocusHighlightEnabled = True
        Me.TB_NUM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NUM2.Location = New System.Drawing.Point(696, 99)
        Me.TB_NUM2.Name = "TB_NUM2"
        Me.TB_NUM2.Size = New System.Drawing.Size(152, 26)
        Me.TB_NUM2.TabIndex = 18
        Me.TB_NUM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_NUM1
        '
        '
        '
        '
        Me.TB_NUM1.Border.Class = "TextBoxBorder"
        Me.TB_NUM1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_NUM1.ButtonCustom.Image = CType(resources.GetObject("TB_NUM1.ButtonCustom.Image"), System.Drawing.Image)
        Me.TB_NUM1.ButtonCustom.Visible = True
        Me.TB_NUM1.FocusHighlightEnabled = True
        Me.TB_NUM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NUM1.Location = New System.Drawing.Point(696, 67)
        Me.TB_NUM1.Name = "TB_NUM1"
        Me.TB_NUM1.Size = New System.Drawing.Size(152, 26)
        Me.TB_NUM1.TabIndex = 17
        Me.TB_NUM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimeInput_DT2
        '
        Me.DateTimeInput_DT2.AllowEmptyState = False
        '
        '
        '
        Me.DateTimeInput_DT2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput_DT2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT2.ButtonClear.Visible = True
        Me.DateTimeInput_DT2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput_DT2.ButtonDropDown.Visible = True
        Me.DateTimeInput_DT2.FocusHighlightEnabled = True
        Me.DateTimeInput_DT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeInput_DT2.IsPopupCalendarOpen = False
        Me.DateTimeInput_DT2.Location = New System.Drawing.Point(696, 35)
        '
        '
        '
        Me.DateTimeInput_DT2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput_DT2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT2.MonthCalendar.DisplayMonth = New Date(2013, 4, 1, 0, 0, 0, 0)
        Me.DateTimeInput_DT2.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInput_DT2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput_DT2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput_DT2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput_DT2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT2.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput_DT2.Name = "DateTimeInput_DT2"
        Me.DateTimeInput_DT2.Size = New System.Drawing.Size(152, 26)
        Me.DateTimeInput_DT2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInput_DT2.TabIndex = 16
        '
        'DateTimeInput_DT1
        '
        Me.DateTimeInput_DT1.AllowEmptyState = False
        '
        '
        '
        Me.DateTimeInput_DT1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput_DT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT1.ButtonClear.Visible = True
        Me.DateTimeInput_DT1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput_DT1.ButtonDropDown.Visible = True
        Me.DateTimeInput_DT1.FocusHighlightEnabled = True
        Me.DateTimeInput_DT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeInput_DT1.IsPopupCalendarOpen = False
        Me.DateTimeInput_DT1.Location = New System.Drawing.Point(696, 3)
        '
        '
        '
        Me.DateTimeInput_DT1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput_DT1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT1.MonthCalendar.DisplayMonth = New Date(2013, 4, 1, 0, 0, 0, 0)
        Me.DateTimeInput_DT1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInput_DT1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput_DT1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput_DT1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput_DT1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput_DT1.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput_DT1.Name = "DateTimeInput_DT1"
        Me.DateTimeInput_DT1.Size = New System.Drawing.Size(152, 26)
        Me.DateTimeInput_DT1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInput_DT1.TabIndex = 15
        '
        'TextBoxX_F6
        '
        '
        '
        '
        Me.TextBoxX_F6.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F6.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F6.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F6.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F6.ButtonCustom2.Text = "..."
        Me.TextBoxX_F6.ButtonCustom2.Visible = True
        Me.TextBoxX_F6.FocusHighlightEnabled = True
        Me.TextBoxX_F6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F6.Location = New System.Drawing.Point(142, 163)
        Me.TextBoxX_F6.Name = "TextBoxX_F6"
        Me.TextBoxX_F6.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F6.TabIndex = 14
        Me.TextBoxX_F6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX_F5
        '
        '
        '
        '
        Me.TextBoxX_F5.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F5.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F5.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F5.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F5.ButtonCustom2.Text = "..."
        Me.TextBoxX_F5.ButtonCustom2.Visible = True
        Me.TextBoxX_F5.FocusHighlightEnabled = True
        Me.TextBoxX_F5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F5.Location = New System.Drawing.Point(142, 131)
        Me.TextBoxX_F5.Name = "TextBoxX_F5"
        Me.TextBoxX_F5.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F5.TabIndex = 13
        Me.TextBoxX_F5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX_F4
        '
        '
        '
        '
        Me.TextBoxX_F4.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F4.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F4.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F4.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F4.ButtonCustom2.Text = "..."
        Me.TextBoxX_F4.ButtonCustom2.Visible = True
        Me.TextBoxX_F4.FocusHighlightEnabled = True
        Me.TextBoxX_F4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F4.Location = New System.Drawing.Point(142, 99)
        Me.TextBoxX_F4.Name = "TextBoxX_F4"
        Me.TextBoxX_F4.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F4.TabIndex = 3
        Me.TextBoxX_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX_F2
        '
        '
        '
        '
        Me.TextBoxX_F2.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F2.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F2.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F2.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F2.ButtonCustom2.Text = "..."
        Me.TextBoxX_F2.ButtonCustom2.Visible = True
        Me.TextBoxX_F2.FocusHighlightEnabled = True
        Me.TextBoxX_F2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F2.Location = New System.Drawing.Point(142, 35)
        Me.TextBoxX_F2.Name = "TextBoxX_F2"
        Me.TextBoxX_F2.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F2.TabIndex = 1
        Me.TextBoxX_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX_F3
        '
        '
        '
        '
        Me.TextBoxX_F3.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F3.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F3.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F3.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F3.ButtonCustom2.Text = "..."
        Me.TextBoxX_F3.ButtonCustom2.Visible = True
        Me.TextBoxX_F3.FocusHighlightEnabled = True
        Me.TextBoxX_F3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F3.Location = New System.Drawing.Point(142, 67)
        Me.TextBoxX_F3.Name = "TextBoxX_F3"
        Me.TextBoxX_F3.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F3.TabIndex = 2
        Me.TextBoxX_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX_F1
        '
        '
        '
        '
        Me.TextBoxX_F1.Border.Class = "TextBoxBorder"
        Me.TextBoxX_F1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX_F1.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_F1.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_F1.ButtonCustom.Visible = True
        '
        '
        '
        Me.TextBoxX_F1.ButtonCustom2.Text = "..."
        Me.TextBoxX_F1.ButtonCustom2.Visible = True
        Me.TextBoxX_F1.FocusHighlightEnabled = True
        Me.TextBoxX_F1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_F1.Location = New System.Drawing.Point(142, 3)
        Me.TextBoxX_F1.Name = "TextBoxX_F1"
        Me.TextBoxX_F1.Size = New System.Drawing.Size(351, 26)
        Me.TextBoxX_F1.TabIndex = 0
        Me.TextBoxX_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX_Save
        '
        Me.ButtonX_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Save.Image = CType(resources.GetObject("ButtonX_Save.Image"), System.Drawing.Image)
        Me.ButtonX_Save.Location = New System.Drawing.Point(806, 346)
        Me.ButtonX_Save.Name = "ButtonX_Save"
        Me.ButtonX_Save.Size = New System.Drawing.Size(166, 50)
        Me.ButtonX_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Save.TabIndex = 19
        Me.ButtonX_Save.Text = "t_ButtonSave"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.PanelDemo)
        Me.GroupPanel2.Controls.Add(Me.dgv1)
        Me.GroupPanel2.Controls.Add(Me.BindingNavigatorEx1)
        Me.GroupPanel2.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(9, 402)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(1079, 368)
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
        Me.GroupPanel2.TabIndex = 20
        Me.GroupPanel2.Text = "t_Datenmonitor"
        '
        'PanelDemo
        '
        Me.PanelDemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelDemo.BackColor = System.Drawing.Color.Black
        Me.PanelDemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDemo.Controls.Add(Me.Label3)
        Me.PanelDemo.Location = New System.Drawing.Point(152, 215)
        Me.PanelDemo.Name = "PanelDemo"
        Me.PanelDemo.Size = New System.Drawing.Size(449, 39)
        Me.PanelDemo.TabIndex = 96
        Me.PanelDemo.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(37, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(375, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "DemoVersion - Demo Version - Demo Version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgv1
        '
        Me.dgv1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Location = New System.Drawing.Point(184, 119)
        Me.dgv1.Name = "dgv1"
        Me.dgv1.RowTemplate.Height = 24
        Me.dgv1.Size = New System.Drawing.Size(705, 98)
        Me.dgv1.TabIndex = 22
        Me.dgv1.TabStop = False
        Me.dgv1.Visible = False
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AddNewRecordButton = Me.BindingNavigatorAddNewItem
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.BindingSource = Me.BindingSource1
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.DeleteButton = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.IsMaximized = False
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(1073, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.BindingNavigatorEx1.TabIndex = 1
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "-1"
        Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TimeStamp, Me.User, Me.TypId, Me.MachineLocation, Me.F1, Me.F2, Me.F3, Me.F4, Me.F5, Me.F6, Me.DT1, Me.DT2, Me.NUM1, Me.NUM2, Me.NUM3, Me.NUM4})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(11, 36)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        Me.DataGridViewX1.Size = New System.Drawing.Size(1057, 299)
        Me.DataGridViewX1.TabIndex = 0
        Me.DataGridViewX1.TabStop = False
        '
        'TimeStamp
        '
        Me.TimeStamp.DataPropertyName = "TimeStamp"
        Me.TimeStamp.HeaderText = "TimeStamp"
        Me.TimeStamp.Name = "TimeStamp"
        Me.TimeStamp.ReadOnly = True
        '
        'User
        '
        Me.User.DataPropertyName = "User"
        Me.User.HeaderText = "User"
        Me.User.Name = "User"
        Me.User.ReadOnly = True
        '
        'TypId
        '
        Me.TypId.DataPropertyName = "TypId"
        Me.TypId.HeaderText = "TypId"
        Me.TypId.Name = "TypId"
        Me.TypId.ReadOnly = True
        '
        'MachineLocation
        '
        Me.MachineLocation.DataPropertyName = "MachineLocation"
        Me.MachineLocation.HeaderText = "MachineLocation"
        Me.MachineLocation.Name = "MachineLocation"
        Me.MachineLocation.ReadOnly = True
        '
        'F1
        '
        Me.F1.DataPropertyName = "F1"
        Me.F1.HeaderText = "F1"
        Me.F1.Name = "F1"
        Me.F1.ReadOnly = True
        '
        'F2
        '
        Me.F2.DataPropertyName = "F2"
        Me.F2.HeaderText = "F2"
        Me.F2.Name = "F2"
        Me.F2.ReadOnly = True
        '
        'F3
        '
        Me.F3.DataPropertyName = "F3"
        Me.F3.HeaderText = "F3"
        Me.F3.Name = "F3"
        Me.F3.ReadOnly = True
        '
        'F4
        '
        Me.F4.DataPropertyName = "F4"
        Me.F4.HeaderText = "F4"
        Me.F4.Name = "F4"
        Me.F4.ReadOnly = True
        '
        'F5
        '
        Me.F5.DataPropertyName = "F5"
        Me.F5.HeaderText = "F5"
        Me.F5.Name = "F5"
        Me.F5.ReadOnly = True
        '
        'F6
        '
        Me.F6.DataPropertyName = "F6"
        Me.F6.HeaderText = "F6"
        Me.F6.Name = "F6"
        Me.F6.ReadOnly = True
        '
        'DT1
        '
        Me.DT1.DataPropertyName = "DT1"
        Me.DT1.HeaderText = "DT1"
        Me.DT1.Name = "DT1"
        Me.DT1.ReadOnly = True
        '
        'DT2
        '
        Me.DT2.DataPropertyName = "DT2"
        Me.DT2.HeaderText = "DT2"
        Me.DT2.Name = "DT2"
        Me.DT2.ReadOnly = True
        '
        'NUM1
        '
        Me.NUM1.DataPropertyName = "NUM1"
        Me.NUM1.HeaderText = "NUM1"
        Me.NUM1.Name = "NUM1"
        Me.NUM1.ReadOnly = True
        '
        'NUM2
        '
        Me.NUM2.DataPropertyName = "NUM2"
        Me.NUM2.HeaderText = "NUM2"
        Me.NUM2.Name = "NUM2"
        Me.NUM2.ReadOnly = True
        '
        'NUM3
        '
        Me.NUM3.DataPropertyName = "NUM3"
        Me.NUM3.HeaderText = "NUM3"
        Me.NUM3.Name = "NUM3"
        Me.NUM3.ReadOnly = True
        '
        'NUM4
        '
        Me.NUM4.DataPropertyName = "NUM4"
        Me.NUM4.HeaderText = "NUM4"
        Me.NUM4.Name = "NUM4"
        Me.NUM4.ReadOnly = True
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.TB_Location)
        Me.GroupPanel3.Controls.Add(Me.TB_User)
        Me.GroupPanel3.Controls.Add(Me.TB_Type)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(117, 31)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(496, 63)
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
        Me.GroupPanel3.Style.CornerDiameter = 4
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
        Me.GroupPanel3.TabIndex = 21
        Me.GroupPanel3.Text = "Start"
        '
        'TB_Location
        '
        '
        '
        '
        Me.TB_Location.Border.Class = "TextBoxBorder"
        Me.TB_Location.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Location.FocusHighlightEnabled = True
        Me.TB_Location.Location = New System.Drawing.Point(307, 4)
        Me.TB_Location.Name = "TB_Location"
        Me.TB_Location.PreventEnterBeep = True
        Me.TB_Location.Size = New System.Drawing.Size(142, 20)
        Me.TB_Location.TabIndex = 2
        Me.TB_Location.TabStop = False
        Me.TB_Location.WatermarkText = "Location"
        '
        'TB_User
        '
        '
        '
        '
        Me.TB_User.Border.Class = "TextBoxBorder"
        Me.TB_User.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_User.FocusHighlightEnabled = True
        Me.TB_User.Location = New System.Drawing.Point(159, 4)
        Me.TB_User.Name = "TB_User"
        Me.TB_User.PreventEnterBeep = True
        Me.TB_User.Size = New System.Drawing.Size(142, 20)
        Me.TB_User.TabIndex = 1
        Me.TB_User.TabStop = False
        Me.TB_User.Text = "User1"
        Me.TB_User.WatermarkText = "User"
        '
        'TB_Type
        '
        '
        '
        '
        Me.TB_Type.Border.Class = "TextBoxBorder"
        Me.TB_Type.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Type.FocusHighlightEnabled = True
        Me.TB_Type.Location = New System.Drawing.Point(11, 4)
        Me.TB_Type.Name = "TB_Type"
        Me.TB_Type.PreventEnterBeep = True
        Me.TB_Type.Size = New System.Drawing.Size(142, 20)
        Me.TB_Type.TabIndex = 0
        Me.TB_Type.TabStop = False
        Me.TB_Type.Text = "BDEProject127-WIN"
        Me.TB_Type.WatermarkText = "Type"
        '
        'ReflectionLabel1
        '
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(679, 31)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(409, 70)
        Me.ReflectionLabel1.TabIndex = 22
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>(c) Contoso </i><font color=""#B02B2C"">BDE Project127 WIN" & _
            "</font></font></b>"
        '
        'PanelEx_Sql
        '
        Me.PanelEx_Sql.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelEx_Sql.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx_Sql.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.PanelEx_Sql.Controls.Add(Me.RB_SqlConnection)
        Me.PanelEx_Sql.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx_Sql.Location = New System.Drawing.Point(128, 346)
        Me.PanelEx_Sql.Name = "PanelEx_Sql"
        Me.PanelEx_Sql.Size = New System.Drawing.Size(163, 26)
        Me.PanelEx_Sql.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx_Sql.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx_Sql.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx_Sql.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx_Sql.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx_Sql.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx_Sql.Style.GradientAngle = 90
        Me.PanelEx_Sql.TabIndex = 29
        Me.PanelEx_Sql.Visible = False
        '
        'RB_SqlConnection
        '
        Me.RB_SqlConnection.AutoCheck = False
        Me.RB_SqlConnection.AutoSize = True
        Me.RB_SqlConnection.BackColor = System.Drawing.Color.Transparent
        Me.RB_SqlConnection.Checked = True
        Me.RB_SqlConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SqlConnection.Location = New System.Drawing.Point(3, 3)
        Me.RB_SqlConnection.Name = "RB_SqlConnection"
        Me.RB_SqlConnection.Size = New System.Drawing.Size(119, 17)
        Me.RB_SqlConnection.TabIndex = 2
        Me.RB_SqlConnection.Text = "SQL Mode Running"
        Me.RB_SqlConnection.UseVisualStyleBackColor = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(9, 142)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 33
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Start"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(9, 192)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX2.TabIndex = 34
        Me.ButtonX2.TabStop = False
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(9, 242)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX3.TabIndex = 35
        Me.ButtonX3.TabStop = False
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(9, 292)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX4.TabIndex = 36
        Me.ButtonX4.TabStop = False
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(987, 142)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX5.TabIndex = 37
        Me.ButtonX5.TabStop = False
        Me.ButtonX5.Text = "Stop"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(987, 194)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX6.TabIndex = 38
        Me.ButtonX6.TabStop = False
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(987, 244)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX7.TabIndex = 39
        Me.ButtonX7.TabStop = False
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(987, 292)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(102, 44)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX8.TabIndex = 40
        Me.ButtonX8.TabStop = False
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar2.IsMaximized = False
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem_DataFile})
        Me.Bar2.ItemSpacing = 5
        Me.Bar2.Location = New System.Drawing.Point(0, 786)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(1101, 20)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar2.TabIndex = 44
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'LabelItem_DataFile
        '
        Me.LabelItem_DataFile.Name = "LabelItem_DataFile"
        Me.LabelItem_DataFile.Text = "DATA.xml"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1101, 806)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.ButtonX8)
        Me.Controls.Add(Me.ButtonX7)
        Me.Controls.Add(Me.ButtonX6)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ButtonX4)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.PanelEx_Sql)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.ButtonX_Save)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "Form1"
        Me.Text = "Project127 BDE WIN"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.DateTimeInput_DT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInput_DT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel2.ResumeLayout(False)
        Me.PanelDemo.ResumeLayout(False)
        Me.PanelDemo.PerformLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel3.ResumeLayout(False)
        Me.PanelEx_Sql.ResumeLayout(False)
        Me.PanelEx_Sql.PerformLayout()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
