Imports Microsoft.Win32

''' <summary>What the setup leaves behind: Location names the folder where PcBoost and its data lie.</summary>
Module Install
    Public Const Root As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost"
    Public ReadOnly Folder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../007_PcBoost/src/bin/Debug/net48/"))

    Sub Setup()
        Using f As New WindowsApplication1.Form1()
            Fire(f.Button1)
            Fire(f.Button2)
        End Using
        Registry.SetValue(Root, "Location", Folder)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Close() ' as Windows has it
    End Sub

    ''' <summary>The main window as the program opens it (its default instance), after the setup.</summary>
    Function MainWindow() As Pc_Boost.Form1
        Setup()
        Dim f As Pc_Boost.Form1 = Pc_Boost.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function
End Module
