Imports System.IO
Imports Microsoft.Win32
Public Class Form1

    ''' <summary>
    ''' Set by Button1 and ends with a backslash, for example "C:\", so later paths are built by
    ''' plain concatenation such as systemDrive &amp; "temp", which gives "C:\temp".
    ''' </summary>
    Public systemDrive As String
    ''' <summary>
    ''' Application.StartupPath has no trailing backslash, so one is added before it is stored as
    ''' "Location".
    ''' </summary>
    Public installationDirectory As String
    ''' <summary>
    ''' Only the drive letter without its colon, for example "D" when the program runs from
    ''' "D:\Apps\PC Boost".
    ''' </summary>
    Public installationDrive As String
    ''' <summary>
    ''' Never assigned, so it stays Nothing and Registry.GetValue returns Nothing when the requested
    ''' value is absent.
    ''' </summary>
    Private defaultValue As Object
    ''' <summary>
    ''' Writes every default in a fixed sequence of sections; each Registry.SetValue call stands
    ''' alone, so sections can be reordered, but an exception in any write leaves the later sections
    ''' unwritten.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The drive Windows runs from, e.g. "C:\", wherever the documents folder lies.
        systemDrive = Environment.GetEnvironmentVariable("SystemDrive") & "\"
        ' StartupPath is the folder of the running executable, so running the program from another
        ' folder changes both Location and Drive.
        installationDirectory = Application.StartupPath()
        ' Left(…, 1) keeps the first character only; a UNC start path such as "\\server\share"
        ' would give "\" here.
        installationDrive = (Microsoft.VisualBasic.Left(Application.StartupPath, 1))
        ' A Short starts at 0 in Visual Basic, which makes the cleaner list below begin at item 0
        ' without an explicit assignment.
        Dim i As Short
        Dim screenSaverLetter As String
        ' This is the first character of the current user's screen saver setting.
        screenSaverLetter = (Microsoft.VisualBasic.Mid(Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "SCRNSAVE.EXE", defaultValue), 1, 1))
        ' Install Scan 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost")
        ' CreateSubKey opens the key if it already exists, so running the handler twice overwrites
        ' values but does not fail on existing keys.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings")
        screenSaverLetter = (Microsoft.VisualBasic.Mid(Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "SCRNSAVE.EXE", defaultValue), 1, 1))
        ' Integers passed to Registry.SetValue are stored as DWORD values and strings as REG_SZ,
        ' so a reader must expect that type for each name.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost", "Drive", installationDrive)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost", "Location", installationDirectory & "\")
        ' Install the Wallapaper
        Dim wallpaper As String
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper\Collection")
        ' Wallpaper, logon and theme share the change, delay and delayunit names; only the numbers
        ' differ, such as change 2 here against 1 for logon and theme.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper", "change", 2)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper", "delay", 30)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper", "delayunit", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper", "report", 0)

        ' Registry.GetValue returns the fallback path only when the Desktop key exists but has no
        ' Wallpaper value; if the key itself is missing it returns Nothing.
        wallpaper = Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", systemDrive & "Users\Sample User\AppData\Roaming\Microsoft\Windows\Themes\TranscodedWallpaper.jpg")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper\Collection", "list 0", wallpaper)
        ' Each collection stores its entries as "list N" with a space before the index, and the
        ' literal text "null" is written as the entry after the last real one.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper\Collection", "list 1", "null")
        ' This collection starts with current set to 1, while the Apperance wallpaper and logon
        ' collections below start at 0.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Wallpaper\Collection", "current", 1)

        ' Install the login screen 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon\Collection")
        ' The logon and theme sections name their current entry by a string rather than an index,
        ' unlike the wallpaper collection.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon", "change", 1)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon", "current", "Ralvivex")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon", "delay", 30)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon", "delayunit", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Logon\Collection", "list 0", "null")

        ' Install the Theme
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme\Collection")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme", "change", 1)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme", "current", "WindowsXP")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme", "delay", 30)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme", "delayunit", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Theme\Collection", "list 0", "null")

        '=======================================================================================================
        ' Install the processor setting 
        ' create all the subkeys under processor 

        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram")

        ' Create teh list entry 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity\List")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime\List")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority\List")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage\List")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill\List")

        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\List")

        ' Flags are stored as the strings "True" and "False", not as DWORDs, so readers must
        ' compare text.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity\List", "Count", 0)
        ' Value defaults differ per feature: 0 for Affinity, 3 for TTime and Priority, 1 for Usage
        ' and 10 for maxram and minram, while Kill gets no Value at all.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Affinity", "Value", 0)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime\List", "Count", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\TTime", "Value", 3)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority\List", "Count", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Priority", "Value", 3)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage\List", "Count", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Usage", "Value", 1)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill", "Egame", "True")
        ' Kill is the only processor feature whose Notify flag starts as "True".
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill", "Notify", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Kill\List", "Count", 0)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram\List", "Count", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\maxram", "Value", 10)

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram", "Enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram", "Egame", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram", "Notify", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram\List", "Count", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\minram", "Value", 10)

        ' Four Enable flags but only two Value entries are written for the shared processor
        ' settings; only Enable3 starts as "True".
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Enable1", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Enable2", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Enable3", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Enable4", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Value1", 50)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\Settings", "Value2", 50)
        '=========================================================================================================================
        ' memory section install 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost")
        ' Tactive and Factive are string flags paired with the numeric thresholds Tvalue 15 and
        ' Fvalue 80.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Level", 1)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Tactive", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Tvalue", 15)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Factive", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Fvalue", 80)
        ' command line section install 

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command", "data1", "")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command", "data2", "")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command", "data3", "")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command", "data4", "")
        ' execute starts at 0 beside four empty data strings.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command", "execute", 0)
        ' ===================================================================================
        ' Disk section install 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk")
        ' The Status key is created empty; no values are written into it here.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\Status")
        ' -==========================================================================================
        ' Disk defrag section 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag")
        ' Appending an empty string leaves systemDrive unchanged, so exedrive holds the same text,
        ' for example "C:\".
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "exedrive", systemDrive & "")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "exestatus", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "exeper", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "exemsg", "Please wait !")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "senable", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "delay", 180)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "drive1", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "drive2", 0)
        ' Writes exestatus a second time with the same 0, so the final value matches the earlier
        ' write.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "exestatus", 0)
        ' Now.ToString formats the time with the current culture, so any code that parses
        ' lastchange must use the same culture settings.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\defrag", "lastchange", Now.ToString)
        ' ==================================================================================================
        ' DISK CLEANER SERVICE 

        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list")
        ' Str of a non-negative number puts a leading space before the digits, so the names
        ' written are "item 0", "item 1", "item 2" and "item 3".
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list", "item" & Str(i), systemDrive & "temp")
        i += 1
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list", "item" & Str(i), systemDrive & "Windows\Prefetch")
        i += 1
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list", "item" & Str(i), systemDrive & "Windows\Temp")
        i += 1
        Dim tempdir As String
        ' getprofiledir cuts the application-data path down to the profile folder, for example
        ' "C:\Users\Name\AppData\Roaming\…" becomes "C:\Users\Name", and "\AppData\Local\Temp" is
        ' then appended.
        tempdir = getprofiledir(FileIO.SpecialDirectories.CurrentUserApplicationData.ToString) & "\AppData\Local\Temp"
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list", "item" & Str(i), tempdir)
        i += 1
        ' After four writes and four increments i is 4, so count holds the number of entries and
        ' the highest index is count minus 1.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\list", "count", i)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule", "enable", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule", "inform", "True")
        ' Passes the DWORD kind explicitly; an Integer would also be stored as a DWORD without it,
        ' so the stored type matches the other delay values.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule", "delay", 180, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule", "unit", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\clener\shedule", "lastdone", Now.ToString)

        '========================================================================================================================
        ' steatlh copy service 

        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\stealthcopy")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\stealthcopy", "enable", "True")
        ' enable starts as the string "True" with mode 0.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Disk\stealthcopy", "mode", 0)

        ' ================================================================================
        ' update storage installation
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Update")
        ' ===================================================================================
        ' FEEDBACK BACK section installation.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Feedback")
        ' Writes 1000 values named "PCB 1" through "PCB 1000" into the Update key, each set to
        ' 1000000; Str again adds the leading space.
        For counter As Integer = 1 To 1000
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Update", "PCB" & Str(counter), 1000000)
        Next
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Feedback", "name", "user")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Feedback", "subject", "Nothing")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Feedback", "comment", "Nothing")
        ' status starts at 0 beside placeholder text for name, subject and comment.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Feedback", "status", 0)
        '============================================================================================================
        'Apperance colection 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper\Collection")

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "change", 2)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "done", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "delay", 3)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "report", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "position", 1)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper", "lastchange", DateTime.Now.ToString)
        ' Repeats the earlier wallpaper read, so both collections start from the same current
        ' wallpaper with the same fallback and the same Nothing case.
        wallpaper = Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", systemDrive & "Users\Sample User\AppData\Roaming\Microsoft\Windows\Themes\TranscodedWallpaper.jpg")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper\Collection", "list 0", wallpaper)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper\Collection", "list 1", "null")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\Wallpaper\Collection", "current", 0)

        'login screen
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon\Collection")
        ' The logon entry stores its first list item as a fixed path under the system drive rather
        ' than reading the user's current setting.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "change", 4)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "done", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "delay", 3)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "report", "True")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "style", 0)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon", "lastchange", DateTime.Now.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon\Collection", "list 0", systemDrive & "Windows\System32\oobe\info\backgrounds\backgroundDefault.jpg")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon\Collection", "list 1", "null")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\logon\Collection", "current", 0)

        ' color
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\color")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\color", "change", 4)
        ' color has no collection; it keeps only change and stdcolor numbers.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\color", "stdcolor", 3)

        'theme does not need as  the windows automaticly calculate the acess image from resource files 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\theme")
        ' This key writes "list0" with no space, unlike the "list 0" names in the other
        ' collections, so a reader that looks up entries by name must match each spelling.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Apperance\theme", "list0", "null")

        ' ============================================================================================================================================
        ' create temp directory to load the softwares.
        Try

            ' FileSystem.CreateDirectory also creates the missing parent "temp" folder and does
            ' nothing when the folder already exists; any error here is swallowed, so the handler
            ' finishes even if the folder cannot be made.
            FileIO.FileSystem.CreateDirectory(systemDrive & "temp\update")

        Catch Ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies characters of dir until the third backslash and returns that prefix without it. For
    ''' "C:\Users\Name\AppData", the first two backslashes are copied, and the third, after "Name",
    ''' triggers the return of "C:\Users\Name". A path with fewer than three backslashes never
    ''' reaches the Return, and the function ends with Nothing, which Visual Basic returns by
    ''' default.
    ''' </summary>
    Private Function getprofiledir(ByVal dir As String) As String
        Dim cntr As String
        Dim retstr As String
        For Each ch As Char In dir
            If ch = "\" Then
                ' cntr is declared as a String, so Visual Basic converts it to a number for the
                ' addition and back to text for storage, and the comparison with 3 is also done
                ' after conversion.
                cntr = cntr + 1
            End If
            ' The check runs before the current character is appended, which is why the third
            ' backslash itself is left out of the result.
            If cntr = 3 Then
                Return retstr
            End If
            retstr = retstr & ch
        Next
    End Function
    ''' <summary>
    ''' Adds keys that Button1 does not write; it touches the RAMBoost key made by Button1 but does
    ''' not depend on it, since Registry.SetValue creates missing keys.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Command\Processor")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Command\Processor", "list 0", "null")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Done", "True")
        ' Stores the run time as culture-formatted text, like the other Now.ToString values.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Lastrun", Now.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Memory\RAMBoost", "Notify", "True")
        ' One clik services 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Oneclick")
        ' One clik services values
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Oneclick", "Reg1", "False")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Oneclick", "Reg2", "False")
        ' game mode extra 
        Registry.LocalMachine.CreateSubKey("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\gamemode\List")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\gamemode\List", "Count", 0)
    End Sub

    ''' <summary>
    ''' Nothing runs when the form loads; every registry write waits for a button click.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
