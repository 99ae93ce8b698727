Imports Microsoft.Win32
Imports WindowsApplication1

Public Class SetupTests
    Const Root As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost"

    <Fact>
    Sub Button1WritesTheDefaultTree()
        ' The cleaner's folders lie on Windows' own drive, whatever the screen saver setting.
        Dim drive As String = IO.Path.Combine(IO.Path.GetTempPath(), "pcboost-systemdrive")
        ' SystemDrive is set only for this process and cleared again afterwards, so item 0 must
        ' equal this temporary path plus \temp.
        Environment.SetEnvironmentVariable("SystemDrive", drive)
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "SCRNSAVE.EXE", "C:\Windows\system32\Mystify.scr")
        Using f As New Form1()
            ' Fire calls OnClick directly on a form that is never shown, and Using disposes it
            ' afterwards.
            Fire(f.Button1)
        End Using
        Environment.SetEnvironmentVariable("SystemDrive", Nothing)
        Assert.Equal(drive & "\temp", Registry.GetValue(Root & "\Settings\Disk\clener\list", "item 0", Nothing))
        Assert.Equal(Application.StartupPath & "\", Registry.GetValue(Root, "Location", Nothing))
        Assert.Equal(3, Registry.GetValue(Root & "\Settings\Processor\TTime", "Value", Nothing))
        ' The count is the string "4", with item 0 through item 3 present.
        Assert.Equal("4", Registry.GetValue(Root & "\Settings\Disk\clener\list", "count", Nothing))
        Assert.NotNull(Registry.GetValue(Root & "\Settings\Disk\clener\list", "item 3", Nothing))
        Assert.Equal(1000000, Registry.GetValue(Root & "\Settings\Update", "PCB 1000", Nothing))
        ' Several defaults are the literal string "null", not a missing value.
        Assert.Equal("null", Registry.GetValue(Root & "\Settings\Apperance\theme", "list0", Nothing))
    End Sub

    <Fact>
    Sub Button2WritesTheExtraKeys()
        Using f As New Form1()
            ' Button2 writes keys Button1 does not, among them Oneclick Reg2 as the string "False"
            ' and a gamemode Count stored as the integer 0.
            Fire(f.Button2)
        End Using
        Assert.Equal("null", Registry.GetValue(Root & "\Command\Processor", "list 0", Nothing))
        Assert.Equal("True", Registry.GetValue(Root & "\Settings\Memory\RAMBoost", "Notify", Nothing))
        Assert.Equal("False", Registry.GetValue(Root & "\Settings\Oneclick", "Reg2", Nothing))
        Assert.Equal(0, Registry.GetValue(Root & "\Settings\Processor\gamemode\List", "Count", Nothing))
    End Sub
End Class
