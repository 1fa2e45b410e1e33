' Edits the rows of a DBF table shown in DataGridView1 and writes them back out as a new DBF file.
' The table dt is shown through the view dv, and the grid edits its rows. The search box, the
' field combo and the substring checkbox all rebuild dv.RowFilter through set_filter. Saving first
' writes every grid row as a quoted, sepCHAR-separated line into a text file under
' hesabdari_directory. A FrmReadDBF instance then turns that text file into the chosen .dbf. The
' file-name prefix TORROLOR or DSKKAR in btn_filename decides the column count and the export
' mode.
Imports System.Runtime.InteropServices
Imports System.IO
Imports Namvar.Ctrl


Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Keeps lbl_id in step with the grid's current row; lbl_id then appears in the delete
    ''' confirmation.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged

        ' A negative RecCount means no table is loaded, so the selection is not tracked.
        If RecCount < 0 Then Exit Sub

        Try

            ' CurrentRow can be Nothing while the grid is rebinding; the empty Catch swallows the
            ' exception that follows, and lbl_id keeps its old value. The index is zero-based, so
            ' the first row shows 0.
            RowNo = DataGridView1.CurrentRow.Index
            lbl_id.Text = RowNo

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub BtnSaveDOSDBFFile_Click(sender As Object, e As EventArgs) Handles BtnSaveDOSDBFFile.Click
        ' The export runs only while btn_edit is enabled.
        If btn_edit.Enabled = False Then Exit Sub

        ' The checks read the first eight (TORROLOR) and six (DSKKAR) characters of the button
        ' text, so a file name shorter than eight characters throws here. A TORROLOR export reads
        ' cells 0 to 26, so it needs at least 27 columns; a DSKKAR export reads cells 0 to 22.
        If btn_filename.Text.ToUpper.Trim.Substring(0, 8) = "TORROLOR" And DataGridView1.ColumnCount < 27 Then
            ' The message tells the user that the file structure is faulty.
            fMsgBox.Show("ساختار فایل اشکال دارد")
            Exit Sub
        End If

        If btn_filename.Text.ToUpper.Trim.Substring(0, 6) = "DSKKAR" And DataGridView1.ColumnCount < 23 Then
            fMsgBox.Show("ساختار فایل اشکال دارد")
            Exit Sub
        End If

        ' Suggests the current file name as the target; the chosen path is later placed in
        ' txtCSVFilePath of the export form.
        SaveFileDialog1.Filter = "DBASE Files (*.dbf)|*.dbf"
        SaveFileDialog1.FileName = btn_filename.Text.Trim
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If btn_filename.Text.ToUpper.Trim.Substring(0, 8) = "TORROLOR" Then

                ' The shared DS_DBFDSKAR1 set and the MY_DSK_* totals are reset before each
                ' export, so figures from an earlier run are not carried into this one.
                DS_DBFDSKAR1.Clear()
                MY_DSK_NUM = 0
                MY_DSK_TDD = 0
                MY_DSK_TROOZ = 0.0
                MY_DSK_TMAH = 0
                MY_DSK_TMAZ = 0
                MY_DSK_TMASH = 0
                MY_DSK_TTOTL = 0
                MY_DSK_TBIME = 0
                MY_DSK_TKOSO = 0
                MY_DSK_BIC = 0
                MY_DSK_RATE = 0.0
                MY_DSK_PRATE = 0.0

                ' Step one writes the grid to torrolorOUT.txt. The DBF file name passed here is
                ' not read by that method, so the text file is the only hand-off to the export
                ' form.
                ds_bimeh_load_defileTORROLOR(SaveFileDialog1.FileName, hesabdari_directory & "\torrolorOUT.txt")

                ' The export form receives both text paths. The radio button then selects which
                ' one and which field layout it uses. CreaDefaulField has to come before
                ' CreatDBFfromTextFile, and that before colum2Dos and DBFOutPut, so each step
                ' works on the result of the one before.
                Dim s1 As FrmReadDBF = New FrmReadDBF()
                s1.FileTextBimehWor = hesabdari_directory & "\torrolorOUT.txt"
                s1.FileTextBimehKar = hesabdari_directory & "\dskkarOUT.txt"

                s1.txtCSVFilePath.Text = SaveFileDialog1.FileName
                s1.CreaDefaulField()
                s1.RB_torrolor.Checked = True
                s1.CreatDBFfromTextFile()
                s1.colum2Dos()
                s1.DBFOutPut()
            End If

            ' Runs the same sequence as the TORROLOR branch, with dskkarOUT.txt and the RB_Dskar
            ' mode. Here the form reference is released afterwards.
            If btn_filename.Text.ToUpper.Trim.Substring(0, 6) = "DSKKAR" Then

                DS_DBFDSKAR1.Clear()
                MY_DSK_NUM = 0
                MY_DSK_TDD = 0
                MY_DSK_TROOZ = 0.0
                MY_DSK_TMAH = 0
                MY_DSK_TMAZ = 0
                MY_DSK_TMASH = 0
                MY_DSK_TTOTL = 0
                MY_DSK_TBIME = 0
                MY_DSK_TKOSO = 0
                MY_DSK_BIC = 0
                MY_DSK_RATE = 0.0
                MY_DSK_PRATE = 0.0

                ds_bimeh_load_defileDSKKAR(SaveFileDialog1.FileName, hesabdari_directory & "\dskkarOUT.txt")

                Dim s2 As FrmReadDBF = New FrmReadDBF()
                s2.FileTextBimehWor = hesabdari_directory & "\torrolorOUT.txt"
                s2.FileTextBimehKar = hesabdari_directory & "\dskkarOUT.txt"

                s2.txtCSVFilePath.Text = SaveFileDialog1.FileName
                s2.CreaDefaulField()
                s2.RB_Dskar.Checked = True
                s2.CreatDBFfromTextFile()
                s2.colum2Dos()
                s2.DBFOutPut()
                s2 = Nothing
            End If
        End If


    End Sub

    ''' <summary>
    ''' Writes one line per grid row holding cells 0 to 26, so the grid needs at least 27 columns. A
    ''' cell whose Value is Nothing throws on ToString.
    ''' </summary>
    Private Sub ds_bimeh_load_defileTORROLOR(ByVal PATHfILEDBF As String, ByVal PATHFILETXT As String)
        Dim strFilePath As String = PATHFILETXT
        Dim ROW As DataGridViewRow

        ' Append is False, so each export overwrites the previous text file. Encoding.UTF8 writes
        ' a byte-order mark first.
        Dim oWrite As System.IO.StreamWriter = New System.IO.StreamWriter(strFilePath, False, System.Text.Encoding.UTF8)
        ' A lone carriage return comes before the first data line.
        oWrite.Write(ControlChars.Cr)
        Dim csv As String = ""
        ROW = New DataGridViewRow()
        For Each ROW In DataGridView1.Rows
            ' Each cell is wrapped in double quotes and joined by sepCHAR. With sepCHAR "," and
            ' cells A and 7 the line starts "A","7",… and ends with cell 26.
            csv = """" & ROW.Cells(0).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(1).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(2).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(3).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(4).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(5).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(6).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(7).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(8).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(9).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(10).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(11).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(12).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(13).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(14).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(15).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(16).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(17).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(18).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(19).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(20).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(21).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(22).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(23).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(24).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(25).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(26).Value.ToString & """"

            oWrite.WriteLine(csv)
        Next
        oWrite.Close()
    End Sub

    ''' <summary>
    ''' Same format as the TORROLOR writer, but with cells 0 to 22, so 23 columns are needed.
    ''' </summary>
    Private Sub ds_bimeh_load_defileDSKKAR(ByVal PATHfILEDBF As String, ByVal PATHFILETXT As String)
        Dim strFilePath As String = PATHFILETXT
        Dim ROW As DataGridViewRow

        Dim oWrite As System.IO.StreamWriter = New System.IO.StreamWriter(strFilePath, False, System.Text.Encoding.UTF8)
        oWrite.Write(ControlChars.Cr)
        Dim csv As String = ""
        ROW = New DataGridViewRow()
        For Each ROW In DataGridView1.Rows
            csv = """" & ROW.Cells(0).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(1).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(2).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(3).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(4).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(5).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(6).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(7).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(8).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(9).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(10).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(11).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(12).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(13).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(14).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(15).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(16).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(17).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(18).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(19).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(20).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(21).Value.ToString & """" _
                & sepCHAR _
                & """" & ROW.Cells(22).Value.ToString & """"

            oWrite.WriteLine(csv)
        Next
        oWrite.Close()
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        ' Editing needs a loaded table with at least one row.
        If IsDBNull(dt) Then Exit Sub
        If dt.Rows.Count <= 0 Then Exit Sub

        ' The edit form is chosen by the first eight or six letters of the file name. A name
        ' matching neither prefix edits nothing.
        If btn_filename.Text.Substring(0, 8).ToUpper = "TORROLOR" Then EditOneRowTORROLOR()
        If btn_filename.Text.Substring(0, 6).ToUpper = "DSKKAR" Then EditOneRowDSKKAR()


        ' lbl_tedad shows the row count after a slash, for example "/15".
        lbl_tedad.Text = "/" + dt.Rows.Count.ToString.Trim
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' The confirmation shows the zero-based index held in lbl_id.
        If dt.Rows.Count <= 0 Then Exit Sub
        If fMsgBox.Show("آیا رکورد شماره  " & lbl_id.Text & "  حذف شود؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = System.Windows.Forms.DialogResult.Yes Then
            Dim row As DataGridViewRow = DataGridView1.CurrentRow
            ' The row is deleted through its bound DataRowView, so the change lands in dt through
            ' dv rather than in the grid alone.
            CType(row.DataBoundItem, DataRowView).Delete()
        End If
        ' After Delete, a row that existed when dt was loaded stays in dt.Rows in the Deleted
        ' state. The count can therefore stay the same until changes are accepted.
        lbl_tedad.Text = "/" + dt.Rows.Count.ToString.Trim

    End Sub

    ''' <summary>
    ''' Appends a copy of the current grid row to the end of dt, with a new value in the last
    ''' column.
    ''' </summary>
    Private Sub btn_ins_Click(sender As Object, e As EventArgs) Handles btn_ins.Click

        If IsDBNull(dt) Then Exit Sub
        If dt.Rows.Count <= 0 Then Exit Sub

        Dim numRow As Integer = 0

        ' The new row's number is one past the current count, so 10 rows give 11.
        numRow = dt.Rows.Count + 1

        Dim ROW As DataGridViewRow = New DataGridViewRow()
        Dim csv As String = ""
        Dim sss(), xs As ArrayList
        Dim drNEW As DataRow
        Dim CMP_fIND As Boolean = False

        CMP_fIND = False
        csv = ""
        xs = New ArrayList
        Dim i As Integer = 0
        Dim my_column As DataGridViewColumn
        Dim ind_col As Integer

        ' xs gathers the current row's cell values in column order. Only the first Columns.Count
        ' entries are read back below.
        For Each my_column In DataGridView1.Columns
            For ind_col = 0 To DataGridView1.Columns.Count - 1
                xs.Add(DataGridView1.CurrentRow.Cells(ind_col).Value)
            Next

        Next

        drNEW = dt.NewRow()
        ' The DataRow is filled by position, which assumes the grid columns are in the same order
        ' as dt's columns.
        For ind_col = 0 To DataGridView1.Columns.Count - 1
            drNEW(ind_col) = xs(ind_col)
        Next

        ' The last column is overwritten with numRow, so the copy carries its own row number
        ' instead of the source row's.
        drNEW(DataGridView1.Columns.Count - 1) = numRow

        ' The message reports the number of the row added at the end of the table.
        fMsgBox.Show("رکورد شماره  " & "« " & numRow.ToString & " »" & "  یه انتهای جدول اضافه شد ")
        dt.Rows.Add(drNEW)


        lbl_tedad.Text = "/" + dt.Rows.Count.ToString.Trim


    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        set_filter()
    End Sub

    ''' <summary>
    ''' Builds dv.RowFilter from the search text and the field picked in MyCombobox2. The type code
    ''' comes from struType at the same index as the combo item, so the two lists must stay aligned.
    ''' </summary>
    Private Sub set_filter()
        If IsDBNull(dt) Then Exit Sub
        If dt Is Nothing Then Exit Sub
        If dt.Rows.Count <= 0 Then Exit Sub


        Dim STR_SEARCH As String = txt_Search.Text
        Dim X As String = MyCombobox2.Text
        If X = "" Then Exit Sub
        ' The Persian ye and kaf are replaced by their Arabic forms so that typed text matches the
        ' stored data. Single quotes are doubled so the text stays inside the LIKE string literal.
        STR_SEARCH = STR_SEARCH.Replace("ی", "ي")
        STR_SEARCH = STR_SEARCH.Replace("ک", "ك")
        STR_SEARCH = STR_SEARCH.Replace("'", "''")
        ' Character fields use LIKE: '%text%' when searching inside the field, 'text%' when
        ' searching from the start. An empty search gives like '%%' or like '%' and matches every
        ' non-null value.
        If struType.Item(MyCombobox2.SelectedIndex) = "C" Then
            If Chk_BainReshteh.Checked Then
                dv.RowFilter = String.Format(X & " like '%{0}%' ", STR_SEARCH)
            Else
                dv.RowFilter = String.Format(X & " like '{0}%' ", STR_SEARCH)
            End If
        ElseIf STR_SEARCH.Length > 0 And struType.Item(MyCombobox2.SelectedIndex) = "N" Then
            dv.RowFilter = String.Format(X & " = {0} ", Val(STR_SEARCH))
        Else
            ' An empty numeric search, or any other type code, clears the filter and shows all
            ' rows.
            dv.RowFilter = ""
        End If

    End Sub

    Private Sub MyCombobox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyCombobox2.SelectedIndexChanged
        ' Clears the old field's filter before set_filter builds one for the newly chosen field.
        dv.RowFilter = ""
        set_filter()
    End Sub

    ''' <summary>
    ''' Shows the splash screen and then blocks the UI thread for about seven seconds: one second,
    ''' then six more in the countdown loop.
    ''' </summary>
    Private Sub frmDBFedit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SplashScreenControl.SplashScreen.Instance.Font = New System.Drawing.Font("Tornado Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        SplashScreenControl.SplashScreen.SetBackgroundImage(My.Resources.splashbg)
        SplashScreenControl.SplashScreen.SetTitleString("نسخه ویندوز 32 بیتی 7و 10")
        SplashScreenControl.SplashScreen.BeginDisplay()
        SplashScreenControl.SplashScreen.SetCommentaryString(".")
        SplashScreenControl.SplashScreen.BeginDisplay()
        SplashScreenControl.SplashScreen.SetCommentaryString(".")
        SplashScreenControl.SplashScreen.BeginDisplay()
        SplashScreenControl.SplashScreen.SetCommentaryString(".")
        SplashScreenControl.SplashScreen.BeginDisplay()
        SplashScreenControl.SplashScreen.SetCommentaryString(" موسسه نمونه ")
        SplashScreenControl.SplashScreen.BeginDisplay()
        System.Threading.Thread.Sleep(1000)
        For counter As Integer = 5 To 0 Step -1
            System.Threading.Thread.Sleep(1000)
            SplashScreenControl.SplashScreen.SetCommentaryString("علی رضایی ")
        Next
        SplashScreenControl.SplashScreen.EndDisplay()

        ' The SQL Server jobs connect with the text of the .Con file beside the program, when it exists.
        If IO.File.Exists(ConfigPathname) Then strConn = IO.File.ReadAllText(ConfigPathname).Trim

        ' Loads the table only after strConn has been set from the config file.
        loadCodeFordos()
    End Sub


    ''' <summary>
    ''' Unbinds both grids and empties the three combos both before and after ReadAlfabetDBF, so no
    ''' control keeps pointing at earlier data. Any exception is shown to the user as its message.
    ''' </summary>
    Private Sub loadCodeFordos()
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        MyCombobox1.Items.Clear()
        MyCombobox2.Items.Clear()
        MyCombobox3.Items.Clear()

        Try

            ReadAlfabetDBF()

            DataGridView1.DataMember = ""
            DataGridView1.DataSource = Nothing
            CustomGrid1.DataMember = ""
            CustomGrid1.DataSource = Nothing
            MyCombobox1.Items.Clear()
            MyCombobox2.Items.Clear()
            MyCombobox3.Items.Clear()

            dt.Clear()

            If dt IsNot Nothing Then
                If Not IsDBNull(dt) Then
                    If dt.Rows.Count > 0 Then
                        If MyCombobox2.SelectedIndex < 0 Then
                            MyCombobox2.SelectedIndex = 0
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try

        ' The count label uses RecCount and not dt.Rows.Count.
        lbl_tedad.Text = "/" + RecCount.ToString.Trim
    End Sub

    ''' <summary>
    ''' The checkbox caption switches between search from the middle of the field and search from
    ''' its start. The filter is then rebuilt at once.
    ''' </summary>
    Private Sub Chk_BainReshteh_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_BainReshteh.CheckedChanged
        If Chk_BainReshteh.Checked Then
            Chk_BainReshteh.Text = "جستجوازوسط فیلد"
        Else
            Chk_BainReshteh.Text = "جستجوازاول فیلد"
        End If
        set_filter()
    End Sub

    Private Sub BtnAboutMe_Click(sender As Object, e As EventArgs) Handles BtnAboutMe.Click

        Dim oform As FormAboutMe = New FormAboutMe()
        oform.ShowDialog()
    End Sub



    ''' <summary>
    ''' Opens the DBF and text conversion form by itself and modally, with none of the paths the
    ''' save button sets.
    ''' </summary>
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click

        Dim f As New FrmReadDBF
        f.ShowDialog()

    End Sub

End Class
