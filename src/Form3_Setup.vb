' Setup dialog for the settings held on Form1: the main grid's column headers and visibility, the
' per-field hold flags, the SQL table and field names, the type text and the eight hotkey button
' captions. On load it copies these from Form1 into its own controls, and on save (ButtonX3) it
' copies them back to Form1 before calling SaveINIValues. SaveINIValues writes the config file
' from Form1's state, not from this dialog's controls, so Form1 must be updated first. The rows of
' dgvKonfig are keyed by the internal column name in col_FieldName, and that key routes each SQL
' field name to its Form1 variable in both directions.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.IO
Imports DevComponents.DotNetBar
Public Class Form3_Setup
    Private Sub Form3_Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmpDgvX As DataGridViewColumn
        Dim ColMember As DataGridViewRow
        Dim ColumnName As String

        ' This hint is shown only when Form1 is not in SQL mode (see the OpenMode check below).
        TextBoxStartSql.Text = "Bitte zuerst SQL Mode starten!"
        GroupPanel6.Text = "SQL Zieltabelle"
        GroupPanel4.Text = "Werte stehen lassen nach SAVE"
        TextBox1.Text = "Bitte nach Änderungen hier Setupwerte speichern & schliessen. Dann SETUP neu starten!"
        TextBox2.Text = "*) Felder leer lassen, wenn in SQL Datenbank nicht verwendet!"

        'Logging Software Start / Stop
        CB_SwStartStop.Checked = Form1.LoggingSoftwareStartStop


        ' Nach Form_read Werte eintragen
        CB_HoldF1.Text = "[" & Form1.DataGridViewX1.Columns("F1").Name & "]: " & Form1.DataGridViewX1.Columns("F1").HeaderText
        ' Each hold checkbox is captioned "[Name]: HeaderText"; for example, column F2 with header
        ' "Charge" gives "[F2]: Charge". Form1's grid must contain columns with these exact names.
        CB_HoldF2.Text = "[" & Form1.DataGridViewX1.Columns("F2").Name & "]: " & Form1.DataGridViewX1.Columns("F2").HeaderText
        CB_HoldF3.Text = "[" & Form1.DataGridViewX1.Columns("F3").Name & "]: " & Form1.DataGridViewX1.Columns("F3").HeaderText
        CB_HoldF4.Text = "[" & Form1.DataGridViewX1.Columns("F4").Name & "]: " & Form1.DataGridViewX1.Columns("F4").HeaderText
        CB_HoldF5.Text = "[" & Form1.DataGridViewX1.Columns("F5").Name & "]: " & Form1.DataGridViewX1.Columns("F5").HeaderText
        CB_HoldF6.Text = "[" & Form1.DataGridViewX1.Columns("F6").Name & "]: " & Form1.DataGridViewX1.Columns("F6").HeaderText

        CB_HoldDT1.Text = "[" & Form1.DataGridViewX1.Columns("DT1").Name & "]: " & Form1.DataGridViewX1.Columns("DT1").HeaderText
        CB_HoldDT2.Text = "[" & Form1.DataGridViewX1.Columns("DT2").Name & "]: " & Form1.DataGridViewX1.Columns("DT2").HeaderText

        CB_HoldNUM1.Text = "[" & Form1.DataGridViewX1.Columns("NUM1").Name & "]: " & Form1.DataGridViewX1.Columns("NUM1").HeaderText
        CB_HoldNUM2.Text = "[" & Form1.DataGridViewX1.Columns("NUM2").Name & "]: " & Form1.DataGridViewX1.Columns("NUM2").HeaderText
        CB_HoldNUM3.Text = "[" & Form1.DataGridViewX1.Columns("NUM3").Name & "]: " & Form1.DataGridViewX1.Columns("NUM3").HeaderText
        CB_HoldNUM4.Text = "[" & Form1.DataGridViewX1.Columns("NUM4").Name & "]: " & Form1.DataGridViewX1.Columns("NUM4").HeaderText

        ' Datagridview füllen

        For Each tmpDgvX In Form1.DataGridViewX1.Columns
            ' Rows.Add fills the cells in column order, so dgvKonfig's first three columns must be
            ' col_FieldName, col_FieldText and col_Visible. One row is added per grid column, in
            ' collection order rather than display order.
            dgvKonfig.Rows.Add(tmpDgvX.Name, tmpDgvX.HeaderText, tmpDgvX.Visible)
        Next

        For Each ColMember In dgvKonfig.Rows
            ColumnName = ColMember.Cells("col_FieldName").Value.ToString
            ' Column names not listed here keep an empty col_SQLField cell. This mapping is
            ' reversed in ButtonX3_Click, and the two Select blocks must list the same names.
            Select Case ColumnName
                Case "TimeStamp"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldName_Date
                Case "User"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_User
                Case "TypId"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldName_Typ
                Case "MachineLocation"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldName_MachineLocation
                Case "F1"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F1
                Case "F2"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F2
                Case "F3"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F3
                Case "F4"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F4
                Case "F5"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F5
                Case "F6"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_F6
                Case "DT1"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_DT1
                Case "DT2"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_DT2
                Case "NUM1"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_NUM1
                Case "NUM2"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_NUM2
                Case "NUM3"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_NUM3
                Case "NUM4"
                    ColMember.Cells("col_SQLField").Value = Form1.SQLFieldname_NUM4
            End Select
        Next


        ' The SQL test insert is only allowed while Form1 runs in SQL mode; otherwise the button
        ' is disabled and the hint text is shown instead.
        If Form1.OpenMode = Form1.OpenSql Then
            ButtonSqlTest.Enabled = True
            TextBoxStartSql.Visible = False
        Else
            ButtonSqlTest.Enabled = False
            TextBoxStartSql.Visible = True
        End If

        CB_HoldF1.Checked = Form1.HoldValues_F1
        CB_HoldF2.Checked = Form1.HoldValues_F2
        CB_HoldF3.Checked = Form1.HoldValues_F3
        CB_HoldF4.Checked = Form1.HoldValues_F4
        CB_HoldF5.Checked = Form1.HoldValues_F5
        CB_HoldF6.Checked = Form1.HoldValues_F6

        CB_HoldDT1.Checked = Form1.HoldValues_DT1
        CB_HoldDT2.Checked = Form1.HoldValues_DT2

        CB_HoldNUM1.Checked = Form1.HoldValues_NUM1
        CB_HoldNUM2.Checked = Form1.HoldValues_NUM2
        CB_HoldNUM3.Checked = Form1.HoldValues_NUM3
        CB_HoldNUM4.Checked = Form1.HoldValues_NUM4

        TextBoxSqlTable.Text = Form1.SQLTable
        ' The Typ box's frame is captioned from the TypId column in the same bracket form.
        GroupPanel1.Text = "[" & Form1.DataGridViewX1.Columns("TypId").Name & "]: " & Form1.DataGridViewX1.Columns("TypId").HeaderText
        ' The Typ text is copied by value. Edits here reach Form1.TB_Type only on save.
        TextBoxX_Typ.Text = Form1.TB_Type.Text

        ' The hotkeys are simply the captions of Form1's eight buttons; the caption text is the
        ' stored value.
        TB_Hotkey1.Text = Form1.ButtonX1.Text
        TB_Hotkey2.Text = Form1.ButtonX2.Text
        TB_Hotkey3.Text = Form1.ButtonX3.Text
        TB_Hotkey4.Text = Form1.ButtonX4.Text
        TB_Hotkey5.Text = Form1.ButtonX5.Text
        TB_Hotkey6.Text = Form1.ButtonX6.Text
        TB_Hotkey7.Text = Form1.ButtonX7.Text
        TB_Hotkey8.Text = Form1.ButtonX8.Text

    End Sub

    ''' <summary>
    ''' Nothing here writes back, so closing by any route other than ButtonX3 leaves Form1 and the
    ''' config file unchanged.
    ''' </summary>
    Private Sub Form3_Setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    ''' <summary>
    ''' Saves in a fixed order: grid headers and visibility, hold flags, SQL names, type, hotkeys,
    ''' then the file, then close. The dialog closes even when SaveINIValues returns early
    ''' (overwrite declined or write error), and in that case Form1 already holds the new values
    ''' while the file does not.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Vars for TABLE
        For Each rowMember As DataGridViewRow In dgvKonfig.Rows
            ' The internal name must match an existing column of Form1's grid; the rows were
            ' created from those columns on load.
            Dim ColumnInternalName As String = rowMember.Cells("col_FieldName").Value.ToString
            Dim ColumnName As String
            ' An emptied header cell holds Nothing, and ToString then throws. The catch turns that
            ' into an empty header instead of aborting the save.
            Try
                ColumnName = rowMember.Cells("col_FieldText").Value.ToString
            Catch ex As Exception
                ColumnName = ""
            End Try

            Form1.DataGridViewX1.Columns(ColumnInternalName).HeaderText = ColumnName
            ' The checkbox cell holds a Boolean, which CBool passes through unchanged.
            Form1.DataGridViewX1.Columns(ColumnInternalName).Visible = CBool(rowMember.Cells("col_Visible").Value)

        Next

        ' Globale Variablen -> Form1
        Form1.LoggingSoftwareStartStop = CB_SwStartStop.Checked

        Form1.HoldValues_F1 = CB_HoldF1.Checked
        Form1.HoldValues_F2 = CB_HoldF2.Checked
        Form1.HoldValues_F3 = CB_HoldF3.Checked
        Form1.HoldValues_F4 = CB_HoldF4.Checked
        Form1.HoldValues_F5 = CB_HoldF5.Checked
        Form1.HoldValues_F6 = CB_HoldF6.Checked

        Form1.HoldValues_DT1 = CB_HoldDT1.Checked
        Form1.HoldValues_DT2 = CB_HoldDT2.Checked

        Form1.HoldValues_NUM1 = CB_HoldNUM1.Checked
        Form1.HoldValues_NUM2 = CB_HoldNUM2.Checked
        Form1.HoldValues_NUM3 = CB_HoldNUM3.Checked
        Form1.HoldValues_NUM4 = CB_HoldNUM4.Checked

        ' The table name is taken as typed and is not checked here.
        Form1.SQLTable = TextBoxSqlTable.Text

        For Each ColMember As DataGridViewRow In dgvKonfig.Rows
            Dim ColumnName As String = ColMember.Cells("col_FieldName").Value.ToString
            Select Case ColumnName
                Case "TimeStamp"
                    ' An emptied cell gives an empty or Nothing name. Both are written as an empty
                    ' value after the key in the file, which matches the "leave empty if unused"
                    ' hint.
                    Form1.SQLFieldName_Date = CStr(ColMember.Cells("col_SQLField").Value)
                Case "User"
                    Form1.SQLFieldname_User = CStr(ColMember.Cells("col_SQLField").Value)
                Case "TypId"
                    Form1.SQLFieldName_Typ = CStr(ColMember.Cells("col_SQLField").Value)
                Case "MachineLocation"
                    Form1.SQLFieldName_MachineLocation = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F1"
                    Form1.SQLFieldname_F1 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F2"
                    Form1.SQLFieldname_F2 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F3"
                    Form1.SQLFieldname_F3 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F4"
                    Form1.SQLFieldname_F4 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F5"
                    Form1.SQLFieldname_F5 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "F6"
                    Form1.SQLFieldname_F6 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "DT1"
                    Form1.SQLFieldname_DT1 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "DT2"
                    Form1.SQLFieldname_DT2 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "NUM1"
                    Form1.SQLFieldname_NUM1 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "NUM2"
                    Form1.SQLFieldname_NUM2 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "NUM3"
                    Form1.SQLFieldname_NUM3 = CStr(ColMember.Cells("col_SQLField").Value)
                Case "NUM4"
                    Form1.SQLFieldname_NUM4 = CStr(ColMember.Cells("col_SQLField").Value)
            End Select
        Next


        ' ------------------------- TYP

        Form1.TB_Type.Text = TextBoxX_Typ.Text


        ' Hotkeys
        Form1.ButtonX1.Text = TB_Hotkey1.Text
        Form1.ButtonX2.Text = TB_Hotkey2.Text
        Form1.ButtonX3.Text = TB_Hotkey3.Text
        Form1.ButtonX4.Text = TB_Hotkey4.Text
        Form1.ButtonX5.Text = TB_Hotkey5.Text
        Form1.ButtonX6.Text = TB_Hotkey6.Text
        Form1.ButtonX7.Text = TB_Hotkey7.Text
        Form1.ButtonX8.Text = TB_Hotkey8.Text


        ' Must run after all the assignments above, because it serializes Form1's fields and
        ' controls rather than this dialog's.
        SaveINIValues()

        ' Closing does not depend on whether the file was written.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the configuration to Form1.gb_FileConfigName as one "[01 Table]" header followed by
    ''' "Key: value" lines. It asks before replacing an existing file and answering No returns
    ''' without writing. Every value is read from Form1.
    ''' </summary>
    Private Sub SaveINIValues()

        Dim StrFileName As String = Form1.gb_FileConfigName
        Dim dr As DialogResult

        ' ##### Wenn Datei überschrieben werden soll ' ' ' '<--------------------------

        If File.Exists(StrFileName) Then

            ' Only Yes continues; No leaves the old file untouched.
            dr = MessageBox.Show("Configdatei bereis vorhanden. Überschreiben?" & vbNewLine & StrFileName, "Konfiguration speichern", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If dr = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        ' ##### Schreiben der Daten ' ' ' ' ' ' ' '<--------------------------

        Dim objStreamWriter As StreamWriter

        Try
            ' StreamWriter(path) creates the file or truncates an existing one. A missing
            ' directory or denied access lands in the catch, which reports the error and stops
            ' before anything is written.
            objStreamWriter = New StreamWriter(StrFileName)
        Catch ex As Exception
            MessageBox.Show("Schreibfehler: Kann Konfigurationsdatei nicht schreiben" & vbNewLine & ex.Message, "Konfiguration speichern", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        ' ##### Table ' ' ' ' ' ' ' ' '<--------------------------

        objStreamWriter.WriteLine(vbNewLine & "[01 Table]")

        '   Column


        Dim ColumnCollection As New Specialized.StringCollection
        For Each tmpDgvX As DataGridViewColumn In Form1.DataGridViewX1.Columns
            ' Record layout DisplayIndex:Name:HeaderText:Visible:Width. For example, display
            ' position 3, column F1, header "Gewicht", visible, width 100 gives
            ' "03:F1:Gewicht:True:100".
            ColumnCollection.Add(tmpDgvX.DisplayIndex.ToString("D2") & ":" & tmpDgvX.Name & ":" & tmpDgvX.HeaderText & ":" & tmpDgvX.Visible & ":" & tmpDgvX.Width)
        Next

        '   Column Sorted
        ArrayList.Adapter(ColumnCollection).Sort()
        ' ArrayList.Adapter sorts the StringCollection in place with the default string
        ' comparison, so the records come out in display order. Padding with D2 keeps "02" before
        ' "10", which holds for up to 100 columns.
        Dim myElement As String
        For Each myElement In ColumnCollection
            ' Each record gets the "COLUMN: " prefix, so one key repeats once per grid column.
            objStreamWriter.WriteLine("COLUMN: " & myElement)
        Next


        '   Fixwerte & allgemein

        objStreamWriter.WriteLine("HoldValues_F1: " & Form1.HoldValues_F1)
        ' Booleans concatenate as "True" or "False".
        objStreamWriter.WriteLine("HoldValues_F2: " & Form1.HoldValues_F2)
        objStreamWriter.WriteLine("HoldValues_F3: " & Form1.HoldValues_F3)
        objStreamWriter.WriteLine("HoldValues_F4: " & Form1.HoldValues_F4)
        objStreamWriter.WriteLine("HoldValues_F5: " & Form1.HoldValues_F5)
        objStreamWriter.WriteLine("HoldValues_F6: " & Form1.HoldValues_F6)
        objStreamWriter.WriteLine("HoldValues_DT1: " & Form1.HoldValues_DT1)
        objStreamWriter.WriteLine("HoldValues_DT2: " & Form1.HoldValues_DT2)
        objStreamWriter.WriteLine("HoldValues_NUM1: " & Form1.HoldValues_NUM1)
        objStreamWriter.WriteLine("HoldValues_NUM2: " & Form1.HoldValues_NUM2)
        objStreamWriter.WriteLine("HoldValues_NUM3: " & Form1.HoldValues_NUM3)
        objStreamWriter.WriteLine("HoldValues_NUM4: " & Form1.HoldValues_NUM4)

        ' ##### SQL ' ' ' ' ' ' ' ' '<--------------------------

        objStreamWriter.WriteLine("SQLTable: " & Form1.SQLTable)
        ' SQL names from the field grid follow the table name. An unused field produces a line
        ' ending right after "key: ".
        objStreamWriter.WriteLine("SQLFieldName_Date: " & Form1.SQLFieldName_Date)
        objStreamWriter.WriteLine("SQLFieldName_User: " & Form1.SQLFieldname_User)
        objStreamWriter.WriteLine("SQLFieldName_Typ: " & Form1.SQLFieldName_Typ)
        ' This key is spelled "SQLFieldMachineLocation", without "Name_", and anything reading the
        ' file must use that exact spelling.
        objStreamWriter.WriteLine("SQLFieldMachineLocation: " & Form1.SQLFieldName_MachineLocation)

        objStreamWriter.WriteLine("SQLFieldName_F1: " & Form1.SQLFieldname_F1)
        objStreamWriter.WriteLine("SQLFieldName_F2: " & Form1.SQLFieldname_F2)
        objStreamWriter.WriteLine("SQLFieldName_F3: " & Form1.SQLFieldname_F3)
        objStreamWriter.WriteLine("SQLFieldName_F4: " & Form1.SQLFieldname_F4)
        objStreamWriter.WriteLine("SQLFieldName_F5: " & Form1.SQLFieldname_F5)
        objStreamWriter.WriteLine("SQLFieldName_F6: " & Form1.SQLFieldname_F6)
        objStreamWriter.WriteLine("SQLFieldName_DT1: " & Form1.SQLFieldname_DT1)
        objStreamWriter.WriteLine("SQLFieldName_DT2: " & Form1.SQLFieldname_DT2)

        objStreamWriter.WriteLine("SQLFieldName_NUM1: " & Form1.SQLFieldname_NUM1)
        objStreamWriter.WriteLine("SQLFieldName_NUM2: " & Form1.SQLFieldname_NUM2)
        objStreamWriter.WriteLine("SQLFieldName_NUM3: " & Form1.SQLFieldname_NUM3)
        objStreamWriter.WriteLine("SQLFieldName_NUM4: " & Form1.SQLFieldname_NUM4)

        ' Stored from the CB_SwStartStop checkbox via Form1.LoggingSoftwareStartStop.
        objStreamWriter.WriteLine("LoggingSoftwareStartStop: " & Form1.LoggingSoftwareStartStop)

        '   Hotkeys

        objStreamWriter.WriteLine("Hotkey1: " & Form1.ButtonX1.Text)
        ' The hotkey values are the button captions as set by ButtonX3_Click just before this
        ' call.
        objStreamWriter.WriteLine("Hotkey2: " & Form1.ButtonX2.Text)
        objStreamWriter.WriteLine("Hotkey3: " & Form1.ButtonX3.Text)
        objStreamWriter.WriteLine("Hotkey4: " & Form1.ButtonX4.Text)
        objStreamWriter.WriteLine("Hotkey5: " & Form1.ButtonX5.Text)
        objStreamWriter.WriteLine("Hotkey6: " & Form1.ButtonX6.Text)
        objStreamWriter.WriteLine("Hotkey7: " & Form1.ButtonX7.Text)
        objStreamWriter.WriteLine("Hotkey8: " & Form1.ButtonX8.Text)

        ' Close flushes the buffered lines to disk; until then the file may be empty.
        objStreamWriter.Close()

    End Sub

    Private Sub TabItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabItem5.Click

    End Sub

    ''' <summary>
    ''' Shared helper that binds a label and textbox pair to one grid column. The label shows the
    ''' column's header, both controls are enabled only while that column is visible, and a hidden
    ''' column's textbox is emptied. For example, with ColString "NUM2" and NUM2 hidden, the label
    ''' is greyed out and the textbox is disabled and cleared.
    ''' </summary>
    Friend Shared Sub CheckLabelText(ByVal ColString As String, ByVal myLabel As LabelX, ByVal myTB As TextBox)

        myLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        myLabel.Enabled = Form1.DataGridViewX1.Columns(ColString).Visible
        myTB.Enabled = Form1.DataGridViewX1.Columns(ColString).Visible
        If myTB.Enabled = False Then
            myTB.Text = ""
        End If

    End Sub

    Private Sub ButtonSqlTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSqlTest.Click
        ' Writes one record through Modul_SQL.InsertSQLValue, using the current user text and
        ' fixed test values. A True result means the insert succeeded, and anything else is
        ' reported as a write error.
        If Modul_SQL.InsertSQLValue(Form1.TB_User.Text, "123456", "ABCDEF", "abcdef", "TEST") = True Then
            MessageBox.Show("OK")
        Else
            MessageBox.Show("SQL Writing Error!", "SQL Test", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If

    End Sub

End Class
