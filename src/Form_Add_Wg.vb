''' <summary>
''' Lets the user edit the strings in Form1.GBListeTaetigkeiten through a modal list box and writes
''' them back only on confirmation. FormStartTextTemplate sets the caption and the file name, then
''' opens the form modally. Load then copies the shared list into ListBox1 and shows the file name.
''' The toolbar handlers add, edit, delete and sort entries in the list box only. When the form
''' closes with DialogResult OK, set by ButtonX3, the shared list is replaced by the list box
''' contents; any other way of closing discards the edits.
''' </summary>
Public Class Form_Add_Wg
    ''' <summary>
    ''' Load copies this into LB_FileInfo, so it must be set before the form is shown, as
    ''' FormStartTextTemplate does before ShowDialog.
    ''' </summary>
    Public FileName_Show As String
    Private Sub Form_Add_Wg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonItem_File.Text = "Datei"
        For Each Item As String In Form1.GBListeTaetigkeiten
            Me.ListBox1.Items.Add(Item)
        Next
        LabelItem_Count.Text = ListBox1.Items.Count.ToString

        LB_FileInfo.Text = FileName_Show
    End Sub

    Private Sub Form_Add_Wg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then

            ' The shared list is cleared and refilled, so it ends up with the list box's order,
            ' including any sorting done here.
            Form1.GBListeTaetigkeiten.Clear()
            For Each Item As String In Me.ListBox1.Items
                Form1.GBListeTaetigkeiten.Add(Item)
            Next
            MessageBox.Show("Liste gesichert!")
        End If

    End Sub
    ''' <summary>
    ''' Load List 
    ''' </summary>
    ''' <param name="myHeader">this Form isusing  text template form</param>
    ''' <remarks></remarks>
    Public Sub FormStartTextTemplate(ByVal myHeader As String)
        Me.Text = myHeader

        Me.Bar1.Visible = True
        ' If the label reads "Daten", the name shown becomes "Daten.conf".
        FileName_Show = Form1.LabelItem_DataFile.Text & ".conf"
        ShowDialog()
    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.SelectedIndex >= 0 Then
            ListBox1.SelectedIndex = -1
        End If
    End Sub

    Private Sub ButtonItem_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Exit.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_File.Click
        MessageBox.Show(FileName_Show, "Dateiname für Listen:", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ButtonItem_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_New.Click
        Dim myInputForm As Form_Input_Box = New Form_Input_Box
        myInputForm.Text = "Add " & Me.Text
        myInputForm.ShowDialog()
        ' Any text is added when the input box returns OK, including an empty string or a
        ' duplicate.
        If myInputForm.DialogResult = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Add(myInputForm.TextBoxX1.Text)
        End If
        myInputForm.Dispose()
        LabelItem_Count.Text = ListBox1.Items.Count.ToString
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Dim myListItem As String = ""
        Dim myInputForm As Form_Input_Box = New Form_Input_Box

        Try
            ' SelectedItem is Nothing when no entry is marked, so the IsNullOrEmpty test catches
            ' that case before the input box is filled.
            myListItem = ListBox1.SelectedItem
            If String.IsNullOrEmpty(myListItem) Then
                MessageBox.Show("Bitte gewünschten Eintrag markieren!", ButtonItem3.Text)
                Exit Sub
            End If
            myInputForm.TextBoxX1.Text = myListItem
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Edit Fail")
            Return
        End Try
        myInputForm.ShowDialog()
        If myInputForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                ' Remove deletes the first entry equal to the old text, and the edited text is
                ' then appended. An edited entry therefore moves to the end of the list, unless
                ' sorting has been switched on.
                ListBox1.Items.Remove(myListItem)
            Catch ex As Exception
            End Try
            ListBox1.Items.Add(myInputForm.TextBoxX1.Text)
        End If
        myInputForm.Dispose()
    End Sub

    Private Sub ButtonItem_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Del.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub  ' kein Eintrag markiert.

        ' Button2 is the default, so pressing Enter answers No.
        Dim myRes As DialogResult = MessageBox.Show("Ausgewählte Datensätze dauerhaft entfernen?" & vbCrLf & _
                                                    "Achtung: der Vorgang kann nicht rückgängig gemacht werden!", _
                                                    sender.text, MessageBoxButtons.YesNo, _
                                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If myRes = Windows.Forms.DialogResult.Yes Then
            DeleteSelectedItemsInListbox(ListBox1)
        End If
        LabelItem_Count.Text = ListBox1.Items.Count.ToString
    End Sub

    Private Sub DeleteSelectedItemsInListbox(ByVal myListBox As ListBox)
        ' Index 0 is read again on every pass because removing an item shifts the later indices.
        ' For example, with 1 and 3 selected, removing 1 turns 3 into 2, which then becomes
        ' SelectedIndices(0).
        Do While myListBox.SelectedIndices.Count > 0
            myListBox.Items.RemoveAt(myListBox.SelectedIndices(0))
        Loop
    End Sub

    Private Sub ButtonItem_SortAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_SortAlpha.Click
        ' Once Sorted is True, it stays on for the life of the form, so later additions are also
        ' inserted in sorted order.
        ListBox1.Sorted = True
        ListBox1.SelectedItem = Nothing ' habe keinen Eintrag markiert.
        ListBox1.EndUpdate()

    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' FormClosing commits the list only when it sees OK, so this must be set before Close.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
