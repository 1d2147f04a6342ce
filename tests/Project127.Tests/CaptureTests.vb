Imports System.Reflection

Public Class CaptureTests

    ''' <summary>
    ''' Calls the protected OnKeyPress through reflection so the box's KeyPress handlers run as for
    ''' a typed key; true means no handler set Handled, that is, the key would be accepted.
    ''' </summary>
    Private Shared Function TypedKey(box As TextBox, key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {args})
        Return Not args.Handled
    End Function

    <Fact>
    Public Sub SaveCapturesTheInputsAndClearsOnlyTheUnheldOnes()
        Dim main As Form1 = ShownMainWindow()
        ' HoldValues_F3 is shared state, so the Finally block resets it and later tests see it
        ' off.
        Form1.HoldValues_F3 = True
        Try
            main.TB_Type.Text = "Auftrag"
            main.TB_Location.Text = "Halle 2"
            main.TextBoxX_F1.Text = "A100"
            main.TextBoxX_F3.Text = "M-7"
            main.TB_NUM1.Text = "12,5"
            main.TB_NUM2.Text = ""
            main.ButtonX_Save.PerformClick()

            Dim record As DataRow = Form1.DataTable_DT1.Rows(0)
            Assert.Equal("Auftrag", record("TypId"))
            Assert.Equal(main.TB_User.Text, record("User"))
            Assert.Equal("Halle 2", record("MachineLocation"))
            Assert.Equal("A100", record("F1"))
            Assert.Equal("M-7", record("F3"))
            ' The text "12,5" is stored as the number 12.5, and the empty NUM2 is stored as
            ' DBNull, not as zero.
            Assert.Equal(12.5, record("NUM1"))
            Assert.Equal(DBNull.Value, record("NUM2"))
            ' F1 and NUM1 are emptied after saving, but F3 keeps "M-7" because its hold flag is
            ' set.
            Assert.Equal("", main.TextBoxX_F1.Text)
            Assert.Equal("M-7", main.TextBoxX_F3.Text)
            Assert.Equal("", main.TB_NUM1.Text)
        Finally
            Form1.HoldValues_F3 = False
        End Try
    End Sub

    <Fact>
    Public Sub HotkeyCaptionBecomesTheTypeAndAnEmptyHotkeyCapturesNothing()
        Dim main As Form1 = ShownMainWindow()
        main.ButtonX1.PerformClick()
        main.ButtonX2.PerformClick()
        ' Two hotkey clicks yield one row, so the second button saves nothing; the count of 1
        ' holds only if the table starts with no rows.
        Assert.Equal(1, Form1.DataTable_DT1.Rows.Count)
        Assert.Equal(main.ButtonX1.Text, Form1.DataTable_DT1.Rows(0)("TypId"))
    End Sub

    <Fact>
    Public Sub DemoRefusesTheRecordPastDemoMax()
        Dim main As Form1 = ShownMainWindow()
        Assert.True(main.PanelDemo.Visible)
        For i As Integer = 1 To Form1.Demo_Max
            main.ButtonX_Save.PerformClick()
        Next
        ' The saves up to Demo_Max go through; the next one opens one dialog captioned Demo,
        ' answered with OK, and adds no row.
        Dim captions = WithAnswers(Sub() main.ButtonX_Save.PerformClick(), Press("OK"))
        Assert.Equal({"Demo"}, captions)
        Assert.Equal(Form1.Demo_Max, Form1.DataTable_DT1.Rows.Count)
    End Sub

    <Fact>
    Public Sub NumberInputTakesDigitsAndTheCommaOnly()
        Dim main As Form1 = ShownMainWindow()
        ' Letters and the dot are refused; digits, the comma and Backspace pass.
        Assert.False(TypedKey(main.TB_NUM1, "x"c))
        Assert.False(TypedKey(main.TB_NUM1, "."c))
        Assert.True(TypedKey(main.TB_NUM1, "7"c))
        Assert.True(TypedKey(main.TB_NUM1, ","c))
        Assert.True(TypedKey(main.TB_NUM1, ControlChars.Back))
    End Sub

    <Fact>
    Public Sub KeypadAndListPickFillTheField()
        Dim main As Form1 = ShownMainWindow()
        main.TB_NUM2.Text = "4"
        ' The keypad appends to the existing "4", so pressing 1 and comma gives "41,", and its
        ' window caption is the field's label text.
        Dim captions = WithAnswers(Sub() main.TB_NUM2.ButtonCustom.PerformClick(), Sub(window)
                                                                                      Press("1")(window)
                                                                                      Press(",")(window)
                                                                                      Press("Save / OK")(window)
                                                                                  End Sub)
        Assert.Equal({main.LB_NUM2.Text}, captions)
        Assert.Equal("41,", main.TB_NUM2.Text)

        ' The shared list is cleared before and after the test so its entries cannot leak into
        ' other tests; index 1 of the two picks "Wiegen".
        Form1.GBListeTaetigkeiten.Clear()
        Form1.GBListeTaetigkeiten.AddRange({"Packen", "Wiegen"})
        WithAnswers(Sub() main.TextBoxX_F4.ButtonCustom2.PerformClick(), Sub(window)
                                                                            CType(window, Form_SelectWg).ListBox1.SelectedIndex = 1
                                                                            Press("OK")(window)
                                                                        End Sub)
        Assert.Equal("Wiegen", main.TextBoxX_F4.Text)
        Form1.GBListeTaetigkeiten.Clear()
    End Sub

    <Fact>
    Public Sub StartAndStopAreLoggedOnlyWithTheFlag()
        ShownMainWindow()
        For Each logging As Boolean In {True, False}
            Form1.LoggingSoftwareStartStop = logging
            Dim window As New Form1
            window.Show()
            ' DoEvents lets pending messages for the new window be handled before it closes; only
            ' the pass with logging on adds rows, so exactly one start and one stop appear.
            Application.DoEvents()
            window.Close()
        Next
        ' The flag is shared, so it is put back to True for the tests that follow.
        Form1.LoggingSoftwareStartStop = True
        Assert.Equal({"Software Start", "Software Stop"}, From record As DataRow In Form1.DataTable_DT1.Rows Select record("TypId"))
    End Sub

End Class
