''' <summary>
''' The main window, started once for the tests of a class: its Load shows the splash and reads
''' ALFABET.SAL, as at the program's start. Files the tests open are copied to a new folder first.
''' </summary>
Public Class MainWindow
    Implements IDisposable

    Public Editor As NorreVio.frmDBFedit
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "NorreVio-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Ui.Run(Sub()
                   Editor = New NorreVio.frmDBFedit
                   Editor.Show()
               End Sub)
    End Sub

    ''' <summary>Copies a file of the tests' Data folder under the given name; returns its path.</summary>
    Public Function CopyOf(ByVal name As String, Optional ByVal newName As String = Nothing) As String
        Dim target As String = Path.Combine(Folder, If(newName, name))
        File.Copy(name, target, True)
        Return target
    End Function

    ''' <summary>Opens a dBASE file through the open button.</summary>
    Public Function Open(ByVal fullPath As String, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Return Ui.Run(Sub() Editor.btn_run_Update.PerformClick(), {Ui.ChooseFile(fullPath)}.Concat(answers).ToArray())
    End Function

    Public Function Cell(ByVal row As Integer, ByVal column As String) As String
        Return Editor.DataGridView1.Rows(row).Cells(column).Value.ToString
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() Editor.Close())
        Directory.Delete(Folder, True)
    End Sub
End Class
