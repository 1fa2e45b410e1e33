Imports System.Net
Imports System.Net.Sockets
Imports NorreVio

''' <summary>
''' The SQL Server stand-in on a free loopback port with a new database file, the .Con file that
''' points the program at it, and the main window whose start reads that file.
''' </summary>
Public Class StandInServer
    Implements IDisposable

    Public ReadOnly Main As MainWindow
    Private ReadOnly Server As Process
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "NorreVio-sql-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Directory.CreateDirectory(Folder)
        Server = Process.Start(New ProcessStartInfo("mono", "SqlServerStandIn.exe " & port.ToString & " " & Path.Combine(Folder, "standin.db")) With {.UseShellExecute = False})
        For attempt As Integer = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Converter.ConfigPathname = Path.Combine(Folder, "NorreVio.exe.Con")
        File.WriteAllText(Converter.ConfigPathname, "Data Source=127.0.0.1," & port.ToString & ";Initial Catalog=standin;User ID=sa;Password=standin" & vbCrLf)
        Main = New MainWindow
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

Public Class SqlServerTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly Main As MainWindow
    Private Converter As FrmReadDBF

    Public Sub New(ByVal server As StandInServer)
        Main = server.Main
        Ui.Run(Sub()
                   Converter = New FrmReadDBF
                   Converter.Show()
               End Sub)
    End Sub

    ''' <summary>Loads a dBASE file, gives a field a target name and creates a table from it.</summary>
    Private Function CreateTable(ByVal table As String, ByVal field As String, ByVal target As String) As List(Of String)
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(Main.CopyOf("TORROLOR01.DBF")))
        Converter.CustomGrid1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.ToString = field).Cells(6).Value = target
        Return Ui.Run(Sub() Converter.Button7.PerformClick(), Ui.TypeInto(table), Ui.Answer(DialogResult.OK))
    End Function

    <Fact>
    Public Sub CreatingATableInsertsEveryRowASecondCreateSaysItExistsAndReadingJoinsToPersonalInfo()
        Assert.Contains("تعداد   2  رکورد اضافه شد", CreateTable("PersonalInfo", "DSW_ID", "CODE")(1))
        Dim names = Converter.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("DSW_FNAME").Value.ToString).ToList()
        Assert.Contains("already exists", CreateTable("PersonalInfo", "DSW_ID", "CODE")(1))

        ' A failed read leaves the connection closed, so the next read succeeds.
        Ui.Run(Sub() Converter.BtnReadTable.PerformClick(), Ui.TypeInto("Missing"), Ui.Answer(DialogResult.OK))
        Ui.Run(Sub() Converter.BtnReadTable.PerformClick(), Ui.TypeInto("PersonalInfo"))
        Assert.Equal(2, Converter.DataGridView1.RowCount)
        Assert.Equal("1234567890", Converter.DataGridView1.Rows(0).Cells("CODE").Value)
        Assert.Equal(names, Converter.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("DSW_FNAME").Value.ToString).ToList())

        ' Any other table is read through its HCODE joined to PersonalInfo.CODE: 2 rows times 2.
        CreateTable("Workers", "DSW_ID", "HCODE")
        Ui.Run(Sub() Converter.BtnReadTable.PerformClick(), Ui.TypeInto("Workers"))
        Assert.Equal(4, Converter.DataGridView1.RowCount)
        Assert.Equal("1234567890", Converter.DataGridView1.Rows(3).Cells("HCODE").Value)

        ' With the last field unticked, the column list still ends without a comma.
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(Main.CopyOf("TORROLOR01.DBF")))
        Converter.CustomGrid1.Rows(26).Cells(0).Value = False
        Assert.Contains("تعداد   2  رکورد اضافه شد", Ui.Run(Sub() Converter.Button7.PerformClick(), Ui.TypeInto("Unticked"), Ui.Answer(DialogResult.OK))(1))

        ' Fields of a type with no SQL Server column (time, date, float) are left out of the table.
        Ui.Run(Sub() Converter.btn_run_Update.PerformClick(), Ui.ChooseFile(Main.CopyOf("TYPES.DBF")))
        Converter.CustomGrid1.Rows(2).Cells(0).Value = True
        Assert.Contains("تعداد   2  رکورد اضافه شد", Ui.Run(Sub() Converter.Button7.PerformClick(), Ui.TypeInto("Types"), Ui.Answer(DialogResult.OK))(1))
    End Sub
End Class
