''' <summary>
''' Drives the main window's export, XML save, page preview and table print buttons, then checks
''' what each one produces on disk, in the preview or in the printer's job list. ExportFolder points
''' the data-file label into a temporary folder, and the tests read the exported files from that
''' folder. Each test then restores the label and deletes the folder. Every modal window that a
''' button opens is answered through WithAnswers in the order the answers are given, so each list of
''' answers must match the order in which the program opens its dialogs.
''' </summary>
Public Class OutputTests

    ''' <summary>
    ''' Creates the folder if it is missing and returns it; the tests read DATA.csv, DATA.xls and
    ''' DATA.xml from it, so the export paths follow the label's folder.
    ''' </summary>
    Private Shared Function ExportFolder(main As Form1) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "project127-output-test")
        Directory.CreateDirectory(folder)
        main.LabelItem_DataFile.Text = Path.Combine(folder, "DATA.xml")
        Return folder
    End Function

    <Fact>
    Public Sub ExportWritesTheVisibleColumnsWithBothDelimiters()
        Dim main As Form1 = ShownMainWindow()
        Dim folder As String = ExportFolder(main)
        Try
            ' With column F2 hidden, the header check below expects F1 to be followed directly by
            ' F3.
            main.F2.Visible = False
            main.TextBoxX_F1.Text = "A100"
            ' One saved record makes the export two lines: the header, then that record.
            main.ButtonX_Save.PerformClick()

            ' Answers the save dialog and then the confirmation box; the last caption is the
            ' confirmation's.
            Dim captions = WithAnswers(Sub() main.BT_XlsExportSemik.PerformClick(), Press("Save"), Press("OK"))
            Assert.Equal(Class1.t_xlsspeichern, captions.Last())
            Dim lines() As String = File.ReadAllLines(Path.Combine(folder, "DATA.csv"))
            Assert.Equal(2, lines.Length)
            Assert.StartsWith("TimeStamp;User;TypId;MachineLocation;" & Class1.t_DefF1 & ";" & Class1.t_DefF3 & ";", lines(0))
            ' With one column hidden, a record line has 15 fields, and F1's value sits at index 4,
            ' after TimeStamp, User, TypId and MachineLocation.
            Assert.Equal(15, lines(1).Split(";"c).Length)
            Assert.Equal("A100", lines(1).Split(";"c)(4))

            WithAnswers(Sub() main.BT_XlsExportTab.PerformClick(), Press("Save"), Press("OK"))
            ' The tab export must have the same header, with tabs in place of semicolons.
            Assert.Equal(lines(0).Replace(";", vbTab), File.ReadAllLines(Path.Combine(folder, "DATA.xls"))(0))
        Finally
            main.F2.Visible = True
            main.LabelItem_DataFile.Text = "DATA.xml"
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub SavedXmlReadsBackWithTheSameRecords()
        Dim main As Form1 = ShownMainWindow()
        Dim folder As String = ExportFolder(main)
        Try
            main.TextBoxX_F1.Text = "A100"
            main.ButtonX_Save.PerformClick()
            ' ButtonX1 adds a second record, whose TypId the assertion below expects to be Start.
            main.ButtonX1.PerformClick()

            WithAnswers(Sub() main.BT_XmlExport.PerformClick(), Press("Save"), Press("OK"))
            Dim reread As New DataSet
            reread.ReadXml(Path.Combine(folder, "DATA.xml"))
            ' The rows must read back in the order they were saved: the A100 record first, then
            ' the Start record.
            Assert.Equal(2, reread.Tables(0).Rows.Count)
            Assert.Equal("A100", reread.Tables(0).Rows(0)("F1"))
            Assert.Equal("Start", reread.Tables(0).Rows(1)("TypId"))
        Finally
            main.LabelItem_DataFile.Text = "DATA.xml"
            Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>Daten → Tabelle Seitenansicht: the number of pages that its preview made.</summary>
    Private Shared Function PreviewPages(main As Form1) As Integer
        ' Stays -1 if the preview never opens or its page list is null, so the page-count
        ' assertions then fail.
        Dim pages As Integer = -1
        WithAnswers(Sub() main.BT_PagePreview.PerformClick(),
                    Sub(window)
                        Dim preview As PrintPreviewControl = CType(window, PrintPreviewDialog).PrintPreviewControl
                        ' Refresh makes the control lay out its pages before they are counted.
                        preview.Refresh()
                        ' Mono's preview control keeps the pages it made in page_infos.
                        Dim made = CType(GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(preview), Printing.PreviewPageInfo())
                        pages = If(made Is Nothing, -1, made.Length)
                        ' Closing the preview lets the click inside WithAnswers return.
                        window.Close()
                    End Sub)
        Return pages
    End Function

    ''' <summary>The jobs that CUPS holds or has printed.</summary>
    Private Shared Function PrinterJobs() As Integer
        ' Counts the lines of lpstat output, one per job, completed jobs included; the test
        ' compares counts from before and after, not an absolute number.
        Using lpstat As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim jobs As Integer = lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
            lpstat.WaitForExit()
            Return jobs
        End Using
    End Function

    <Fact>
    Public Sub PreviewAndPrintEachWorkAfterTheOtherAndRunOverAsManyPagesAsTheRecordsNeed()
        Dim main As Form1 = ShownMainWindow()
        ' Sixty records need two preview pages; an empty table still gives one.
        For i As Integer = 1 To 60
            Form1.DataTable_DT1.Rows.Add(Now, "User1", "Test", "", "A" & i)
        Next
        Assert.Equal(2, PreviewPages(main))

        Dim jobs As Integer = PrinterJobs()
        ' Printing answers one OK box and must add exactly one job.
        WithAnswers(Sub() main.BT_TablePrint.PerformClick(), Press("OK"))
        Assert.Equal(jobs + 1, PrinterJobs())

        Form1.DataTable_DT1.Rows.Clear()
        Assert.Equal(1, PreviewPages(main))
        ' Previewing again must not send anything to the printer.
        Assert.Equal(jobs + 1, PrinterJobs())
    End Sub

End Class
