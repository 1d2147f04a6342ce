Imports DevComponents.DotNetBar
Imports System.Globalization.DateTimeFormatInfo
Imports System.Data.OleDb
Imports System.Resources
Imports System.IO.File
Imports System.IO.StreamWriter
Imports System.Data.SqlClient
Imports System.Drawing.Color
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'File
    Public Shared gb_FileConfigName As String = Application.UserAppDataPath & "\BDEProject127.ini"
    ''' <summary>
    ''' These are Shared, not Const, so any code can reassign them. Keep the two values different
    ''' from each other.
    ''' </summary>
    Public Shared OpenNoDatabase As Integer = 0
    ''' <summary>
    ''' SaveRecord passes a new row on to Modul_SQL only when OpenMode equals this value. With any
    ''' other value, such as OpenNoDatabase, the row stays in DataTable_DT1 alone.
    ''' </summary>
    Public Shared OpenSql As Integer = 1
    ''' <summary>
    ''' This holds Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Public Shared Erfassungstyp As String
    Friend Shared FileSerialNo As String = "AESK578.DAT"
    ''' <summary>
    ''' As a .NET standard numeric format, G5 keeps at most five significant digits. For example,
    ''' 1234 gives "1234" and 123456 gives "1.2346E+05".
    ''' </summary>
    Friend Shared FileSerialNoDigits As String = "G5"
    'Other Gloabels
    Public Shared Demo_Max As Integer = 12
    ' Sql
    Public Shared LoggingSoftwareStartStop As Boolean = True
    'F1-NUM4 Values are restored after being written to database
    Public Shared HoldValues_F1 As Boolean = False
    ''' <summary>
    ''' Each flag is Shared, so it holds one value for the whole process, not one per form.
    ''' </summary>
    Public Shared HoldValues_F2 As Boolean = False
    ''' <summary>
    ''' ReadINIValues sets each flag from a line such as "HoldValues_F3: True". After a save,
    ''' SaveRecord leaves an input as it is when its flag is True. Otherwise it empties the input,
    ''' or for DT1 and DT2 puts the date back to Now, so held values carry into the next record.
    ''' </summary>
    Public Shared HoldValues_F3 As Boolean = False
    Public Shared HoldValues_F4 As Boolean = False
    Public Shared HoldValues_F5 As Boolean = False
    Public Shared HoldValues_F6 As Boolean = False
    Public Shared HoldValues_DT1 As Boolean = False
    Public Shared HoldValues_DT2 As Boolean = False
    Public Shared HoldValues_NUM1 As Boolean = False
    Public Shared HoldValues_NUM2 As Boolean = False
    Public Shared HoldValues_NUM3 As Boolean = False
    Public Shared HoldValues_NUM4 As Boolean = False
    'SQL Connection
    Public Shared gbConnectionFileName As String = "SQLConnection.ini"

    ' Mapping Input/Output
    Public Shared SQLTable As String = "BDEData"
    ''' <summary>
    ''' These names pair one to one with the grid columns TimeStamp to NUM4 declared above. Change
    ''' both sides together.
    ''' </summary>
    Public Shared SQLFieldName_Date As String = "xDate"
    Public Shared SQLFieldname_User As String = "xUserId"
    Public Shared SQLFieldName_Typ As String = "xType"
    ''' <summary>
    ''' The config key for this field is "SQLFieldMachineLocation", without the "Name_" the other
    ''' field keys have. "SQLFieldName_User" sets SQLFieldname_User, so the keys don't match the
    ''' field names letter for letter.
    ''' </summary>
    Public Shared SQLFieldName_MachineLocation As String = ""
    Public Shared SQLFieldname_F1 As String = "xJobId"
    Public Shared SQLFieldname_F2 As String = ""
    Public Shared SQLFieldname_F3 As String = "xOrderNo"
    Public Shared SQLFieldname_F4 As String = "xToDo"
    Public Shared SQLFieldname_F5 As String = "xInfo"
    Public Shared SQLFieldname_F6 As String = ""
    Public Shared SQLFieldname_DT1 As String = ""
    Public Shared SQLFieldname_DT2 As String = ""
    Public Shared SQLFieldname_NUM1 As String = ""
    Public Shared SQLFieldname_NUM2 As String = ""
    Public Shared SQLFieldname_NUM3 As String = ""
    Public Shared SQLFieldname_NUM4 As String = ""

    'Dataset
    ''' <summary>
    ''' Shared initializers run in declaration order, so DataSet_DS1 must stay above DataTable_DT1.
    ''' Moved below it, it would still be Nothing when Tables.Add runs.
    ''' </summary>
    Public Shared DataSet_DS1 As New DataSet
    ''' <summary>
    ''' The table is named "Table1". Being Shared, this one table is common to every Form1 instance.
    ''' </summary>
    Public Shared DataTable_DT1 As DataTable = DataSet_DS1.Tables.Add("Table1")
    'Erfassungstyp List
    Public Shared GBListeTaetigkeiten As New System.Collections.Specialized.StringCollection()

    'Lizenz
    Private LicenseValid As Boolean = False

    ''' <summary>
    ''' The order matters here. The default headers go in first so that ReadINIValues can overwrite
    ''' them with COLUMN lines. The DataTable columns are made from the grid columns after that.
    ''' CheckLabels runs last, so the labels copy the final headers and visibility.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupPanel1.Text = Class1.t_Benutzereingaben
        GroupPanel2.Text = Class1.t_Datenmonitor
        ButtonX_Save.Text = Class1.t_ButtonSave
        LBVersion.Text = Class1.t_languageLabel & Class1.t_version

        ' Standard-Spaltennamen
        F1.HeaderText = Class1.t_DefF1
        F2.HeaderText = Class1.t_DefF2
        F3.HeaderText = Class1.t_DefF3
        F4.HeaderText = Class1.t_DefF4
        F5.HeaderText = Class1.t_DefF5
        F6.HeaderText = Class1.t_DefF6
        DT1.HeaderText = Class1.t_DefDT1
        NUM3.HeaderText = Class1.t_DefNUM3
        NUM4.HeaderText = Class1.t_DefNUM4

        ReadINIValues()
        ' Loads the list from whatever file LabelItem_DataFile names at this point.
        ReadListFile()

        ' DataTable: eine Spalte je Spalte im DataGridView
        If DataTable_DT1.Columns.Count = 0 Then
            For Each tmpDgvX As DataGridViewColumn In DataGridViewX1.Columns
                ' The column type follows the grid column's Name, but the DataTable column is
                ' named after its DataPropertyName. SaveRecord sets the row by "TimeStamp",
                ' "User", "TypId", "MachineLocation", "F1" to "F6", "DT1", "DT2" and "NUM1" to
                ' "NUM4", so those must be the DataPropertyNames.
                Select Case tmpDgvX.Name
                    Case "TimeStamp", "DT1", "DT2"
                        DataTable_DT1.Columns.Add(tmpDgvX.DataPropertyName, GetType(DateTime))
                    Case "NUM1", "NUM2", "NUM3", "NUM4"
                        DataTable_DT1.Columns.Add(tmpDgvX.DataPropertyName, GetType(Double))
                    Case Else
                        DataTable_DT1.Columns.Add(tmpDgvX.DataPropertyName, GetType(String))
                End Select
            Next
        End If
        ' The grid keeps its designed columns, each finding its data through DataPropertyName,
        ' instead of building its own columns from the table.
        DataGridViewX1.AutoGenerateColumns = False
        ' SaveRecord adds rows through BindingSource1, so the grid shows each row as soon as it is
        ' committed.
        BindingSource1.DataSource = DataTable_DT1
        DataGridViewX1.DataSource = BindingSource1

        CheckLabels()
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim mylic As New ClassLicense20
        ' LicenseValid is False from its declaration until this line. Shown comes after Load, so
        ' the demo limit in SaveRecord is decided by this result.
        LicenseValid = mylic.CheckLicenseFile
        PanelDemo.Visible = Not LicenseValid

        ' This row is logged after the license check, so in demo mode it counts toward Demo_Max.
        ' Once the table holds that many rows, it is refused with a message.
        If LoggingSoftwareStartStop Then SaveRecord("Software Start")
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This goes through SaveRecord like any other record, so in demo mode with a full table
        ' the closing form shows the limit message first. Nothing here cancels the close.
        If LoggingSoftwareStartStop Then SaveRecord("Software Stop")
    End Sub

    ''' <summary>
    ''' Labels and inputs follow the grid's column headers and visibility.
    ''' </summary>
    Friend Sub CheckLabels()
        Form3_Setup.CheckLabelText("F1", Label_F1, TextBoxX_F1)
        Form3_Setup.CheckLabelText("F2", Label_F2, TextBoxX_F2)
        Form3_Setup.CheckLabelText("F3", Label_F3, TextBoxX_F3)
        Form3_Setup.CheckLabelText("F4", Label_F4, TextBoxX_F4)
        Form3_Setup.CheckLabelText("F5", Label_F5, TextBoxX_F5)
        Form3_Setup.CheckLabelText("F6", Label_F6, TextBoxX_F6)
        Form3_Setup.CheckLabelText("NUM1", LB_NUM1, TB_NUM1)
        Form3_Setup.CheckLabelText("NUM2", LB_NUM2, TB_NUM2)
        Form3_Setup.CheckLabelText("NUM3", LB_NUM3, TB_NUM3)
        Form3_Setup.CheckLabelText("NUM4", LB_NUM4, TB_NUM4)

        ' The two date fields are not passed to CheckLabelText. Here a hidden DT1 or DT2 column
        ' greys out its label and DateTimeInput, and the label takes the column's header.
        LB_DT1.Text = DT1.HeaderText
        LB_DT1.Enabled = DT1.Visible
        DateTimeInput_DT1.Enabled = DT1.Visible
        LB_DT2.Text = DT2.HeaderText
        LB_DT2.Enabled = DT2.Visible
        DateTimeInput_DT2.Enabled = DT2.Visible
    End Sub

    ''' <summary>
    ''' Liest die Datei, die Form3_Setup.SaveINIValues schreibt. Fehlt sie, bleiben die Standardwerte.
    ''' </summary>
    Private Sub ReadINIValues()
        If Not IO.File.Exists(gb_FileConfigName) Then Exit Sub

        For Each line As String In IO.File.ReadAllLines(gb_FileConfigName)
            ' Each line is split at its first ": ". For example, "SQLTable: BDEData" gives key
            ' "SQLTable" and value "BDEData"; any later ": " stays in the value. Lines without ":
            ' " are skipped, and keys the Select doesn't list are ignored.
            Dim pos As Integer = line.IndexOf(": ")
            If pos < 0 Then Continue For
            Dim myValue As String = line.Substring(pos + 2)

            Select Case line.Substring(0, pos)
                Case "COLUMN"
                    ' DisplayIndex:Name:HeaderText:Visible:Width
                    Dim teile() As String = myValue.Split(":"c)
                    Dim tmpDgvX As DataGridViewColumn = DataGridViewX1.Columns(teile(1))
                    tmpDgvX.DisplayIndex = CInt(teile(0))
                    tmpDgvX.HeaderText = String.Join(":", teile, 2, teile.Length - 4)
                    tmpDgvX.Visible = CBool(teile(teile.Length - 2))
                    tmpDgvX.Width = CInt(teile(teile.Length - 1))
                ' CBool accepts "True" and "False" in any case, and numbers, where zero gives
                ' False. Other text throws InvalidCastException, which nothing in this method
                ' catches.
                Case "HoldValues_F1" : HoldValues_F1 = CBool(myValue)
                Case "HoldValues_F2" : HoldValues_F2 = CBool(myValue)
                Case "HoldValues_F3" : HoldValues_F3 = CBool(myValue)
                Case "HoldValues_F4" : HoldValues_F4 = CBool(myValue)
                Case "HoldValues_F5" : HoldValues_F5 = CBool(myValue)
                Case "HoldValues_F6" : HoldValues_F6 = CBool(myValue)
                Case "HoldValues_DT1" : HoldValues_DT1 = CBool(myValue)
                Case "HoldValues_DT2" : HoldValues_DT2 = CBool(myValue)
                Case "HoldValues_NUM1" : HoldValues_NUM1 = CBool(myValue)
                Case "HoldValues_NUM2" : HoldValues_NUM2 = CBool(myValue)
                Case "HoldValues_NUM3" : HoldValues_NUM3 = CBool(myValue)
                Case "HoldValues_NUM4" : HoldValues_NUM4 = CBool(myValue)
                Case "SQLTable" : SQLTable = myValue
                Case "SQLFieldName_Date" : SQLFieldName_Date = myValue
                Case "SQLFieldName_User" : SQLFieldname_User = myValue
                Case "SQLFieldName_Typ" : SQLFieldName_Typ = myValue
                Case "SQLFieldMachineLocation" : SQLFieldName_MachineLocation = myValue
                Case "SQLFieldName_F1" : SQLFieldname_F1 = myValue
                Case "SQLFieldName_F2" : SQLFieldname_F2 = myValue
                Case "SQLFieldName_F3" : SQLFieldname_F3 = myValue
                Case "SQLFieldName_F4" : SQLFieldname_F4 = myValue
                Case "SQLFieldName_F5" : SQLFieldname_F5 = myValue
                Case "SQLFieldName_F6" : SQLFieldname_F6 = myValue
                Case "SQLFieldName_DT1" : SQLFieldname_DT1 = myValue
                Case "SQLFieldName_DT2" : SQLFieldname_DT2 = myValue
                Case "SQLFieldName_NUM1" : SQLFieldname_NUM1 = myValue
                Case "SQLFieldName_NUM2" : SQLFieldname_NUM2 = myValue
                Case "SQLFieldName_NUM3" : SQLFieldname_NUM3 = myValue
                Case "SQLFieldName_NUM4" : SQLFieldname_NUM4 = myValue
                Case "LoggingSoftwareStartStop" : LoggingSoftwareStartStop = CBool(myValue)
                ' A hotkey's text is also the type its button saves under, see
                ' ButtonX_Hotkey_Click. An empty value leaves that button doing nothing.
                Case "Hotkey1" : ButtonX1.Text = myValue
                Case "Hotkey2" : ButtonX2.Text = myValue
                Case "Hotkey3" : ButtonX3.Text = myValue
                Case "Hotkey4" : ButtonX4.Text = myValue
                Case "Hotkey5" : ButtonX5.Text = myValue
                Case "Hotkey6" : ButtonX6.Text = myValue
                Case "Hotkey7" : ButtonX7.Text = myValue
                Case "Hotkey8" : ButtonX8.Text = myValue
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Die Liste der Tätigkeiten steht in der Datei, die Form_Add_Wg anzeigt, ein Eintrag je Zeile.
    ''' </summary>
    Private Sub ReadListFile()
        ' With LabelItem_DataFile.Text "Daten" this reads "Daten.conf", relative to the current
        ' folder unless the text holds a full path.
        Dim myListFile As String = LabelItem_DataFile.Text & ".conf"
        If IO.File.Exists(myListFile) Then
            ' The list is cleared first so a second read replaces it instead of adding to it. If
            ' the file is missing, the Shared list keeps what it held, which is empty at first.
            GBListeTaetigkeiten.Clear()
            GBListeTaetigkeiten.AddRange(IO.File.ReadAllLines(myListFile))
        End If
    End Sub

    ''' <summary>
    ''' Erfasst einen Datensatz mit dem Erfassungstyp myTyp aus den Eingaben.
    ''' </summary>
    Private Sub SaveRecord(ByVal myTyp As String)
        ' The limit counts every row of the Shared table, including the start and stop log rows.
        ' With Demo_Max 12, the 13th save finds 12 rows and is refused.
        If Not LicenseValid AndAlso DataTable_DT1.Rows.Count >= Demo_Max Then
            MessageBox.Show(Label3.Text & vbNewLine & "Max. " & Demo_Max, "Demo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Erfassungstyp = myTyp
        ' With a DataTable as DataSource, AddNew returns a DataRowView for a row that joins
        ' DataTable_DT1 only at EndEdit below.
        Dim myRow As DataRowView = BindingSource1.AddNew()
        myRow("TimeStamp") = Now
        myRow("User") = TB_User.Text
        myRow("TypId") = Erfassungstyp
        myRow("MachineLocation") = TB_Location.Text
        myRow("F1") = TextBoxX_F1.Text
        myRow("F2") = TextBoxX_F2.Text
        myRow("F3") = TextBoxX_F3.Text
        myRow("F4") = TextBoxX_F4.Text
        myRow("F5") = TextBoxX_F5.Text
        myRow("F6") = TextBoxX_F6.Text
        myRow("DT1") = DateTimeInput_DT1.Value
        myRow("DT2") = DateTimeInput_DT2.Value
        ' NumValue gives a Double or DBNull, and the Double columns accept both. An empty box
        ' therefore stores no number rather than zero.
        myRow("NUM1") = NumValue(TB_NUM1.Text)
        myRow("NUM2") = NumValue(TB_NUM2.Text)
        myRow("NUM3") = NumValue(TB_NUM3.Text)
        myRow("NUM4") = NumValue(TB_NUM4.Text)
        ' Commits the new row. Until then it is not counted in DataTable_DT1.Rows, which the demo
        ' limit reads.
        myRow.EndEdit()
        BindingSource1.ResetBindings(False)

        ' Inputs are cleared only after the row holds their values, so clearing them can't change
        ' the saved record.
        If Not HoldValues_F1 Then TextBoxX_F1.Text = ""
        If Not HoldValues_F2 Then TextBoxX_F2.Text = ""
        If Not HoldValues_F3 Then TextBoxX_F3.Text = ""
        If Not HoldValues_F4 Then TextBoxX_F4.Text = ""
        If Not HoldValues_F5 Then TextBoxX_F5.Text = ""
        If Not HoldValues_F6 Then TextBoxX_F6.Text = ""
        If Not HoldValues_DT1 Then DateTimeInput_DT1.Value = Now
        If Not HoldValues_DT2 Then DateTimeInput_DT2.Value = Now
        If Not HoldValues_NUM1 Then TB_NUM1.Text = ""
        If Not HoldValues_NUM2 Then TB_NUM2.Text = ""
        If Not HoldValues_NUM3 Then TB_NUM3.Text = ""
        If Not HoldValues_NUM4 Then TB_NUM4.Text = ""

        ' Runs after the inputs are cleared, but myRow still holds the saved values.
        If OpenMode = OpenSql Then Modul_SQL.InsertSQLValue_DRV(myRow)
    End Sub

    ''' <summary>
    ''' Zahl mit Dezimalkomma; leer = DBNull.
    ''' </summary>
    Private Function NumValue(ByVal myText As String) As Object
        Dim myNumber As Double
        ' Parsing uses German format: "12,5" gives 12.5 and "1,5e3" gives 1500. NumberStyles.Float
        ' allows no thousands separator, so "1.234,5" fails, as do "" and letters, and each of
        ' these gives DBNull.
        If Double.TryParse(myText, Globalization.NumberStyles.Float, Globalization.CultureInfo.GetCultureInfo("de-DE"), myNumber) Then Return myNumber
        Return DBNull.Value
    End Function

    Private Sub ButtonX_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Save.Click
        ' Unlike the hotkeys, an empty TB_Type still saves a record, with an empty type.
        SaveRecord(TB_Type.Text)
    End Sub

    Private Sub ButtonX_Hotkey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click, ButtonX2.Click, ButtonX3.Click, ButtonX4.Click, ButtonX5.Click, ButtonX6.Click, ButtonX7.Click, ButtonX8.Click
        ' sender.Text is bound at run time, since sender is declared Object. The caption becomes
        ' the record's type.
        If String.IsNullOrEmpty(sender.Text) Then Exit Sub
        SaveRecord(sender.Text)
    End Sub

    Private Sub TB_NUM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_NUM1.KeyPress, TB_NUM2.KeyPress, TB_NUM3.KeyPress, TB_NUM4.KeyPress
        ' Only digits, comma and Backspace get through, so a minus sign or a point can't be typed.
        ' Text set by code, such as by the keypad dialog, is not checked here, and NumValue turns
        ' anything that isn't a number into DBNull.
        If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ","c OrElse e.KeyChar = ControlChars.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Tastatur: Form_Input_Box mit dem Label des Feldes und seinem Text.
    ''' </summary>
    Private Sub Keypad_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX_F1.ButtonCustomClick, TextBoxX_F2.ButtonCustomClick, TextBoxX_F3.ButtonCustomClick, TextBoxX_F4.ButtonCustomClick, TextBoxX_F5.ButtonCustomClick, TextBoxX_F6.ButtonCustomClick, TB_NUM1.ButtonCustomClick, TB_NUM2.ButtonCustomClick, TB_NUM3.ButtonCustomClick, TB_NUM4.ButtonCustomClick
        ' The label is found by name among GroupPanel1's own controls: "TextBoxX_F3" becomes
        ' "Label_F3" and "TB_NUM2" becomes "LB_NUM2". Each label must therefore be named this way
        ' and sit directly in GroupPanel1.
        Dim myLabel As Control = GroupPanel1.Controls(sender.Name.Replace("TextBoxX_", "Label_").Replace("TB_", "LB_"))
        Dim myInputForm As New Form_Input_Box
        sender.Text = myInputForm.start(myLabel.Text, sender.Text)
    End Sub

    ''' <summary>
    ''' Auswahl aus der Liste der Tätigkeiten.
    ''' </summary>
    Private Sub List_ButtonCustom2Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX_F1.ButtonCustom2Click, TextBoxX_F2.ButtonCustom2Click, TextBoxX_F3.ButtonCustom2Click, TextBoxX_F4.ButtonCustom2Click, TextBoxX_F5.ButtonCustom2Click, TextBoxX_F6.ButtonCustom2Click
        ' The dialog's list is filled afresh from the Shared list each time. The box text changes
        ' only on OK with an item chosen.
        Dim mySelect As New Form_SelectWg
        For Each Item As String In GBListeTaetigkeiten
            mySelect.ListBox1.Items.Add(Item)
        Next
        If mySelect.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso mySelect.ListBox1.SelectedIndex >= 0 Then
            sender.Text = mySelect.ListBox1.SelectedItem
        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        MessageBox.Show(Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height, ButtonItem1.Text)
    End Sub

    Private Sub BT_StartSql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_StartSql.Click
        Dim mySqlForm As New Form_SQL1
        mySqlForm.ShowDialog()
    End Sub

    Private Sub BT_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Exit.Click
        Me.Close()
    End Sub

    Private Sub BT_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Setup.Click
        Dim mySetup As New Form3_Setup
        mySetup.ShowDialog()
        ' Only now: while the dialog is open, Mono reports every input of this window as disabled.
        CheckLabels()
    End Sub

    Private Sub BT_ServiceOpenIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ServiceOpenIni.Click
        ' Mono (Debian) never hands a folder to the desktop's opener itself, so the opener is named.
        Process.Start("xdg-open", IO.Path.GetDirectoryName(gb_FileConfigName.Replace("\", IO.Path.DirectorySeparatorChar)))
    End Sub

    Private Sub BT_ServiceDelIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ServiceDelIni.Click
        ' Asks with the file path as the message. Settings already read stay in effect; only the
        ' next Form1_Load, finding no file, keeps the built-in defaults.
        If MessageBox.Show(gb_FileConfigName, BT_ServiceDelIni.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            IO.File.Delete(gb_FileConfigName)
        End If
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim myList As New Form_Add_Wg
        myList.FormStartTextTemplate(ButtonItem4.Text)
        ' Nothing is written unless the dialog ended with OK.
        If myList.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            ' The array is sized Count - 1, so an empty list gives an empty array and writes an
            ' empty file.
            Dim lines(GBListeTaetigkeiten.Count - 1) As String
            GBListeTaetigkeiten.CopyTo(lines, 0)
            ' Writes the Shared list as it stands after the dialog, one entry per line, replacing
            ' the file. ReadListFile reads it back line by line.
            IO.File.WriteAllLines(myList.FileName_Show, lines)
        Catch ex As Exception
            ' A failed write only shows a message; the list in memory is unchanged.
            MessageBox.Show(Class1.t_Conf_Schreibfehler & vbNewLine & ex.Message, myList.FileName_Show, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BT_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Info.Click
        Dim myAbout As New FormAbout
        myAbout.ShowDialog()
    End Sub

    Private Sub BT_XlsExportTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_XlsExportTab.Click
        ExportGrid(vbTab, "xls")
    End Sub

    Private Sub BT_XlsExportSemik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_XlsExportSemik.Click
        ExportGrid(";", "csv")
    End Sub

    ''' <summary>
    ''' Datenmonitor in eine Datei: sichtbare Spalten, Kopfzeile, dann eine Zeile je Datensatz.
    ''' </summary>
    Private Sub ExportGrid(ByVal myDelimiter As String, ByVal myExtension As String)
        Dim mySaveDialog As New SaveFileDialog
        ' For "csv" the filter is "CSV|*.csv" and the proposed name is LabelItem_DataFile's text
        ' with the extension changed, so "Daten" gives "Daten.csv".
        mySaveDialog.Filter = myExtension.ToUpper & "|*." & myExtension
        mySaveDialog.FileName = IO.Path.ChangeExtension(LabelItem_DataFile.Text, myExtension)
        If mySaveDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim myColumns As List(Of DataGridViewColumn) = VisibleColumns()
        ' The StreamWriter replaces an existing file, and Using closes it even if a write throws.
        Using objStreamWriter As New IO.StreamWriter(mySaveDialog.FileName)
            objStreamWriter.WriteLine(String.Join(myDelimiter, From col In myColumns Select col.HeaderText))
            For Each myRow As DataGridViewRow In DataGridViewX1.Rows
                ' FormattedValue gives each cell as the grid displays it, so dates and numbers
                ' follow the grid's formatting. Values are written without quotes.
                objStreamWriter.WriteLine(String.Join(myDelimiter, From col In myColumns Select myRow.Cells(col.Index).FormattedValue))
            Next
        End Using
        MessageBox.Show(Class1.t_Datengespeichert & mySaveDialog.FileName, Class1.t_xlsspeichern)
    End Sub

    Private Function VisibleColumns() As List(Of DataGridViewColumn)
        ' Ordering by DisplayIndex makes export and print follow the on-screen column order set by
        ' COLUMN lines, not the collection order. Hidden columns are left out.
        Return (From col As DataGridViewColumn In DataGridViewX1.Columns Where col.Visible Order By col.DisplayIndex).ToList
    End Function

    Private Sub BT_XmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_XmlExport.Click
        Dim mySaveDialog As New SaveFileDialog
        mySaveDialog.Filter = "XML|*.xml"
        mySaveDialog.FileName = LabelItem_DataFile.Text
        If mySaveDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' WriteXml takes the whole DataSet, so hidden columns are written too, and no schema is
        ' included. A DBNull field, such as an empty NUM value, gets no element.
        DataSet_DS1.WriteXml(mySaveDialog.FileName)
        MessageBox.Show(Class1.t_Datengespeichert & mySaveDialog.FileName, BT_XmlExport.Text)
    End Sub

    Private Sub BT_PagePreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PagePreview.Click
        Dim myPreview As New PrintPreviewDialog
        ' Mono's print dialog and preview leave their controller on the document; each job starts afresh.
        PrintDocument1.PrintController = New Printing.StandardPrintController
        myPreview.Document = PrintDocument1
        myPreview.ShowDialog()
    End Sub

    Private Sub BT_TablePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_TablePrint.Click
        Dim myPrintDialog As New PrintDialog
        PrintDocument1.PrintController = New Printing.StandardPrintController
        myPrintDialog.Document = PrintDocument1
        If myPrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' BeginPrint comes before the first page of each job, whether preview or print, and resets
        ' the state PrintPage carries from page to page. Without nRowPos = 0, a second job would
        ' start after the last row.
        DruckQuelleDGV = DataGridViewX1
        DruckHeader = Me.Text & "   " & Now.ToString
        oStringFormat = New StringFormat
        oStringFormat.LineAlignment = StringAlignment.Center
        oStringFormat.Trimming = StringTrimming.EllipsisCharacter
        ' PrintPage divides by this sum of visible widths to share the page width among the
        ' columns.
        nTotalWidth = 0
        For Each col As DataGridViewColumn In VisibleColumns()
            nTotalWidth += col.Width
        Next
        nRowPos = 0
        nPageNo = 1
    End Sub

    ''' <summary>
    ''' Eine Seite: Kopf, Spaltenköpfe, dann so viele Zeilen wie passen; der Rest auf die nächste Seite.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim myColumns As List(Of DataGridViewColumn) = VisibleColumns()
        Dim myFont As Font = DruckQuelleDGV.Font
        ' Row height is in page units, hundredths of an inch, so a font Height of 15 gives 23.
        Dim nHeight As Integer = myFont.Height + 8
        Dim nTop As Integer = e.MarginBounds.Top
        ' The first pass through the loop draws the column headers, so they repeat at the top of
        ' every page.
        NewPage = True

        DrawText(e.Graphics, DruckHeader & "   " & nPageNo, New Font(myFont, FontStyle.Bold), New RectangleF(e.MarginBounds.Left, nTop, e.MarginBounds.Width, nHeight))
        ' The page title takes one row, and one row is left blank under it.
        nTop += nHeight * 2

        Do
            Dim nLeft As Single = e.MarginBounds.Left
            For Each col As DataGridViewColumn In myColumns
                ' Each column gets its share of the printable width: width 100 of a 400 total on a
                ' 650-wide margin gives 162.5.
                Dim nWidth As Single = CSng(col.Width / nTotalWidth * e.MarginBounds.Width)
                Dim myCell As New RectangleF(nLeft, nTop, nWidth, nHeight)
                e.Graphics.DrawRectangle(Pens.Black, nLeft, nTop, nWidth, nHeight)
                If NewPage Then
                    DrawText(e.Graphics, col.HeaderText, myFont, myCell)
                Else
                    DrawText(e.Graphics, CStr(DruckQuelleDGV.Rows(nRowPos).Cells(col.Index).FormattedValue), myFont, myCell)
                End If
                nLeft += nWidth
            Next
            ' The header pass moves to no new row; each data pass moves to the next grid row.
            If NewPage Then NewPage = False Else nRowPos += 1
            nTop += nHeight

            ' This is checked before the space test, so the last row never starts an empty page.
            ' With no grid rows, the page shows only the title and headers.
            If nRowPos >= DruckQuelleDGV.Rows.Count Then
                e.HasMorePages = False
                Exit Sub
            End If
            ' Stops when the next row would cross the bottom margin: with Bottom 1000, nTop 990
            ' and height 23, 1013 > 1000, so the page ends. nRowPos stays, and the next call
            ' resumes at that row under fresh headers.
            If nTop + nHeight > e.MarginBounds.Bottom Then
                nPageNo += 1
                e.HasMorePages = True
                Exit Sub
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Text als Pfad in der Zelle (Seiteneinheit 1/100 Zoll): Monos Druckergrafik setzt DrawString-Text
    ''' in einem anderen Maßstab als Linien, ein Pfad steht wie die Linien.
    ''' </summary>
    Private Sub DrawText(ByVal myGraphics As Graphics, ByVal myText As String, ByVal myFont As Font, ByVal myCell As RectangleF)
        Using myPath As New Drawing2D.GraphicsPath
            ' SizeInPoints * 100 / 72 turns points into hundredths of an inch, so 12 pt gives
            ' about 16.67. The StringFormat from BeginPrint centres the text vertically in the
            ' cell.
            myPath.AddString(myText, myFont.FontFamily, myFont.Style, myFont.SizeInPoints * 100 / 72, myCell, oStringFormat)
            ' The clip keeps text longer than the cell out of its neighbours; ResetClip lets the
            ' next rectangle draw unclipped.
            myGraphics.SetClip(myCell)
            myGraphics.FillPath(Brushes.Black, myPath)
            myGraphics.ResetClip()
        End Using
    End Sub

End Class
