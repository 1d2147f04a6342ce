''' <summary>
''' Modal input dialog that hands back either free text or a combo-box choice to its caller. The
''' caller picks one of the two start overloads, which sets the title and which control is visible.
''' It then blocks in ShowDialog and, after the form closes, reads that control's text. Keypad
''' buttons append digits or a comma to the text box, and the clear button empties it. OK, or Enter
''' in the text box, closes the form with DialogResult.OK. The text is returned however the form was
''' closed, so callers receive whatever the control held at that point.
''' </summary>
Public Class Form_Input_Box

    Private Sub Form_Input_Box_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The hint about % as a wildcard at the start or end is set on every load, whichever
        ' overload opened the form.
        TbInfo.Text = "Verwenden Sie % für Wildcard (beliebige Zeichenkette) am Anfang oder Ende! Beispiel: %tee%"
    End Sub

    ''' <summary>
    ''' Text-box mode: xtext pre-fills the box, and the hidden combo box's yellow colour has no
    ''' visible effect.
    ''' </summary>
    Public Function start(ByVal myheader As String, ByVal xtext As String) As String
        Text = myheader
        TextBoxX1.Visible = True
        ComboBox1.Visible = False
        ComboBox1.BackColor = Color.Yellow
        TextBoxX1.Text = xtext
        ' ShowDialog blocks until the form closes, so the return below reads the final edited
        ' text.
        ShowDialog()
        Return (TextBoxX1.Text)
    End Function

    ''' <summary>
    ''' Combo mode: when ComboFlag is False, neither input control is visible, yet the combo's
    ''' current text is still returned.
    ''' </summary>
    Public Function start(ByVal myheader As String, ByVal ComboFlag As Boolean) As String
        Text = myheader
        TextBoxX1.Visible = False
        ComboBox1.Visible = ComboFlag
        ComboBox1.Focus()
        ComboBox1.BackColor = Color.Yellow
        ShowDialog()
        Return (ComboBox1.Text)
    End Function

    Private Sub ButtonNr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr1.Click
        ' Keypad buttons always append at the end, ignoring the caret: "12" plus button 3 gives
        ' "123".
        TextBoxX1.Text = TextBoxX1.Text & "1"
    End Sub

    Private Sub ButtonNr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr2.Click
        TextBoxX1.Text = TextBoxX1.Text & "2"
    End Sub

    Private Sub ButtonNr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr3.Click
        TextBoxX1.Text = TextBoxX1.Text & "3"
    End Sub

    Private Sub ButtonNr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr4.Click
        TextBoxX1.Text = TextBoxX1.Text & "4"
    End Sub

    Private Sub ButtonNr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr5.Click
        TextBoxX1.Text = TextBoxX1.Text & "5"
    End Sub

    Private Sub ButtonNr6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr6.Click
        TextBoxX1.Text = TextBoxX1.Text & "6"
    End Sub

    Private Sub ButtonNr7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr7.Click
        TextBoxX1.Text = TextBoxX1.Text & "7"
    End Sub

    Private Sub ButtonNr8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr8.Click
        TextBoxX1.Text = TextBoxX1.Text & "8"
    End Sub

    Private Sub ButtonNr9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr9.Click
        TextBoxX1.Text = TextBoxX1.Text & "9"
    End Sub

    Private Sub ButtonNr0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr0.Click
        TextBoxX1.Text = TextBoxX1.Text & "0"
    End Sub

    Private Sub ButtonNrClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNrClr.Click
        TextBoxX1.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBoxX1.Text = TextBoxX1.Text & ","
    End Sub

    Private Sub BT_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub TextBoxX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX1.KeyPress
        Select Case e.KeyChar
            ' Enter confirms like OK; other keys reach the text box unchanged.
            Case ControlChars.Cr
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
        End Select
    End Sub
End Class
