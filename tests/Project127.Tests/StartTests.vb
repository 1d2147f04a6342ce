<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainWindowLoadsAndShows()
        Dim main As Form1 = Global.Project127.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Assert.True(main.Visible)
        Assert.Equal(16, main.DataGridViewX1.Columns.Count)
    End Sub

    <Fact>
    Public Sub EveryDialogOpensAndCloses()
        Global.Project127.My.MyProject.Forms.Form1.Show()
        For Each dialog As Form In {New Form3_Setup, New FormAbout, New Form_Add_Wg, New Form_ChangeINI, New Form_Input_Box, New Form_SQL1, New Form_SelectWg}
            Dim captions = WithAnswers(Sub() dialog.ShowDialog(), Sub(window) window.DialogResult = DialogResult.Cancel)
            Assert.Single(captions)
        Next
    End Sub

End Class
