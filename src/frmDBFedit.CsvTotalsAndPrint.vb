' Exports the grid to a delimited text file, totals numeric fields and prepares a printout, all
' driven by the prefix of the file name shown on btn_filename. BtnCSV_Click checks that dt holds
' rows and then hands the layout name to Save2csv. Save2csv writes every DataGridView1 row as one
' line of quoted fields into a UTF-8 file. Colum2Sum reads field descriptions from CustomGrid1,
' calls col2Sum for recognized numeric fields, keeps the results in the MY_DSK_T* variables and
' shows them in FormVewSumDSW. BtnCHap_Click and PRINT_TORROLOR copy chosen grid columns into the
' DSKWORCHAP table of DS_DBFDSKAR1 and pass it to FormVewCHAPDSW.
Imports System.Globalization.CultureInfo
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Text
Imports Namvar.Ctrl

Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tpofile sets how many leading grid columns form each line: 27 for "TORROLOR" and 23 for
    ''' "DSKKAR". With any other value txt stays "", so every row produces an empty line.
    ''' </summary>
    Private Sub Save2csv(ByVal Tpofile As String)
        ' Export is allowed only while btn_edit is enabled. Otherwise the method returns before
        ' any dialog appears.
        If Not btn_edit.Enabled Then Exit Sub
        ' The first eight (TORROLOR) or six (DSKKAR) characters of the file name pick the layout.
        ' TORROLOR rows need at least 27 grid columns and DSKKAR rows at least 23. Substring(0, 8)
        ' requires the button text to be at least eight characters long.
        If btn_filename.Text.ToUpper.Trim.Substring(0, 8) = "TORROLOR" And DataGridView1.ColumnCount < 27 Then
            fMsgBox.Show("ساختار فایل اشکال دارد") : Exit Sub
        End If
        If btn_filename.Text.ToUpper.Trim.Substring(0, 6) = "DSKKAR" And DataGridView1.ColumnCount < 23 Then
            fMsgBox.Show("ساختار فایل اشکال دارد") : Exit Sub
        End If
        SaveFileDialog1.Filter = "TEXT Files (*.csv)|*.csv"
        ' Clearing the name means the dialog never suggests the previous export's file.
        SaveFileDialog1.FileName = ""
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If SaveFileDialog1.FileName = "" Then Exit Sub
            ' ";" is set first so the prompt offers it as the default. Cancelling the InputBox
            ' returns an empty string, which fails the check below and ends the export.
            sepCHAR = ";"
            sepCHAR = InputBox("کارکتر جداکننده فیلدها" & vbNewLine & _
                      "    کاما," & vbNewLine & _
                      "     سیمی کلون ;", "کارکتر جداکننده فیلدها", sepCHAR)
            ' Any separator other than comma or semicolon shows the allowed choices and ends the
            ' export without writing anything; sepCHAR goes back to ";" for the DOS save.
            If sepCHAR <> "," And sepCHAR <> ";" Then sepCHAR = ";" : fMsgBox.Show("کارکتر جداکننده فیلدها" & vbNewLine & _
                      "    کاما," & vbNewLine & _
                      "     سیمی کلون ;") : Exit Sub
            ' Passing False overwrites any existing file rather than appending. Encoding.UTF8
            ' writes a byte order mark at the start of the file.
            Dim f As New System.IO.StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.UTF8)
            Dim txt As String = ""
            ' The new row object is only a placeholder. The For Each loop replaces it with each
            ' grid row in turn.
            Dim cells As New DataGridViewRow
            ' Rows are written in grid display order, one output line per row.
            For Each cells In DataGridView1.Rows
                If Tpofile = "TORROLOR" Then
                    If DataGridView1.ColumnCount < 27 Then Exit Sub
                    ' Every value is wrapped in double quotes, and the separator goes only between
                    ' fields. For example, with ";" and first cells 1402 and 5, the line begins
                    ' "1402";"5"; and ends with the closing quote of column 26.
                    txt = """" & cells.Cells(0).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(1).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(2).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(3).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(4).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(5).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(6).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(7).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(8).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(9).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(10).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(11).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(12).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(13).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(14).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(15).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(16).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(17).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(18).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(19).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(20).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(21).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(22).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(23).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(24).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(25).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(26).Value.ToString & """"
                End If
                If Tpofile = "DSKKAR" Then
                    If DataGridView1.ColumnCount < 23 Then Exit Sub
                    ' Same quoting as the TORROLOR branch, stopping after column 22, so each line
                    ' has 23 fields.
                    txt = """" & cells.Cells(0).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(1).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(2).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(3).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(4).Value.ToString & """" & sepCHAR & _
                      """" & cells.Cells(5).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(6).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(7).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(8).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(9).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(10).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(11).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(12).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(13).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(14).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(15).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(16).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(17).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(18).Value.ToString & """" & sepCHAR & _
                    """" & cells.Cells(19).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(20).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(21).Value.ToString & """" & sepCHAR & _
                     """" & cells.Cells(22).Value.ToString & """"
                End If
                ' WriteLine adds the newline, so txt itself carries no line terminator.
                f.WriteLine(txt)
            Next
            ' Closing flushes the buffered text to disk. Until then the file may be incomplete.
            f.Close()
        End If

    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows every item of MyCombobox1 in one message, one item per line, with no newline after the
    ''' last one. For three items A, B and C, the message has exactly three lines. Nothing is shown
    ''' while the button has no text.
    ''' </summary>
    Private Sub btn_filename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_filename.Click
        Dim n As Integer
        Dim strr As String = ""
        If btn_filename.Text.Length > 0 Then
            For n = 0 To MyCombobox1.Items.Count - 1
                If n = MyCombobox1.Items.Count - 1 Then
                    strr = strr & MyCombobox1.Items(n).ToString
                Else
                    strr = strr & MyCombobox1.Items(n).ToString & vbNewLine
                End If

            Next
            fMsgBox.Show(strr)
        End If
    End Sub



    ''' <summary>
    ''' dt must exist and hold at least one row. The two prefix checks are independent, so a name
    ''' that matches neither prefix exports nothing.
    ''' </summary>
    Private Sub BtnCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCSV.Click
        If IsDBNull(dt) Then Exit Sub
        If dt Is Nothing Then Exit Sub
        If dt.Rows.Count <= 0 Then Exit Sub

        ' The match is case-insensitive, so "torrolor" and "TORROLOR" choose the same layout.
        If btn_filename.Text.Substring(0, 8).ToUpper = "TORROLOR" Then
            Save2csv("TORROLOR")
        End If
        If btn_filename.Text.Substring(0, 6).ToUpper = "DSKKAR" Then
            Save2csv("DSKKAR")
        End If

    End Sub

    Private Sub Btn_mohasebh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_mohasebh.Click
        Colum2Sum()
    End Sub
    ''' <summary>
    ''' Each CustomGrid1 row describes one field: column 1 holds its name, column 2 its type code
    ''' and column 3 its width. Only rows typed "N" whose name matches one of the listed DSW_ names
    ''' are summed. Totals whose fields are absent keep whatever value they held before.
    ''' </summary>
    Public Sub Colum2Sum()
        Dim cells As New DataGridViewRow
        ' An exception from any row stops the scan and shows its message. The totals form still
        ' opens afterwards, with the values set up to that point.
        Try
            For Each cells In CustomGrid1.Rows
                If cells.Cells(2).Value = "N" Then
                    ' The name and width read here are passed to col2Sum, which picks the column
                    ' to total.
                    Dim col_caption As String = cells.Cells(1).Value.ToString
                    Dim col_width As Integer = cells.Cells(3).Value
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_DD" Then
                        MY_DSK_TDD = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_ROOZ" Then
                        MY_DSK_TROOZ = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_MAH" Then
                        MY_DSK_TMAH = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_MAZ" Then
                        MY_DSK_TMAZ = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_MASH" Then
                        MY_DSK_TMASH = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_TOTL" Then
                        MY_DSK_TTOTL = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_BIME" Then
                        MY_DSK_TBIME = col2Sum(col_caption, col_width)
                    End If

                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_KOSO" Then
                        MY_DSK_TKOSO = col2Sum(col_caption, col_width)
                    End If
                    If cells.Cells(1).Value.ToString.ToUpper = "DSW_KOSO" Then
                        MY_DSK_TKOSO = col2Sum(col_caption, col_width)
                    End If

                End If
            Next
        Catch ex As Exception
            fMsgBox.Show(ex.Message)
        End Try
        Dim w As Integer = nmbField


        ' Seven totals are placed on the form as text. ThousandSeparator is switched on for each
        ' of these seven boxes.
        Dim f As New FormVewSumDSW
        f.SUM_DSW_DD.Text = CStr(MY_DSK_TDD)
        f.SUM_DSW_BIME.Text = CStr(MY_DSK_TBIME)
        f.SUM_DSW_MAH.Text = CStr(MY_DSK_TMAH)
        f.SUM_DSW_MASH.Text = CStr(MY_DSK_TMASH)
        f.SUM_DSW_MAZ.Text = CStr(MY_DSK_TMAZ)
        f.SUM_DSW_ROOZ.Text = CStr(MY_DSK_TROOZ)
        f.SUM_DSW_TOTL.Text = CStr(MY_DSK_TTOTL)

        f.SUM_DSW_DD.ThousandSeparator = True
        f.SUM_DSW_BIME.ThousandSeparator = True
        f.SUM_DSW_MAH.ThousandSeparator = True
        f.SUM_DSW_MASH.ThousandSeparator = True
        f.SUM_DSW_MAZ.ThousandSeparator = True
        f.SUM_DSW_ROOZ.ThousandSeparator = True
        f.SUM_DSW_TOTL.ThousandSeparator = True

        ' The form is shown modally, so Colum2Sum returns only after the user closes it. The
        ' dialog result changes nothing.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If


    End Sub

    ''' <summary>
    ''' A printout needs at least one grid row, and the file-name prefix chooses what gets printed.
    ''' </summary>
    Private Sub BtnCHap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCHap.Click
        ' Only the TORROLOR layout produces a printout. A DSKKAR file does nothing here.
        If DataGridView1.RowCount > 0 Then
            If btn_filename.Text.ToUpper.Trim.Substring(0, 8) = "TORROLOR" Then
                PRINT_TORROLOR()
            End If
            If btn_filename.Text.ToUpper.Trim.Substring(0, 6) = "DSKKAR" Then

            End If

        End If
    End Sub
    ''' <summary>
    ''' Builds one print row per grid row from nine grid columns: 1, 2, 4, 5, 6, 7, 19, 23 and 26.
    ''' The other columns are ignored.
    ''' </summary>
    Private Sub PRINT_TORROLOR()

        ' Clearing first keeps rows from an earlier print out of the new one.
        DS_DBFDSKAR1.DSKWORCHAP.Clear()
        Dim cells As New DataGridViewRow
        For Each cells In DataGridView1.Rows
            Dim rows As DataRow = DS_DBFDSKAR1.Tables("DSKWORCHAP").NewRow
            ' Grid column indices map onto print fields. The national code comes from column 26,
            ' so this needs the 27-column TORROLOR layout.
            rows("PER_NATCOD") = cells.Cells(26).Value.ToString
            ' Cell values are assigned as Object, so the DataRow converts them to each column's
            ' type. A value that cannot be converted raises an exception.
            rows("DSW_YY") = cells.Cells(1).Value
            rows("DSW_MM") = cells.Cells(2).Value
            rows("DSW_ID1") = cells.Cells(4).Value
            rows("DSW_FNAME") = cells.Cells(5).Value
            rows("DSW_LNAME") = cells.Cells(6).Value
            rows("DSW_DNAME") = cells.Cells(7).Value
            rows("DSW_MAZ") = cells.Cells(19).Value
            rows("DSW_BIME") = cells.Cells(23).Value
            DS_DBFDSKAR1.Tables("DSKWORCHAP").Rows.Add(rows)
        Next
        Dim fWCHAP As New FormVewCHAPDSW
        ' DT is assigned before ShowDialog so the print form has its rows when it opens.
        fWCHAP.DT = DS_DBFDSKAR1.DSKWORCHAP

        fWCHAP.ShowDialog()

    End Sub

End Class
