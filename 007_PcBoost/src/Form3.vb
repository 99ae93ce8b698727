''' <summary>
''' Shows the details of the process whose id Form1.processId holds (StButton6, View Details). A value
''' the system will not give shows as "N/A".
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim p As Process = Process.GetProcessById(CInt(Form1.processId))
        add("Name", Function() p.ProcessName)
        add("Process id", Function() p.Id)
        add("Started", Function() p.StartTime)
        add("Processor time", Function() p.TotalProcessorTime)
        add("Threads", Function() p.Threads.Count)
        add("Priority", Function() p.PriorityClass)
        add("Working set (KB)", Function() p.WorkingSet64 \ 1024)
        add("Private memory (KB)", Function() p.PrivateMemorySize64 \ 1024)
        add("File", Function() p.MainModule.FileName)
    End Sub

    Private Sub add(ByVal name As String, ByVal value As Func(Of Object))
        Dim text As String
        Try
            text = value().ToString()
        Catch ex As Exception
            text = "N/A"
        End Try
        ListView1.Items.Add(name).SubItems.Add(text)
    End Sub
End Class
