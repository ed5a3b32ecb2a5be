Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test steps on one long-lived UI thread, and answers the modal dialogs that a step opens,
''' as a user would: each answer goes, in order, to the top-most open dialog.
''' </summary>
Friend Module Ui
    Private ReadOnly Steps As New BlockingCollection(Of Action)
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Seen As New List(Of String)
    Private UiThread As Thread
    Private Posted As Boolean
    Private AnswerFailure As Exception

    ''' <summary>Runs the step and returns "caption: text" of each dialog that showed.</summary>
    Function Run(stepToRun As Action, ParamArray answersInOrder() As Action(Of Form)) As List(Of String)
        If Thread.CurrentThread Is UiThread Then Throw New InvalidOperationException("Ui.Run inside a UI step")
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each a As Action In Steps.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If

        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Steps.Add(Sub()
                      Seen.Clear()
                      AnswerFailure = Nothing
                      Answers.Clear()
                      For Each a In answersInOrder
                          Answers.Enqueue(a)
                      Next
                      Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
                      AddHandler watcher.Tick, AddressOf Answer_Top_Dialog
                      watcher.Start()
                      Try
                          stepToRun()
                          Application.DoEvents()
                          If AnswerFailure IsNot Nothing Then Throw New Exception("answer failed; seen: " & String.Join(" | ", Seen), AnswerFailure)
                          If Answers.Count > 0 Then Throw New Exception(Answers.Count & " dialog(s) expected but not shown; seen: " & String.Join(" | ", Seen))
                      Catch ex As Exception
                          failure = ex
                      Finally
                          watcher.Stop()
                          watcher.Dispose()
                          done.Set()
                      End Try
                  End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("UI step hung; seen: " & String.Join(" | ", Seen))
        If failure IsNot Nothing Then Throw New Exception("UI step failed: " & failure.ToString)
        Return New List(Of String)(Seen)
    End Function

    ' An answer is posted rather than run in the timer's tick, so that a dialog it opens is
    ' answered by the ticks that come while that dialog is up.
    Private Sub Answer_Top_Dialog(sender As Object, e As EventArgs)
        If Posted Then Return
        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None)
        If top Is Nothing Then Return
        Seen.Add(Describe(top))
        Dim answer As Action(Of Form) = If(Answers.Count = 0, Sub(f) Throw New Exception("unexpected dialog"), Answers.Dequeue())
        Posted = True
        top.BeginInvoke(New Action(Sub()
                                       Posted = False
                                       Try
                                           answer(top)
                                       Catch ex As Exception
                                           AnswerFailure = If(AnswerFailure, ex)
                                           top.Close()
                                       End Try
                                   End Sub))
    End Sub

    ''' <summary>The caption, and a message box's text.</summary>
    Private Function Describe(f As Form) As String
        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f)))
    End Function

    ''' <summary>Runs func on the UI thread and returns its value.</summary>
    Function Read(Of T)(func As Func(Of T)) As T
        Dim value As T
        Run(Sub() value = func())
        Return value
    End Function

    ''' <summary>Answers a message box with the given button.</summary>
    Function Reply(result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Answers a dialog by clicking its button of that name.</summary>
    Function Click(buttonName As String) As Action(Of Form)
        Return Sub(f) CType(f.Controls.Find(buttonName, True)(0), Button).PerformClick()
    End Function
End Module
