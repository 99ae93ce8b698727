Imports System.Reflection
Imports System.Threading

''' <summary>Drives the forms under test the way Windows would.</summary>
Module Ui
    ''' <summary>Raises a control's or a timer's own event through its protected On... method.</summary>
    Sub Fire(target As Object, Optional method As String = "OnClick")
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread

    ''' <summary>
    ''' Runs body on the one STA thread that serves every test (Mono's WinForms delivers posted work
    ''' to the first thread that used it), then closes every form still open. An exception in body
    ''' fails the test.
    ''' </summary>
    Sub OnUi(body As Action)
        ' The runner holds pool threads while the test waits; background workers need their own.
        ThreadPool.SetMinThreads(16, 16)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each item As Action In work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub) With {.IsBackground = True}
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                         f.Dispose()
                     Next
                     finished.Set()
                 End Sub)
        finished.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps the message loop until done holds, or fails after the given seconds.</summary>
    Sub WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done()
            If Now > limit Then Throw New TimeoutException("condition not reached")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Module

''' <summary>The user's side of the next file or folder dialog: types a name, if any, and confirms.</summary>
Module Dialogs
    Private Iterator Function All(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each grandchild In All(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>A folder dialog (no fileName) is confirmed on the folder it opens on.</summary>
    Sub AnswerNextDialog(Optional fileName As String = Nothing)
        Dim t As New Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.GetType().Name = "DialogForm")
                               If dialog Is Nothing Then Exit Sub
                               t.Dispose()
                               If fileName IsNot Nothing Then All(dialog).OfType(Of ComboBox).First(Function(b) b.Parent Is dialog AndAlso b.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                               All(dialog).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open" OrElse b.Text = "OK").PerformClick()
                           End Sub
    End Sub
End Module
