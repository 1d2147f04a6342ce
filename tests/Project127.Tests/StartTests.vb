<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainWindowStartsWithItsCaptionsColumnsAndBoundTable()
        Dim main As Form1 = ShownMainWindow()
        Assert.True(main.Visible)
        Assert.Equal(Class1.t_Benutzereingaben, main.GroupPanel1.Text)
        Assert.Equal(Class1.t_ButtonSave, main.ButtonX_Save.Text)
        Assert.Equal("DE 0.0.4", main.LBVersion.Text)
        Assert.Equal(Class1.t_DefNUM4, main.LB_NUM4.Text)
        Assert.Equal(Class1.t_DefDT1, main.LB_DT1.Text)
        ' The shared table has 16 columns, with the DT columns typed as DateTime and the NUM
        ' columns as Double.
        Assert.Equal(16, Form1.DataTable_DT1.Columns.Count)
        Assert.Equal(GetType(DateTime), Form1.DataTable_DT1.Columns("DT2").DataType)
        Assert.Equal(GetType(Double), Form1.DataTable_DT1.Columns("NUM1").DataType)
        Assert.Same(Form1.DataTable_DT1, main.BindingSource1.DataSource)
    End Sub

    <Fact>
    Public Sub EveryDialogOpensAndCloses()
        ShownMainWindow()
        ' Each dialog is shown modally and cancelled; exactly one window may be answered, so none
        ' may open a second box.
        For Each dialog As Form In {New Form3_Setup, New FormAbout, New Form_Add_Wg, New Form_ChangeINI, New Form_Input_Box, New Form_SQL1, New Form_SelectWg}
            Dim captions = WithAnswers(Sub() dialog.ShowDialog(), Sub(window) window.DialogResult = DialogResult.Cancel)
            Assert.Single(captions)
        Next
    End Sub

    <Fact>
    Public Sub NavigatorMovesAddsAndDeletes()
        Dim main As Form1 = ShownMainWindow()
        For i As Integer = 1 To 3
            ' Three saves give three rows, at positions 0 to 2.
            main.ButtonX_Save.PerformClick()
        Next
        main.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(2, main.BindingSource1.Position)
        main.BindingNavigatorMovePreviousItem.PerformClick()
        ' The position item shows 1-based text, so position 1 reads "2".
        Assert.Equal("2", main.BindingNavigatorPositionItem.Text)
        main.BindingNavigatorDeleteItem.PerformClick()
        ' After the delete, two rows remain.
        Assert.Equal("of 2", main.BindingNavigatorCountItem.Text)
        main.BindingNavigatorMoveFirstItem.PerformClick()
        main.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, main.BindingSource1.Position)
        main.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(3, main.BindingSource1.Count)
        ' Cancels the blank row just added, so it is not left in the shared table.
        main.BindingSource1.CancelEdit()
    End Sub

    <Fact>
    Public Sub ScreenResolutionIsShown()
        Dim main As Form1 = ShownMainWindow()
        Assert.Equal({main.ButtonItem1.Text}, WithAnswers(Sub() main.ButtonItem1.PerformClick(), Press("OK")))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ShownMainWindow()
        ' A separate Form1, so that Exit disposes it and not the shared default window.
        Dim window As New Form1
        window.Show()
        window.BT_Exit.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub OpenServicePathHandsTheIniFolderToTheDesktopOpener()
        Dim main As Form1 = ShownMainWindow()
        ' The service-path button must hand the user's application-data folder to the opener.
        Assert.Equal(Application.UserAppDataPath, OpenedByDesktop(Sub() main.BT_ServiceOpenIni.PerformClick()))
    End Sub

End Class
