' Supports the main form's folder-arrange feature. analyzeDir walks a folder tree and records
' every folder path and every file's path, times, size, name and extension into shared arrays,
' while the BackgroundArrange worker posts progress to status labels and the taskbar. When
' arranging completes, the Finish, rollback and open-folder buttons appear. The rollback worker
' recreates the recorded folders, then moves each file back (or deletes its moved copy) by pairing
' oldFileSystem and newFileSystem entries by index. It finally removes folders left empty under
' basedir. Small handlers reset taskbar progress for other workers, open a web page and center the
' window once.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.ComponentModel
Imports System.Threading
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.ServiceProcess
Imports SemitransparentForm
Imports Microsoft.WindowsAPICodePack.Win7Samples.Taskbar


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Used as a plain prefix, so it must end with a backslash, e.g. "C:\" gives
    ''' "C:\Windows\explorer.exe".
    ''' </summary>
    Public systemDrive As String

#Region "Dwm Color"
    Public Structure DwmColorParams
        Public ColorizationColor As UInteger
        Public ColorizationAfterglow As UInteger
        Public ColorizationColorBalance As UInteger
        Public ColorizationAfterglowBalance As UInteger
        Public ColorizationBlurBalance As UInteger
        Public ColorizationGlassReflectionIntensity As UInteger
        Public ColorizationOpaqueBlend As UInteger
    End Structure
#End Region

#Region "Recycle Bin Param"
    ''' <summary>
    ''' Bit flags that combine with Or, e.g. 1 Or 2 Or 4 = 7 empties the bin with no confirmation,
    ''' no progress window and no sound.
    ''' </summary>
    Private Enum RecycleFlags As UInteger
        SHRB_NOCONFIRMATION = 1
        SHRB_NOPROGRESSUI = 2
        SHRB_NOSOUND = 4
    End Enum
#End Region

#End Region

#Region "Old Messenger Download Declarations"

    ' Provides the text from the downlodsafely event
    Public Delegate Sub ChangeTextsSafe(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double)
    ' Provides complete args when download complete
    Public Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean)

#End Region

#Region "Folder Arrange"

    'to declare file information
    Private Structure fileinfos
        Dim name As String
        ''' <summary>
        ''' Set by analyzeDir in kilobytes: the byte length divided by 1024, rounded to a whole
        ''' number on assignment to Long.
        ''' </summary>
        Dim size As Long
        Dim cdates As Date
        Dim mdates As Date
        Dim extention As String
        ''' <summary>
        ''' In oldFileSystem this is the file's original full path; rollback reads newFileSystem's
        ''' fullname as the destination folder and appends name and extension to it.
        ''' </summary>
        Dim fullname As String
    End Structure
    ''' <summary>
    ''' Every folder analyzeDir visits, root first, in depth-first visit order; rollback recreates
    ''' each one before moving files back.
    ''' </summary>
    Private oldFolderSystem() As String

#End Region
#Region "rollback"
#End Region

#Region "analyze dirctory"

    'analyze dir for information
    Private Sub analyzeDir(ByVal dir As String)
        ' The array grows by one slot per folder, and folderCount is the next free index, so the
        ' counters must be zeroed before the first call.
        ReDim Preserve oldFolderSystem(folderCount)
        Dim statusint As Short
        oldFolderSystem(folderCount) = dir
        folderCount += 1
        For Each file As String In System.IO.Directory.GetFiles(dir)
            ReDim Preserve oldFileSystem(filesCount)
            oldFileSystem(filesCount).fullname = file
            oldFileSystem(filesCount).cdates = System.IO.File.GetCreationTime(file)
            oldFileSystem(filesCount).mdates = System.IO.File.GetLastWriteTime(file)
            ' FileLen returns bytes, e.g. 5000 bytes / 1024 = 4.88, which is stored as 5.
            oldFileSystem(filesCount).size = FileSystem.FileLen(file) / 1024
            oldFileSystem(filesCount).extention = getfiledetail(file, 3)
            oldFileSystem(filesCount).name = getfiledetail(file, 1)
            filesCount += 1
        Next
        ' Scanning fills only the first 35% of the bar, e.g. 700 of 1000 files reports 24 after
        ' rounding; totalfiles must already be set and nonzero.
        BackgroundArrange.ReportProgress(((filesCount / totalfiles) * (35)))
        statusint = ((filesCount / totalfiles) * (100))
        statustext(0) = "Checking file system...." + statusint.ToString + "% [Files-" + filesCount.ToString + "] [Folders-" + folderCount.ToString + "]"
        ' Subfolders are visited after this folder's files are recorded, so the arrays list each
        ' folder's files before those of its children.
        For Each line As String In System.IO.Directory.GetDirectories(dir)
            analyzeDir(line)
        Next
    End Sub

    'to delete folder if no files is inside the folder
    Private Sub delEmptyFolders(ByVal dir As String)
        Dim ex As Exception
        Try
            ' Children are handled first so that a parent emptied by removing its subfolders is
            ' itself removed on the way back up; basedir is removed too if it ends up empty.
            For Each line As String In System.IO.Directory.GetDirectories(dir)
                delEmptyFolders(line)
            Next
        Catch ex
        End Try
        If (Directory.EnumerateFiles(dir).Count < 1) And (Directory.EnumerateDirectories(dir).Count < 1) And (Directory.Exists(dir)) Then

            FileSystem.RmDir(dir)
        End If
    End Sub

    'to return no of files
    Private Function countFiles(ByVal dir As String) As Long
        Dim returncount As Long
        Dim ex As Exception

        ' Any access error stops counting in this folder and its remaining subfolders, and the
        ' total counted so far is returned, so the result can be lower than the real count.
        Try
            returncount = System.IO.Directory.GetFiles(dir).Count
            For Each line As String In System.IO.Directory.GetDirectories(dir)
                returncount = returncount + countFiles(line)
            Next
        Catch ex
        End Try
        Return returncount
    End Function

    'to get file detail
    Private Function getfiledetail(ByVal fullfilename As String, ByVal dataR As Int16) As String
        Dim extention, filename, drivefolders, finalstring As String
        extention = ""
        filename = ""
        drivefolders = ""
        ' The extension is whatever follows the last dot of the file name, none if the name has no
        ' dot, and the folder is only the last segment before the last backslash.
        For Each letter As Char In fullfilename
            If letter = "." Then
                extention = ""
            Else
                extention = extention + letter
            End If
            If letter = "\" Or letter = Path.DirectorySeparatorChar Then
                drivefolders = filename
                filename = ""
            Else
                filename = filename + letter
            End If
        Next
        ' Example: for "C:\a\b.txt" the loop leaves filename "b.txt", extention "txt" and
        ' drivefolders "a"; for "C:\a.b\c" extention would be "b\c", but "c" has no dot so it is
        ' cleared here.
        If InStr(filename, ".") = 0 Then extention = ""
        ' Replace removes every occurrence of "." plus the extension, so "b.txt" becomes "b".
        filename = Replace(filename, "." + extention, "")
        ' 1 returns the bare name, 2 the parent folder's name, 3 the extension; any other value
        ' returns "".
        If dataR = 1 Then
            Return filename
        ElseIf dataR = 2 Then
            Return drivefolders
        ElseIf dataR = 3 Then
            Return extention
        End If
        Return ""
    End Function
#End Region

#Region "Arrange Functions Here"
    Private Sub BackgroundArrange_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundArrange.ProgressChanged
        ' The bar is scaled to the track width less one pixel, e.g. 50% of a 201-pixel track gives
        ' 100 pixels.
        PictureBox53.Width = e.ProgressPercentage * (PictureBox90.Width - 1) / 100
        Label139.Text = e.ProgressPercentage.ToString.Trim & " %"
        ' The worker fills statustext; these labels only mirror it on the UI thread each time
        ' progress is reported.
        Label142.Text = statustext(0)
        Label143.Text = statustext(1)
        Label144.Text = statustext(2)
        Label145.Text = statustext(3)
        Label146.Text = statustext(4)
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub

    Private Sub BackgroundArrange_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundArrange.RunWorkerCompleted
        StButton43.Enabled = True
        StButton43.ButtonText = "Finish"
        ' Rollback (StButton44) and open-folder (StButton45) become available only after an
        ' arrange run finishes.
        StButton44.Visible = True
        StButton45.Visible = True
        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
    End Sub

    Private Sub StButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton45.Click
        Process.Start(systemDrive + "Windows\explorer.exe", TextBox9.Text)
    End Sub

    Private Sub BackgroundRollback_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundRollback.DoWork
        ' Setting this inside DoWork still precedes the first ReportProgress call below, which
        ' would otherwise throw.
        BackgroundRollback.WorkerReportsProgress = True
        Dim x As Integer
        Dim oldFile, movedfile As String
        Dim ex As Exception

        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Paused)

        x = 0

        'to cleanup desktop.ini
        If CheckBox108.Checked = True Then
            Try
                IO.File.Delete(basedir + "\Applications\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Compressed\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Documents\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Audio\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Pictures\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Web\desktop.ini")
            Catch ex
            End Try
            Try
                IO.File.Delete(basedir + "\Video\desktop.ini")
            Catch ex
            End Try
        End If

        ' Folders are recreated before any file is moved so that every original destination path
        ' exists; CreateDirectory does nothing for a folder that already exists.
        For Each old As String In oldFolderSystem
            FileIO.FileSystem.CreateDirectory(old)
        Next
        For Each fileinfo As fileinfos In oldFileSystem
            ' The old and new arrays are matched only by position, so they must hold the same
            ' files in the same order.
            movedfile = newFileSystem(x).fullname + "\" + newFileSystem(x).name + If(newFileSystem(x).extention = "", "", "." + newFileSystem(x).extention)
            oldFile = fileinfo.fullname
            ' A failure for one file is ignored and the loop moves on, so a partial rollback still
            ' finishes and clears empty folders.
            Try
                If CheckBox109.Checked = True Then
                    IO.File.Delete(movedfile)
                Else
                    System.IO.File.Move(movedfile, oldFile)
                End If
            Catch ex
            End Try
            x += 1
            ' Progress counts down, e.g. 50 of 200 files gives 100 - 25 = 75.
            BackgroundRollback.ReportProgress(100 - ((x * 100) / totalfiles))
        Next
        ' The category folders emptied by the moves are removed here.
        delEmptyFolders(basedir)
        BackgroundRollback.ReportProgress(0)
    End Sub

    Private Sub BackgroundRollback_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundRollback.ProgressChanged
        PictureBox53.Width = e.ProgressPercentage * (PictureBox90.Width - 1) / 100
        Label139.Text = e.ProgressPercentage.ToString.Trim + " %"
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub

    Private Sub BackgroundRollback_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundRollback.RunWorkerCompleted
        StButton44.Visible = False
        TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
    End Sub

    Private Sub StButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton44.Click
        ' A rollback still running is not started again.
        If BackgroundRollback.IsBusy Then Exit Sub
        BackgroundRollback.RunWorkerAsync()
    End Sub

#End Region

#Region "Buttons Arrangements Here"

#Region "Taskbar Progress Button Section"

    Private Sub BackgroundWorker3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
    End Sub

    Private Sub OneClickCleaner_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles OneClickCleaner.RunWorkerCompleted
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
    End Sub

    Private Sub BackgroundWorker5_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker5.RunWorkerCompleted
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
    End Sub

#End Region

#End Region

    Private Sub StButton92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton92.Click
        Process.Start("http://www.software-vendor.example/pc-boost-gallery.html")
    End Sub

    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        ' Centers the form in the primary screen's working area, e.g. 1920 wide with an 800-pixel
        ' form gives Left 560.
        Me.Left = Screen.PrimaryScreen.WorkingArea.Width / 2 - (Me.Width / 2)
        Me.Top = Screen.PrimaryScreen.WorkingArea.Height / 2 - (Me.Height / 2)
        ' Disabling the timer means the form is centered only once per time the timer is enabled.
        Timer13.Enabled = False
    End Sub

    Private Sub PictureBox93_Click(sender As Object, e As EventArgs) Handles PictureBox93.Click

    End Sub
End Class
