Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread, as the program runs on one, and answers the modal windows the
''' program opens: each window that opens is handed, in order, to the next answer, which must close
''' it. The working folder is the test output folder, which holds the program and its data files.
''' </summary>
Public NotInheritable Class Ui
    Private Shared ReadOnly Work As New BlockingCollection(Of Action)

    Shared Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim uiThread As New Thread(Sub()
                                       For Each item As Action In Work.GetConsumingEnumerable()
                                           item()
                                       Next
                                   End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
    End Sub

    ''' <summary>
    ''' Runs action on the UI thread. Returns the captions and texts of the modal windows, in the
    ''' order they opened; a window left over when the answers run out is closed and fails the run.
    ''' </summary>
    Public Shared Function Run(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Dim handled As New HashSet(Of Form)
                     Dim nextAnswer As Integer = 0
                     Dim watcher As System.Windows.Forms.Timer = Nothing
                     Try
                     watcher = New System.Windows.Forms.Timer With {.Interval = 50}
                     AddHandler watcher.Tick, Sub()
                                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f))
                                                  If dialog Is Nothing Then Exit Sub
                                                  handled.Add(dialog)
                                                  seen.Add(TextOf(dialog))
                                                  If nextAnswer < answers.Length Then
                                                      Dim answer As Action(Of Form) = answers(nextAnswer)
                                                      nextAnswer += 1
                                                      dialog.BeginInvoke(New Action(Sub()
                                                                                        Try
                                                                                            answer(dialog)
                                                                                        Catch ex As Exception
                                                                                            failure = ex
                                                                                            dialog.DialogResult = DialogResult.Cancel
                                                                                        End Try
                                                                                    End Sub))
                                                  Else
                                                      failure = New Exception("Unanswered window: " & TextOf(dialog))
                                                      dialog.DialogResult = DialogResult.Cancel
                                                  End If
                                              End Sub
                     watcher.Start()
                         action()
                         If failure Is Nothing AndAlso nextAnswer < answers.Length Then failure = New Exception("Windows expected but not opened: " & (answers.Length - nextAnswer).ToString)
                     Catch ex As Exception
                         failure = ex
                     Finally
                         If watcher IsNot Nothing Then watcher.Dispose()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The UI thread did not finish; windows seen: " & String.Join(" | ", seen))
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (windows seen: " & String.Join(" | ", seen) & ")", failure)
        Return seen
    End Function

    ''' <summary>Caption and, for a message box, its text.</summary>
    Public Shared Function TextOf(ByVal dialog As Form) As String
        Dim field = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field Is Nothing Then Return dialog.Text
        Return dialog.Text & ": " & CStr(field.GetValue(dialog))
    End Function

    ''' <summary>Closes a message box (or any dialog) with the given result.</summary>
    Public Shared Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(dialog) dialog.DialogResult = result
    End Function

    ''' <summary>Types a full path into an open or save dialog and accepts it.</summary>
    Public Shared Function ChooseFile(ByVal fullPath As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim nameBox As ComboBox = AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   nameBox.Text = fullPath
                   AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    ''' <summary>Types text into an input box and presses OK.</summary>
    Public Shared Function TypeInto(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of TextBox)().First().Text = text
                   AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Drags a grid's horizontal scroll bar to its end, as a user does; the grid may have no rows.</summary>
    Public Shared Sub ScrollRight(ByVal grid As DataGridView)
        Dim bar As HScrollBar = grid.Controls.OfType(Of HScrollBar)().First()
        bar.Value = bar.Maximum - bar.LargeChange + 1
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, bar.Value)})
    End Sub

    Public Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Class
