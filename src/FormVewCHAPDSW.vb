Imports System.Drawing.Printing

''' <summary>
''' Print view of a TORROLOR list: shows DT in a grid and prints it, one line per row, through a
''' print preview.
''' </summary>
Public Class FormVewCHAPDSW

    ''' <summary>
    ''' The rows to show and print, set by the caller before the form is shown.
    ''' </summary>
    Public DT As DataTable
    ''' <summary>
    ''' The next row of DT to print; each page continues where the previous one stopped.
    ''' </summary>
    Private PrintRow As Integer

    Private Sub FormVewCHAPDSW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = DT
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        ' The form has no border, so this button is its only close control.
        Me.Close()
    End Sub

    Private Sub btn_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_print.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        PrintRow = 0
    End Sub

    ''' <summary>
    ''' Prints the column names, then as many rows as fit, with the first column on the right.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim format As New StringFormat(StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.NoWrap)
        Dim lineHeight As Single = Font.GetHeight(e.Graphics) + 4
        Dim columnWidth As Single = CSng(e.MarginBounds.Width / DT.Columns.Count)
        Dim y As Single = e.MarginBounds.Top
        Dim cell = Function(c As Integer) New RectangleF(e.MarginBounds.Right - (c + 1) * columnWidth, y, columnWidth, lineHeight)
        For c As Integer = 0 To DT.Columns.Count - 1
            e.Graphics.DrawString(DT.Columns(c).ColumnName, Font, Brushes.Black, cell(c), format)
        Next
        y += lineHeight
        While PrintRow < DT.Rows.Count AndAlso y + lineHeight <= e.MarginBounds.Bottom
            For c As Integer = 0 To DT.Columns.Count - 1
                e.Graphics.DrawString(DT.Rows(PrintRow)(c).ToString, Font, Brushes.Black, cell(c), format)
            Next
            y += lineHeight
            PrintRow += 1
        End While
        e.HasMorePages = PrintRow < DT.Rows.Count
    End Sub
End Class
