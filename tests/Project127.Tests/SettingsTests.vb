''' <summary>
''' Checks that settings chosen in the setup dialog reach the open main window and are written to an
''' ini file that a newly created main window reads back. It also covers the activity list file,
''' deleting the ini, the about box, licence handling and the encrypted data-set save. Tests that
''' change Form1's shared fields point them at temporary files and put the saved values back in
''' Finally, because the tests share the one default main window. FreshMainWindow builds a second
''' Form1 to act as the next program start, so its load runs against whatever file the shared fields
''' name at that moment.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Returns the setup grid row whose col_FieldName cell matches name, or Nothing when no row
    ''' matches; the callers then fail with a null reference.
    ''' </summary>
    Private Shared Function Row(setup As Form3_Setup, name As String) As DataGridViewRow
        For Each candidate As DataGridViewRow In setup.dgvKonfig.Rows
            If CStr(candidate.Cells("col_FieldName").Value) = name Then Return candidate
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Show raises the form's Load, and DoEvents processes the queued messages before the test
    ''' reads the form.
    ''' </summary>
    Private Shared Function FreshMainWindow() As Form1
        Dim fresh As New Form1
        fresh.Show()
        Application.DoEvents()
        Return fresh
    End Function

    <Fact>
    Public Sub SetupOkAppliesToTheMainWindowAndTheNextStartReadsItBack()
        Dim main As Form1 = ShownMainWindow()
        Dim savedIni As String = Form1.gb_FileConfigName
        ' Redirects the ini to a temporary file and deletes any leftover, so the read-back sees
        ' only what this test writes.
        Form1.gb_FileConfigName = Path.Combine(Path.GetTempPath(), "BDEProject127-test.ini")
        File.Delete(Form1.gb_FileConfigName)
        ' F1 gets a value that must survive the setup; F6 gets one that hiding the field must
        ' clear.
        main.TextBoxX_F1.Text = "X1"
        main.TextBoxX_F6.Text = "G7"
        Try
            WithAnswers(Sub() main.BT_Setup.PerformClick(),
                        Sub(window)
                            Dim setup As Form3_Setup = CType(window, Form3_Setup)
                            Row(setup, "F1").Cells("col_FieldText").Value = "Auftrag Nr"
                            Row(setup, "F6").Cells("col_Visible").Value = False
                            Row(setup, "MachineLocation").Cells("col_SQLField").Value = "xPlace"
                            setup.CB_HoldF3.Checked = True
                            setup.TextBoxSqlTable.Text = "BDE2"
                            setup.TB_Hotkey2.Text = "Pause"
                            ' ButtonX3 confirms the setup; the applied values are checked on main
                            ' right after.
                            setup.ButtonX3.PerformClick()
                        End Sub)
            Assert.Equal("Auftrag Nr", main.Label_F1.Text)
            ' Hiding F6 disables its box and empties it, while F1 keeps X1 even though its label
            ' changed.
            Assert.False(main.TextBoxX_F6.Enabled)
            Assert.Equal("", main.TextBoxX_F6.Text)
            Assert.Equal("X1", main.TextBoxX_F1.Text)
            Assert.Equal("Pause", main.ButtonX2.Text)

            ' Resets these shared fields before the fresh window loads, so the asserts below show
            ' the values came from the ini and not from memory.
            Form1.HoldValues_F3 = False
            Form1.SQLTable = "BDEData"
            Form1.SQLFieldName_MachineLocation = ""
            Dim fresh As Form1 = FreshMainWindow()
            Assert.Equal("Auftrag Nr", fresh.F1.HeaderText)
            Assert.False(fresh.F6.Visible)
            Assert.Equal("Pause", fresh.ButtonX2.Text)
            Assert.True(Form1.HoldValues_F3)
            Assert.Equal("BDE2", Form1.SQLTable)
            Assert.Equal("xPlace", Form1.SQLFieldName_MachineLocation)
            ' The user column mapping was not edited, so it must still read xUserId after the
            ' load.
            Assert.Equal("xUserId", Form1.SQLFieldname_User)
            fresh.Close()
        Finally
            File.Delete(Form1.gb_FileConfigName)
            Form1.gb_FileConfigName = savedIni
            Form1.HoldValues_F3 = False
            Form1.SQLTable = "BDEData"
            Form1.SQLFieldName_MachineLocation = ""
            ' Puts back the header, column visibility, hotkey caption and F1 text that the setup
            ' changed on the shared window, so later tests start from the defaults.
            main.F1.HeaderText = Class1.t_DefF1
            main.F6.Visible = True
            main.ButtonX2.Text = ""
            main.TextBoxX_F1.Text = ""
            main.CheckLabels()
        End Try
    End Sub

    <Fact>
    Public Sub MissingSettingsFileLeavesTheDefaults()
        ShownMainWindow()
        Dim savedIni As String = Form1.gb_FileConfigName
        ' The path does not exist, so the fresh window must keep the default header, the Start
        ' caption and the default label.
        Form1.gb_FileConfigName = Path.Combine(Path.GetTempPath(), "no-such-BDEProject127.ini")
        Try
            Dim fresh As Form1 = FreshMainWindow()
            Assert.Equal(Class1.t_DefF1, fresh.F1.HeaderText)
            Assert.Equal("Start", fresh.ButtonX1.Text)
            Assert.Equal(Class1.t_DefF1, fresh.Label_F1.Text)
            fresh.Close()
        Finally
            Form1.gb_FileConfigName = savedIni
        End Try
    End Sub

    <Fact>
    Public Sub ActivityListDeletesIsWrittenOnOkAndReadAtStartAndAWriteErrorIsShown()
        Dim main As Form1 = ShownMainWindow()
        ' The list file sits next to the data file, with .conf appended to its name.
        Dim listFile As String = main.LabelItem_DataFile.Text & ".conf"
        File.Delete(listFile)
        Try
            WithAnswers(Sub() main.ButtonItem4.PerformClick(),
                        Sub(window)
                            Dim list As Form_Add_Wg = CType(window, Form_Add_Wg)
                            ' Three items, one of them deleted; the file then holds the other two
                            ' in sorted order, Packen then Wiegen.
                            list.ListBox1.Items.AddRange({"Wiegen", "Weg", "Packen"})
                            list.ListBox1.SelectedItem = "Weg"
                            list.ButtonItem_Del.PerformClick()
                            ' OK on the list window opens a Yes/No question and then an OK
                            ' message, which the next two answers handle.
                            Press("OK")(window)
                        End Sub,
                        Press("Yes"),
                        Press("OK"))
            Assert.Equal({"Packen", "Wiegen"}, File.ReadAllLines(listFile))

            ' Clearing the shared list before building a new window shows that the list is
            ' reloaded from the file at start.
            Form1.GBListeTaetigkeiten.Clear()
            FreshMainWindow().Close()
            Assert.Equal({"Packen", "Wiegen"}, Form1.GBListeTaetigkeiten.Cast(Of String)())

            ' The relative folder does not exist, so the write fails; the error box's caption is
            ' the list path, and it is the last of the three windows answered.
            main.LabelItem_DataFile.Text = Path.Combine("no-such-folder", "DATA.xml")
            Dim captions = WithAnswers(Sub() main.ButtonItem4.PerformClick(), Press("OK"), Press("OK"), Press("OK"))
            Assert.Equal(Path.Combine("no-such-folder", "DATA.xml") & ".conf", captions.Last())
        Finally
            main.LabelItem_DataFile.Text = "DATA.xml"
            File.Delete(listFile)
            Form1.GBListeTaetigkeiten.Clear()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteIniRemovesTheFileOnlyOnYes()
        Dim main As Form1 = ShownMainWindow()
        Dim savedIni As String = Form1.gb_FileConfigName
        Form1.gb_FileConfigName = Path.Combine(Path.GetTempPath(), "BDEProject127-delete.ini")
        Try
            File.WriteAllText(Form1.gb_FileConfigName, "SQLTable: BDEData")
            ' No must keep the file; Yes must delete it.
            WithAnswers(Sub() main.BT_ServiceDelIni.PerformClick(), Press("No"))
            Assert.True(File.Exists(Form1.gb_FileConfigName))
            WithAnswers(Sub() main.BT_ServiceDelIni.PerformClick(), Press("Yes"))
            Assert.False(File.Exists(Form1.gb_FileConfigName))
        Finally
            File.Delete(Form1.gb_FileConfigName)
            Form1.gb_FileConfigName = savedIni
        End Try
    End Sub

    <Fact>
    Public Sub InfoShowsTheVersionAndNoProductIdWithoutLicenceAndItsLinkGoesToTheOpener()
        Dim main As Form1 = ShownMainWindow()
        Dim shown As String = Nothing
        Dim opened As String = OpenedByDesktop(
            Sub() WithAnswers(Sub() main.BT_Info.PerformClick(),
                              Sub(window)
                                  Dim about As FormAbout = CType(window, FormAbout)
                                  ' Joins the version with the four serial parts; without a
                                  ' licence the parts are empty, which gives "DE 0.0.4|".
                                  shown = about.TBVersion.Text & "|" & about.TBS1.Text & about.TBS2.Text & about.TBS3.Text & about.TBS4.Text
                                  Try
                                      ' The click as the link label raises it (OnLinkClicked is protected).
                                      GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(about.LinkLabel1, {New LinkLabelLinkClickedEventArgs(about.LinkLabel1.Links(0))})
                                  Finally
                                      ' Placed in Finally so the about box closes even if invoking
                                      ' the link throws; otherwise ShowDialog would never return.
                                      Press("Exit")(window)
                                  End Try
                              End Sub))
        Assert.Equal("DE 0.0.4|", shown)
        Assert.Equal(Class1.t_Website, opened)
        ' Exit on the about box closes only that box, not the main window.
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub LicenceIsRefusedWithoutFileForAMalformedValueAndForAFileWrittenWithOne()
        Dim licence As New ClassLicense20
        ' With no serial file, the file check must fail, as must a two-group value and the
        ' four-group XYAB value.
        File.Delete(Form1.FileSerialNo)
        Try
            Assert.False(licence.CheckLicenseFile())
            Assert.False(licence.CheckLicenseValue("G5AB-1234"))
            Assert.False(licence.CheckLicenseValue("XYAB-1234-0000-0000"))

            ' Writing stores the value and the machine name, and a new reader gets both back, yet
            ' CheckLicenseFile still refuses a file written with this value.
            licence.WriteLicense("G5AB-1234-5678-ABCD")
            Dim reader As New ClassLicense20
            Assert.True(reader.ReadLicense())
            Assert.Equal("G5AB-1234-5678-ABCD", reader.Lic_Value)
            Assert.Equal(Environment.MachineName, reader.Lic_PC)
            Assert.False(reader.CheckLicenseFile())
        Finally
            File.Delete(Form1.FileSerialNo)
        End Try
    End Sub

    <Fact>
    Public Sub DataSetIsSavedEncryptedWithAPasswordLongerThanItsKey()
        Dim target As String = Path.GetTempFileName()
        Dim ds As New DataSet("DS")
        ds.Tables.Add("T").Columns.Add("F1")
        ds.Tables("T").Rows.Add("A1")
        ' The password is 17 characters long; the decryptor below uses only its first 16 ASCII
        ' bytes as the Rijndael key, with zero padding and a fixed 16-byte IV, so reading back
        ' succeeds only if the save derived its key the same way.
        AE_Secure.SetDataSet(target, ds, "password-17-chars")

        Dim cipher As New System.Security.Cryptography.RijndaelManaged With {.Padding = System.Security.Cryptography.PaddingMode.Zeros}
        Dim ascii As System.Text.Encoding = System.Text.Encoding.ASCII
        Dim decryptor = cipher.CreateDecryptor(ascii.GetBytes("password-17-char"), ascii.GetBytes("qwertxxxxxxxxxxx"))
        Using reader As New StreamReader(New System.Security.Cryptography.CryptoStream(File.OpenRead(target), decryptor, System.Security.Cryptography.CryptoStreamMode.Read))
            Assert.Contains("<F1>A1</F1>", reader.ReadToEnd())
        End Using
        File.Delete(target)
    End Sub

End Class
