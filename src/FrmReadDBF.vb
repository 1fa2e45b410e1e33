' Loads tabular data into DataGridView1 from a .dbf file read by FrmDBFStructure, from
' comma-separated text parsed by hand into the designer dataset DS_DBFDSKAR1 or read through the
' ODBC text driver, from an Excel sheet through Jet OLE DB, or from a SQL Server table, and writes
' it back out as a dBASE file, a quoted text file or a new SQL Server table. The field structure
' sits in CustomGrid1, whose cells form the contract between loaders and exporters: cell 0 is the
' tick, 1 the field name, 2 the type letter, 3 the size and 6 the new name. The loaders leave the
' rows in dt and their count in RecCount, and the .dbf and .Sal readers also fill the five
' parallel struct lists that CreateDBF walks, so a structure read has to come before a dBASE
' export. Most loaders first return both grids to their first column and unbind them before
' binding new data.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.IO
Imports System.ComponentModel
Imports Namvar.Ctrl

Public Class FrmReadDBF

    ''' <summary>
    ''' Five parallel lists, one entry per field in the order of the DBF_Structure rows: name,
    ''' address, type letter, size and decimal count. CreateDBF and the combobox text read them by
    ''' one shared index, so they are cleared and filled together and must stay the same length.
    ''' </summary>
    Dim struName As New ArrayList
    Dim struAdrs As New ArrayList
    Dim struType As New ArrayList
    Dim struSize As New ArrayList
    Dim struDesi As New ArrayList

    ''' <summary>
    ''' Holds the ODBC adapter of the latest text-driver read; ConnectCSV and LoadingTextFile each
    ''' replace it with a new one.
    ''' </summary>
    Dim obj_oledb_da As System.Data.Odbc.OdbcDataAdapter
    ''' <summary>
    ''' The row table every export reads. ReadFromDBF, ReadFromTXT, ReadToDataSet, ConnectCSV,
    ''' LoadingTextFile, ReadTable and the Excel read each repoint it, and col2win and col2DOS
    ''' rewrite its rows in place.
    ''' </summary>
    Public dt As DataTable
    ''' <summary>
    ''' ConnectCSV, LoadingTextFile and the Excel read each clear and fill this dataset, so each of
    ''' them discards the rows another left here.
    ''' </summary>
    Public ds As New DataSet
    Public ds1 As New DataSet

    Dim ps As String
    Dim pd As String

    ''' <summary>
    ''' Base name for the SQL table and for the .stc and .SET files in
    ''' Converter.hesabdari_directory. ReadFromDBF sets it from the chosen file; Button7 and
    ''' BtnReadTable let the user overwrite it through a prompt whose default is the current value.
    ''' </summary>
    Private TBFileName As String

    ''' <summary>
    ''' Field names ticked by AddDSWCheck after a TORROLOR text load; CreaDefaulField fills it when
    ''' the form loads.
    ''' </summary>
    Public DField_torrolor As New ArrayList

    ''' <summary>
    ''' Number of fields from the last structure read; CreateDBF takes the header length from it as
    ''' nmbField * 32 + 33, so it has to match struName.Count.
    ''' </summary>
    Private nmbField As Integer
    ''' <summary>
    ''' Row count written into the .dbf header and shown in messages. The .dbf and .Sal reads count
    ''' DataGridView1 rows; the other loaders take the row count of the table dt points to.
    ''' </summary>
    Private RecCount As Integer
    ''' <summary>
    ''' Filled by ReadTable; Pds is made to refer to this same dataset afterwards.
    ''' </summary>
    Private dsTb As New DataSet
    Public Pds As New DataSet
    Public TbName As String
    Public FileTextBimehWor As String
    Public DField_dskar As New ArrayList
    Public FileTextBimehKar As String

    Private Sub MyCombobox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCombobox3.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Brings grids back to their first column, with or without rows: each grid's horizontal scroll
    ''' bar goes to its first position and raises Scroll there. Called, here and in the main window,
    ''' before grids are unbound wherever a user may have scrolled them: Mono cannot paint a grid
    ''' that is unbound while scrolled right.
    ''' </summary>
    Friend Shared Sub ShowFirstColumns(ByVal ParamArray grids() As DataGridView)
        ' First() throws InvalidOperationException for a grid that has no HScrollBar among its
        ' child controls, so every grid passed here needs one.
        For Each bar As HScrollBar In grids.Select(Function(grid) grid.Controls.OfType(Of HScrollBar)().First())
            bar.Value = 0
            ' Setting Value does not raise Scroll, and the grid moves its columns in response to
            ' Scroll; OnScroll is protected on ScrollBar, so it is called through reflection with
            ' a First event at position 0.
            GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.First, 0)})
        Next
    End Sub

    Private Sub btn_run_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_run_Update.Click
        ShowFirstColumns(DataGridView1, CustomGrid1)
        ' Both grids stay unbound when the user then cancels the file dialog, since ReadFromDBF
        ' returns before binding anything.
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        Try
            Call ReadFromDBF()


        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for a .dbf file, reads its rows and structure through one FrmDBFStructure instance,
    ''' binds the rows to DataGridView1 and the structure to CustomGrid1, and refills the struct
    ''' lists, nmbField, RecCount and the two comboboxes. Cancelling the dialog returns before
    ''' anything is cleared. Any exception is shown with its stack trace and not passed on.
    ''' </summary>
    Public Sub ReadFromDBF()
        Try

            Dim FD As New OpenFileDialog()
            FD.Filter = "dBASE files (*.dbf)|*.dbf"
            If FD.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            struName.Clear()
            struType.Clear()
            struSize.Clear()
            struAdrs.Clear()
            struDesi.Clear()
            nmbField = 0
            MyCombobox3.Items.Clear()
            If FD.FileName.Length > 0 Then
                Dim fs As FrmDBFStructure
                fs = New FrmDBFStructure
                ' ReadDBF returns the rows, and the structure and header tables are then taken
                ' from the same fs instance, so they describe the file just read.
                dt = fs.ReadDBF(FD.FileName)
                Dim dtstruct As DataTable = fs.DS_DBFStructure1.DBF_Structure
                ' Each structure row adds one entry to every struct list at the same index. A
                ' column name the table lacks makes the DataRow indexer throw ArgumentException,
                ' which lands in the Catch below.
                For Each Strow As DataRow In dtstruct.Rows
                    struName.Add(Strow("Name"))
                    struAdrs.Add(Strow("Adress"))
                    struSize.Add(Strow("Size"))
                    struType.Add(Strow("Type"))
                    struDesi.Add(Strow("Decimal"))
                Next
                DataGridView1.DataSource = dt
                CustomGrid1.DataSource = dtstruct
                Dim DfRow As New DataGridViewRow
                ' RecCount is counted from the grid's rows, not from dt, so it is whatever
                ' DataGridView1 shows after binding.
                RecCount = 0
                For Each DfRow In Me.DataGridView1.Rows
                    RecCount = RecCount + 1
                Next
                ' Each combobox entry joins name, type, size, decimals and address with dashes; a
                ' field CODE, C, 10, 0, 1 reads "CODE -  C  -  10  -  0 - 1". nmbField ends equal
                ' to struName.Count.
                For i As Integer = 0 To struName.Count - 1
                    MyCombobox3.Items.Add(struName(i) & " -  " & struType(i) & "  -  " & struSize(i) & "  -  " & struDesi(i) & " - " & struAdrs(i))
                    nmbField = nmbField + 1

                Next
                Dim dtfil As DataTable = fs.DS_DBFStructure1.DBF_Header
                For Each Strow As DataRow In dtfil.Rows
                    MyCombobox1.Items.Add(Strow("Name") & " - " & Strow("Value"))
                Next

                Dim c As DataGridViewColumn
                Dim title As String
                For Each c In CustomGrid1.Columns
                    title = c.HeaderCell.Value.ToString

                    ' Only the tick column and the NewName column accept edits; the others show
                    ' the structure read-only. A header cell whose Value is Nothing would make
                    ' ToString throw.
                    If title = "Select" Or title = "NewName" Then
                        c.ReadOnly = False
                    Else
                        c.ReadOnly = True
                    End If
                    c.Width = 50
                Next
            End If
            ' Button2, Button5, Button6 and Button7 are enabled only when the file yielded at
            ' least one field.
            If struName.Count > 0 Then
                Button2.Enabled = True
                Button5.Enabled = True
                Button6.Enabled = True
                Button7.Enabled = True
            Else
                Button2.Enabled = False
                Button5.Enabled = False
                Button6.Enabled = False
                Button7.Enabled = False
            End If
            ' The name without dots becomes the default SQL table name and the base of the .stc
            ' and .SET files, so "TORROLOR.DBF" gives "DSKWORDBF".
            TBFileName = FD.SafeFileName.Replace(".", "")

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message & vbCr & vbCr & ex.StackTrace, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub
    Private Sub vfpoleb()
        Try
            Dim conn As New OleDbConnection("Provider=VFPOLEDB.1;Data Source=C:\Temp\;")
            Dim cmdCreate As New OleDbCommand("Create Table TestDBF (Field1 I, Field2 C(10))", conn)
            Dim cmdInsert1 As New OleDbCommand("Insert Into TestDBF Values (1, 'Hello')", conn)
            Dim cmdInsert2 As New OleDbCommand("Insert Into TestDBF Values (2, 'World')", conn)
            Dim cmdDelete As New OleDbCommand("Delete From TestDBF Where Field1 = 1", conn)

            cmdCreate.ExecuteNonQuery()
            cmdInsert1.ExecuteNonQuery()
            cmdInsert2.ExecuteNonQuery()
            cmdDelete.ExecuteNonQuery()
            conn.Close()

            Dim connread As New OleDbConnection("Provider=VFPOLEDB.1;Data Source=C:\Temp\;")
            connread.Open()
            Dim cmdSelect As New OleDbCommand("Select * From TestDBF", connread)
            Dim da As New OleDbDataAdapter(cmdSelect)
            Dim ds As New DataSet

            da.Fill(ds)

            Dim drRow As DataRow

            For Each drRow In ds.Tables(0).Rows
                Console.WriteLine(drRow(1).ToString)
            Next
            Console.ReadLine()

            connread.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Colum2Win()
    End Sub
    ''' <summary>
    ''' For each ticked structure row of type C, converts that dt column through col2win, taking the
    ''' field name from cell 1 and the size from cell 3. Rows of other types and unticked rows are
    ''' left alone.
    ''' </summary>
    Public Sub Colum2Win()
        Try
            Dim dtSelect As New DataGridViewRow

            For Each dtSelect In CustomGrid1.Rows
                ' And evaluates both sides, so cell 2 is read even on unticked rows.
                If dtSelect.Cells(0).Value = True And dtSelect.Cells(2).Value = "C" Then

                    Dim sotoon As String = dtSelect.Cells(1).Value.ToString
                    Dim s_size As Integer = dtSelect.Cells(3).Value

                    ' Replace works left to right on non-overlapping pairs, so one pass only
                    ' halves runs of spaces: a name with four spaces between two words keeps two.
                    sotoon = sotoon.Replace("  ", " ")
                    Call col2win(sotoon, s_size)
                End If
            Next
        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prepares one character column of dt for output in place: DBNull becomes an empty string,
    ''' longer text is cut to s_size characters, and the result goes through Converter.win2dos with
    ''' the same size.
    ''' </summary>
    Public Sub col2DOS(ByVal sotoon As String, ByVal s_size As Integer)
        For Each Row As DataRow In dt.Rows

            If IsDBNull(Row(sotoon)) = True Then Row(sotoon) = ""

            If Len(Row(sotoon)) > s_size Then
                Row(sotoon) = Row(sotoon).ToString.Substring(0, s_size)
            End If

            Row(sotoon) = Converter.win2dos(Row(sotoon), s_size)
            If Row(sotoon).ToString.Length > s_size Then
                Dim st As String = "SDFSDFS"

            End If

        Next

    End Sub
    ''' <summary>
    ''' Converts one column of dt in place: text longer than s_size is cut first, then passed
    ''' through Converter.Dos2win and stored trimmed at both ends. With s_size 5, "ABCDEFG" is cut
    ''' to "ABCDE" before conversion.
    ''' </summary>
    Private Sub col2win(ByVal sotoon As String, ByVal s_size As Integer)
        For Each Row As DataRow In dt.Rows
            If Len(Row(sotoon)) > s_size Then
                Row(sotoon) = Row(sotoon).ToString.Substring(0, s_size)
            End If
            Dim win As String = Converter.Dos2win(Row(sotoon))
            Row(sotoon) = win.Trim

        Next
    End Sub


    ''' <summary>
    ''' The default tick lists have to exist before any text load calls AddDSWCheck or AddDSKCheck.
    ''' </summary>
    Private Sub FrmReadDBF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreaDefaulField()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call DBFOutPut()
    End Sub
    ''' <summary>
    ''' Writes the .dbf only when txtCSVFilePath holds a path, then reports that path and RecCount;
    ''' the count is the loader's, not one taken from the written file. Errors from CreateDBF are
    ''' shown, not passed on.
    ''' </summary>
    Public Sub DBFOutPut()
        Try
            If txtCSVFilePath.Text.Length > 0 Then
                Call Me.CreateDBF(txtCSVFilePath.Text)
                fMsgBox.Show("فایل " & txtCSVFilePath.Text & " با تعداد " & RecCount.ToString & " رکورد ایجاد گردید." & "ٍ")
            End If
        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a dBASE file by hand from the struct lists and DataGridView1: a 32-byte header, one
    ''' 32-byte descriptor per field, a 0x0D terminator, then one fixed-width record per grid row
    ''' that starts with a space. The struct lists, nmbField and RecCount must come from the same
    ''' load as the grid rows, and the grid's cell order must match struName.
    ''' </summary>
    Private Sub CreateDBF(ByRef N_f As String)
        Dim dtNow As DateTime = Now

        ' File.Create overwrites an existing file. The UTF8 encoding affects only the
        ' Write(String) calls, that is the field names; every other value is written as a single
        ' Byte.
        Dim strwriter As System.IO.BinaryWriter = New System.IO.BinaryWriter(System.IO.File.Create(N_f), System.Text.Encoding.UTF8)
        Dim i As Integer
        Dim s_record As Integer


        ' Record length is the sum of the field sizes plus one byte for the leading flag: sizes
        ' 10, 5 and 8 give 24.
        For i = 0 To struSize.Count - 1
            s_record = s_record + struSize(i)
        Next
        s_record = s_record + 1

        ' Header length counts the 32-byte file header, 32 bytes per field and the closing 0x0D:
        ' three fields give 3 * 32 + 32 + 1 = 129.
        Dim h_record As Integer = (nmbField * 32) + 32 + 1
        ' Byte 0 is the version byte 3, followed by the year as years since 1900, the month and
        ' the day.
        strwriter.Write(CByte(3))

        If dtNow.Year >= 2000 Then

            strwriter.Write(CByte(dtNow.Year - 1900))
        Else
            strwriter.Write(CByte(dtNow.Year - 1900))
        End If

        strwriter.Write(CByte(dtNow.Month))
        strwriter.Write(CByte(dtNow.Day))

        ' Bytes 4 to 7 hold the record count low byte first; only two of them carry data. 1000
        ' records give 232, 3, 0, 0 since 1000 = 3 * 256 + 232. From 65536 records the high part
        ' exceeds 255 and CByte throws OverflowException.
        If RecCount >= 256 Then
            strwriter.Write(CByte(RecCount - (Int(RecCount / 256) * 256)))
            strwriter.Write(CByte(Int(RecCount / 256)))
            strwriter.Write(CByte(0))
            strwriter.Write(CByte(0))
        Else
            strwriter.Write(CByte(RecCount))
            strwriter.Write(CByte(0))
            strwriter.Write(CByte(0))
            strwriter.Write(CByte(0))
        End If


        ' Bytes 8 and 9 hold the header length low byte first. h_record is always 33 more than a
        ' multiple of 32, so it cannot equal 256 and the > test splits the same way >= would;
        ' eight fields give 289, written as 33, 1.
        If h_record > 256 Then
            strwriter.Write(CByte(h_record - (Int(h_record / 256) * 256)))
            strwriter.Write(CByte(Int(h_record / 256)))
        Else
            strwriter.Write(CByte(h_record))
            strwriter.Write(CByte(0))

        End If

        ' Bytes 10 and 11 hold the record length the same way: 300 gives 44, 1. Lengths from 65536
        ' make CByte throw.
        If s_record >= 256 Then


            strwriter.Write(CByte(s_record - (Int(s_record / 256) * 256)))
            strwriter.Write(CByte(Int(s_record / 256)))


        Else
            strwriter.Write(CByte(s_record))
            strwriter.Write(CByte(0))


        End If

        ' Writes bytes 12 to 30, which leaves the header one byte short of 32. That last byte
        ' comes from the next write: BinaryWriter.Write(String) puts a length prefix before the
        ' name, and for names of up to 127 encoded bytes that prefix is one byte.
        For i = 12 To 30

            strwriter.Write(CByte(0))

        Next

        ' Each field descriptor carries the name padded with zero bytes to 11, then the type, the
        ' address, the size, and zero bytes for the reserved part.
        For i = 0 To struName.Count - 1

            ' The length prefix lands in the last byte of the preceding 32-byte block, and the
            ' name itself starts the descriptor. Counting the prefix, each pass writes 32 bytes,
            ' so the blocks stay aligned.
            strwriter.Write(struName(i))


            ' Pads the name with zeros to 10 characters; with the zero written next, the name area
            ' is 11 bytes, so a six-character name gets four padding zeros. The layout holds only
            ' while the name has at most 10 characters and each encodes to one byte.
            If Len(struName(i)) < 10 Then
                For ii As Integer = 1 To 10 - Len(struName(i))

                    strwriter.Write(CByte(0))
                Next
            End If

            strwriter.Write(CByte(0))
            ' Descriptor byte 11 is the type letter's code, "C" giving 67.
            strwriter.Write(CByte(Asc(struType(i).ToString)))

            ' Byte 12 takes the low byte of the field address and bytes 13 to 15 are written as
            ' zero; an address of 300 is written as 44.
            If Val(struAdrs(i)) > 256 Then

                strwriter.Write(CByte(Val(struAdrs(i)) - (Int(Val(struAdrs(i)) / 256) * 256)))
            Else
                strwriter.Write(CByte(Val(struAdrs(i))))

            End If
            strwriter.Write(CByte(0))
            strwriter.Write(CByte(0))
            strwriter.Write(CByte(0))

            ' Byte 16 is the field size, which CByte limits to 0 to 255; byte 17, the decimal
            ' count, is written as 0 whatever struDesi holds, and bytes 18 to 30 are zero.
            strwriter.Write(CByte(Val(struSize(i))))

            strwriter.Write(CByte(0))
            For ii As Integer = 18 To 30

                strwriter.Write(CByte(0))

            Next


        Next

        ' This zero fills byte 31 of the last descriptor, where a following name's length prefix
        ' would otherwise go; the 0x0D then ends the header at exactly h_record bytes.
        strwriter.Write(CByte(0))

        strwriter.Write(CByte(13))


        Dim ColList As New ArrayList
        Dim txtline As String
        Dim a As String
        Dim n As Integer


        Dim DfRow As New DataGridViewRow
        ' Records come from DataGridView1's rows, not from dt, and each row's cell i is written as
        ' field i, so a grid sorted by the user writes its rows in that order.
        For Each DfRow In Me.DataGridView1.Rows


            ' Each record starts with a space, the flag byte counted in s_record.
            strwriter.Write(CByte(32))
            For i = 0 To struName.Count - 1
                a = struName(i)
                n = Val(struSize(i))
                ' A DBNull cell value gives an empty string and so a field of spaces only; a cell
                ' whose Value is Nothing makes ToString throw.
                txtline = DfRow.Cells(i).Value.ToString
                ' Shorter values are padded with spaces on the left: size 5 and "AB" give "   AB".
                If n > txtline.Length Then
                    txtline = Space((n - txtline.Length)) & txtline
                Else
                    ' Longer values are cut to the field width, so the record keeps its length.
                    txtline = Mid(txtline, 1, n)
                End If
                ColList.Clear()
                For ii As Integer = 0 To txtline.Length - 1

                    ColList.Add(txtline.Substring(ii, 1))
                    ' Each character is written as one byte from Asc; a character whose Asc value
                    ' is outside 0 to 255 makes CByte throw OverflowException.
                    strwriter.Write(CByte(Asc(txtline.Substring(ii, 1))))
                Next

            Next
        Next


        strwriter.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call colum2Dos()
    End Sub
    ''' <summary>
    ''' Same selection as Colum2Win, but for col2DOS and without collapsing double spaces in the
    ''' field name.
    ''' </summary>
    Public Sub colum2Dos()
        Try
            Dim dtSelect As New DataGridViewRow

            For Each dtSelect In CustomGrid1.Rows
                If dtSelect.Cells(0).Value = True And dtSelect.Cells(2).Value = "C" Then

                    Dim sotoon As String = dtSelect.Cells(1).Value.ToString
                    Dim s_size As Integer = dtSelect.Cells(3).Value

                    Call col2DOS(sotoon, s_size)
                End If
            Next
        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MyCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCheckBox1.CheckedChanged
        Call AddORremoveCheck()
    End Sub
    ''' <summary>
    ''' Sets the tick on every CustomGrid1 row to MyCheckBox1's state.
    ''' </summary>
    Private Sub AddORremoveCheck()
        Dim DfRow As New DataGridViewRow
        For Each DfRow In Me.CustomGrid1.Rows

            DfRow.Cells(0).Value = MyCheckBox1.Checked
        Next
    End Sub
    ''' <summary>
    ''' Ticks exactly the rows whose field name equals an entry of DField_torrolor and unticks the
    ''' rest. IndexOf compares with Equals, so the match is case-sensitive and spaces count.
    ''' </summary>
    Private Sub AddDSWCheck()

        Dim DfRow As New DataGridViewRow
        For Each DfRow In Me.CustomGrid1.Rows
            DfRow.Cells(0).Value = False
            If DField_torrolor.IndexOf(DfRow.Cells(1).Value) <> -1 Then DfRow.Cells(0).Value = True
        Next
    End Sub
    ''' <summary>
    ''' Same as AddDSWCheck with DField_dskar; the BMI loads use it as well.
    ''' </summary>
    Private Sub AddDSKCheck()

        Dim DfRow As New DataGridViewRow
        For Each DfRow In Me.CustomGrid1.Rows
            DfRow.Cells(0).Value = False
            If DField_dskar.IndexOf(DfRow.Cells(1).Value) <> -1 Then DfRow.Cells(0).Value = True
        Next
    End Sub
    ''' <summary>
    ''' Sets the TORROLOR and DSKKAR text paths and, for those two radio buttons, the .dbf output
    ''' path before loading; the BMI output path is set when its radio button is checked instead.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FileTextBimehWor = Converter.hesabdari_directory & "\" & "torrolor00.txt"
        FileTextBimehKar = Converter.hesabdari_directory & "\" & "dskkar00.txt"

        If RB_torrolor.Checked = True Then
            txtCSVFilePath.Text = "c:\bimeh\DSKWORO0.DBF"
        End If
        If RB_Dskar.Checked = True Then
            txtCSVFilePath.Text = "c:\bimeh\DSKKARO0.DBF"
        End If

        Call CreatDBFfromTextFile()
    End Sub
    ''' <summary>
    ''' Loads a structure and rows in two steps: ReadFromTXT reads the matching .Sal file through
    ''' FrmDBFStructure, which fills the struct lists and binds CustomGrid1, then ReadToDataSet
    ''' replaces dt and RecCount with the parsed text rows and DataGridView1 is rebound to the typed
    ''' table. CreateDBF afterwards writes the text rows under the .Sal structure, so the typed
    ''' table's column order has to follow it. Errors are shown, not passed on.
    ''' </summary>
    Public Sub CreatDBFfromTextFile()
        ds.Clear()
        ShowFirstColumns(DataGridView1, CustomGrid1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        Try
            If RB_torrolor.Checked = True Then


                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Torrolor.Sal")
                ' FileTextBimehWor is set only by Button4; when it is Nothing or names no file,
                ' ReadToDataSet returns at once and dt keeps the rows of the .Sal read.
                Call ReadToDataSet(FileTextBimehWor)
                DataGridView1.DataSource = DS_DBFDSKAR1
                DataGridView1.DataMember = DS_DBFDSKAR1.TORROLOR.TableName

                Call AddDSWCheck()
            ElseIf RB_Dskar.Checked = True Then

                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Dskkar.Sal")

                Call ReadToDataSet(FileTextBimehKar)
                DataGridView1.DataSource = DS_DBFDSKAR1
                DataGridView1.DataMember = DS_DBFDSKAR1.DSKKAR.TableName


                Call AddDSKCheck()
            ElseIf RB_BMI.Checked = True Then

                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Bmi.Sal")

                ' BMI text is read from a fixed Bmi.txt in Converter.hesabdari_directory.
                Call ReadToDataSet(Converter.hesabdari_directory & "\" & "Bmi.txt")
                DataGridView1.DataSource = DS_DBFDSKAR1
                DataGridView1.DataMember = DS_DBFDSKAR1.BMI.TableName


                Call AddDSKCheck()
            End If
        Catch ex As Exception
            fMsgBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Parses the text file for the checked radio button into the matching DS_DBFDSKAR1 table after
    ''' clearing it, then points ds, dt and RecCount at that table. With rt at -1, rs(rt + k) is the
    ''' k-th field at index k - 1. A missing file returns before anything is cleared.
    ''' </summary>
    Public Sub ReadToDataSet(ByVal TFileName As String)
        If System.IO.File.Exists(TFileName) = False Then Exit Sub

        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(TFileName, System.Text.Encoding.UTF8)
        Dim Row As String
        Dim rs() As String

        Dim rt As Integer = -1
        If RB_torrolor.Checked = True Then
            DS_DBFDSKAR1.TORROLOR.Clear()
            Dim dr As DataRow = DS_DBFDSKAR1.Tables("TORROLOR").NewRow

            Do Until sr.EndOfStream = True
                Row = sr.ReadLine
                ' Semicolons count as separators and every double quote is dropped, so a quoted
                ' value that holds a comma splits: the line "A,B";1 yields three fields A, B and
                ' 1.
                Row = Row.Replace(";", ",").Replace(Chr(34), "")
                rs = Row.Split(",")

                ' Lines with fewer than 27 fields are skipped without notice; accepted lines are
                ' read up to rs(26), the 27th field.
                If rs.Length >= 27 Then

                    ' Numeric columns go through Val, which reads leading digits and gives 0 when
                    ' there are none: "12x" gives 12 and "x" gives 0. Fields beyond the 27th are
                    ' ignored.
                    dr = DS_DBFDSKAR1.Tables("TORROLOR").NewRow
                    dr("DSW_ID") = rs(rt + 1)
                    dr("DSW_YY") = Val(rs(rt + 2))
                    dr("DSW_MM") = Val(rs(rt + 3))
                    dr("DSW_LISTNO") = rs(rt + 4)
                    dr("DSW_ID1") = rs(rt + 5)
                    dr("DSW_FNAME") = rs(rt + 6)
                    dr("DSW_LNAME") = rs(rt + 7)
                    dr("DSW_DNAME") = rs(rt + 8)
                    dr("DSW_IDNO") = rs(rt + 9)
                    dr("DSW_IDPLC") = rs(rt + 10)
                    dr("DSW_IDATE") = rs(rt + 11)
                    dr("DSW_BDATE") = rs(rt + 12)
                    dr("DSW_SEX") = rs(rt + 13)
                    dr("DSW_NAT") = rs(rt + 14)
                    dr("DSW_OCP") = rs(rt + 15)
                    dr("DSW_SDATE") = rs(rt + 16)
                    dr("DSW_EDATE") = rs(rt + 17)
                    dr("DSW_DD") = Val(rs(rt + 18))
                    dr("DSW_ROOZ") = Val(rs(rt + 19))
                    dr("DSW_MAZ") = Val(rs(rt + 20))
                    dr("DSW_MAH") = Val(rs(rt + 21))
                    dr("DSW_MASH") = Val(rs(rt + 22))
                    dr("DSW_TOTL") = Val(rs(rt + 23))
                    dr("DSW_BIME") = Val(rs(rt + 24))
                    dr("DSW_PRATE") = Val(rs(rt + 25))
                    dr("DSW_JOB") = rs(rt + 26)
                    dr("PER_NATCOD") = rs(rt + 27)
                    DS_DBFDSKAR1.Tables("TORROLOR").Rows.Add(dr)
                End If

            Loop
            ' ds now refers to the designer dataset itself, so a later ds.Clear() also empties
            ' TORROLOR, DSKKAR and BMI.
            ds = DS_DBFDSKAR1
            ' dt and RecCount follow the freshly filled table, so later exports and messages use
            ' the parsed rows.
            dt = DS_DBFDSKAR1.TORROLOR
            RecCount = DS_DBFDSKAR1.TORROLOR.Rows.Count


        ElseIf RB_Dskar.Checked = True Then
            ' Unlike TORROLOR, every DSKKAR field is stored as the raw string, with no Val
            ' conversion; fields beyond the 23rd are ignored.
            DS_DBFDSKAR1.DSKKAR.Clear()
            Dim dr As DataRow = DS_DBFDSKAR1.Tables("DSKKAR").NewRow

            Do Until sr.EndOfStream = True
                Row = sr.ReadLine
                Row = Row.Replace(";", ",").Replace(Chr(34), "")
                rs = Row.Split(",")
                ' Lines with fewer than 23 fields are skipped; accepted lines are read up to
                ' rs(22).
                If rs.Length >= 23 Then


                    dr = DS_DBFDSKAR1.Tables("DSKKAR").NewRow
                    dr("DSK_ID") = rs(rt + 1)
                    dr("DSK_NAME") = rs(rt + 2)
                    dr("DSK_FARM") = rs(rt + 3)
                    dr("DSK_ADRS") = rs(rt + 4)
                    dr("DSK_KIND") = rs(rt + 5)
                    dr("DSK_YY") = rs(rt + 6)
                    dr("DSK_MM") = rs(rt + 7)
                    dr("DSK_LISTNO") = rs(rt + 8)
                    dr("DSK_DISC") = rs(rt + 9)
                    dr("DSK_NUM") = rs(rt + 10)
                    dr("DSK_TDD") = rs(rt + 11)
                    dr("DSK_TROOZ") = rs(rt + 12)
                    dr("DSK_TMAH") = rs(rt + 13)
                    dr("DSK_TMAZ") = rs(rt + 14)
                    dr("DSK_TMASH") = rs(rt + 15)
                    dr("DSK_TTOTL") = rs(rt + 16)
                    dr("DSK_TBIME") = rs(rt + 17)
                    dr("DSK_TKOSO") = rs(rt + 18)
                    dr("DSK_BIC") = rs(rt + 19)
                    dr("DSK_RATE") = rs(rt + 20)
                    dr("DSK_PRATE") = rs(rt + 21)
                    dr("DSK_BIMH") = rs(rt + 22)
                    dr("MON_PYM") = rs(rt + 23)
                    DS_DBFDSKAR1.Tables("DSKKAR").Rows.Add(dr)


                End If
            Loop
            ds = DS_DBFDSKAR1
            dt = DS_DBFDSKAR1.DSKKAR
            RecCount = DS_DBFDSKAR1.DSKKAR.Rows.Count


        ElseIf RB_BMI.Checked = True Then
            DS_DBFDSKAR1.BMI.Clear()
            Dim dr As DataRow = DS_DBFDSKAR1.Tables("BMI").NewRow

            Do Until sr.EndOfStream = True
                Row = sr.ReadLine
                ' BMI lines are split on commas only: semicolons stay inside values, and lines
                ' with fewer than 7 fields are skipped.
                Row = Row.Replace(Chr(34), "")
                rs = Row.Split(",")
                If rs.Length >= 7 Then
                    dr = DS_DBFDSKAR1.Tables("BMI").NewRow
                    dr("SARNO") = rs(rt + 1)
                    dr("BRNO") = rs(rt + 2)
                    dr("FASL") = rs(rt + 3)
                    dr("ACCOUNT") = rs(rt + 4)
                    dr("AMOUNT") = rs(rt + 5)
                    dr("CODAMAL") = rs(rt + 6)
                    dr("LDATE") = rs(rt + 7)
                    DS_DBFDSKAR1.Tables("BMI").Rows.Add(dr)
                End If
            Loop
            ds = DS_DBFDSKAR1
            dt = DS_DBFDSKAR1.BMI
            RecCount = DS_DBFDSKAR1.BMI.Rows.Count


        End If
        sr.Close()
    End Sub
    ''' <summary>
    ''' These are the default TORROLOR and DSKKAR field names that AddDSWCheck and AddDSKCheck tick
    ''' after a text load.
    ''' </summary>
    Public Sub CreaDefaulField()
        ' Both lists are cleared first so a second call does not add the names twice. Entries must
        ' match CustomGrid1's field names exactly, case included.
        DField_torrolor.Clear()
        DField_dskar.Clear()
        DField_torrolor.Add("DSW_FNAME")
        DField_torrolor.Add("DSW_LNAME")
        DField_torrolor.Add("DSW_DNAME")
        DField_torrolor.Add("DSW_IDPLC")
        DField_torrolor.Add("DSW_SEX")
        DField_torrolor.Add("DSW_NAT")
        DField_torrolor.Add("DSW_OCP")

        DField_dskar.Add("DSK_NAME")
        DField_dskar.Add("DSK_FARM")
        DField_dskar.Add("DSK_ADRS")
        DField_dskar.Add("DSK_KIND")
        DField_dskar.Add("DSK_DISC")


    End Sub
    ''' <summary>
    ''' Variant of CreatDBFfromTextFile that reads the rows through the ODBC text driver via
    ''' ConnectCSV instead of the hand parser, so the columns come from the driver and are renamed
    ''' by position. The structure still comes from the .Sal file through ReadFromTXT. The BMI
    ''' branch passes the bare name BMI.TXT, looked up in the driver's Dbq directory.
    ''' </summary>
    Public Sub CreatDBFfromText()
        ds.Clear()
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        Try
            If RB_torrolor.Checked = True Then


                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Torrolor.Sal")
                Call ConnectCSV(FileTextBimehWor)

                Call AddDSWCheck()
            ElseIf RB_Dskar.Checked = True Then

                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Dskkar.Sal")


                Call ConnectCSV(FileTextBimehKar)

                Call AddDSKCheck()
            ElseIf RB_BMI.Checked = True Then

                Call ReadFromTXT(Converter.hesabdari_directory & "\" & "Bmi.Sal")

                Call ConnectCSV("BMI.TXT")

                Call AddDSKCheck()
            End If
        Catch ex As Exception
            fMsgBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the body of ReadFromDBF for a given path, without a dialog: the NewName column
    ''' stays read-only, only Button2 and Button5 are toggled, and TBFileName is left as it was. An
    ''' empty path leaves the lists cleared and disables both buttons.
    ''' </summary>
    Private Sub ReadFromTXT(ByVal ofd As String)
        Try
            struName.Clear()
            struType.Clear()
            struSize.Clear()
            struAdrs.Clear()
            struDesi.Clear()
            nmbField = 0
            MyCombobox3.Items.Clear()
            If ofd.Length > 0 Then
                Dim fs As FrmDBFStructure
                fs = New FrmDBFStructure
                dt = fs.ReadDBF(ofd)

                Dim dtstruct As DataTable = fs.DS_DBFStructure1.DBF_Structure
                For Each Strow As DataRow In dtstruct.Rows
                    struName.Add(Strow("Name"))
                    struAdrs.Add(Strow("Adress"))
                    struSize.Add(Strow("Size"))
                    struType.Add(Strow("Type"))
                    struDesi.Add(Strow("Decimal"))
                Next
                DataGridView1.DataSource = dt
                CustomGrid1.DataSource = dtstruct
                Dim DfRow As New DataGridViewRow
                RecCount = 0
                For Each DfRow In Me.DataGridView1.Rows
                    RecCount = RecCount + 1
                Next
                For i As Integer = 0 To struName.Count - 1
                    MyCombobox3.Items.Add(struName(i) & " -  " & struType(i) & "  -  " & struSize(i) & "  -  " & struDesi(i) & " - " & struAdrs(i))
                    nmbField = nmbField + 1

                Next
                Dim dtfil As DataTable = fs.DS_DBFStructure1.DBF_Header
                For Each Strow As DataRow In dtfil.Rows
                    MyCombobox1.Items.Add(Strow("Name") & " - " & Strow("Value"))
                Next

                Dim c As DataGridViewColumn
                Dim title As String
                For Each c In CustomGrid1.Columns
                    title = c.HeaderCell.Value.ToString

                    If title = "Select" Then
                        c.ReadOnly = False
                    Else
                        c.ReadOnly = True
                    End If
                    c.Width = 50
                Next
            End If
            If struName.Count > 0 Then

                Button2.Enabled = True
                Button5.Enabled = True
            Else
                Button2.Enabled = False
                Button5.Enabled = False

            End If


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message & vbCr & vbCr & ex.StackTrace, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Reads a text file through the ODBC text driver, whose Dbq directory is
    ''' Converter.hesabdari_directory, into a table named Stocks in ds, renames its columns for the
    ''' TORROLOR or DSKKAR radio button, and binds DataGridView1 to it. dt and RecCount come from
    ''' ds.Tables(0), which is Stocks only while ds held no other table before the fill. Errors are
    ''' shown and ds is returned regardless.
    ''' </summary>
    Public Function ConnectCSV(ByVal filetable As String) As DataSet
        Try
            ds.Clear()
            Dim tcnStr As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & Converter.hesabdari_directory & ";Extensions=asc,csv,tab,txt;Persist Security Info=False"
            Dim obj_oledb_connect As New OdbcConnection(tcnStr.Trim)
            obj_oledb_connect.Open()
            ' The file name serves as the table name; the brackets let names with dots and spaces
            ' through.
            Dim tbStr As String = "select * from [" & filetable & "]"
            obj_oledb_da = New OdbcDataAdapter(tbStr, obj_oledb_connect)
            obj_oledb_da.Fill(ds, "Stocks")
            If RB_torrolor.Checked = True Then
                Call Inter2Ds_dswork()
            End If
            If RB_Dskar.Checked = True Then
                Call Inter2Ds_dskar()
            End If


            DataGridView1.DataSource = ds
            dt = ds.Tables(0)
            RecCount = ds.Tables(0).Rows.Count
            DataGridView1.DataMember = "Stocks"
            obj_oledb_connect.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return ds
    End Function
    ''' <summary>
    ''' Renames the generic columns F1 to F29 to TORROLOR field names by position and sets their
    ''' length limits. Any other column keeps its name, since ColumnName is set back from the
    ''' unchanged Caption.
    ''' </summary>
    Private Sub Inter2Ds_dswork()
        Dim rs As Integer = 0
        Dim dc As New DataColumn
        ' Caption returns ColumnName while it was never set, so the Select matches the driver's
        ' names; ToUpper and Trim let "f1 " match too.
        For Each dc In ds.Tables(0).Columns
            Select Case dc.Caption.ToUpper.Trim
                Case "F1"
                    dc.Caption = "DSW_ID"
                    dc.MaxLength = 10
                Case "F2"
                    dc.Caption = "DSW_YY"
                    dc.MaxLength = 2
                Case "F3"
                    dc.Caption = "DSW_MM"
                    dc.MaxLength = 2
                Case "F4"
                    dc.Caption = "DSW_LISTNO"
                    dc.MaxLength = 12
                Case "F5"
                    dc.Caption = "DSW_ID1"
                    dc.MaxLength = 8
                Case "F6"
                    dc.Caption = "DSW_FNAME"
                    dc.MaxLength = 20
                Case "F7"
                    dc.Caption = "DSW_LNAME"
                    dc.MaxLength = 25
                Case "F8"
                    dc.Caption = "DSW_DNAME"
                    dc.MaxLength = 20
                Case "F9"
                    dc.Caption = "DSW_IDNO"
                    dc.MaxLength = 15
                Case "F10"
                    dc.Caption = "DSW_IDPLC"
                    dc.MaxLength = 30
                Case "F11"
                    dc.Caption = "DSW_IDATE"
                    dc.MaxLength = 8
                Case "F12"
                    dc.Caption = "DSW_BDATE"
                    dc.MaxLength = 8
                Case "F13"
                    dc.Caption = "DSW_SEX"
                    dc.MaxLength = 3
                Case "F14"
                    dc.Caption = "DSW_NAT"
                    dc.MaxLength = 10
                Case "F15"
                    dc.Caption = "DSW_OCP"
                    dc.MaxLength = 50
                Case "F16"
                    dc.Caption = "DSW_SDATE"
                    dc.MaxLength = 8
                Case "F17"
                    dc.Caption = "DSW_EDATE"
                    dc.MaxLength = 8
                Case "F18"
                    dc.Caption = "DSW_DD"
                    dc.MaxLength = 2
                Case "F19"
                    dc.Caption = "DSW_ROOZ"
                    dc.MaxLength = 12
                Case "F20"
                    dc.Caption = "DSW_MAZ"
                    dc.MaxLength = 12
                Case "F21"
                    dc.Caption = "DSW_MAH"
                    dc.MaxLength = 12
                Case "F22"
                    dc.Caption = "DSW_MASH"
                    dc.MaxLength = 12
                Case "F23"
                    dc.Caption = "DSW_TOTL"
                    dc.MaxLength = 12
                Case "F24"
                    dc.Caption = "DSW_BIME"
                    dc.MaxLength = 12
                Case "F25"
                    dc.Caption = "DSW_PRATE"
                    dc.MaxLength = 2
                Case "F26"
                    dc.Caption = "DSW_JOB"
                    dc.MaxLength = 6
                Case "F27"
                    dc.Caption = "PER_NATCOD"
                    dc.MaxLength = 10
                Case "F28"
                    dc.Caption = "DSW_BistDarsat"
                Case "F29"
                    dc.Caption = "DsW_SeDarsad"
            End Select
            ' Renaming to a name another column already has throws DuplicateNameException, for
            ' example when the file holds both F1 and a column already named DSW_ID.
            dc.ColumnName = dc.Caption
        Next
    End Sub
    ''' <summary>
    ''' Renames the driver's columns F1 to F23 to DSKKAR field names by position and sets their
    ''' length limits. NONAME is taken as DSK_ID too, so a file holding both NONAME and F1 fails
    ''' with DuplicateNameException on the second rename.
    ''' </summary>
    Private Sub Inter2Ds_dskar()
        Dim rs As Integer = 0
        Dim dc As New DataColumn
        For Each dc In ds.Tables(0).Columns
            Select Case dc.Caption.ToUpper.Trim
                Case "NONAME"
                    dc.Caption = "DSK_ID"
                    dc.MaxLength = 10
                Case "F1"
                    dc.Caption = "DSK_ID"
                    dc.MaxLength = 10
                Case "F2"
                    dc.Caption = "DSK_NAME"
                    dc.MaxLength = 30
                Case "F3"
                    dc.Caption = "DSK_FARM"
                    dc.MaxLength = 30
                Case "F4"
                    dc.Caption = "DSK_ADRS"
                    dc.MaxLength = 40
                Case "F5"
                    dc.Caption = "DSK_KIND"
                    dc.MaxLength = 1
                Case "F6"
                    dc.Caption = "DSK_YY"
                    dc.MaxLength = 2
                Case "F7"
                    dc.Caption = "DSK_MM"
                    dc.MaxLength = 2
                Case "F8"
                    dc.Caption = "DSK_LISTNO"
                    dc.MaxLength = 12
                Case "F9"
                    dc.Caption = "DSK_DISC"
                    dc.MaxLength = 30
                Case "F10"
                    dc.Caption = "DSK_NUM"
                    dc.MaxLength = 5
                Case "F11"
                    dc.Caption = "DSK_TDD"
                    dc.MaxLength = 6
                Case "F12"
                    dc.Caption = "DSK_TROOZ"
                    dc.MaxLength = 12
                Case "F13"
                    dc.Caption = "DSK_TMAH"
                    dc.MaxLength = 12
                Case "F14"
                    dc.Caption = "DSK_TMAZ"
                    dc.MaxLength = 12
                Case "F15"
                    dc.Caption = "DSK_TMASH"
                    dc.MaxLength = 12
                Case "F16"
                    dc.Caption = "DSK_TTOTL"
                    dc.MaxLength = 12
                Case "F17"
                    dc.Caption = "DSK_TBIME"
                    dc.MaxLength = 12
                Case "F18"
                    dc.Caption = "DSK_TKOSO"
                    dc.MaxLength = 12
                Case "F19"
                    dc.Caption = "DSK_BIC"
                    dc.MaxLength = 12
                Case "F20"
                    dc.Caption = "DSK_RATE"
                    dc.MaxLength = 5
                Case "F21"
                    dc.Caption = "DSK_PRATE"
                    dc.MaxLength = 2
                Case "F22"
                    dc.Caption = "DSK_BIMH"
                    dc.MaxLength = 12
                Case "F23"
                    dc.Caption = "MON_PYM"
                    dc.MaxLength = 3

            End Select
            dc.ColumnName = dc.Caption
        Next

    End Sub
    ''' <summary>
    ''' Changing the source only unbinds the grids; dt, RecCount and the struct lists keep the
    ''' previous load until the next one.
    ''' </summary>
    Private Sub RB_torrolor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_torrolor.CheckedChanged
        ShowFirstColumns(DataGridView1, CustomGrid1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing

    End Sub

    Private Sub RB_Dskar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Dskar.CheckedChanged
        ShowFirstColumns(DataGridView1, CustomGrid1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing

    End Sub
    Private Sub row2txt(ByVal sotoon As String)
        Dim st As String = "|"
        For Each Row As DataRow In dt.Rows

        Next
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call CreateTextFile()
    End Sub
    ''' <summary>
    ''' Writes the ticked fields of every dt row to a chosen UTF-8 file, one line per row, each
    ''' value in double quotes and separated by commas, with no header line. Names come from
    ''' CustomGrid1 cell 1 and must be dt column names. The inner Catch shows write errors; the
    ''' outer one ends the method silently on failures before the rows are gathered.
    ''' </summary>
    Private Sub CreateTextFile()
        Dim DfRow As New DataGridViewRow
        Dim DfColumn As New DataGridViewColumn
        Dim sotoon As String
        Dim colsize As Integer
        Dim sptree As Char = Chr(34)
        Try
            Dim sfd As New SaveFileDialog()
            sfd.Filter = "Text files (*.txt)|*.txt"
            If sfd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            If sfd.FileName.Length <= 0 Then Exit Sub
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.UTF8)

            Dim Row As String = ""
            Dim ArrListColumn As New ArrayList
            Try
                For Each DfRow In CustomGrid1.Rows
                    If DfRow.Cells(0).Value = True Then
                        sotoon = DfRow.Cells(1).Value.ToString
                        colsize = DfRow.Cells(3).Value
                        ArrListColumn.Add(sotoon)

                    End If
                Next
                ' With nothing ticked the method returns before any row is written.
                If ArrListColumn.Count <= 0 Then Exit Sub
                Dim i As Integer = 0
                For Each tableRow As DataRow In dt.Rows

                    Row = ""
                    For i = 0 To ArrListColumn.Count - 1
                        ' The & operator treats DBNull as an empty string, so a row holding A and
                        ' a null writes "A","".
                        Dim LS As String = """"c & tableRow.Item(ArrListColumn(i)) & """"c
                        sotoon = LS
                        If i = ArrListColumn.Count - 1 Then Row = Row & sotoon Else Row = Row & sotoon & ","
                    Next
                    sw.WriteLine(Row)
                Next
                sw.Close()
            Catch ex As Exception
                fMsgBox.Show(ex.Message)
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call LoadingTextFile()
    End Sub
    ''' <summary>
    ''' Loads any chosen text file through the ODBC text driver into ds as Stocks and binds it,
    ''' without renaming columns or reading a structure: CustomGrid1 stays unbound and the struct
    ''' lists keep the previous load, which CreateDBF would still use.
    ''' </summary>
    Private Sub LoadingTextFile()

        ShowFirstColumns(DataGridView1, CustomGrid1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        Try
            Dim ofd As New OpenFileDialog()
            ofd.Filter = "Text files (*.txt)|*.txt"
            If ofd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            If ofd.FileName.Length <= 0 Then Exit Sub
            ' The directory is the full path with a backslash plus the file name removed, so the
            ' file's own folder becomes the driver's Dbq.
            Dim dirname As String = ofd.FileName.Replace("\" & ofd.SafeFileName, "")
            Dim filename As String = ofd.SafeFileName


            Try
                ds.Clear()
                Dim tcnStr As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & dirname & ";Extensions=asc,csv,tab,txt;Persist Security Info=False"
                Dim obj_oledb_connect As New OdbcConnection(tcnStr.Trim)
                obj_oledb_connect.Open()
                Dim tbStr As String = "select * from [" & filename & "]"
                obj_oledb_da = New OdbcDataAdapter(tbStr, obj_oledb_connect)
                obj_oledb_da.Fill(ds, "Stocks")

                DataGridView1.DataSource = ds
                dt = ds.Tables("Stocks")
                RecCount = dt.Rows.Count
                DataGridView1.DataMember = "Stocks"
                obj_oledb_connect.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Creates the table from every CustomGrid1 row, then inserts dt's rows for the ticked
        ' fields; a failed CREATE, for instance over an existing table of that name, stops before
        ' any insert. TBFileName keeps the typed name for the next prompt and for the .stc and
        ' .SET files.
        TBFileName = InputBox("tbb", "نام جدول", TBFileName)

        Try
            Dim sql_str As String = createSQLScript(TBFileName)

            CreatTableInSQl(sql_str)
            inportToSqlserver()

        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads the named table back from SQL Server into the grid, asking the name as Button7 does.
    ''' </summary>
    Private Sub BtnReadTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadTable.Click
        TBFileName = InputBox("tbb", "نام جدول", TBFileName)

        Try
            ReadTable(TBFileName, "")
        Catch ex As Exception
            ' ReadTable leaves its connection open when the read fails; close it for the next read.
            SqlCnn.Close()
            fMsgBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs one statement on a new connection; CommandBehavior.CloseConnection makes closing the
    ''' reader close the connection as well.
    ''' </summary>
    Private Sub CreatTableInSQl(ByVal Sqlstring As String)

        Dim cnn As New System.Data.SqlClient.SqlConnection(Converter.strConn)

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(Sqlstring, cnn)
        cnn.Open()
        Dim rdr As SqlClient.SqlDataReader
        rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        rdr.Close()
        cnn = Nothing
        cmd = Nothing
        rdr = Nothing

    End Sub
    Private Sub InsertRowInSQl(ByVal Sqlstring As String)

        Dim cnn As New System.Data.SqlClient.SqlConnection(Converter.strConn)

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(Sqlstring, cnn)
        cnn.Open()
        Dim rdr As SqlClient.SqlDataReader
        rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        rdr.Close()
        cnn = Nothing
        cmd = Nothing
        rdr = Nothing

    End Sub
    Private Sub InsertRowInSQl(ByVal Sqlstring As String, ByVal values As ArrayList)

        Dim cnn As New System.Data.SqlClient.SqlConnection(Converter.strConn)

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(Sqlstring, cnn)
        For p As Integer = 0 To values.Count - 1
            cmd.Parameters.AddWithValue("@p" & p.ToString, values(p))
        Next
        cnn.Open()
        Dim rdr As SqlClient.SqlDataReader
        rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        rdr.Close()
        cnn = Nothing
        cmd = Nothing
        rdr = Nothing

    End Sub
    ''' <summary>
    ''' Bracket-quotes a name after trimming it, doubling any ] inside: "a]b" gives "[a]]b]".
    ''' </summary>
    Private Shared Function QuoteName(ByVal name As String) As String
        Return "[" & name.Trim.Replace("]", "]]") & "]"
    End Function
    ''' <summary>
    ''' Builds CREATE TABLE from every structure row, ticked or not. C and M become nvarchar of the
    ''' field size, N becomes float and L becomes bit; any other type is left out. Rows A (C, 10), B
    ''' (N) and C (L) give "[A] nvarchar( 10),[B] float ,[C] bit )".
    ''' </summary>
    Private Function createSQLScript(ByVal TB_name As String) As String
        Dim sqlstr As String = "Create table  " & QuoteName(TB_name) & " ("
        Dim drs As Integer = CustomGrid1.Rows.Count
        Dim dfr As Integer = 1
        Dim DfRow As New DataGridViewRow

        For Each DfRow In CustomGrid1.Rows
            ' An empty new name, or one equal to the field name, is replaced by the upper-cased
            ' trimmed field name and written back to cell 6; a field "code " with no new name gets
            ' "CODE", which inportToSqlserver then sees.
            If DfRow.Cells(6).Value.ToString.ToUpper.Trim = "" Or DfRow.Cells(6).Value.ToString.ToUpper.Trim = DfRow.Cells(1).Value.ToString.ToUpper.Trim Then
                DfRow.Cells(6).Value = DfRow.Cells(1).Value.ToString.ToUpper.Trim
            End If
            Select Case DfRow.Cells(2).Value.ToString
                Case "C"
                    sqlstr = sqlstr & QuoteName(DfRow.Cells(6).Value.ToString) & " nvarchar( " & CInt(DfRow.Cells(3).Value).ToString & ")"
                Case "N"
                    sqlstr = sqlstr & QuoteName(DfRow.Cells(6).Value.ToString) & " float "
                Case "M"
                    sqlstr = sqlstr & QuoteName(DfRow.Cells(6).Value.ToString) & " nvarchar( " & CInt(DfRow.Cells(3).Value).ToString & ")"
                Case "L"
                    sqlstr = sqlstr & QuoteName(DfRow.Cells(6).Value.ToString) & " bit "
                Case Else
                    ' Continue For skips both the comma and the dfr increment for an unsupported
                    ' type; a trailing comma this leaves is removed by the TrimEnd after the loop.
                    Continue For
            End Select
            If dfr < drs Then
                sqlstr = sqlstr + ","

            End If
            dfr = dfr + 1


        Next
        sqlstr = sqlstr.TrimEnd(","c) + ")"


        Return (sqlstr)
    End Function

    ''' <summary>
    ''' Inserts every dt row into the table named TBFileName, one INSERT per row with one parameter
    ''' per ticked field. Column names come from cell 6 when it holds a distinct new name, otherwise
    ''' from cell 1; values are read from dt by the cell 1 name and shaped by the type letter in
    ''' cell 2.
    ''' </summary>
    Private Sub inportToSqlserver()
        Dim sqlstr As String = ""

        Dim dtSelect As New DataGridViewRow
        Dim col As New DataGridViewColumn
        Dim sotoon As String
        Dim colsize As Integer
        Dim DataColumn As New ArrayList
        Dim ArrListColumn As New ArrayList
        Dim ArrListTable As New ArrayList

        Dim ArrLenTable As New ArrayList

        Dim sqlInsertRow As String = "INSERT INTO " & QuoteName(TBFileName) & " ("

        Dim naamcolumn As String = " "
        Dim Rowstr As String = " "

        Dim drs As Integer = CustomGrid1.Rows.Count
        Dim dfr As Integer = 1
        For Each dtSelect In CustomGrid1.Rows
            If dtSelect.Cells(0).Value = True Then
                If dtSelect.Cells(6).Value.ToString.ToUpper.Trim <> "" And dtSelect.Cells(6).Value.ToString.ToUpper.Trim <> dtSelect.Cells(1).Value.ToString.ToUpper.Trim Then
                    sotoon = dtSelect.Cells(1).Value.ToString
                    colsize = dtSelect.Cells(3).Value
                    ArrListColumn.Add(dtSelect.Cells(1).Value.ToString)
                    ArrListTable.Add(dtSelect.Cells(2).Value.ToString)
                    ArrLenTable.Add(dtSelect.Cells(3).Value.ToString)
                    DataColumn.Add(dtSelect.Cells(6).Value.ToString)
                    naamcolumn = naamcolumn & QuoteName(dtSelect.Cells(6).Value.ToString)
                    ' dfr counts every grid row, ticked or not, so commas follow grid position:
                    ' ticking rows 1 and 2 of three gives " [A],[B],", and the TrimEnd after the
                    ' loop removes the last comma.
                    If dfr < drs Then
                        naamcolumn = naamcolumn + ","
                    End If

                Else
                    dtSelect.Cells(6).Value = dtSelect.Cells(1).Value.ToString.ToUpper.Trim
                    sotoon = dtSelect.Cells(1).Value.ToString
                    colsize = dtSelect.Cells(3).Value
                    ArrListColumn.Add(dtSelect.Cells(1).Value.ToString)
                    ArrListTable.Add(dtSelect.Cells(2).Value.ToString)
                    ArrLenTable.Add(dtSelect.Cells(3).Value.ToString)
                    DataColumn.Add(dtSelect.Cells(6).Value.ToString)
                    ' This branch names the column by cell 1 as typed, trimmed by QuoteName, while
                    ' cell 6 receives its upper-cased form.
                    naamcolumn = naamcolumn & QuoteName(dtSelect.Cells(1).Value.ToString)
                    If dfr < drs Then
                        naamcolumn = naamcolumn + ","
                    End If

                End If

            End If
            dfr = dfr + 1

        Next

        naamcolumn = naamcolumn.TrimEnd(","c) & ") VALUES "
        Dim i As Integer = 0
        ' With nothing ticked nothing is inserted and no message is shown; a table already created
        ' stays empty.
        If ArrListColumn.Count <= 0 Then Exit Sub
        For Each tableRow As DataRow In dt.Rows


            Rowstr = " ( "
            Dim rowValues As New ArrayList

            For i = 0 To ArrListColumn.Count - 1
                Select Case ArrListTable(i)

                    Case "C"
                        ' ArrLenTable holds the sizes as strings, which the comparison and Mid
                        ' convert to numbers late-bound. With size 10, a 12-character value keeps
                        ' its first 10 characters.
                        If tableRow.Item(ArrListColumn(i)).ToString.Length > ArrLenTable(i) Then
                            sotoon = Mid(tableRow.Item(ArrListColumn(i)).ToString, 1, ArrLenTable(i))
                        Else
                            sotoon = tableRow.Item(ArrListColumn(i)).ToString
                        End If

                        ' Each placeholder is numbered by how many values are already in
                        ' rowValues, so placeholder and value stay paired: fields C and N give " (
                        ' @p0,@p1) " with two values.
                        Rowstr = Rowstr & "@p" & rowValues.Count.ToString
                        rowValues.Add(sotoon)
                    Case "N"
                        Rowstr = Rowstr & "@p" & rowValues.Count.ToString
                        ' Null numbers are sent as 0; null memos become an empty string in the
                        ' next case.
                        rowValues.Add(IIf(IsDBNull(tableRow.Item(ArrListColumn(i))) = True, 0, tableRow.Item(ArrListColumn(i))))
                    Case "M"
                        Rowstr = Rowstr & "@p" & rowValues.Count.ToString
                        rowValues.Add(CStr(IIf(IsDBNull(tableRow.Item(ArrListColumn(i))) = True, "", tableRow.Item(ArrListColumn(i)))))
                    Case "L"
                        Rowstr = Rowstr & "@p" & rowValues.Count.ToString
                        ' Logical fields send "1" for True and "0" for False; a null sends 0.
                        rowValues.Add(If(IsDBNull(tableRow.Item(ArrListColumn(i))) = True, 0, IIf(tableRow.Item(ArrListColumn(i)) = True, "1", "0")))

                End Select

                If i <> ArrListColumn.Count - 1 Then
                    Rowstr = Rowstr + ","

                End If


            Next
            Rowstr = Rowstr & ") "

            ' One INSERT and one connection per dt row. A failing row throws out to Button7's
            ' Catch, and the rows inserted before it stay.
            InsertRowInSQl(sqlInsertRow & naamcolumn & Rowstr, rowValues)

        Next
        ' Reached only when every insert succeeded, so the count equals the rows inserted.
        fMsgBox.Show("تعداد   " & dt.Rows.Count.ToString & "  رکورد اضافه شد")

    End Sub

    ''' <summary>
    ''' Saves the ticked field names to TBFileName.stc in Converter.hesabdari_directory, one per
    ''' line, each followed by a slash: ticks on NAME and CODE write "NAME/" and "CODE/". Button9
    ''' reads the file back.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(Converter.hesabdari_directory & "\" & TBFileName & ".stc", False, System.Text.Encoding.UTF8)

        For Each dtSelect As DataGridViewRow In CustomGrid1.Rows
            If dtSelect.Cells(0).Value = True Then
                sw.WriteLine(dtSelect.Cells(1).Value & "/")

            End If
        Next
        sw.Close()
        fMsgBox.Show(" ذخیره شد   " & Converter.hesabdari_directory & "\" & TBFileName & ".stc" & "   فایل ")

    End Sub


    ''' <summary>
    ''' Restores ticks from the .stc file: every row is unticked first, then ticked if its name was
    ''' saved. A missing file changes nothing.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim sotoon As String
        Dim colchek As New ArrayList
        Dim ls As String = Converter.hesabdari_directory & "\" & TBFileName & ".stc"

        If System.IO.File.Exists(ls) = True Then
            Dim tx As String = Converter.pTLoadTextFile(ls)
            ' Splitting on the slash leaves the line breaks in the pieces, which Trim removes; the
            ' empty piece after the last slash is dropped.
            Dim s() As String = tx.Split("/")
            For i As Integer = 0 To s.Length - 1
                If s(i).Trim <> "" Then colchek.Add(s(i).Trim.ToUpper)

            Next
            For Each dtSelect As DataGridViewRow In CustomGrid1.Rows

                dtSelect.Cells(0).Value = False
                ' Saved names are upper-cased and trimmed, and so is the grid's name they are
                ' compared with.
                If colchek.IndexOf(dtSelect.Cells(1).Value.ToString.ToUpper.Trim) <> -1 Then dtSelect.Cells(0).Value = True

            Next
        End If

    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Call WriteFieldForConvert()
    End Sub
    ''' <summary>
    ''' Saves each ticked field as "FIELD = NEWNAME&gt;", with the field name repeated when cell 6
    ''' is blank, to TBFileName.SET: field code with new name Code_No gives "code = Code_No&gt;".
    ''' ReadFieldForConvert parses the same shape.
    ''' </summary>
    Private Sub WriteFieldForConvert()

        Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(Converter.hesabdari_directory & "\" & TBFileName & ".SET", False, System.Text.Encoding.UTF8)

        For Each dtSelect As DataGridViewRow In CustomGrid1.Rows
            If dtSelect.Cells(0).Value = True Then
                If dtSelect.Cells(6).Value.ToString.Trim <> "" Then
                    sw.WriteLine(dtSelect.Cells(1).Value.ToString.Trim & " = " & dtSelect.Cells(6).Value.ToString.Trim & ">")

                Else
                    sw.WriteLine(dtSelect.Cells(1).Value.ToString.Trim & " = " & dtSelect.Cells(1).Value.ToString.Trim & ">")

                End If
            End If
        Next
        sw.Close()
        fMsgBox.Show(" ذخیره شد   " & Converter.hesabdari_directory & "\" & TBFileName & ".SET" & "   فایل ")

    End Sub
    ''' <summary>
    ''' Restores new names from the .SET file into cell 6 of every row whose field name was saved,
    ''' ticked or not, upper-casing both sides. A piece with no = or more than one is ignored, which
    ''' also drops the whitespace after the last &gt;. "name = Full_Name&gt;" sets cell 6 of the
    ''' NAME row to FULL_NAME. A missing file changes nothing.
    ''' </summary>
    Private Sub ReadFieldForConvert()

        Dim ls As String = Converter.hesabdari_directory & "\" & TBFileName & ".SET"
        If System.IO.File.Exists(ls) = True Then
            Dim tx As String = Converter.LoadTextFile(Converter.hesabdari_directory & "\" & TBFileName & ".SET")
            Dim s() As String = tx.Split(">")
            Dim n As Integer = s.Length - 1

            Dim colread As New ArrayList
            Dim colwrite As New ArrayList

            For i As Integer = 0 To n

                Dim rs As String = s(i).Trim
                Dim row() As String = rs.Split("=")
                If row.Length = 2 Then
                    colread.Add(row(0).ToUpper.Trim)
                    colwrite.Add(row(1).ToUpper.Trim)

                End If
            Next

            For Each dtSelect As DataGridViewRow In CustomGrid1.Rows
                If colread.IndexOf(dtSelect.Cells(1).Value.ToString.ToUpper.Trim) <> -1 Then
                    dtSelect.Cells(6).Value = colwrite.Item(colread.IndexOf(dtSelect.Cells(1).Value.ToString.ToUpper.Trim))

                End If
            Next
        End If

    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Call ReadFieldForConvert()
    End Sub

    ''' <summary>
    ''' Besides unbinding, sets the BMI .dbf output path; Button4 sets the other two.
    ''' </summary>
    Private Sub RB_BMI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_BMI.CheckedChanged
        ShowFirstColumns(DataGridView1, CustomGrid1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing

        If RB_BMI.Checked = True Then
            txtCSVFilePath.Text = "c:\bimeh\BMIPYROL.DBF"
        End If
    End Sub
    ''' <summary>
    ''' Fills dsTb with a query chosen by tbName: PersonalInfo alone, VAMLIST joined to PersonalInfo
    ''' on CODE, or any other table joined on its HCODE column, with shart appended to the text. The
    ''' result becomes dt, RecCount, DataGridView1's source and Pds.
    ''' </summary>
    Public Sub ReadTable(ByVal tbName As String, ByVal shart As String)
        Dim sql_str As String
        dsTb.Clear()
        Pds.Clear()
        Select Case tbName

            Case "PersonalInfo"

                sql_str = " SELECT * FROM  PersonalInfo " & shart
            Case "VAMLIST"
                sql_str = " SELECT     " & tbName & ".*  FROM         PersonalInfo INNER JOIN   " & tbName & " ON PersonalInfo.CODE = " & tbName & ".CODE " & shart
            Case Else
                sql_str = " SELECT     " & tbName & ".*  FROM         PersonalInfo INNER JOIN   " & tbName & " ON PersonalInfo.CODE = " & tbName & ".HCODE " & shart
        End Select

        SqlCnn.ConnectionString = Converter.strConn
        SqlCnn.Open()
        Sql_da.SelectCommand.CommandText = sql_str
        Sql_da.SelectCommand.ExecuteNonQuery()
        Sql_da.Fill(dsTb)
        ' Pds is made the same object as dsTb, so the Clear calls at the top empty both on the
        ' next read.
        dt = dsTb.Tables(0)
        RecCount = dsTb.Tables(0).Rows.Count
        DataGridView1.DataSource = dsTb
        ' DataTable.ToString returns the table name, which the Fill gave the first table.
        DataGridView1.DataMember = dsTb.Tables(0).ToString
        Pds = dsTb
        SqlCnn.Close()

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Call CreateBackupTextFile("test.txt")


    End Sub
    ''' <summary>
    ''' Writes every dt row under all DataGridView1 column headers to a chosen file, after an empty
    ''' first line, in the quoted comma-separated form of CreateTextFile. Each header text must be a
    ''' dt column name, which holds for columns generated from the bound table. FileText only seeds
    ''' the dialog's file name.
    ''' </summary>
    Public Sub CreateBackupTextFile(ByVal FileText As String)
        Dim DfRow As New DataGridViewRow
        Dim DfColumn As New DataGridViewColumn


        Dim sotoon As String
        Dim colsize As Integer

        Dim sw As System.IO.StreamWriter

        Dim sfd As New SaveFileDialog()

        sfd.FileName = FileText

        sfd.Filter = "Text files (*.txt)|*.txt"
        If sfd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If sfd.FileName.Length <= 0 Then Exit Sub
        sw = New System.IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.UTF8)
        sw.WriteLine()

        Dim Row As String = ""
        Dim ArrListColumn As New ArrayList
        Dim CountRow As Integer = 1
        Dim Column As DataGridViewColumn

        For Each Column In DataGridView1.Columns

            ArrListColumn.Add(Column.HeaderCell.Value.ToString)
            CountRow = CountRow + 1

        Next
        Dim drs As Integer = CountRow

        If ArrListColumn.Count <= 0 Then Exit Sub
        Dim i As Integer = 0

        For Each tableRow As DataRow In dt.Rows
            Row = ""
            For i = 0 To ArrListColumn.Count - 1
                Dim LS As String = """"c & tableRow.Item(ArrListColumn(i)) & """"c
                sotoon = LS
                If i = ArrListColumn.Count - 1 Then Row = Row & sotoon Else Row = Row & sotoon & ","
            Next
            sw.WriteLine(Row)
        Next
        sw.Close()

    End Sub
    ''' <summary>
    ''' Lists the sheets of a chosen .xls file, asks for a 1-based sheet number, fills that sheet
    ''' into ds and binds it, then writes its rows in quoted comma-separated form to a fixed text
    ''' file. Exceptions during the fill and write are swallowed without a message.
    ''' </summary>
    Private Sub Read_ReadExcel_file()

        ds.Clear()
        DataGridView1.DataSource = ds1
        DataGridView1.DataMember = ""
        Dim slist() As String
        Dim Sheetn As Integer
        Dim ShName As String


        Dim da As OleDbDataAdapter

        Dim ofd As New OpenFileDialog()
        ofd.Filter = "Excel files (*.xls)|*.xls;"
        If ofd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If ofd.FileName.Length <= 0 Then Exit Sub
        Dim dirname As String = ofd.FileName.Replace("\" & ofd.SafeFileName, "")
        Dim filename As String = ofd.SafeFileName

        ' Retrieve the table that we want to load.
        ShName = "Sheet1"
        Dim cnstr As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
               "Data Source=" & ofd.FileName & ";" & _
               "Extended Properties=""Excel 8.0;"""
        slist = LoadSchemaFromFile(ofd.FileName, cnstr)
        If slist Is Nothing Then Exit Sub
        Dim st As String
        For Sheetn = 0 To slist.Length - 1
            st = st & slist(Sheetn) & " و "
        Next
        ' Val reads the typed number and 1 is subtracted for the index, so "2" gives 1. Text that
        ' is not a number gives 0, so the index becomes -1 and is raised to 0 below.
        Sheetn = Val(InputBox("1", st & "Max=" & slist.Length.ToString, 1)) - 1
        If Sheetn < 0 Then Sheetn = 0
        ' Any index at or past the last becomes the last: with three sheets, typing 5 gives index
        ' 4 and then 2.
        If Sheetn >= slist.Length - 1 Then Sheetn = slist.Length - 1


        ShName = slist(Sheetn)
        ' The $ removed by LoadSchemaFromFile is added back, because Jet addresses a worksheet as
        ' [Name$].
        da = New OleDbDataAdapter("SELECT * FROM [" & ShName & "$]", cnstr)

        da.TableMappings.Add("ExcelInfo", "ExcelInfo")

        Try
            DataGridView1.DataSource = ds
            da.Fill(ds)
            ' Fill without a table name creates the table under DefaultSourceTableName, "Table",
            ' so it is looked up by that name.
            dt = ds.Tables(OleDbDataAdapter.DefaultSourceTableName)
            RecCount = dt.Rows.Count
            DataGridView1.DataMember = dt.TableName
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter("c:\bimeh\ExcelFile.TXT", False, System.Text.Encoding.UTF8)
            sw.WriteLine()

            Dim Row As String = ""
            Dim DfRow As New DataGridViewRow
            Dim DfColumn As New DataGridViewColumn
            Dim ArrListColumn As New ArrayList
            Dim CountRow As Integer = 1
            Dim Column As DataGridViewColumn

            ' Headers are read from DataGridView1, which was bound to the new table just before,
            ' so they are the sheet's column names.
            For Each Column In DataGridView1.Columns

                ArrListColumn.Add(Column.HeaderCell.Value.ToString)
                CountRow = CountRow + 1

            Next
            Dim drs As Integer = CountRow

            If ArrListColumn.Count <= 0 Then Exit Sub
            Dim sotoon As String
            Dim colsize As Integer
            Dim i As Integer = 0

            For Each tableRow As DataRow In dt.Rows
                Row = ""
                For i = 0 To ArrListColumn.Count - 1
                    Dim LS As String = """"c & tableRow.Item(ArrListColumn(i)) & """"c
                    sotoon = LS
                    If i = ArrListColumn.Count - 1 Then Row = Row & sotoon Else Row = Row & sotoon & ","
                Next
                sw.WriteLine(Row)
            Next
            sw.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Read_ReadExcel_file()
    End Sub
    ''' <summary>
    ''' Opens the workbook, reads every table name from the OLE DB schema, removes each $ and
    ''' returns the names, or Nothing when the schema lists no tables or the read fails, in which
    ''' case the message is shown. The connection is closed in Finally if it was opened.
    ''' </summary>
    Private Function LoadSchemaFromFile(ByVal fileName As _
    String, ByVal connstr As String) As String()

        Dim schema() As String = Nothing

        Dim cn As New OleDbConnection

        cn.ConnectionString = connstr

        Try

            cn.Open()
            ' A restriction array holding one Nothing filters nothing, so all tables are listed.
            Dim dt As DataTable = _
    cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, _
                         New Object() {Nothing})

            If dt.Rows.Count > 0 Then

                ReDim schema(dt.Rows.Count - 1)

                Dim i As Integer = 0

                For Each dr As DataRow In dt.Rows

                    ' "Sheet1$" becomes "Sheet1"; Replace removes every $, not only the last.
                    schema(i) = dr.Item("TABLE_NAME").ToString.Replace("$", "")


                    i += 1

                Next

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally

            If Not cn Is Nothing AndAlso _
                       cn.State = ConnectionState.Open Then

                cn.Close()
                cn.Dispose()

            End If


        End Try

        Return schema


    End Function

End Class
