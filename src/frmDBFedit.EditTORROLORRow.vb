' Opens a modal row-edit dialog for the grid's current row and writes the edited values back to
' that row if the user confirms. Control passes through four stages in a fixed order. First, each
' MyCombobox3 item is split on dashes, and its third part is shown in the label of the field named
' by its first part. Next, the row's cells fill the dialog's text boxes, matched by column header.
' Then each label is prefixed with the current text length, the class-level MY_DSK_T* totals fill
' the sum boxes, and the dialog opens. On OK, the text boxes overwrite the row cells and the sum
' boxes overwrite the totals.
Imports NorreVio.ControlHandler
Imports Namvar.Ctrl
Imports System.Data.OleDb
Imports DataGridViewPrinter
Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form

#Region "اضافه کردن  تغییر دادن و حذف کردن رکورد برای جدول DSKWO"
    ''' <summary>
    ''' DataGridView1 must have a current row when this runs, because every grid stage reads
    ''' CurrentRow.Cells. The grid column order does not matter: each stage walks all columns and
    ''' matches them by header text, so a field whose header is absent is silently skipped.
    ''' </summary>
    Private Sub EditOneRowTORROLOR()


        ' A single index is reused by all four loops. It runs first over combo items and then over
        ' grid columns, so its meaning changes with each loop.
        Dim Col_getrow As Integer = 0


        ' Holds the dash-separated parts of one combo item. Index 2 is read for every matching
        ' item, so an item with fewer than three parts would fail.
        Dim my_array_column() As String
        Dim Col_VarColumn As Integer = nmbField


        ' A fresh dialog is built on each call, so the length prefixes added below are applied to
        ' clean labels and never stack up. It is disposed at the end whether or not the user
        ' confirms.
        Dim Frm As New FrmDbfRowEdit

            ' The title carries whatever lbl_id currently shows, so lbl_id should already describe
            ' the selected row.
            Frm.Text = "ویرایش رکورد شماره  : " & lbl_id.Text



            ' Eighteen field names get a label value here. The amount fields DSW_DD, DSW_ROOZ,
            ' DSW_MAZ, DSW_MAH, DSW_MASH, DSW_TOTL, DSW_BIME, DSW_PRATE and DSW_JOB get none.
            For Col_getrow = 0 To MyCombobox3.Items.Count - 1
                ' Example: the item "DSW_FNAME - C - 30" splits into "DSW_FNAME ", " C " and "
                ' 30". The first part trims to "DSW_FNAME", and Val(" 30") gives 30, so the label
                ' becomes "30". A field name that itself contained a dash would shift the parts
                ' and match nothing.
                my_array_column = MyCombobox3.Items.Item(Col_getrow).ToString().Split("-"c)

                ' This comparison is exact and case-sensitive after trimming, unlike the grid
                ' loops, which upper-case the header. A lowercase name in a combo item would
                ' therefore leave its label unset.
                If my_array_column(0).Trim() = "DSW_ID" Then
                    ' Val reads leading digits and stops at the first character it cannot use.
                    ' "12abc" gives 12, and a part with no leading number gives 0, so the label
                    ' shows "0" rather than failing.
                    Frm.lbl_DSW_ID.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_YY" Then
                    Frm.lbl_DSW_YY.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_MM" Then
                    Frm.lbl_DSW_MM.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_LISTNO" Then
                    Frm.lbl_DSW_LISTNO.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_ID1" Then
                    Frm.lbl_DSW_ID1.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_FNAME" Then
                    Frm.lbl_DSW_FNAME.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_LNAME" Then
                    Frm.lbl_DSW_LNAME.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_DNAME" Then
                    Frm.lbl_DSW_DNAME.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_IDNO" Then
                    Frm.lbl_DSW_IDNO.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_IDPLC" Then
                    Frm.lbl_DSW_IDPLC.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_IDATE" Then
                    Frm.lbl_DSW_IDATE.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_BDATE" Then
                    Frm.lbl_DSW_BDATE.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_SEX" Then
                    Frm.lbl_DSW_SEX.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_NAT" Then
                    Frm.lbl_DSW_NAT.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_OCP" Then
                    Frm.lbl_DSW_OCP.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_SDATE" Then
                    Frm.lbl_DSW_SDATE.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "DSW_EDATE" Then
                    Frm.lbl_DSW_EDATE.Text = Val(my_array_column(2)).ToString
                End If
                If my_array_column(0).Trim() = "PER_NATCOD" Then
                    Frm.Lbl_PER_NATCOD.Text = Val(my_array_column(2)).ToString
                End If

            Next

            'انتساب به تکست باکسهای داخل فرم
            ' ****************************************************
            For Col_getrow = 0 To DataGridView1.Columns.Count - 1


                ' HeaderText is upper-cased before the comparison, so a header such as "dsw_id"
                ' still matches. The literals on the right must stay in upper case for this to
                ' work.
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID" Then
                    ' The cell's Value is an Object and is converted implicitly to the text box's
                    ' String. The cell's displayed format is not used.
                    Frm.txt_DSW_ID.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_YY" Then
                    Frm.txt_DSW_YY.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MM" Then
                    Frm.txt_DSW_MM.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LISTNO" Then
                    Frm.txt_DSW_LISTNO.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID1" Then
                    Frm.txt_DSW_ID1.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_FNAME" Then
                    Frm.txt_DSW_FNAME.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LNAME" Then
                    Frm.txt_DSW_LNAME.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_DNAME" Then
                    Frm.txt_DSW_DNAME.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDNO" Then
                    Frm.txt_DSW_IDNO.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDPLC" Then
                    Frm.txt_DSW_IDPLC.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDATE" Then
                    Frm.txt_DSW_IDATE.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_BDATE" Then
                    Frm.txt_DSW_BDATE.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SEX" Then
                    Frm.txt_DSW_SEX.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_NAT" Then
                    Frm.txt_DSW_NAT.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_OCP" Then
                    Frm.txt_DSW_OCP.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SDATE" Then
                    Frm.txt_DSW_SDATE.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_EDATE" Then
                    Frm.txt_DSW_EDATE.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                ' From here down to DSW_PRATE, and again for DSW_JOB, the field fills only a text
                ' box. These fields have no label stage, and no length prefix is added for them
                ' later.
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_DD" Then
                    Frm.txt_DSW_DD.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ROOZ" Then
                    Frm.txt_DSW_ROOZ.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MAZ" Then
                    Frm.txt_DSW_MAZ.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MAH" Then
                    Frm.txt_DSW_MAH.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MASH" Then
                    Frm.txt_DSW_MASH.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_TOTL" Then
                    Frm.txt_DSW_TOTL.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_BIME" Then
                    Frm.txt_DSW_BIME.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_PRATE" Then
                    Frm.txt_DSW_PRATE.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                ' PER_NATCOD is the only field outside the DSW_ prefix, and it is handled in every
                ' stage alongside the others.
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "PER_NATCOD" Then
                    Frm.TXT_PER_NATCOD.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_JOB" Then
                    Frm.TXT_DSW_JOB.Text = DataGridView1.CurrentRow.Cells(Col_getrow).Value
                End If

            Next
            'گرفتن طول کلمات
            ' ****************************************************
            For Col_getrow = 0 To DataGridView1.Columns.Count - 1


                ' This pass must follow the text-box pass, because it reads the lengths of text
                ' just loaded from the row. Run it earlier and every prefix would be the length of
                ' the dialog's default text.
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID" Then
                    ' The label becomes "length/label". Example: if txt_DSW_FNAME holds "Ali" and
                    ' the label holds "30", the label becomes "3/30". A label never set by the
                    ' combo stage keeps its designer text after the slash.
                    Frm.lbl_DSW_ID.Text = Frm.txt_DSW_ID.Text.Length.ToString & "/" & Frm.lbl_DSW_ID.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_YY" Then
                    Frm.lbl_DSW_YY.Text = Frm.txt_DSW_YY.Text.Length.ToString & "/" & Frm.lbl_DSW_YY.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MM" Then
                    Frm.lbl_DSW_MM.Text = Frm.txt_DSW_MM.Text.Length.ToString & "/" & Frm.lbl_DSW_MM.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LISTNO" Then
                    Frm.lbl_DSW_LISTNO.Text = Frm.txt_DSW_LISTNO.Text.Length.ToString & "/" & Frm.lbl_DSW_LISTNO.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID1" Then
                    Frm.lbl_DSW_ID1.Text = Frm.txt_DSW_ID1.Text.Length.ToString & "/" & Frm.lbl_DSW_ID1.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_FNAME" Then
                    Frm.lbl_DSW_FNAME.Text = Frm.txt_DSW_FNAME.Text.Length.ToString & "/" & Frm.lbl_DSW_FNAME.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LNAME" Then
                    Frm.lbl_DSW_LNAME.Text = Frm.txt_DSW_LNAME.Text.Length.ToString & "/" & Frm.lbl_DSW_LNAME.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_DNAME" Then
                    Frm.lbl_DSW_DNAME.Text = Frm.txt_DSW_DNAME.Text.Length.ToString & "/" & Frm.lbl_DSW_DNAME.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDNO" Then
                    Frm.lbl_DSW_IDNO.Text = Frm.txt_DSW_IDNO.Text.Length.ToString & "/" & Frm.lbl_DSW_IDNO.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDPLC" Then
                    Frm.lbl_DSW_IDPLC.Text = Frm.txt_DSW_IDPLC.Text.Length.ToString & "/" & Frm.lbl_DSW_IDPLC.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDATE" Then
                    Frm.lbl_DSW_IDATE.Text = Frm.txt_DSW_IDATE.Text.Length.ToString & "/" & Frm.lbl_DSW_IDATE.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_BDATE" Then
                    Frm.lbl_DSW_BDATE.Text = Frm.txt_DSW_BDATE.Text.Length.ToString & "/" & Frm.lbl_DSW_BDATE.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SEX" Then
                    Frm.lbl_DSW_SEX.Text = Frm.txt_DSW_SEX.Text.Length.ToString & "/" & Frm.lbl_DSW_SEX.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_NAT" Then
                    Frm.lbl_DSW_NAT.Text = Frm.txt_DSW_NAT.Text.Length.ToString & "/" & Frm.lbl_DSW_NAT.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_OCP" Then
                    Frm.lbl_DSW_OCP.Text = Frm.txt_DSW_OCP.Text.Length.ToString & "/" & Frm.lbl_DSW_OCP.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SDATE" Then
                    Frm.lbl_DSW_SDATE.Text = Frm.txt_DSW_SDATE.Text.Length.ToString & "/" & Frm.lbl_DSW_SDATE.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_EDATE" Then
                    Frm.lbl_DSW_EDATE.Text = Frm.txt_DSW_EDATE.Text.Length.ToString & "/" & Frm.lbl_DSW_EDATE.Text
                End If
                If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "PER_NATCOD" Then
                    ' The prefix is added only when the grid has a matching column. A field
                    ' present in the combo but absent from the grid keeps its plain label value.
                    Frm.Lbl_PER_NATCOD.Text = Frm.TXT_PER_NATCOD.Text.Length.ToString & "/" & Frm.Lbl_PER_NATCOD.Text
                End If

            Next


            'قرار دادن جمع ستونها در پایین فرم ادیت
            Frm.SUM_DSW_DD.Text = MY_DSK_TDD
            ' The MY_DSK_T* fields are running totals held by the class. Passing them in lets the
            ' dialog show them, and the OK branch reads them back, so any change the dialog makes
            ' to a sum box becomes the new total.
            Frm.SUM_DSW_BIME.Text = MY_DSK_TBIME
            Frm.SUM_DSW_MAH.Text = MY_DSK_TMAH
            Frm.SUM_DSW_MASH.Text = MY_DSK_TMASH
            Frm.SUM_DSW_MAZ.Text = MY_DSK_TMAZ
            Frm.SUM_DSW_ROOZ.Text = MY_DSK_TROOZ
            Frm.SUM_DSW_TOTL.Text = MY_DSK_TTOTL
            ' Thousand separators are switched on only for the seven sum boxes, and only after
            ' their Text has been assigned. The per-row amount text boxes are left as they are.
            Frm.SUM_DSW_DD.ThousandSeparator = True
            Frm.SUM_DSW_BIME.ThousandSeparator = True
            Frm.SUM_DSW_MAH.ThousandSeparator = True
            Frm.SUM_DSW_MASH.ThousandSeparator = True
            Frm.SUM_DSW_MAZ.ThousandSeparator = True
            Frm.SUM_DSW_ROOZ.ThousandSeparator = True
            Frm.SUM_DSW_TOTL.ThousandSeparator = True

            ' Only OK writes anything back. Cancel or closing the dialog leaves both the grid row
            ' and the MY_DSK_T* totals exactly as they were.
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Write-back covers the same 27 headers as the text-box pass, so every field the
                ' dialog showed is copied back. Each value goes straight into the cell of the
                ' current row.
                For Col_getrow = 0 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID" Then
                        ' DSW_ID is written back from Text, while DSW_YY and DSW_MM below use
                        ' NormalValue. If a field's text box type changes, its line here must
                        ' change to match.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_ID.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_YY" Then
                        ' NormalValue, rather than Text, is taken for DSW_YY, DSW_MM, DSW_DD,
                        ' DSW_ROOZ, DSW_MAZ, DSW_MAH, DSW_MASH, DSW_TOTL, DSW_BIME and DSW_PRATE.
                        ' Every other field goes back as its raw Text string.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_YY.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MM" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_MM.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LISTNO" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_LISTNO.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ID1" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_ID1.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_FNAME" Then
                        ' Name, identity and date fields go back as entered, with no trimming and
                        ' no length check against the "length/label" hint shown in the dialog.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_FNAME.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_LNAME" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_LNAME.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_DNAME" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_DNAME.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDNO" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_IDNO.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDPLC" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_IDPLC.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_IDATE" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_IDATE.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_BDATE" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_BDATE.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SEX" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_SEX.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_NAT" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_NAT.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_OCP" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_OCP.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_SDATE" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_SDATE.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_EDATE" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_EDATE.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_DD" Then
                        ' The amount fields write NormalValue into the cell. The grid therefore
                        ' receives the control's normal value rather than the formatted text the
                        ' user saw.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_DD.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_ROOZ" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_ROOZ.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MAZ" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_MAZ.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MAH" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_MAH.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_MASH" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_MASH.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_TOTL" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_TOTL.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_BIME" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_BIME.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_PRATE" Then
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.txt_DSW_PRATE.NormalValue
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "PER_NATCOD" Then
                        ' PER_NATCOD goes back as plain Text, like the name fields, even though
                        ' its label stage ran the combo value through Val.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.TXT_PER_NATCOD.Text
                    End If
                    If DataGridView1.Columns(Col_getrow).HeaderText.ToUpper = "DSW_JOB" Then
                        ' DSW_JOB is filled and written back but has no label or length prefix,
                        ' the same as the amount fields.
                        DataGridView1.CurrentRow.Cells(Col_getrow).Value = Frm.TXT_DSW_JOB.Text
                    End If


                Next
                ' The totals are taken from the dialog's sum boxes after the row is written, not
                ' recomputed from the grid. All seven totals are read back.
                MY_DSK_TDD = Frm.SUM_DSW_DD.NormalValue
                ' Each total is replaced outright by the dialog's value rather than adjusted by
                ' the change in this row. Whatever the dialog leaves in a sum box becomes the
                ' class-wide total.
                MY_DSK_TBIME = Frm.SUM_DSW_BIME.NormalValue
                MY_DSK_TMAH = Frm.SUM_DSW_MAH.NormalValue
                MY_DSK_TMASH = Frm.SUM_DSW_MASH.NormalValue
                MY_DSK_TMAZ = Frm.SUM_DSW_MAZ.NormalValue
                MY_DSK_TROOZ = Frm.SUM_DSW_ROOZ.NormalValue
                ' The totals are updated only inside the OK branch, so they stay in step with the
                ' row write-back: both change together or neither changes.
                MY_DSK_TTOTL = Frm.SUM_DSW_TOTL.NormalValue

            End If
            ' Dispose comes last because both the write-back and the totals read from the dialog's
            ' controls. Moving it earlier would cut off those reads.
            Frm.Dispose()


    End Sub


#End Region


End Class
