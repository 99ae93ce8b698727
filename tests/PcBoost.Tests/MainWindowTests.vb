Imports Pc_Boost

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Sub ProgramStartOpensAndClosesTheMainWindow()
        Dim shown As Boolean
        OnUi(Sub()
                 Setup()
                 ' The closer polls every 500 ms from inside the program's own message loop. Once
                 ' Form1 is visible, it records whether its Left lies within the primary screen's
                 ' working width, then closes the window so that Main can return.
                 Dim closer As New Timer With {.Interval = 500, .Enabled = True}
                 AddHandler closer.Tick, Sub()
                                             Dim main As Form = Application.OpenForms("Form1")
                                             If main Is Nothing OrElse Not main.Visible Then Exit Sub
                                             shown = main.Left < Screen.PrimaryScreen.WorkingArea.Width
                                             closer.Stop()
                                             main.Close()
                                         End Sub
                 Pc_Boost.My.MyApplication.Main(New String() {})
             End Sub)
        Assert.True(shown)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    <Fact>
    Sub EndProcessEndsTheSelectedProcess()
        ' The sleep process would live 60 seconds, so exiting within 10 shows that StButton96
        ' ended it.
        Dim sleeper As Process = Process.Start("sleep", "60")
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton2)
                 ' Column 1 of lvProcesses holds the process id, and that is how the row is
                 ' picked.
                 f.lvProcesses.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = sleeper.Id.ToString).Selected = True
                 Fire(f.StButton96)
             End Sub)
        Assert.True(sleeper.WaitForExit(10000))
    End Sub

    <Fact>
    Sub ViewDetailsShowsTheSelectedProcess()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton2)
                 Dim item As ListViewItem = f.lvProcesses.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = Process.GetCurrentProcess().Id.ToString)
                 item.Selected = True
                 Fire(f.StButton6)
                 ' Form3 must list a Process id row equal to the selected row's id.
                 Dim details As Form3 = Application.OpenForms.OfType(Of Form3).Single()
                 Assert.Contains(details.ListView1.Items.Cast(Of ListViewItem), Function(i) i.Text = "Process id" AndAlso i.SubItems(1).Text = item.SubItems(1).Text)
             End Sub)
    End Sub
End Class
