' Loads a dBASE file picked by the user, or the fixed file ALFABET.SAL, into the shared table dt
' and the form's grids and combo boxes, then rewrites chosen character columns and totals chosen
' numeric columns of dt. The click handler unbinds and clears the form, calls ReadFromDBF to fill
' dt and bind the field list to CustomGrid1, and only then calls Colum2Win. Colum2Win reads that
' field list and hands each matching column to col2win, col2fsis or col2Sum, which work on dt's
' rows directly, so they need ReadFromDBF to have run first. The name shown on btn_filename
' decides which buttons are enabled and which row editor a double-click opens.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------

    '-----------------------------------------------------------------------

    Private Sub btn_run_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_run_Update.Click
        ' Unbind both grids and empty all three field lists first. A cancelled or rejected open
        ' then leaves an empty form instead of the previous file's data.
        ' The grid goes back to its first column first, with or without rows: Mono cannot paint a
        ' grid that is unbound while scrolled right.
        FrmReadDBF.ShowFirstColumns(DataGridView1)
        DataGridView1.DataMember = ""
        DataGridView1.DataSource = Nothing
        CustomGrid1.DataMember = ""
        CustomGrid1.DataSource = Nothing
        MyCombobox1.Items.Clear()
        MyCombobox2.Items.Clear()
        MyCombobox3.Items.Clear()
        Try
            ReadFromDBF()
            ' On a cancelled or refused open CustomGrid1 has just been unbound, so Colum2Win finds
            ' no field rows and dt is not touched.
            Colum2Win()
            If dt IsNot Nothing Then
                If Not IsDBNull(dt) Then
                    If dt.Rows.Count > 0 Then
                        ' Select the first field only when the file has records, its fields are listed
                        ' (a cancelled or refused open lists none) and no field is selected yet.
                        If MyCombobox2.SelectedIndex < 0 And MyCombobox2.Items.Count > 0 Then MyCombobox2.SelectedIndex = 0
                    End If
                End If
            End If
        Catch ex As Exception
            Namvar.Ctrl.fMsgBox.Show(ex.Message)
        End Try
        ' RecCount is reset only on a successful load, so after a cancelled or refused open the
        ' label still shows the previous file's count.
        lbl_tedad.Text = "/" + RecCount.ToString.Trim

    End Sub

    '-----------------------------------------------------------------
    Public Sub ReadFromDBF()
        Try
            Dim myRow As DataRow
            Dim ROW As DataRow = Nothing
            Dim col As DataColumn = Nothing
            Dim dt22 As DataTable
            Dim dt33 As DataTable
            Dim openfileDialog1 As New OpenFileDialog()

            ' Only .dbf files are offered; the cancel test below leaves every list and field as
            ' the click handler left it.
            openfileDialog1.Filter = "dBASE files (*.dbf)|*.dbf"
            If openfileDialog1.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            ' SafeFileName has no folder part; this upper-cased name is what the prefix test here
            ' and the double-click handler check.
            btn_filename.Text = openfileDialog1.SafeFileName.ToUpper

            ' Only names starting with TORROLOR or DSKKAR, compared in upper case, open with editing
            ' enabled. Any other name opens read-only when the search box holds the keyword below,
            ' and the keyword is then cleared. Otherwise the file is refused.
            If Not btn_filename.Text.ToUpper.StartsWith("TORROLOR", StringComparison.Ordinal) And Not btn_filename.Text.ToUpper.StartsWith("DSKKAR", StringComparison.Ordinal) Then
                If txt_Search.Text = "نامور" Then
                    ' Clearing the keyword means it must be typed again before each later open of
                    ' such a file.
                    txt_Search.Text = ""
                    btn_delete.Enabled = False
                    btn_edit.Enabled = False
                    Btn_mohasebh.Enabled = False
                    btn_ins.Enabled = False
                    BtnSaveDOSDBFFile.Enabled = False

                Else
                    ' Blanking the name also means a double-click on the grid matches neither
                    ' prefix and opens no editor.
                    btn_filename.Text = ""
                    Namvar.Ctrl.fMsgBox.Show("نام فایل نامعتبر است")
                    btn_delete.Enabled = False
                    btn_edit.Enabled = False
                    Btn_mohasebh.Enabled = False
                    btn_ins.Enabled = False
                    BtnSaveDOSDBFFile.Enabled = False
                    Exit Sub
                End If
            Else
                btn_delete.Enabled = True
                btn_edit.Enabled = True
                Btn_mohasebh.Enabled = True
                btn_ins.Enabled = True
                BtnSaveDOSDBFFile.Enabled = True
            End If


            ' Five parallel lists hold one entry per field at the same index, so they are cleared
            ' together and refilled in one loop; nmbField counts the fields added.
            struName.Clear()
            struType.Clear()
            struSize.Clear()
            struAdrs.Clear()
            struDesi.Clear()
            nmbField = 0
            MyCombobox3.Items.Clear()

            If openfileDialog1.FileName.Length > 0 Then
                Dim frm As New FrmDBFStructure
                ' ReadDBF returns the records; the same FrmDBFStructure instance keeps the field
                ' list in DBF_Structure (Name, Adress, Size, Type, Decimal per row) and the header
                ' values in DBF_Header.
                dt = frm.ReadDBF(openfileDialog1.FileName)
                dv = dt.DefaultView
                dv.RowFilter = ""
                dt22 = frm.DS_DBFStructure1.DBF_Structure
                For Each myRow In dt22.Rows
                    struName.Add(myRow("Name"))
                    struAdrs.Add(myRow("Adress"))
                    struSize.Add(myRow("Size"))
                    struType.Add(myRow("Type"))
                    struDesi.Add(myRow("Decimal"))
                Next
                ' The Double column Radif_RecordNumber is added after the read, so it is not one
                ' of the file's fields; it holds a zero-based row number.
                col = New DataColumn("Radif_RecordNumber", GetType(Double))
                dt.Columns.Add(col)
                DataGridView1.DataSource = dt
                ' Colum2Win reads CustomGrid1's cells by position (0 flag, 1 name, 2 type, 3
                ' size), so the column order of DBF_Structure matters.
                CustomGrid1.DataSource = dt22
                Dim row01 As New DataGridViewRow
                dt33 = frm.DS_DBFStructure1.DBF_Structure
                Dim HasColumn As Boolean = False
                Dim H_COLUMN As String = ""
                ' Each field name is matched against the grid headers, upper-cased and trimmed; a
                ' field with no column only raises a message and loading goes on.
                For Each ROW In dt33.Rows
                    HasColumn = False
                    H_COLUMN = ROW.Item("Name").ToString.ToUpper.Trim

                    For Each gridColumn As DataGridViewColumn In DataGridView1.Columns
                        If ROW.Item("Name").ToString.ToUpper.Trim = gridColumn.HeaderCell.Value.ToString.ToUpper.Trim Then
                            HasColumn = True
                            Exit For
                        End If
                    Next

                    If HasColumn = False Then
                        Namvar.Ctrl.fMsgBox.Show(String.Concat("فیلد : ", H_COLUMN, "  پیدا نشد"))
                    End If
                Next


                RecCount = 0
                dt33 = frm.DS_DBFStructure1.DBF_Header
                ' With three grid rows the numbers written are 0, 1 and 2 and RecCount ends at 3,
                ' which the label shows as "/3".
                For Each row01 In DataGridView1.Rows
                    row01.Cells.Item("Radif_RecordNumber").Value = RecCount
                    RecCount += 1
                Next
                ' Writing the numbers through the grid leaves the current row in edit; ending that edit
                ' makes them, and the conversions below, the row's current values for the filter.
                BindingContext(dt).EndCurrentEdit()

                For i As Integer = 0 To struName.Count - 1
                    ' Each entry joins name, type, size, decimals and address, e.g. a 10-character
                    ' field reads "NAME -  C  -  10  -  0 - 1".
                    MyCombobox3.Items.Add(struName.Item(i) & " -  " & struType.Item(i) & "  -  " & struSize.Item(i) & "  -  " & struDesi.Item(i) & " - " & struAdrs.Item(i))
                    MyCombobox2.Items.Add(struName.Item(i))
                    nmbField += 1
                Next

                dt33 = frm.DS_DBFStructure1.DBF_Header
                For Each ROW In dt33.Rows
                    ' One entry per header row, shown as its name and value.
                    MyCombobox1.Items.Add(ROW("Name") & " - " & ROW("Value"))
                Next

                Dim caption As String
                Dim column As DataGridViewColumn
                ' Only the Select and NewName columns can be edited; every field-list column is
                ' set to width 50.
                For Each column In CustomGrid1.Columns

                    caption = column.HeaderCell.Value.ToString

                    If caption = "Select" Or caption = "NewName" Then
                        column.ReadOnly = False
                    Else
                        column.ReadOnly = True
                    End If
                    column.Width = 50
                Next column

            End If

            ' The dot is removed from the name, e.g. TORROLOR00.DBF becomes TORROLOR00DBF.
            TBFileName = openfileDialog1.SafeFileName.Replace(".", "")
            ' Start both lists on their first entry when they have any.
            If MyCombobox3.Items.Count > 0 Then MyCombobox3.SelectedIndex = 0
            If MyCombobox1.Items.Count > 0 Then MyCombobox1.SelectedIndex = 0

        Catch ex As Exception
            ' Any error while reading shows its message and stack trace, and the form keeps
            ' whatever was loaded before the error.
            MessageBox.Show(Me, ex.Message + vbCr + vbCr + ex.StackTrace, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads ALFABET.SAL from the process's current directory with the same steps as ReadFromDBF,
    ''' with all editing buttons off, and also fills FoxDicCod and FoxDicStr from its rows.
    ''' </summary>
    Sub ReadAlfabetDBF()
        Try
            Dim myRow As DataRow
            Dim ROW As DataRow = Nothing
            Dim col As DataColumn = Nothing
            Dim dt22 As DataTable
            Dim dt33 As DataTable


            ' File.Exists resolves the bare name against the current directory, not the program's
            ' folder.
            If Not System.IO.File.Exists("ALFABET.SAL") Then
                Namvar.Ctrl.fMsgBox.Show("فایلALFABET.SALپیدا نشد")
                Exit Sub
            End If

            btn_filename.Text = "ALFABET.SAL"


            ' The search box is cleared and all five editing buttons are disabled, so this file
            ' opens read-only.
            txt_Search.Text = ""
            btn_delete.Enabled = False
            btn_edit.Enabled = False
            Btn_mohasebh.Enabled = False
            btn_ins.Enabled = False
            BtnSaveDOSDBFFile.Enabled = False

            struName.Clear()
            struType.Clear()
            struSize.Clear()
            struAdrs.Clear()
            struDesi.Clear()
            nmbField = 0
            MyCombobox3.Items.Clear()


            Dim frm As New FrmDBFStructure
            dt = frm.ReadDBF("ALFABET.SAL")
            dv = dt.DefaultView
            dv.RowFilter = ""
            dt22 = frm.DS_DBFStructure1.DBF_Structure
            For Each myRow In dt22.Rows
                struName.Add(myRow("Name"))
                struAdrs.Add(myRow("Adress"))
                struSize.Add(myRow("Size"))
                struType.Add(myRow("Type"))
                struDesi.Add(myRow("Decimal"))
            Next
            col = New DataColumn("Radif_RecordNumber", GetType(Double))
            dt.Columns.Add(col)
            DataGridView1.DataSource = dt
            CustomGrid1.DataSource = dt22
            Dim row01 As New DataGridViewRow
            dt33 = frm.DS_DBFStructure1.DBF_Structure
            Dim HasColumn As Boolean = False
            Dim H_COLUMN As String = ""
            For Each ROW In dt33.Rows
                HasColumn = False
                H_COLUMN = ROW.Item("Name").ToString.ToUpper.Trim

                For Each gridColumn As DataGridViewColumn In DataGridView1.Columns
                    If ROW.Item("Name").ToString.ToUpper.Trim = gridColumn.HeaderCell.Value.ToString.ToUpper.Trim Then
                        HasColumn = True
                        Exit For
                    End If
                Next

                If HasColumn = False Then
                    Namvar.Ctrl.fMsgBox.Show(String.Concat("فیلد : ", H_COLUMN, "  پیدا نشد"))
                End If
            Next


            RecCount = 0
            dt33 = frm.DS_DBFStructure1.DBF_Header
            For Each row01 In DataGridView1.Rows
                row01.Cells.Item("Radif_RecordNumber").Value = RecCount
                RecCount += 1
                ' The keys are one-based: the first grid row gets Radif_RecordNumber 0 but is
                ' stored under key 1, the second under key 2, each with its own chrshkl value.
                FoxDicCod(RecCount) = RecCount
                FoxDicStr(RecCount) = row01.Cells("chrshkl").Value
            Next

            For i As Integer = 0 To struName.Count - 1
                MyCombobox3.Items.Add(struName.Item(i) & " -  " & struType.Item(i) & "  -  " & struSize.Item(i) & "  -  " & struDesi.Item(i) & " - " & struAdrs.Item(i))
                MyCombobox2.Items.Add(struName.Item(i))
                nmbField += 1
            Next

            dt33 = frm.DS_DBFStructure1.DBF_Header
            For Each ROW In dt33.Rows
                MyCombobox1.Items.Add(ROW("Name") & " - " & ROW("Value"))
            Next

            Dim caption As String
            Dim column As DataGridViewColumn
            For Each column In CustomGrid1.Columns

                caption = column.HeaderCell.Value.ToString

                If caption = "Select" Or caption = "NewName" Then
                    column.ReadOnly = False
                Else
                    column.ReadOnly = True
                End If
                column.Width = 50
            Next column

            ' The dot is removed here as well, giving ALFABETSAL.
            TBFileName = "ALFABET.SAL".Replace(".", "")
            If MyCombobox3.Items.Count > 0 Then MyCombobox3.SelectedIndex = 0
            If MyCombobox1.Items.Count > 0 Then MyCombobox1.SelectedIndex = 0

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message + vbCr + vbCr + ex.StackTrace, "Exception!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the field list in CustomGrid1: a selected C field is passed to col2win, and a few
    ''' listed names are then also passed to col2fsis; an N field with one of eight listed names is
    ''' summed into its matching MY_DSK_T total. Other fields are left as read.
    ''' </summary>
    Public Sub Colum2Win()
        Dim ROW As New DataGridViewRow
        Dim sotoon As String, s_size As Integer
        Try
            For Each ROW In CustomGrid1.Rows
                If ROW.Cells(0).Value = True And ROW.Cells(2).Value = "C" Then
                    sotoon = ROW.Cells(1).Value.ToString
                    s_size = CInt(ROW.Cells(3).Value)
                    col2win(sotoon, s_size)
                    ' col2fsis runs after col2win, so it receives the value col2win has already
                    ' rewritten.
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_LISTNO" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_SDATE" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_IDATE" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_EDATE" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_BDATE" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_ID1" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_IDNO" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "PER_NATCOD" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_JOB" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_ID" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSK_ID" Then col2fsis(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSK_LISTNO" Then col2fsis(sotoon, s_size)
                End If

                ' Numeric fields are totalled whether or not their Select cell is ticked.
                If ROW.Cells(2).Value = "N" Then
                    sotoon = ROW.Cells(1).Value.ToString
                    s_size = CInt(ROW.Cells(3).Value)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_DD" Then MY_DSK_TDD = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_ROOZ" Then MY_DSK_TROOZ = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_MAH" Then MY_DSK_TMAH = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_MAZ" Then MY_DSK_TMAZ = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_MASH" Then MY_DSK_TMASH = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_TOTL" Then MY_DSK_TTOTL = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_BIME" Then MY_DSK_TBIME = col2Sum(sotoon, s_size)
                    If ROW.Cells(1).Value.ToString.ToUpper = "DSW_KOSO" Then MY_DSK_TKOSO = col2Sum(sotoon, s_size)
                End If
            Next
        Catch ex As Exception
            ' An error stops the walk, and columns already converted stay converted in dt.
            Namvar.Ctrl.fMsgBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Rewrites one character column of every row in dt through Dos2win, limited to s_size
    ''' characters.
    ''' </summary>
    Private Sub col2win(ByVal sotoon As String, ByVal s_size As Integer)
        Dim ROW As DataRow
        Dim str_Dos As String

        For Each ROW In dt.Rows
            ' A value longer than the field is cut first, e.g. "ABCDEFG" with size 5 is stored as
            ' "ABCDE" before conversion.
            If Len(ROW(sotoon)) > s_size Then ROW(sotoon) = ROW(sotoon).ToString.Substring(0, s_size)
            str_Dos = Dos2win(ROW(sotoon))
            ' One Replace pass halves each run of spaces rather than removing it: three spaces
            ' become two, four become two.
            str_Dos = str_Dos.Replace("  ", " ")

            ' The padding added here is removed again by Trim below, together with any leading or
            ' trailing spaces, so the stored value is unpadded.
            If str_Dos.Length < s_size Then
                str_Dos = str_Dos + Space(s_size - str_Dos.Length)
            End If
            ROW(sotoon) = str_Dos.Trim

        Next

    End Sub

    ''' <summary>
    ''' Cuts each value of the column to s_size characters, passes it through f_sis and stores the
    ''' trimmed result.
    ''' </summary>
    Private Sub col2fsis(ByVal sotoon As String, ByVal s_size As Integer)
        Dim ROW As DataRow
        Dim str_sis As String

        For Each ROW In dt.Rows
            If Len(ROW(sotoon)) > s_size Then ROW(sotoon) = ROW(sotoon).ToString.Substring(0, s_size)
            str_sis = f_sis(ROW(sotoon))
            ROW(sotoon) = str_sis.Trim
        Next

    End Sub


    ''' <summary>
    ''' Adds up the column over all rows of dt; Val reads only a leading number, so "12.5", "3" and
    ''' "" give 12.5 + 3 + 0 = 15.5.
    ''' </summary>
    Private Function col2Sum(ByVal sotoon As String, ByVal s_size As Integer) As Double
        Dim ROW As DataRow
        Dim mSum As Double = 0

        For Each ROW In dt.Rows
            mSum = mSum + Val(ROW(sotoon))
        Next
        Return mSum
    End Function



    '--------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------

    '============================================================== dblClick

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Editing opens only for TORROLOR and DSKKAR files. Files opened with the keyword, and
        ' ALFABET.SAL, cannot be edited here.
        If RecCount < 0 Then Exit Sub
        ' The prefix picks the editor; a name matching neither prefix does nothing on
        ' double-click.
        If btn_filename.Text.ToUpper.StartsWith("TORROLOR", StringComparison.Ordinal) Then EditOneRowTORROLOR()
        If btn_filename.Text.ToUpper.StartsWith("DSKKAR", StringComparison.Ordinal) Then EditOneRowDSKKAR()
    End Sub

End Class
