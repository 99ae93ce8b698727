' Queries WMI for each processor when the form loads and adds one row per processor to a table
' from getProcessorStructure. It copies most of the same properties into values under one registry
' key, then binds the table to the grid. Each row is added through addProcessorDevice, so the
' argument order here must match that method's parameter order.
Imports System.Management
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32

Public Class Form2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing statement such as a WMI error or a refused registry
        ' write is skipped, and execution carries on with the next line.
        On Error Resume Next
        Dim searcher As New ManagementObjectSearcher( _
             "root\CIMV2", "SELECT * FROM Win32_Processor")

        Dim dt As DataTable = getProcessorStructure()
        ' Numeric properties go through Convert.ToString, which turns a missing value into an
        ' empty string, while text properties are cast with CType and stay Nothing when missing.
        For Each queryObj As ManagementObject In searcher.Get()

            addProcessorDevice(dt, Convert.ToString(queryObj("Availability")), CType(queryObj("Caption"), String), Convert.ToString(queryObj("CpuStatus")), Convert.ToString(queryObj("CurrentClockSpeed")), CType(queryObj("DeviceID"), String), Convert.ToString(queryObj("Level")), CType(queryObj("Name"), String), CType(queryObj("ProcessorId"), String), Convert.ToString(queryObj("ProcessorType")), CType(queryObj("SystemName"), String))
            ' On a machine with several processors, the button ends up showing the name of the
            ' last one returned.
            Button1.Text = CType(queryObj("Name"), String)

            ' Registry.SetValue creates the key if it is missing, and every processor writes to
            ' this same key, so later instances overwrite earlier values; SystemName goes only
            ' into the table.
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Avillability", Convert.ToString(queryObj("Availability")))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Status", Convert.ToString(queryObj("CpuStatus")))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Caption", queryObj("Caption"))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "CPUSpeed", Convert.ToString(queryObj("CurrentClockSpeed")))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Deviceid", queryObj("DeviceID"))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Level", Convert.ToString(queryObj("Level")))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Name", queryObj("Name"))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Processorid", queryObj("ProcessorId"))
            SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor", "Type", Convert.ToString(queryObj("ProcessorType")))

        Next
        DataGrid1.DataSource = dt
        End
    End Sub
End Class
