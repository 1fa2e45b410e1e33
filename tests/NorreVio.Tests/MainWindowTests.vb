Imports NorreVio

''' <summary>
''' All tests here share one MainWindow fixture and so one frmDBFedit: each opens its own copy of a
''' data file first, and what a test leaves in the window, such as search text or the scroll
''' position, is still there for the next.
''' </summary>
Public Class MainWindowTests
    Implements IClassFixture(Of MainWindow)

    Private ReadOnly Main As MainWindow
    Private ReadOnly Editor As frmDBFedit

    ''' <summary>
    ''' xUnit passes the fixture it built once for this class; Editor is taken from it only to
    ''' shorten the tests.
    ''' </summary>
    Public Sub New(ByVal main As MainWindow)
        Me.Main = main
        Editor = main.Editor
    End Sub

    <Fact>
    Public Sub OpeningTorrolorAndDskkarFilesShowsTheirDosTextAsWindowsText()
        ' Opening a copy in the fixture's folder leaves the data file unchanged for the other
        ' tests.
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Assert.Equal("TORROLOR01.DBF", Editor.btn_filename.Text)
        ' The label shows the record count after a slash, two records here.
        Assert.Equal("/2", Editor.lbl_tedad.Text)
        ' The DOS bytes of the file come out as Windows text, with the Arabic yeh (ي) in the first
        ' name.
        Assert.Equal("علي", Main.Cell(0, "DSW_FNAME"))
        Assert.Equal("رضايي", Main.Cell(0, "DSW_LNAME"))
        Assert.Equal("تهران", Main.Cell(0, "DSW_IDPLC"))
        ' Date and id fields stay text as stored, with slashes and leading zeros kept.
        Assert.Equal("60/05/10", Main.Cell(0, "DSW_IDATE"))
        Assert.Equal("00000002", Main.Cell(1, "DSW_ID1"))
        Assert.True(Editor.btn_edit.Enabled)

        ' Scrolled to the last column, the grid is brought back before it is unbound and repaints.
        Ui.Run(Sub() Editor.DataGridView1.CurrentCell = Editor.DataGridView1(26, 0))
        Main.Open(Main.CopyOf("DSKKAR01.DBF"))
        Assert.Equal("/1", Editor.lbl_tedad.Text)
        Assert.Equal("شركت نمونه", Main.Cell(0, "DSK_NAME"))
        Assert.Equal("تهران ميدان آزادي", Main.Cell(0, "DSK_ADRS"))
        Assert.Equal("1234567890", Main.Cell(0, "DSK_ID"))
        ' So is a grid that shows no row.
        Ui.Run(Sub()
                   ' No DSK_ID value matches 55, so the filter leaves no visible row before the
                   ' grid is scrolled and the file opened again.
                   Editor.MyCombobox2.SelectedItem = "DSK_ID"
                   Editor.txt_Search.Text = "55"
               End Sub)
        Assert.Equal(0, Editor.DataGridView1.RowCount)
        Ui.Run(Sub() Ui.ScrollRight(Editor.DataGridView1))
        Main.Open(Main.CopyOf("DSKKAR01.DBF"))
        Assert.Equal("/1", Editor.lbl_tedad.Text)

        ' Any other name is refused, unless the search box holds the keyword: then it opens read-only.
        Dim other As String = Main.CopyOf("TORROLOR01.DBF", "LIST.DBF")
        ' Past the first string returned, the only one must be the invalid-name message; the
        ' window is then left with no file name and saving disabled.
        Assert.Equal({": نام فایل نامعتبر است"}, Main.Open(other, Ui.Answer(DialogResult.OK)).Skip(1))
        Assert.Equal("", Editor.btn_filename.Text)
        Assert.False(Editor.BtnSaveDOSDBFFile.Enabled)
        Ui.Run(Sub() Editor.txt_Search.Text = "نامور")
        ' With the keyword in the search box the same name opens, here holding TYPES.DBF, whose
        ' two records show.
        Main.Open(Main.CopyOf("TYPES.DBF", "LIST.DBF"))
        Assert.Equal("/2", Editor.lbl_tedad.Text)
        ' Each field's line shows its own decimals, not those of a file opened before.
        Assert.Contains("AMOUNT -  N  -  10  -  2 - ", Editor.MyCombobox3.Items(4).ToString)
        ' Opening clears the search box and leaves the edit button disabled, so the file can be
        ' looked at but not edited.
        Assert.Equal("", Editor.txt_Search.Text)
        Assert.False(Editor.btn_edit.Enabled)
    End Sub

    <Fact>
    Public Sub SavingAsDosDbaseWritesTheLayoutAndReopensWithTheSameText()
        ' Each entry gives the file to open, the name to save under, the layout file the written
        ' header must match, and a field whose text must survive the round trip.
        For Each pair In {({"TORROLOR01.DBF", "TORROLOR02.DBF", "Torrolor.Sal", "DSW_LNAME"}), ({"DSKKAR01.DBF", "DSKKAR02.DBF", "Dskkar.Sal", "DSK_DISC"})}
            Main.Open(Main.CopyOf(pair(0)))
            Dim shown As String = Main.Cell(0, pair(3))
            Dim count As String = Editor.DataGridView1.RowCount.ToString
            Dim saved As String = Path.Combine(Main.Folder, pair(1))
            ' A 100,000-byte file of zeros is put in the way first, longer than either save, so
            ' the length check below fails if the save wrote over it in place.
            File.WriteAllBytes(saved, New Byte(99999) {})
            Dim windows = Ui.Run(Sub() Editor.BtnSaveDOSDBFFile.PerformClick(), Ui.ChooseFile(saved), Ui.Answer(DialogResult.Yes), Ui.Answer(DialogResult.OK))
            ' The third string returned must hold the saved record count.
            Assert.Contains("با تعداد " & count & " رکورد", windows(2))

            Dim layout, written As FrmDBFStructure
            Ui.Run(Sub()
                       layout = New FrmDBFStructure
                       layout.ReadDBF(pair(2))
                       written = New FrmDBFStructure
                       written.ReadDBF(saved)
                   End Sub)
            ' Finds the header row of the given Name and returns its Value; the name numRecords
            ' carries " =" as part of it, and First throws if no row has that name.
            Dim header = Function(f As FrmDBFStructure, name As String) f.DS_DBFStructure1.DBF_Header.Cast(Of DataRow)().First(Function(r) r("Name").ToString = name)("Value").ToString
            Assert.Equal(count, header(written, "numRecords ="))
            Assert.Equal(header(layout, "headerLen"), header(written, "headerLen"))
            Assert.Equal(header(layout, "recordLen"), header(written, "recordLen"))
            ' Each field becomes name, a space, then type and size run together, so the two lists
            ' match only if every field agrees in all three and in order.
            Dim fields = Function(f As FrmDBFStructure) f.DS_DBFStructure1.DBF_Structure.Cast(Of DataRow)().Select(Function(r) r("Name").ToString & " " & r("Type").ToString & r("Size").ToString).ToList()
            Assert.Equal(fields(layout), fields(written))
            ' The old, longer file is replaced, and byte 10 of each field name is zero.
            Dim bytes As Byte() = File.ReadAllBytes(saved)
            ' TORROLOR01's header is 897 bytes, so with its two records the file must be 897 plus
            ' twice the record length, with nothing after the last record.
            Assert.Equal(CInt(header(written, "headerLen")) + CInt(count) * CInt(header(written, "recordLen")), bytes.Length)
            ' Descriptor f starts at byte f × 32, after the 32-byte file header, so byte f × 32 +
            ' 10 is the eleventh name byte; for field 1 that is byte 42.
            Assert.All(Enumerable.Range(1, fields(written).Count), Sub(f) Assert.Equal(0, bytes(f * 32 + 10)))

            Main.Open(saved)
            ' Reopening the saved file must show the same Windows text as the original did.
            Assert.Equal(shown, Main.Cell(0, pair(3)))
        Next
    End Sub

    <Fact>
    Public Sub CsvExportWritesEveryTorrolorRowQuotedWithTheChosenSeparator()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim csv As String = Path.Combine(Main.Folder, "list.csv")
        Ui.Run(Sub() Editor.BtnCSV.PerformClick(), Ui.ChooseFile(csv), Ui.TypeInto(";"))
        Dim lines = File.ReadAllLines(csv, Text.Encoding.UTF8)
        ' Two records give two lines, with no heading line.
        Assert.Equal(2, lines.Length)
        Dim fields = lines(0).Split(";"c)
        Assert.Equal(27, fields.Length)
        Assert.Equal("""1234567890""", fields(0))
        Assert.Equal("""علي""", fields(5))
        ' Fields 0, 5 and 26 are the first, the first name and the last of the 27, each in double
        ' quotes.
        Assert.Equal("""0012345679""", fields(26))

        ' Any separator but a comma or a semicolon lists the two and writes nothing.
        Dim refused As String = Path.Combine(Main.Folder, "refused.csv")
        Dim windows = Ui.Run(Sub() Editor.BtnCSV.PerformClick(), Ui.ChooseFile(refused), Ui.TypeInto("|"), Ui.Answer(DialogResult.OK))
        ' The refusal lists the allowed separators, the semicolon's entry among them, and no file
        ' is written.
        Assert.Contains("سیمی کلون ;", windows(2))
        Assert.False(File.Exists(refused))
        ' The refused separator leaves one the DOS save can use.
        Dim saved As String = Path.Combine(Main.Folder, "TORROLOR03.DBF")
        ' Here the save's record-count message is the second string returned.
        Assert.Contains("با تعداد 2 رکورد", Ui.Run(Sub() Editor.BtnSaveDOSDBFFile.PerformClick(), Ui.ChooseFile(saved), Ui.Answer(DialogResult.OK))(1))

        ' A DSKKAR file with fewer fields than the 23 written is refused by both.
        Main.Open(Main.CopyOf("DSKKAR21.DBF"))
        Assert.Contains("ساختار فایل اشکال دارد", Ui.Run(Sub() Editor.BtnCSV.PerformClick(), Ui.Answer(DialogResult.OK))(0))
        Assert.Contains("ساختار فایل اشکال دارد", Ui.Run(Sub() Editor.BtnSaveDOSDBFFile.PerformClick(), Ui.Answer(DialogResult.OK))(0))
    End Sub

    <Fact>
    Public Sub EditButtonShowsTheTorrolorRowWithLengthsAndTotalsAndWritesItBack()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim lengthLabel, dateLabel, totalShown As String
        Ui.Run(Sub() Editor.btn_edit.PerformClick(),
               Sub(dialog)
                   Dim edit = CType(dialog, FrmDbfRowEdit)
                   lengthLabel = edit.lbl_DSW_FNAME.Text
                   dateLabel = edit.lbl_DSW_IDATE.Text
                   totalShown = edit.SUM_DSW_MAZ.Text
                   edit.txt_DSW_FNAME.Text = "رضا"
                   edit.txt_DSW_MAZ.Text = ""
                   For Each digit As Char In "31000000"
                       ' Digits are inserted one at a time through SelectedText, at the caret as
                       ' typing would, after the box was emptied.
                       edit.txt_DSW_MAZ.SelectedText = digit
                   Next
                   edit.btn_save.PerformClick()
               End Sub)
        ' The labels show current length over field width: 3 letters of the 20 allowed for the
        ' name, and 8 of 8 for the date.
        Assert.Equal("3/20", lengthLabel)
        Assert.Equal("8/8", dateLabel)
        ' The running total of DSW_MAZ over both records; with the next test's 93,000,000 after
        ' this row becomes 31,000,000, it shows this row held 30,000,000 beside 62,000,000.
        Assert.Equal("92,000,000", totalShown)
        ' Save writes the edited name and amount back into the grid's row.
        Assert.Equal("رضا", Main.Cell(0, "DSW_FNAME"))
        Assert.Equal("31000000", Main.Cell(0, "DSW_MAZ"))
    End Sub
    <Fact>
    Public Sub EditDialogColoursLengthsDatesAndNationalCodeAndKeepsRunningTotals()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim colours As New List(Of Color)
        Dim total As String = ""
        Ui.Run(Sub() Editor.btn_edit.PerformClick(),
               Sub(dialog)
                   Dim edit = CType(dialog, FrmDbfRowEdit)
                   ' Ticking Chk_NamyeshField colours the labels; three colours are read before
                   ' the edits and three after.
                   edit.Chk_NamyeshField.Checked = True
                   colours.AddRange({edit.lbl_DSW_FNAME.ForeColor, edit.lbl_DSW_IDATE.ForeColor, edit.Lbl_PER_NATCOD.ForeColor})
                   edit.Chk_NamyeshField.Checked = False
                   edit.txt_DSW_FNAME.Text = "علیرضا"
                   edit.txt_DSW_IDATE.Text = "02/07/31"
                   edit.TXT_PER_NATCOD.Text = "0012345670"
                   edit.Chk_NamyeshField.Checked = True
                   colours.AddRange({edit.lbl_DSW_FNAME.ForeColor, edit.lbl_DSW_IDATE.ForeColor, edit.Lbl_PER_NATCOD.ForeColor})
                   ' Focus leaves txt_DSW_MAZ for txt_DSW_MAH after the new amount, and only then
                   ' is the total read: 92,000,000 − 30,000,000 + 31,000,000 = 93,000,000.
                   edit.txt_DSW_MAZ.Focus()
                   edit.txt_DSW_MAZ.Text = "31000000"
                   edit.txt_DSW_MAH.Focus()
                   total = edit.SUM_DSW_MAZ.Text
                   ' Cancelling drops the edits, so the grid keeps the original name.
                   edit.DialogResult = DialogResult.Cancel
               End Sub)
        ' Before the edits all three are green-yellow; after them the six-letter name stays
        ' green-yellow, within its width of 20, while the new date and national code turn red.
        Assert.Equal({Color.GreenYellow, Color.GreenYellow, Color.GreenYellow, Color.GreenYellow, Color.Red, Color.Red}, colours)
        Assert.Equal("93,000,000", total)
        Assert.Equal("علي", Main.Cell(0, "DSW_FNAME"))
    End Sub

    <Fact>
    Public Sub FilterMatchesTheStartOrTheMiddleOfATextFieldAndTheValueOfANumber()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim shown = Function() Editor.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("DSW_FNAME").Value.ToString).ToList()
        Ui.Run(Sub()
                   Editor.MyCombobox2.SelectedItem = "DSW_FNAME"
                   ' The search uses the Persian yeh (ی) yet finds the stored name with the Arabic
                   ' yeh (ي).
                   Editor.txt_Search.Text = "علی"
               End Sub)
        Assert.Equal({"علي"}, shown())
        ' Only the start of the field is matched at first, so مد, in the middle of محمد, finds
        ' nothing until Chk_BainReshteh is ticked.
        Ui.Run(Sub() Editor.txt_Search.Text = "مد")
        Assert.Empty(shown())
        Ui.Run(Sub() Editor.Chk_BainReshteh.Checked = True)
        Assert.Equal({"محمد"}, shown())
        Assert.Equal("جستجوازوسط فیلد", Editor.Chk_BainReshteh.Text)
        Ui.Run(Sub()
                   Editor.Chk_BainReshteh.Checked = False
                   Editor.MyCombobox2.SelectedItem = "DSW_DD"
                   ' On the number field DSW_DD, 31 matches the value of one record.
                   Editor.txt_Search.Text = "31"
               End Sub)
        Assert.Equal({"محمد"}, shown())
        ' An empty search on a number field clears the filter.
        Ui.Run(Sub() Editor.txt_Search.Text = "")
        Assert.Equal(2, shown().Count)
    End Sub

    <Fact>
    Public Sub InsertCopiesTheCurrentRowToTheEnd()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim windows = Ui.Run(Sub() Editor.btn_ins.PerformClick(), Ui.Answer(DialogResult.OK))
        ' The inserted copy becomes record 3: the message names it and Radif_RecordNumber numbers
        ' it.
        Assert.Contains("« 3 »", windows(0))
        Assert.Equal("/3", Editor.lbl_tedad.Text)
        Assert.Equal("علي", Main.Cell(2, "DSW_FNAME"))
        Assert.Equal("3", Main.Cell(2, "Radif_RecordNumber"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCurrentRowOnlyWhenConfirmed()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        ' Answering No keeps the count at two; Yes removes the current first row, leaving محمد
        ' first.
        Ui.Run(Sub() Editor.btn_delete.PerformClick(), Ui.Answer(DialogResult.No))
        Assert.Equal("/2", Editor.lbl_tedad.Text)
        Ui.Run(Sub() Editor.btn_delete.PerformClick(), Ui.Answer(DialogResult.Yes))
        Assert.Equal("/1", Editor.lbl_tedad.Text)
        Assert.Equal("محمد", Main.Cell(0, "DSW_FNAME"))
    End Sub

    <Fact>
    Public Sub TotalsWindowShowsTheGroupedSums()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim sums As New List(Of String)
        Ui.Run(Sub() Editor.Btn_mohasebh.PerformClick(),
               Sub(dialog)
                   Dim totals = CType(dialog, FormVewSumDSW)
                   sums.AddRange({totals.SUM_DSW_DD.Text, totals.SUM_DSW_MAZ.Text, totals.SUM_DSW_BIME.Text})
                   totals.btn_exit.PerformClick()
               End Sub)
        ' DSW_DD sums to 61 over the two records, 31 of it from the record of محمد that the filter
        ' test finds.
        Assert.Equal({"61", "92,000,000", "7,280,000"}, sums)
    End Sub

    <Fact>
    Public Sub PrintViewShowsTheListAndItsPreviewPrintsEveryRow()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim gridRows, printedLines, printedColumns As Integer
        Dim printedMaz As Object = Nothing
        Ui.Run(Sub() Editor.BtnCHap.PerformClick(),
               Sub(dialog)
                   Dim view = CType(dialog, FormVewCHAPDSW)
                   gridRows = view.DataGridView1.RowCount
                   printedMaz = view.DT.Rows(0)("DSW_MAZ")
                   view.btn_print.PerformClick()
                   view.btn_exit.PerformClick()
               End Sub,
               Sub(preview)
                   Dim document = CType(preview, PrintPreviewDialog).Document
                   ' PreviewPrintController renders pages into images in memory instead of sending
                   ' them to a printer, so the first page can be examined pixel by pixel.
                   Dim controller As New Drawing.Printing.PreviewPrintController
                   document.PrintController = controller
                   document.Print()
                   Dim page As New Bitmap(controller.GetPreviewPageInfo()(0).Image)
                   printedLines = TextLines(page)
                   ' Turned a quarter, the lines are the columns: nine, each apart from the next.
                   page.RotateFlip(RotateFlipType.Rotate90FlipNone)
                   printedColumns = TextLines(page)
                   preview.Close()
               End Sub)
        Assert.Equal(2, gridRows)
        ' The two records print as three lines of text.
        Assert.Equal(3, printedLines)
        Assert.Equal(9, printedColumns)
        ' The view's table holds the same amount as the grid, compared as Double.
        Assert.Equal(CDbl(Main.Cell(0, "DSW_MAZ")), CDbl(printedMaz))
    End Sub

    ''' <summary>
    ''' Lines of text on a page: bands of pixel rows holding dark pixels, apart by at least five blank
    ''' rows (an underscore or the dots under a letter stand closer to their line).
    ''' </summary>
    Private Shared Function TextLines(ByVal page As Bitmap) As Integer
        Dim lines As Integer = 0
        ' Starting at 5 lets a dark first row count as a line; dark rows 10-20, three blank, dark
        ' 24-30 make one line, and a band after five or more blank rows makes a second.
        Dim blank As Integer = 5
        For y As Integer = 0 To page.Height - 1
            Dim dark As Boolean = False
            For x As Integer = 0 To page.Width - 1
                ' A pixel is dark when it is more than half opaque and less than half bright, so a
                ' transparent background never counts.
                If page.GetPixel(x, y).A > 128 AndAlso page.GetPixel(x, y).GetBrightness() < 0.5 Then dark = True : Exit For
            Next
            If dark AndAlso blank >= 5 Then lines += 1
            blank = If(dark, 0, blank + 1)
        Next
        Return lines
    End Function

    <Fact>
    Public Sub HeaderButtonListsTheDbaseHeaderValues()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim windows = Ui.Run(Sub() Editor.btn_filename.PerformClick(), Ui.Answer(DialogResult.OK))
        Assert.Contains("numRecords = - 2", windows(0))
        ' 897 = 32 header bytes + 27 fields × 32 + 1 terminator byte.
        Assert.Contains("headerLen - 897", windows(0))
    End Sub

    <Fact>
    Public Sub AboutWindowOpensTheSupportWindowAndCloses()
        Dim support As String = ""
        Ui.Run(Sub() Editor.BtnAboutMe.PerformClick(),
               Sub(about)
                   ' The support window that CButton3 opens is read and closed by the next lambda;
                   ' CButton1 then closes the about window.
                   CType(about, FormAboutMe).CButton3.PerformClick()
                   CType(about, FormAboutMe).CButton1.PerformClick()
               End Sub,
               Sub(hemayat)
                   support = CType(hemayat, FrmViewHemayat).txt_Hemayat.Text
                   CType(hemayat, FrmViewHemayat).btn_exit.PerformClick()
               End Sub)
        Assert.Contains("0000-0000-0000-0000", support)
    End Sub

    <Fact>
    Public Sub TextConversionButtonOpensTheConversionWindow()
        Dim title As String = ""
        ' The designer hides the button; its click is raised as a click on it would.
        Ui.Run(Sub() GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Editor.btnExcel, {EventArgs.Empty}),
               Sub(window)
                   title = window.Text
                   window.Close()
               End Sub)
        Assert.Equal("تبدیل فایل بیمه", title)
    End Sub
End Class
