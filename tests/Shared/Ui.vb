Imports System.Reflection

''' <summary>Raises a control's or a timer's own event the way Windows would, through its protected On... method.</summary>
Module Ui
    Sub Fire(target As Object, Optional method As String = "OnClick")
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
