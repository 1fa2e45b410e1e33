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
        ' Column c runs from edge(c) to edge(c + 1), from the right, as wide as its widest heading or
        ' value plus a gap; a list wider than the margins is printed in a smaller font that fits.
        Dim edge(DT.Columns.Count) As Single
        For c As Integer = 0 To DT.Columns.Count - 1
            Dim width As Single = e.Graphics.MeasureString(DT.Columns(c).ColumnName, Font).Width
            For Each row As DataRow In DT.Rows
                width = Math.Max(width, e.Graphics.MeasureString(row(c).ToString, Font).Width)
            Next
            edge(c + 1) = edge(c) + width + 8
        Next
        Dim scale As Single = Math.Min(1, e.MarginBounds.Width / edge(DT.Columns.Count))
        Dim printFont As New Font(Font.FontFamily, Font.Size * scale)
        Dim lineHeight As Single = printFont.GetHeight(e.Graphics) + 4
        Dim y As Single = e.MarginBounds.Top
        Dim cell = Function(c As Integer) New RectangleF(e.MarginBounds.Right - edge(c + 1) * scale, y, (edge(c + 1) - edge(c)) * scale, lineHeight)
        For c As Integer = 0 To DT.Columns.Count - 1
            e.Graphics.DrawString(DT.Columns(c).ColumnName, printFont, Brushes.Black, cell(c), format)
        Next
        y += lineHeight
        While PrintRow < DT.Rows.Count AndAlso y + lineHeight <= e.MarginBounds.Bottom
            For c As Integer = 0 To DT.Columns.Count - 1
                e.Graphics.DrawString(DT.Rows(PrintRow)(c).ToString, printFont, Brushes.Black, cell(c), format)
            Next
            y += lineHeight
            PrintRow += 1
        End While
        e.HasMorePages = PrintRow < DT.Rows.Count
    End Sub
End Class
