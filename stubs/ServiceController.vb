' Stand-in for the Windows service manager (Mono does not implement ServiceController.GetServices,
' and there are no Windows services here): a short, fixed list of services whose status Start and
' Stop change for the life of the process.
Imports System.ComponentModel

Namespace System.ServiceProcess
    Public Enum ServiceControllerStatus
        Stopped = 1
        StartPending = 2
        StopPending = 3
        Running = 4
        ContinuePending = 5
        PausePending = 6
        Paused = 7
    End Enum

    Public Class ServiceController
        Inherits Component

        Private Shared ReadOnly services As ServiceController() = {
            New ServiceController("UxSms", "Desktop Window Manager Session Manager"),
            New ServiceController("Themes", "Themes"),
            New ServiceController("Spooler", "Print Spooler"),
            New ServiceController("Dnscache", "DNS Client"),
            New ServiceController("LanmanWorkstation", "Workstation"),
            New ServiceController("WPCSvc", "Parental Controls"),
            New ServiceController("WSearch", "Windows Search"),
            New ServiceController("wuauserv", "Windows Update"),
            New ServiceController("Fax", "Fax", ServiceControllerStatus.Stopped)}

        Public Property ServiceName As String
        Public Property DisplayName As String
        Public ReadOnly Property Status As ServiceControllerStatus

        Public Sub New()
        End Sub

        Private Sub New(name As String, display As String, Optional status As ServiceControllerStatus = ServiceControllerStatus.Running)
            ServiceName = name
            DisplayName = display
            _Status = status
        End Sub

        Public Shared Function GetServices() As ServiceController()
            Return CType(services.Clone(), ServiceController())
        End Function

        Public Sub Start()
            If _Status = ServiceControllerStatus.Running Then Throw New InvalidOperationException(ServiceName & " is already running.")
            _Status = ServiceControllerStatus.Running
        End Sub

        Public Sub [Stop]()
            If _Status = ServiceControllerStatus.Stopped Then Throw New InvalidOperationException(ServiceName & " is not started.")
            _Status = ServiceControllerStatus.Stopped
        End Sub

        ''' <summary>Start and Stop take effect at once here, so a status not reached now never comes.</summary>
        Public Sub WaitForStatus(desiredStatus As ServiceControllerStatus, timeout As TimeSpan)
            If _Status <> desiredStatus Then Throw New TimeoutException(ServiceName & " did not reach " & desiredStatus.ToString() & ".")
        End Sub
    End Class
End Namespace
