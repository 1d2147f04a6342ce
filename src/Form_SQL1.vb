Imports System.IO
Imports System.Windows

''' <summary>
''' Lets the user pick one line of the connection file as the SQL login, and edit that file's lines
''' through a Form_ChangeINI dialog.
''' </summary>
Public Class Form_SQL1

    Private Sub Form_SQL1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the file is missing, the list stays empty, and the edit button then does nothing.
        If File.Exists(Form1.gbConnectionFileName) Then
            Dim streams As StreamReader
            Dim line As String
            Try
                streams = New StreamReader(Form1.gbConnectionFileName)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Kein Zugriff auf SQLConnection.ini" & vbCrLf & ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try
            ' Peek returns -1 at the end of the stream, so every line is added, blank ones
            ' included.
            While streams.Peek() > -1
                line = streams.ReadLine()
                ListBox1.Items.Add(line)
            End While
            streams.Close()
        End If

    End Sub

    Private Sub ButtonSqlConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSqlConnect.Click

        ' SelectedIndex is -1 when no entry is selected.
        If ListBox1.SelectedIndex < 0 Then
            MessageBox.Show("Bitte Anmeldeformat auswählen!", "SQL Anmeldung", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        GetSQLAnmeldung(ListBox1.SelectedItem)

        Me.Close()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedIndex < 0 Then
            MessageBox.Show("Bitte Anmeldeformat auswählen!", "SQL Anmeldung", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        GetSQLAnmeldung(ListBox1.SelectedItem)

        Me.Close()
    End Sub

    ''' <summary>
    ''' Changes no connection here; it sets Form1's open mode to OpenSql, stores the chosen line as
    ''' Form1's new connection string and shows Form1's SQL panel.
    ''' </summary>
    Public Sub GetSQLAnmeldung(ByVal myConnection As String)
        Me.Cursor = Cursors.WaitCursor

        Form1.OpenMode = Form1.OpenSql
        Form1.SQLConnectionstringNeu = myConnection
        Me.Cursor = Cursors.Default
        Form1.PanelEx_Sql.Visible = True
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        If ListBox1.Items.Count = 0 Then Exit Sub
        Dim MyForm As New Form_ChangeINI
        MyForm.ButtonTest.Visible = False
        ' Each entry ends with CRLF, so the editor text ends with an empty line.
        For Each line As String In ListBox1.Items
            MyForm.TextBox1.Text += line + vbCrLf
        Next
        MyForm.ShowDialog()
        If MyForm.DialogResult = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Clear()
            For i As Integer = 0 To MyForm.TextBox1.Lines.Length - 1
                ' Blank lines are dropped, so they vanish from both the list and the saved file.
                If (Not String.IsNullOrEmpty(MyForm.TextBox1.Lines(i))) Then ListBox1.Items.Add(MyForm.TextBox1.Lines(i))
            Next
            If MyForm.CheckBox_Save.Checked Then
                ' If every line was removed, the file is not rewritten and keeps its old contents.
                If ListBox1.Items.Count > 0 Then
                    ' The upper bound is Count - 1, so 3 items give indices 0 to 2.
                    Dim lines(ListBox1.Items.Count - 1) As String
                    ListBox1.Items.CopyTo(lines, 0)
                    System.IO.File.WriteAllLines(Form1.gbConnectionFileName, lines)
                    MessageBox.Show("SQL Connection File gespeichert", "")
                End If
            End If
        End If
    End Sub
End Class
