''' <summary>
''' Selection dialog that closes with OK either from its button or by double-clicking the list,
''' leaving the caller to read the result.
''' </summary>
Public Class Form_SelectWg

    Private Sub Form_SelectWg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button_OKExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OKExit.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        ' Double-clicking confirms directly, skipping the OK button.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
