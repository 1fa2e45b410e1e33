' Copies the grid's current row into a modal edit dialog and, if the user confirms with OK, copies
' the edited values back into the same cells. Columns are found by their upper-cased header text
' rather than by position, so the grid's column order does not matter, and a header with no match
' leaves that dialog control at its default. Loading must finish before ShowDialog. Cancelling
' leaves the row untouched. The dialog is disposed at the end whatever the result.
Imports System.Data.OleDb
Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form

#Region " Functions "
    ''' <summary>
    ''' Needs DataGridView1.CurrentRow to be set, because every read and write below goes through
    ''' it. The same header names are checked in both passes, so a column added here should be added
    ''' to both loops.
    ''' </summary>
    Private Sub EditOneRowDSKKAR()
        'Ñòðîêè ðåäàêòèðîâàíèÿ
        Dim g As Integer = 0
        Dim StartField As Integer = nmbField
        'Ïåðåíîñ äàííûõ â ôîðìó äëÿ ðåäàêòèðîâàíèÿ
        Dim FrmRedactCar = New FrmDbfRowKarEdit

        ' Every column is tested against every name. If two columns share a header, each is read
        ' in turn, and the dialog shows the value from the later one.
        For g = 0 To DataGridView1.Columns.Count - 1
            ' Upper-casing the header makes the match case-insensitive: a header shown as "dsk_id"
            ' becomes "DSK_ID" and still matches.
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_ID" Then
                ' ToString turns a DBNull cell into an empty string, so empty text fields load as
                ' blank text.
                FrmRedactCar.txt_DSK_ID.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_NAME" Then
                FrmRedactCar.txt_DSK_NAME.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_FARM" Then
                FrmRedactCar.txt_DSK_FARM.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_ADRS" Then
                FrmRedactCar.txt_DSK_ADRS.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_KIND" Then
                ' This numeric-style field is assigned the raw cell value without ToString, so
                ' VB's implicit conversion to String has to succeed. That relies on the cell
                ' holding a non-null value.
                FrmRedactCar.TXT_DSK_KIND.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_YY" Then
                FrmRedactCar.txt_DSK_YY.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_MM" Then
                FrmRedactCar.txt_DSK_MM.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_LISTNO" Then
                FrmRedactCar.txt_DSK_LISTNO.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_DISC" Then
                FrmRedactCar.txt_DSK_DISC.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_NUM" Then
                FrmRedactCar.TXT_DSK_NUM.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TDD" Then
                FrmRedactCar.TXT_DSK_TDD.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TROOZ" Then
                FrmRedactCar.txt_DSK_TROOZ.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMAH" Then
                FrmRedactCar.txt_DSK_TMAH.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMAZ" Then
                FrmRedactCar.txt_DSK_TMAZ.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMASH" Then
                FrmRedactCar.txt_DSK_TMASH.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TTOTL" Then
                FrmRedactCar.txt_DSK_TTOTL.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TBIME" Then
                FrmRedactCar.TXT_DSK_TBIME.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TKOSO" Then
                FrmRedactCar.txt_DSK_TKOSO.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_BIC" Then
                FrmRedactCar.txt_DSK_BIC.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_RATE" Then
                FrmRedactCar.txt_DSK_RATE.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_PRATE" Then
                FrmRedactCar.TXT_DSK_PRATE.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_BIMH" Then
                FrmRedactCar.TXT_DSK_BIMH.Text = DataGridView1.CurrentRow.Cells(g).Value
            End If
            If DataGridView1.Columns(g).HeaderText.ToUpper = "MON_PYM" Then
                ' MON_PYM goes through ToString like the text fields above, so it loads as plain
                ' text.
                FrmRedactCar.TXT_MON_PYM.Text = DataGridView1.CurrentRow.Cells(g).Value.ToString
            End If
        Next
        '-----------------------------------------------------------------------
        If FrmRedactCar.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Runs only when the dialog returns OK, so a cancelled edit writes nothing back. Each
            ' matching cell is overwritten even if the user did not change it.
            For g = 0 To DataGridView1.Columns.Count - 1
                ' Matching uses the same upper-cased headers as the load pass, so each value
                ' returns to the column it came from. With duplicate headers, every matching
                ' column receives the same edited value.
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_ID" Then
                    ' Text fields are written back as the control's Text string.
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_ID.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_NAME" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_NAME.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_FARM" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_FARM.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_ADRS" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_ADRS.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_KIND" Then
                    ' The numeric-style fields write back NormalValue instead of Text. The cell
                    ' therefore receives whatever that property of the dialog's control yields,
                    ' not the raw typed string.
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_KIND.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_YY" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_YY.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_MM" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_MM.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_LISTNO" Then
                    ' DSK_LISTNO and DSK_DISC, like the name and address fields, are loaded with
                    ' ToString and returned as Text.
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_LISTNO.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_DISC" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_DISC.Text
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_NUM" Then
                    ' From here down to DSK_BIMH, each field that was loaded without ToString is
                    ' returned through NormalValue. The pairing between the two loops stays
                    ' consistent.
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_NUM.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TDD" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_TDD.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TROOZ" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TROOZ.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMAH" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TMAH.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMAZ" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TMAZ.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TMASH" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TMASH.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TTOTL" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TTOTL.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TBIME" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_TBIME.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_TKOSO" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_TKOSO.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_BIC" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_BIC.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_RATE" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.txt_DSK_RATE.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_PRATE" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_PRATE.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "DSK_BIMH" Then
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_DSK_BIMH.NormalValue
                End If
                If DataGridView1.Columns(g).HeaderText.ToUpper = "MON_PYM" Then
                    ' MON_PYM is loaded and saved as text, unlike the neighbouring rate fields,
                    ' which use NormalValue.
                    DataGridView1.CurrentRow.Cells(g).Value = FrmRedactCar.TXT_MON_PYM.Text
                End If
            Next
        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so its
        ' resources are released here explicitly. This happens only after its controls have been
        ' read.
        FrmRedactCar.Dispose()
    End Sub
#End Region
End Class
