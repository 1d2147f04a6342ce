''' <summary>
''' Modal dialog that closes with OK or Cancel for a ShowDialog caller to read; the test button asks
''' a yes/no question.
''' </summary>
Public Class Form_ChangeINI


    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonEsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click

        ' Only the highlighted part of TextBox1 is shown, so an empty selection gives an empty
        ' message.
        Dim result As DialogResult = MessageBox.Show(TextBox1.SelectedText, "SQL Verbindung prüfen?", MessageBoxButtons.YesNo)
        If result = Windows.Forms.DialogResult.Yes Then


        End If

    End Sub
End Class
