Imports NorreVio

Public Class MainWindowTests
    Implements IClassFixture(Of MainWindow)

    Private ReadOnly Main As MainWindow
    Private ReadOnly Editor As frmDBFedit

    Public Sub New(ByVal main As MainWindow)
        Me.Main = main
        Editor = main.Editor
    End Sub

    <Fact>
    Public Sub OpeningTorrolorAndDskkarFilesShowsTheirDosTextAsWindowsText()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Assert.Equal("TORROLOR01.DBF", Editor.btn_filename.Text)
        Assert.Equal("/2", Editor.lbl_tedad.Text)
        Assert.Equal("علي", Main.Cell(0, "DSW_FNAME"))
        Assert.Equal("رضايي", Main.Cell(0, "DSW_LNAME"))
        Assert.Equal("تهران", Main.Cell(0, "DSW_IDPLC"))
        Assert.Equal("60/05/10", Main.Cell(0, "DSW_IDATE"))
        Assert.Equal("00000002", Main.Cell(1, "DSW_ID1"))
        Assert.True(Editor.btn_edit.Enabled)

        Main.Open(Main.CopyOf("DSKKAR01.DBF"))
        Assert.Equal("/1", Editor.lbl_tedad.Text)
        Assert.Equal("شركت نمونه", Main.Cell(0, "DSK_NAME"))
        Assert.Equal("تهران ميدان آزادي", Main.Cell(0, "DSK_ADRS"))
        Assert.Equal("1234567890", Main.Cell(0, "DSK_ID"))
    End Sub

    <Fact>
    Public Sub SavingAsDosDbaseWritesTheLayoutAndReopensWithTheSameText()
        For Each pair In {({"TORROLOR01.DBF", "TORROLOR02.DBF", "Torrolor.Sal", "DSW_LNAME"}), ({"DSKKAR01.DBF", "DSKKAR02.DBF", "Dskkar.Sal", "DSK_DISC"})}
            Main.Open(Main.CopyOf(pair(0)))
            Dim shown As String = Main.Cell(0, pair(3))
            Dim count As String = Editor.DataGridView1.RowCount.ToString
            Dim saved As String = Path.Combine(Main.Folder, pair(1))
            Dim windows = Ui.Run(Sub() Editor.BtnSaveDOSDBFFile.PerformClick(), Ui.ChooseFile(saved), Ui.Answer(DialogResult.OK))
            Assert.Contains("با تعداد " & count & " رکورد", windows(1))

            Dim layout, written As FrmDBFStructure
            Ui.Run(Sub()
                       layout = New FrmDBFStructure
                       layout.ReadDBF(pair(2))
                       written = New FrmDBFStructure
                       written.ReadDBF(saved)
                   End Sub)
            Dim header = Function(f As FrmDBFStructure, name As String) f.DS_DBFStructure1.DBF_Header.Cast(Of DataRow)().First(Function(r) r("Name").ToString = name)("Value").ToString
            Assert.Equal(count, header(written, "numRecords ="))
            Assert.Equal(header(layout, "headerLen"), header(written, "headerLen"))
            Assert.Equal(header(layout, "recordLen"), header(written, "recordLen"))
            Dim fields = Function(f As FrmDBFStructure) f.DS_DBFStructure1.DBF_Structure.Cast(Of DataRow)().Select(Function(r) r("Name").ToString & " " & r("Type").ToString & r("Size").ToString).ToList()
            Assert.Equal(fields(layout), fields(written))

            Main.Open(saved)
            Assert.Equal(shown, Main.Cell(0, pair(3)))
        Next
    End Sub

    <Fact>
    Public Sub CsvExportWritesEveryTorrolorRowQuotedWithTheChosenSeparator()
        Main.Open(Main.CopyOf("TORROLOR01.DBF"))
        Dim csv As String = Path.Combine(Main.Folder, "list.csv")
        Ui.Run(Sub() Editor.BtnCSV.PerformClick(), Ui.ChooseFile(csv), Ui.TypeInto(";"))
        Dim lines = File.ReadAllLines(csv, Text.Encoding.UTF8)
        Assert.Equal(2, lines.Length)
        Dim fields = lines(0).Split(";"c)
        Assert.Equal(27, fields.Length)
        Assert.Equal("""1234567890""", fields(0))
        Assert.Equal("""علي""", fields(5))
        Assert.Equal("""0012345679""", fields(26))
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
                   edit.txt_DSW_MAZ.Text = "31000000"
                   edit.btn_save.PerformClick()
               End Sub)
        Assert.Equal("3/20", lengthLabel)
        Assert.Equal("8/8", dateLabel)
        Assert.Equal("92,000,000", totalShown)
        Assert.Equal("رضا", Main.Cell(0, "DSW_FNAME"))
        Assert.Equal("31000000", Main.Cell(0, "DSW_MAZ"))
    End Sub
End Class
