Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub TheApplicationStartsTheEditorWithItsResourcesAndTheDosTable()
        Dim main As Form = Nothing
        Dim editor As NorreVio.frmDBFedit = Nothing
        ' Forms are built and shown on the UI thread, and the returned list holds any modal
        ' windows that opened meanwhile, which must be none.
        Dim windows = Ui.Run(Sub()
                                 Dim app As New NorreVio.My.MyApplication
                                 Dim type As Type = GetType(NorreVio.My.MyApplication)
                                 ' OnCreateMainForm and MainForm are not public, so reflection
                                 ' builds the start form without running the rest of application
                                 ' startup.
                                 type.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                                 main = CType(type.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
                                 editor = TryCast(main, NorreVio.frmDBFedit)
                                 main.Show()
                             End Sub)
        Try
            Assert.NotNull(editor)
            Assert.Equal("ویرایش فایل بیمه", main.Text)
            Assert.NotNull(main.Icon)
            Assert.NotNull(editor.btn_run_Update.Image)
            Assert.Empty(windows)
            Assert.Equal("ا", NorreVio.Converter.FoxDicStr(199))
        Finally
            ' Clicking exit in Finally closes the editor even when an assertion fails, so no form
            ' outlives the test.
            Ui.Run(Sub() editor.btn_exit.PerformClick())
        End Try
        Assert.True(main.IsDisposed)
    End Sub
End Class
