' Stand-in for the Windows API Code Pack's taskbar (not served by NuGet; the Windows taskbar is not
' here). It keeps the progress state and the thumbnail buttons it is given, and its taskbar side can
' click a button that was added.
Imports System.Drawing

Namespace Microsoft.WindowsAPICodePack.Taskbar
    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
        Normal = 2
        [Error] = 4
        Paused = 8
    End Enum

    Public Class TaskbarManager
        Public Shared ReadOnly Property Instance As New TaskbarManager()
        Public ReadOnly Property ThumbnailToolBars As New ThumbnailToolBarManager()
        Public Property ProgressState As TaskbarProgressBarState
        Public Property ProgressValue As Integer
        Public Property ProgressMaximum As Integer

        Public Sub SetProgressState(state As TaskbarProgressBarState)
            ProgressState = state
        End Sub

        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer, windowHandle As IntPtr)
            ProgressValue = currentValue
            ProgressMaximum = maximumValue
        End Sub
    End Class

    Public Class ThumbnailToolBarManager
        Private ReadOnly added As New Dictionary(Of IntPtr, ThumbnailToolBarButton())

        Public Sub AddButtons(windowHandle As IntPtr, ParamArray buttons As ThumbnailToolBarButton())
            added(windowHandle) = buttons
        End Sub

        ''' <summary>The taskbar side: the user clicks button index of the window's thumbnail.</summary>
        Public Sub ClickButton(windowHandle As IntPtr, index As Integer)
            added(windowHandle)(index).OnClick()
        End Sub
    End Class

    Public Class ThumbnailToolBarButton
        Public Event Click As EventHandler
        Public Property Icon As Icon
        Public Property Tooltip As String

        Public Sub New(icon As Icon, tooltip As String)
            Me.Icon = icon
            Me.Tooltip = tooltip
        End Sub

        Friend Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
