Imports NorreVio

Public Class ConversionWindowTests
    Implements IDisposable

    Private Converter As FrmReadDBF

    Public Sub New()
        Ui.Run(Sub()
                   Converter = New FrmReadDBF
                   Converter.Show()
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() Converter.Close())
    End Sub

    Private Function Ticked() As List(Of String)
        Return Converter.CustomGrid1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CBool(r.Cells(0).Value)).Select(Function(r) r.Cells(1).Value.ToString).ToList()
    End Function

    <Fact>
    Public Sub InsuranceTextFilesFillEachLayout()
        Ui.Run(Sub() Converter.Button4.PerformClick())
        Assert.Equal(27, Converter.CustomGrid1.RowCount)
        Assert.Equal(2, Converter.DataGridView1.RowCount)
        Assert.Equal("علی", Converter.DataGridView1.Rows(0).Cells("DSW_FNAME").Value)
        Assert.Equal(62000000.0, Converter.DataGridView1.Rows(1).Cells("DSW_MAZ").Value)
        Assert.Equal("0012345600", Converter.DataGridView1.Rows(1).Cells("PER_NATCOD").Value)
        Assert.Equal({"DSW_FNAME", "DSW_LNAME", "DSW_DNAME", "DSW_IDPLC", "DSW_SEX", "DSW_NAT", "DSW_OCP"}, Ticked())

        Ui.Run(Sub()
                   Converter.RB_Dskar.Checked = True
                   Converter.Button4.PerformClick()
               End Sub)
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
        Assert.Equal(1234567890123.0, Converter.DataGridView1.Rows(0).Cells("ACCOUNT").Value)
        Assert.Equal(14020511.0, Converter.DataGridView1.Rows(1).Cells("LDATE").Value)
    End Sub
End Class
