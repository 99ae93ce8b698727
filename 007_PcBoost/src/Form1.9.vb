' Reorganises every file under the folder typed into TextBox9, running as a background worker that
' reports its stages through statustext, the StButton120 to StButton124 colours and progress
' percentages. The scan fills oldFileSystem. A free-space check, folder creation and a series of
' passes over newFileSystem then work out each file's new name and destination folder, keeping
' index i of both arrays on the same file. The move pass copies or moves oldFileSystem(i).fullname
' to the planned path, after which the count is verified and optional desktop.ini files are
' placed. Progress climbs through fixed bands: scanning to 35, checks to 50, planning to 60,
' moving to 90, finishing at 100.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entries found by the scan, each still describing the file at its original location; the move
    ''' pass reads the source path from here by index.
    ''' </summary>
    Dim oldFileSystem() As fileinfos
    ''' <summary>
    ''' Parallel copy of oldFileSystem whose element at the same index carries the planned
    ''' destination folder in fullname and the new name in name.
    ''' </summary>
    Dim newFileSystem() As fileinfos
    ''' <summary>
    ''' File count from countFiles held as text; the progress and verification arithmetic converts
    ''' it to a number implicitly.
    ''' </summary>
    Dim totalfiles As String
    ''' <summary>
    ''' Reset before the scan and shown in the final scan status together with folderCount.
    ''' </summary>
    Dim filesCount As Long
    Dim folderCount As Long
    ''' <summary>
    ''' Case mode for renaming: 0 lower, 1 upper, 2 first letter only, 3 first letter of each
    ''' space-separated word; any other value leaves names as they are.
    ''' </summary>
    Dim cSelectedIndex As Int16
    ''' <summary>
    ''' Root folder without a trailing backslash, so every path below is built as basedir + "\" +
    ''' part.
    ''' </summary>
    Dim basedir As String

    ''' <summary>
    ''' Runs the whole arrangement in one call; each early Exit Sub reports 100 first so the form
    ''' sees the run as finished.
    ''' </summary>
    Private Sub BackgroundArrange_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundArrange.DoWork
        ' ReportProgress throws unless this is set, so it must be on before the first report just
        ' below.
        BackgroundArrange.WorkerReportsProgress = True
        Dim maxsize As Long
        Dim i As Long
        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
        Dim basefolder As String
        basefolder = TextBox9.Text
        basedir = basefolder

        ' Only basedir is trimmed: "C:\Data\" becomes "C:\Data", while basefolder keeps the text
        ' as typed for the scan and the drive lookup.
        If Strings.Right(basedir, 1) = "\" Then basedir = Strings.Left(basedir, Len(basedir) - 1)

        statustext(0) = "Checking file system.."
        statustext(1) = "Checking file properties and space requirements...."
        statustext(2) = "Computing and creating directory structure.."
        statustext(3) = "Moving files and settings..."
        statustext(4) = "Final verification..."

        BackgroundArrange.ReportProgress(0)
        filesCount = 0
        folderCount = 0
        totalfiles = countFiles(basefolder)
        StButton120.BaseColor = Color.Aqua
        ' Everything after this point reads oldFileSystem and the two counters, so the scan has to
        ' finish first.
        analyzeDir(basefolder)
        statustext(5) = "Checking file system....100% [Files-" + filesCount.ToString + "] [Folders-" + folderCount.ToString + "]"
        BackgroundArrange.ReportProgress(35)
        StButton120.BaseColor = Color.Lime
        StButton121.BaseColor = Color.Aqua
        ' When copying (CheckBox109, see the move pass) the originals stay, so the space needed is
        ' the sum of all sizes in KB; a move needs only a fixed 10240 KB. Example: three files of
        ' 500 KB being copied need more than 1500 KB, that is over 1,536,000 free bytes.
        If CheckBox109.Checked Then
            For Each fin In oldFileSystem        ' availability check requirement approximation
                maxsize = maxsize + fin.size
            Next
        Else
            maxsize = 10240
        End If
        ' Free bytes divided by 1024 gives KB to match maxsize; the drive is taken from the first
        ' character of the typed folder.
        If FileSystem.GetDriveInfo(Strings.Left(basefolder, 1)).TotalFreeSpace / 1024 > maxsize Then
            statustext(1) = "Checking file properties and space requirements....Verified OK.."
        Else
            statustext(1) = "Checking file properties and space requirements....Faild:Low disk space..Aborted.."
            ' Aborting here leaves the layout untouched: this method has created no folder and
            ' moved no file yet.
            TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Error)
            BackgroundArrange.ReportProgress(100)
            Exit Sub
        End If
        BackgroundArrange.ReportProgress(40)
        StButton120.BaseColor = Color.Lime
        StButton121.BaseColor = Color.Lime
        StButton122.BaseColor = Color.Aqua
        statustext(2) = "Computing and creating directory structure..Computing folders"
        ' Folder names created here must match, character for character, the destinations chosen
        ' in the later placement pass.
        If RadioButton31.Checked Then
            FileIO.FileSystem.CreateDirectory(basedir + "\Tiny [0KB-10KB]")
            FileIO.FileSystem.CreateDirectory(basedir + "\Small [10KB-100KB]")
            FileIO.FileSystem.CreateDirectory(basedir + "\Medium [100KB-1MB]")
            FileIO.FileSystem.CreateDirectory(basedir + "\Large [1MB-16MB]")
            FileIO.FileSystem.CreateDirectory(basedir + "\Huge [16MB-128MB]")
            FileIO.FileSystem.CreateDirectory(basedir + "\Gigantic [128MB or higher]")
        ElseIf RadioButton32.Checked Then
            FileIO.FileSystem.CreateDirectory(basedir + "\Audio")
            FileIO.FileSystem.CreateDirectory(basedir + "\Video")
            FileIO.FileSystem.CreateDirectory(basedir + "\Documents")
            FileIO.FileSystem.CreateDirectory(basedir + "\Compressed")
            FileIO.FileSystem.CreateDirectory(basedir + "\Applications")
            FileIO.FileSystem.CreateDirectory(basedir + "\Pictures")
            FileIO.FileSystem.CreateDirectory(basedir + "\Web")
            FileIO.FileSystem.CreateDirectory(basedir + "\Others")
        ElseIf RadioButton33.Checked Then
            ' Repeated extensions are fine because creating an existing folder again does not
            ' fail; one folder per distinct extension results.
            For Each fin In oldFileSystem
                FileIO.FileSystem.CreateDirectory(basedir + "\" + fin.extention)
            Next
        ElseIf RadioButton34.Checked = True Or RadioButton35.Checked = True Then
            ' Reading element 0 needs at least one scanned file. minDate starts from that file
            ' while maxDate starts at the earliest possible Date, and both creation and
            ' modification dates widen the range so either date mode finds its folders.
            Dim minDate As Date = oldFileSystem(0).cdates      ' both types in single radio button.. separate not needed
            minDate = oldFileSystem(0).cdates
            Dim maxDate As Date
            For Each fd In oldFileSystem
                If Date.Compare(minDate, fd.cdates) > 0 Then minDate = fd.cdates
                If Date.Compare(minDate, fd.mdates) > 0 Then minDate = fd.mdates
                If Date.Compare(maxDate, fd.cdates) < 0 Then maxDate = fd.cdates
                If Date.Compare(maxDate, fd.mdates) < 0 Then maxDate = fd.mdates
            Next
            ' Every year in the range gets all 12 months and days 1 to 31, whether or not such a
            ' day exists or holds a file: a span of three years yields 3 × 12 × 31 = 1116 day
            ' folders. Month folders use MonthName, so their names follow the current culture.
            For yr As Int16 = minDate.Year To maxDate.Year
                FileIO.FileSystem.CreateDirectory(basedir + "\" + yr.ToString)
                For mnt As Int16 = 1 To 12
                    FileIO.FileSystem.CreateDirectory(basedir + "\" + yr.ToString + "\" + MonthName(mnt))
                    For day As Int16 = 1 To 31
                        FileIO.FileSystem.CreateDirectory(basedir + "\" + yr.ToString + "\" + MonthName(mnt) + "\" + day.ToString)
                    Next
                Next
            Next

        End If
        BackgroundArrange.ReportProgress(45)
        statustext(2) = "Computing and creating directory structure..formatting filename"
        Dim d1 As Int64
        ' ReDim Preserve grows newFileSystem by one per file, so index d1 here equals the file's
        ' index in oldFileSystem; later passes rely on that pairing.
        For Each fin In oldFileSystem
            ReDim Preserve newFileSystem(d1)
            newFileSystem(d1) = fin
            ' Cut fullname down to the containing folder by removing the separator and "name.ext".
            ' For C:\a\b.txt, with name "b" and extention "txt", this gives C:\a. The extension is
            ' kept apart and joined again at the move; a file without one gets no dot.
            newFileSystem(d1).fullname = Replace(fin.fullname, Path.DirectorySeparatorChar + fin.name + If(fin.extention = "", "", "." + fin.extention), "")
            d1 = d1 + 1
        Next
        d1 = 0

        ' Each pass writes fin back to newFileSystem(d1), which keeps d1 equal to the For Each
        ' position; that is why d1 is reset to 0 before every pass.
        If CheckBox102.Checked Then
            For Each fin In newFileSystem
                With fin
                    .name = Replace(.name, "~", "")
                    .name = Replace(.name, "`", "")
                    .name = Replace(.name, "!", "")
                    .name = Replace(.name, "@", "")
                    .name = Replace(.name, "#", "")
                    .name = Replace(.name, "$", "")
                    .name = Replace(.name, "%", "")
                    .name = Replace(.name, "^", "")
                    .name = Replace(.name, "&", "")
                    .name = Replace(.name, "*", "")
                    .name = Replace(.name, ";", "")
                    .name = Replace(.name, ";", "")
                    .name = Replace(.name, "'", "")
                    .name = Replace(.name, ",", "")
                    ' Dots are stripped too, so "my.report" becomes "myreport"; the extension
                    ' lives in its own field and is unaffected.
                    .name = Replace(.name, ".", "")
                    .name = Replace(.name, "\", "")
                    .name = Replace(.name, ":", "")
                    .name = Replace(.name, "?", "")
                    .name = Replace(.name, "/", "")
                End With
                newFileSystem(d1) = fin
                d1 = d1 + 1
            Next

        End If
        d1 = 0
        Dim tempstr As String
        For Each fin In newFileSystem
            With fin
                ' The template from TextBox10 replaces the whole name; a template without <old
                ' file name> gives every file the same base, which the collision loop in the move
                ' pass then numbers.
                tempstr = TextBox10.Text
                tempstr = Replace(tempstr, "<old file name>", .name)
                tempstr = cleanFileName(tempstr)
                tempstr = Replace(tempstr, "<file size>", "[" + .size.ToString + "KB]")
                tempstr = Replace(tempstr, "<file number>", "[" + d1.ToString + "]")
                ' The number is d1, counted from 0 in scan order; the date is written as
                ' [month-day-year-] with a trailing dash.
                tempstr = Replace(tempstr, "<modification date>", "[" + .mdates.Month.ToString + "-" + .mdates.Day.ToString + "-" + .mdates.Year.ToString + "-]")
                .name = tempstr
            End With
            newFileSystem(d1) = fin
            d1 = d1 + 1
        Next
        d1 = 0
        Dim changestr As String

        ' Case change sees the whole new name, including the tokens inserted above, so lower case
        ' turns "[12KB]" into "[12kb]".
        If CheckBox103.Checked Then
            For Each fin In newFileSystem
                With fin
                    changestr = .name
                    If cSelectedIndex = 0 Then
                        changestr = LCase(changestr)
                    ElseIf cSelectedIndex = 1 Then
                        changestr = UCase(changestr)
                    ElseIf cSelectedIndex = 2 Then
                        Dim temp As String
                        temp = LCase(changestr)
                        changestr = ""
                        Dim tempint As Int16 = 0
                        For Each charc In temp
                            If tempint = 0 Then
                                changestr = changestr + UCase(charc)
                            Else
                                changestr = changestr + LCase(charc)
                            End If
                            tempint = tempint + 1
                        Next
                    ElseIf cSelectedIndex = 3 Then
                        Dim temp As String
                        temp = LCase(changestr)
                        changestr = ""
                        Dim tempint As Int16 = 0
                        For Each charc As Char In temp
                            If tempint = 0 Then
                                changestr = changestr + UCase(charc)
                            Else
                                changestr = changestr + LCase(charc)
                            End If
                            If charc = " " Then
                                tempint = 0
                            Else
                                tempint = 1
                            End If
                        Next

                    End If

                    .name = changestr
                End With
                newFileSystem(d1) = fin
                d1 = d1 + 1
            Next

        End If
        BackgroundArrange.ReportProgress(48)
        statustext(2) = "Computing and creating directory structure..Removing unwanted files"
        d1 = 0

        If CheckBox100.Checked Then            '" <remove extentions>"

            For Each fin In newFileSystem
                With fin
                    ' A size of -1 marks the entry as skipped; the move pass leaves it in place
                    ' but still counts it.
                    If .extention = "tmp" Or .extention = "ini" Or .extention = "inf" Or .extention = "nfo" Or .extention = "db" Then .size = -1
                End With
                newFileSystem(d1) = fin
                d1 = d1 + 1
            Next
        End If
        BackgroundArrange.ReportProgress(50)
        statustext(2) = "Computing and creating directory structure..Creating folders"
        d1 = 0

        For Each fin In newFileSystem
            With fin
                If RadioButton31.Checked Then
                    ' Sizes are compared in KB with ceilings of 10, 100, 1024, 16384 and 131072,
                    ' so a 2048 KB file goes to Large and a skipped entry with size -1 lands in
                    ' Tiny without being moved.
                    If .size <= 10 Then
                        .fullname = basedir + "\Tiny [0KB-10KB]"
                    ElseIf .size > 10 And .size <= 100 Then
                        .fullname = basedir + "\Small [10KB-100KB]"
                    ElseIf .size > 100 And .size <= 1024 Then
                        .fullname = basedir + "\Medium [100KB-1MB]"
                    ElseIf .size > 1024 And .size <= 1024 * 16 Then
                        .fullname = basedir + "\Large [1MB-16MB]"
                    ElseIf .size > 1024 * 16 And .size <= 1024 * 128 Then
                        .fullname = basedir + "\Huge [16MB-128MB]"
                    Else
                        .fullname = basedir + "\Gigantic [128MB or higher]"
                    End If
                ElseIf RadioButton32.Checked Then
                    ' Extensions are compared exactly as stored; anything not listed, including an
                    ' empty extension, goes to Others.
                    If .extention = "jpg" Or .extention = "png" Or .extention = "jpeg" Or .extention = "bmp" Or .extention = "psd" Then
                        .fullname = basedir + "\Pictures"
                    ElseIf .extention = "wma" Or .extention = "mp3" Then
                        .fullname = basedir + "\Audio"
                    ElseIf .extention = "avi" Or .extention = "mp4" Or .extention = "mkv" Or .extention = "wmv" Then
                        .fullname = basedir + "\Video"
                    ElseIf .extention = "doc" Or .extention = "ppt" Or .extention = "docx" Or .extention = "pptx" Or .extention = "txt" Or .extention = "pdf" Then
                        .fullname = basedir + "\Documents"
                    ElseIf .extention = "zip" Or .extention = "rar" Or .extention = "7z" Then
                        .fullname = basedir + "\Compressed"
                    ElseIf .extention = "html" Or .extention = "mht" Or .extention = "htm" Or .extention = "jsp" Or .extention = "php" Or .extention = "asp" Then
                        .fullname = basedir + "\Web"
                    ElseIf .extention = "exe" Then
                        .fullname = basedir + "\Applications"
                    Else
                        .fullname = basedir + "\Others"
                    End If
                ElseIf RadioButton33.Checked = True Then
                    .fullname = basedir + "\" + .extention
                ElseIf RadioButton34.Checked = True Then
                    ' The path mirrors the year, month and day folders made earlier; since that
                    ' range covered both date kinds, each file's date has a folder.
                    .fullname = basedir + "\" + .cdates.Year.ToString + "\" + MonthName(.cdates.Month) + "\" + .cdates.Day.ToString
                ElseIf RadioButton35.Checked = True Then
                    .fullname = basedir + "\" + .mdates.Year.ToString + "\" + MonthName(.mdates.Month) + "\" + .mdates.Day.ToString
                ElseIf RadioButton1.Checked = True Then
                    ' Keeps the containing folder computed from fullname in the first pass, so
                    ' files stay where they are and only their names change. The same holds when
                    ' no mode button is checked.
                    .fullname = .fullname
                ElseIf RadioButton2.Checked = True Then
                    ' Flattens everything into the root folder; name clashes are resolved in the
                    ' move pass.
                    .fullname = basedir
                End If
                ' The match ignores case because the case-change pass may already have turned the
                ' token into "<FOLDER NAME>" or similar; coming after that pass, the inserted text
                ' keeps its own case. It uses the destination folder just chosen.
                .name = Replace(.name, "<folder name>", "[" + getfiledetail(.fullname, 1) + "]", , , CompareMethod.Text)
                newFileSystem(d1) = fin
                d1 = d1 + 1
                ' This pass fills 50 to 60: with 200 files, the 100th reports 50 + 1000 / 200 =
                ' 55.
                BackgroundArrange.ReportProgress(50 + (d1 * 10 / totalfiles))
            End With
        Next
        BackgroundArrange.ReportProgress(60)
        statustext(2) = "Computing and creating directory structure..Complete"
        statustext(3) = "Moving files and settings...Moving files"
        StButton120.BaseColor = Color.Lime
        StButton121.BaseColor = Color.Lime
        StButton122.BaseColor = Color.Lime
        StButton123.BaseColor = Color.Aqua

        d1 = 0
        Dim oldPath As String
        Dim newPath As String
        Dim count As Int64
        For Each fin In newFileSystem
            With fin
                ' The source comes from the old array at the same index, since newFileSystem
                ' entries now hold the destination.
                oldPath = oldFileSystem(d1).fullname
                newPath = .fullname & "\" & .name & If(.extention = "", "", "." & .extention)
                i = 0

                ' The suffix is always built from the unsuffixed name, so clashes give "a
                ' [0].txt", then "a [1].txt", rather than stacking suffixes; the chosen name is
                ' written back into newFileSystem.
                While FileIO.FileSystem.FileExists(newPath)
                    newPath = .fullname & "\" & .name & " [" & i.ToString.Trim & "]" & If(.extention = "", "", "." & .extention)
                    newFileSystem(d1).name = .name & " [" & i.ToString.Trim & "]"
                    i = i + 1
                End While
                If .size <> -1 Then
                    Try
                        If CheckBox109.Checked Then
                            FileCopy(oldPath, newPath)
                        Else
                            File.Move(oldPath, newPath)
                        End If
                    Catch ex As Exception
                        statustext(3) = "Moving files and settings...Moving files Failed" + ex.Message
                        BackgroundArrange.ReportProgress(100)
                        Exit Sub
                    End Try
                End If
                d1 = d1 + 1
                ' Percentage of entries handled: 50 of 200 gives 25, while the bar gets 60 plus a
                ' 30-point share, 60 + 50 × 30 / 200.
                count = (d1 * 100) / totalfiles

                statustext(3) = "Moving files and settings...Moving files [" + count.ToString.Trim + "%]"
                BackgroundArrange.ReportProgress(60 + (d1 * 30 / totalfiles))
            End With
        Next
        ' Runs once every file has been handled, so it sees the final layout, including the
        ' pre-created date folders that received no file.
        delEmptyFolders(basedir)

        statustext(3) = "Moving files and settings...Complete"
        BackgroundArrange.ReportProgress(90)
        StButton120.BaseColor = Color.Lime
        StButton121.BaseColor = Color.Lime
        StButton122.BaseColor = Color.Lime
        StButton123.BaseColor = Color.Lime
        StButton124.BaseColor = Color.Aqua
        ' d1 counts every entry reached, skipped ones included, so a mismatch means the scan and
        ' countFiles disagreed; a count of 120 with 118 entries reports 2 files.
        If d1 <> totalfiles Then
            statustext(4) = "Final verification...Faild for " + (totalfiles - d1).ToString + " files"
        Else
            statustext(4) = "Final verification...Completed"

        End If
        ' Each desktop.ini copy has its own empty Catch, so a missing target folder (any mode
        ' other than categories) or an existing desktop.ini only skips that one file.
        ' installDirectory is joined with no separator, so it has to end in one.
        If CheckBox108.Checked Then
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopApplications.ini", basedir & "\Applications\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopCompressed.ini", basedir & "\Compressed\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopDocuments.ini", basedir & "\Documents\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopMusic.ini", basedir & "\Audio\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopPictures.ini", basedir & "\Pictures\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopWeb.ini", basedir & "\Web\desktop.ini")
            Catch applicationini As Exception
            End Try
            Try
                System.IO.File.Copy(installDirectory & "ini Files\desktopVideos.ini", basedir & "\Video\desktop.ini")
            Catch applicationini As Exception
            End Try

        End If
        StButton120.BaseColor = Color.Lime
        StButton121.BaseColor = Color.Lime
        StButton122.BaseColor = Color.Lime
        StButton123.BaseColor = Color.Lime
        StButton124.BaseColor = Color.Lime
        ' Reached only when the space check and every move succeeded; every stage indicator is
        ' shown complete.
        BackgroundArrange.ReportProgress(100)

    End Sub

    ''' <summary>
    ''' Removes every "[...]" section, brackets included, and drops stray "]" characters: "a[bc]d"
    ''' gives "ad" and "a]b" gives "ab". Only the latest character inside brackets is held, so an
    ''' unclosed bracket keeps just its final character: "a[bc" gives "ac".
    ''' </summary>
    Private Function cleanFileName(ByVal name As String) As String
        Dim s As String = ""
        Dim t As String = ""
        ' t is non-empty while inside brackets, holding the latest character seen there; s
        ' collects the text outside.
        For Each c As Char In name
            If c = "]" Then
                t = ""
            ElseIf c = "[" Or t <> "" Then
                t = c
            Else
                t = ""
                s = s & c
            End If
        Next
        ' Appends what is left of an unclosed bracket, or nothing when every bracket was closed.
        s = s & t
        cleanFileName = s
    End Function


End Class
