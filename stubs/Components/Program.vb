' Stand-in for PC Boost's helper programs, which are not here. The build copies this one program
' into Components\ under each helper's name, and it does that helper's part by the name it was
' started as:
'  DefragAll   - the defragmenter: follows Settings\Disk\defrag (reads exedrive, reports exestatus 2
'                with exemsg and exeper rising to 100, then 3; stops when exestatus reads 4);
'  Reg1, Reg2  - the registry cleaners: set Settings\Oneclick Reg1 or Reg2 back to "False";
'  Clean1..3   - the cleaners PC Boost starts without waiting: nothing to clean here;
'  Icon change - item name, key (and Shell Icons value name): writes an icon path under the key.
Imports System.IO
Imports System.Threading
Imports Microsoft.Win32

Module Program
    Const Settings As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\"

    Function Main(ByVal args() As String) As Integer
        Dim name As String = Path.GetFileNameWithoutExtension(Environment.GetCommandLineArgs()(0))
        Select Case name
            Case "DefragAll"
                Dim key As String = Settings & "Disk\defrag"
                Dim drive As String = Registry.GetValue(key, "exedrive", "C:\")
                For per As Integer = 0 To 100 Step 10
                    If CInt(Registry.GetValue(key, "exestatus", 1)) = 4 Then Return 1
                    Registry.SetValue(key, "exemsg", "Defragmenting " & drive & " ..." & per & " %")
                    Registry.SetValue(key, "exeper", per)
                    Registry.SetValue(key, "exestatus", 2)
                    Thread.Sleep(200)
                Next
                Registry.SetValue(key, "exestatus", 3)
            Case "Reg1", "Reg2"
                Registry.SetValue(Settings & "Oneclick", name, "False")
            Case "Icon change"
                ' The key comes in quotes, as one argument; a Shell Icons value name may follow.
                Dim icon As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(Environment.GetCommandLineArgs()(0)), "..", "Themes", "Default", "desktop.ico"))
                Registry.SetValue(args(1), If(args.Length > 2, args(2), ""), icon & ", 0")
        End Select
        Return 0
    End Function
End Module
