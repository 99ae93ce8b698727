Imports System.Reflection
Imports System.Threading

''' <summary>Drives the forms under test the way Windows would.</summary>
Module Ui
    ''' <summary>Raises a control's or a timer's own event through its protected On... method.</summary>
    Sub Fire(target As Object, Optional method As String = "OnClick")
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs body on a new STA thread, so each test has its own default form instances, then closes
    ''' every form still open. An exception in body fails the test.
    ''' </summary>
    Sub OnUi(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                    f.Dispose()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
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
