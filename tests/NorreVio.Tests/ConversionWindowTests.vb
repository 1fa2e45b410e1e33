Imports NorreVio

''' <summary>
''' The conversion window, opened after the program has started (the start reads the DOS letter
''' table that the DOS conversion uses).
''' </summary>
Public Class ConversionWindowTests
    Implements IDisposable, IClassFixture(Of MainWindow)

    ''' <summary>
    ''' Set anew for each test, since xUnit builds a new instance of the class per test; Dispose
    ''' closes it again.
    ''' </summary>
    Private Converter As FrmReadDBF
    ''' <summary>
    ''' A folder of its own per test instance, named by a GUID without dashes, so the copies and
    ''' written files of one test never meet those of another.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "NorreVio-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Asking for the MainWindow fixture makes xUnit build it once, before the first test of the
    ''' class, so the start-up the class summary names has run before any converter opens.
    ''' </summary>
    Public Sub New(ByVal main As MainWindow)
        Directory.CreateDirectory(Folder)
        Ui.Run(Sub()
                   Converter = New FrmReadDBF
                   Converter.Show()
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() Converter.Close())
        ' The recursive delete removes every copy and written file the test left in Folder.
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Names in column 1 of the field grid whose column 0 holds True; a tick cell never set holds
    ''' Nothing, which CBool turns into False.
    ''' </summary>
    Private Function Ticked() As List(Of String)
        Return Converter.CustomGrid1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CBool(r.Cells(0).Value)).Select(Function(r) r.Cells(1).Value.ToString).ToList()
    End Function

    <Fact>
    Public Sub InsuranceTextFilesFillEachLayout()
        ' Button4 fills both grids for the layout chosen by default, then for RB_Dskar and for
        ' RB_BMI; each layout is checked by its field count, row count, sample values and, for the
        ' first two, the names ticked.
        Ui.Run(Sub() Converter.Button4.PerformClick())
        Assert.Equal(27, Converter.CustomGrid1.RowCount)
        Assert.Equal(2, Converter.DataGridView1.RowCount)
        Assert.Equal("علی", Converter.DataGridView1.Rows(0).Cells("DSW_FNAME").Value)
        Assert.Equal(62000000.0, Converter.DataGridView1.Rows(1).Cells("DSW_MAZ").Value)
        ' The national code must keep its leading zeros, so it stays text rather than becoming a
        ' number.
        Assert.Equal("0012345600", Converter.DataGridView1.Rows(1).Cells("PER_NATCOD").Value)
        Assert.Equal({"DSW_FNAME", "DSW_LNAME", "DSW_DNAME", "DSW_IDPLC", "DSW_SEX", "DSW_NAT", "DSW_OCP"}, Ticked())

        Ui.Run(Sub()
                   Converter.RB_Dskar.Checked = True
                   Converter.Button4.PerformClick()
               End Sub)
        ' Switching layout replaces the field list: 23 fields here against 27 before, and a single
        ' row.
        Assert.Equal(23, Converter.CustomGrid1.RowCount)
        Assert.Equal(1, Converter.DataGridView1.RowCount)
        Assert.Equal("شرکت نمونه", Converter.DataGridView1.Rows(0).Cells("DSK_NAME").Value)
        Assert.Equal(104000000.0, Converter.DataGridView1.Rows(0).Cells("DSK_TTOTL").Value)
        Assert.Equal({"DSK_NAME", "DSK_FARM", "DSK_ADRS", "DSK_KIND", "DSK_DISC"}, Ticked())

        Ui.Run(Sub()
                   Converter.RB_BMI.Checked = True
                   Converter.Button4.PerformClick()
               End Sub)
        Assert.Equal(7, Converter.CustomGrid1.RowCount)
        Assert.Equal(2, Converter.DataGridView1.RowCount)
        ' The BMI account and date come back as Double values, thirteen and eight digits long.
        Assert.Equal(1234567890123.0, Converter.DataGridView1.Rows(0).Cells("ACCOUNT").Value)
        Assert.Equal(14020511.0, Converter.DataGridView1.Rows(1).Cells("LDATE").Value)
    End Sub

    Private Function Load(ByVal name As String) As String
        ' Works on a copy in Folder, so tests that write to or alter the opened file leave the
        ' data file as it was.
        Dim copy As String = Path.Combine(Folder, name)
        File.Copy(name, copy, True)
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(copy))
        Return copy
    End Function

    Private Function Cell(ByVal row As Integer, ByVal column As String) As String
        ' A cell whose Value is Nothing throws here, so the columns read through it must be
        ' filled.
        Return Converter.DataGridView1.Rows(row).Cells(column).Value.ToString
    End Function

    <Fact>
    Public Sub ReadingADbaseFileListsItsFieldsTicksTheTextOnesAndConvertsThemBothWays()
        Load("TORROLOR01.DBF")
        Assert.Equal(27, Converter.CustomGrid1.RowCount)
        Assert.Equal(27, Converter.MyCombobox3.Items.Count)
        Assert.Equal(2, Converter.DataGridView1.RowCount)
        ' 17 of the 27 fields start ticked, the text ones the test's name speaks of.
        Assert.Equal(17, Ticked().Count)
        Assert.True(Converter.Button2.Enabled)
        ' Kept before conversion, so the round trip through Button1 and Button3 can be checked
        ' against it.
        Dim dos As String = Cell(0, "DSW_FNAME")
        Ui.Run(Sub() Converter.Button1.PerformClick())
        ' After Button1 the name reads with the Arabic yeh (ي), unlike the Persian yeh (ی)
        ' expected from the text-file layout above.
        Assert.Equal("علي", Cell(0, "DSW_FNAME"))
        Assert.Equal("تهران", Cell(0, "DSW_IDPLC"))
        Ui.Run(Sub() Converter.Button3.PerformClick())
        ' Button3 converts back, restoring the text exactly as it was read.
        Assert.Equal(dos, Cell(0, "DSW_FNAME"))
    End Sub

    <Fact>
    Public Sub WritingADbaseFileToTheTypedPathKeepsFieldsAndRows()
        Load("DSKKAR01.DBF")
        Dim target As String = Path.Combine(Folder, "written.dbf")
        ' The target path is typed into txtCSVFilePath, and Button2 writes there.
        Ui.Run(Sub() Converter.txtCSVFilePath.Text = target)
        Dim windows = Ui.Run(Sub() Converter.Button2.PerformClick(), Ui.Answer(DialogResult.OK))
        Assert.Contains("با تعداد 1 رکورد", windows(0))
        Dim written As DataTable = Nothing
        ' The written file is read back by the program's own dBASE reader rather than judged from
        ' the grid.
        Ui.Run(Sub() written = New FrmDBFStructure().ReadDBF(target))
        Assert.Equal(23, written.Columns.Count)
        Assert.Equal(Cell(0, "DSK_NAME"), written.Rows(0)("DSK_NAME"))
        Assert.Equal(104000000.0, written.Rows(0)("DSK_TTOTL"))

        ' Values longer than their field, such as dates, are cut to it, so every record keeps its
        ' length; each field's line shows its own decimals.
        Load("TYPES.DBF")
        ' The line for field 4 shows name, type N, size 10 and 2 decimals, joined by dashes with
        ' extra spaces around the type.
        Assert.Contains("AMOUNT -  N  -  10  -  2 - ", Converter.MyCombobox3.Items(4).ToString)
        ' Button2 writes the records of TYPES.DBF to the target typed before, replacing
        ' written.dbf.
        Ui.Run(Sub() Converter.Button2.PerformClick(), Ui.Answer(DialogResult.OK))
        Dim bytes As Byte() = File.ReadAllBytes(target)
        ' dBASE keeps the header length as a 16-bit little-endian number at byte 8 and the record
        ' length at byte 10; with the file's two records the size must be exactly header plus two
        ' records, so nothing may follow them, for instance 161 + 2 × 40 = 241.
        Assert.Equal(BitConverter.ToInt16(bytes, 8) + 2 * BitConverter.ToInt16(bytes, 10), bytes.Length)
    End Sub

    <Fact>
    Public Sub TextFilesHoldTheTickedOrAllShownFieldsQuoted()
        Load("TORROLOR01.DBF")
        Ui.Run(Sub()
                   ' Ticking all and then clearing all leaves no tick, so only rows 0 and 17, set
                   ' next, are written.
                   Converter.MyCheckBox1.Checked = True
                   Converter.MyCheckBox1.Checked = False
                   Converter.CustomGrid1.Rows(0).Cells(0).Value = True
                   Converter.CustomGrid1.Rows(17).Cells(0).Value = True
               End Sub)
        Dim ticked As String = Path.Combine(Folder, "ticked.txt")
        Ui.Run(Sub() Converter.Button6.PerformClick(), Ui.ChooseFile(ticked))
        ' Each record gives one line of the two ticked values, each in double quotes and joined by
        ' a comma.
        Assert.Equal({"""1234567890"",""30""", """1234567890"",""31"""}, File.ReadAllLines(ticked))

        Dim all As String = Path.Combine(Folder, "all.txt")
        Ui.Run(Sub() Converter.Button12.PerformClick(), Ui.ChooseFile(all))
        ' Button12 writes every shown field instead: an empty first line, then one line of 27
        ' quoted values per record.
        Dim lines = File.ReadAllLines(all)
        Assert.Equal(3, lines.Length)
        Assert.Equal("", lines(0))
        Assert.Equal(27, lines(1).Split(","c).Length)
        Assert.StartsWith("""1234567890"",""3"",""5"",""01 ", lines(1))
    End Sub

    <Fact>
    Public Sub ReadingAgainOrChangingTheLayoutAfterScrollingBothGridsRightRepaints()
        ' Making the bottom-right cell current scrolls each grid to its last column.
        Dim scrollRight = Sub()
                              For Each grid As DataGridView In {Converter.DataGridView1, Converter.CustomGrid1}
                                  grid.CurrentCell = grid(grid.ColumnCount - 1, grid.RowCount - 1)
                              Next
                          End Sub
        Load("TORROLOR01.DBF")
        Ui.Run(scrollRight)
        Load("DSKKAR01.DBF")
        Assert.Equal(23, Converter.CustomGrid1.RowCount)
        Ui.Run(Sub()
                   scrollRight()
                   Converter.RB_BMI.Checked = True
                   ' Refresh paints the window at once, so a failure to paint the grids scrolled
                   ' before the layout change shows up inside the test.
                   Converter.Refresh()
               End Sub)
        Assert.Equal(0, Converter.DataGridView1.ColumnCount)

        ' So is a grid that shows no row: a file without records, scrolled right, then read again.
        Dim empty As String = Path.Combine(Folder, "TORROLOR00.DBF")
        Dim bytes As Byte() = File.ReadAllBytes("TORROLOR01.DBF")
        ' Bytes 4 to 7 of a dBASE header hold the record count as a 32-bit number; zeroing them
        ' and keeping only the header, whose length sits at byte 8, gives a file with no records.
        Array.Clear(bytes, 4, 4)
        File.WriteAllBytes(empty, bytes.Take(BitConverter.ToInt16(bytes, 8)).ToArray())
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(empty))
        Assert.Equal(0, Converter.DataGridView1.RowCount)
        Ui.Run(Sub() Ui.ScrollRight(Converter.DataGridView1))
        Load("DSKKAR01.DBF")
        ' The record grid, emptied and scrolled right, still shows the one record of the file read
        ' after it.
        Assert.Equal(1, Converter.DataGridView1.RowCount)
    End Sub

    <Fact>
    Public Sub TickedFieldsAndTargetNamesAreSavedAndRestored()
        ' Field names in lower case are matched with the upper-cased names the files hold.
        Dim lower As String = Path.Combine(Folder, "lower.dbf")
        Dim bytes As Byte() = File.ReadAllBytes("TORROLOR01.DBF")
        ' Bytes 32 to 895 are the 27 field descriptors of 32 bytes that follow the 32-byte file
        ' header; the first 11 bytes of each hold the name, and adding 32 to an ASCII capital
        ' gives its small letter, e.g. D (68) becomes d (100).
        For b As Integer = 32 To 32 * 28 - 1
            If b Mod 32 < 11 AndAlso bytes(b) >= 65 AndAlso bytes(b) <= 90 Then bytes(b) += CByte(32)
        Next
        File.WriteAllBytes(lower, bytes)
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(lower))
        ' Row 5 shows the name as the file holds it, in small letters.
        Assert.Equal("dsw_fname", Converter.CustomGrid1.Rows(5).Cells(1).Value)
        Dim saved As List(Of String) = Ticked()
        ' Button8 saves the ticks (its message names the .stc extension); after ticking all,
        ' Button9 must bring back exactly the saved set.
        Assert.Contains(".stc", Ui.Run(Sub() Converter.Button8.PerformClick(), Ui.Answer(DialogResult.OK))(0))
        Ui.Run(Sub() Converter.MyCheckBox1.Checked = True)
        Assert.Equal(27, Ticked().Count)
        Ui.Run(Sub() Converter.Button9.PerformClick())
        Assert.Equal(saved, Ticked())

        Dim firstName As DataGridViewRow = Converter.CustomGrid1.Rows(5)
        ' Column 6 holds the target name; Button10 saves these names (its message names .SET) and
        ' Button11 restores them after the cell is cleared.
        Ui.Run(Sub() firstName.Cells(6).Value = "FIRST")
        Assert.Contains(".SET", Ui.Run(Sub() Converter.Button10.PerformClick(), Ui.Answer(DialogResult.OK))(0))
        Ui.Run(Sub() firstName.Cells(6).Value = "")
        Ui.Run(Sub() Converter.Button11.PerformClick())
        Assert.Equal("FIRST", firstName.Cells(6).Value)
        ' Row 6, never edited, holds DSW_LNAME in capitals after the restore, though the field
        ' name in this file is in small letters.
        Assert.Equal("DSW_LNAME", Converter.CustomGrid1.Rows(6).Cells(6).Value)
    End Sub

    <Fact>
    Public Sub TickAllAndTheLayoutOptions()
        Load("TORROLOR01.DBF")
        Ui.Run(Sub() Converter.MyCheckBox1.Checked = True)
        Assert.Equal(27, Ticked().Count)
        Ui.Run(Sub() Converter.MyCheckBox1.Checked = False)
        Assert.Empty(Ticked())
        Ui.Run(Sub() Converter.RB_BMI.Checked = True)
        ' Choosing the BMI layout puts its fixed default path in the path box and empties both
        ' grids, dropping the file read before.
        Assert.Equal("c:\bimeh\BMIPYROL.DBF", Converter.txtCSVFilePath.Text)
        Assert.Equal(0, Converter.DataGridView1.RowCount)
        Assert.Equal(0, Converter.CustomGrid1.RowCount)
    End Sub
End Class
