Imports System.Collections.Specialized
Imports System.IO
Imports System.IO.Compression

''' <summary>
''' A zip file seen as a folder, or a folder inside one (OpenSubFolder). The zip is opened for
''' each call, so nothing stays locked between them.
''' </summary>
Public Class CompressedFolder
    Implements IDisposable

    Private ReadOnly zipPath As String
    ''' <summary>Entry name prefix of this folder inside the zip, "" or ending in "/".</summary>
    Private ReadOnly prefix As String

    Public Sub New(ByVal path As String)
        Me.New(path, "")
    End Sub

    Private Sub New(ByVal path As String, ByVal prefix As String)
        zipPath = path
        Me.prefix = prefix
    End Sub

    ''' <summary>Adds a folder, under its own name, with every file below it.</summary>
    Public Sub CompressFile(ByVal folder As String)
        folder = folder.TrimEnd("\"c, "/"c)
        Dim name As String = folder.Substring(folder.LastIndexOfAny({"\"c, "/"c}) + 1)
        Using zip As ZipArchive = ZipFile.Open(zipPath, ZipArchiveMode.Update)
            For Each file As String In Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
                Dim entryName As String = prefix & name & "/" & file.Substring(folder.Length + 1).Replace("\", "/")
                Dim old As ZipArchiveEntry = zip.GetEntry(entryName)
                If old IsNot Nothing Then old.Delete()
                zip.CreateEntryFromFile(file, entryName)
            Next
        End Using
    End Sub

    Public Function OpenSubFolder(ByVal name As String) As CompressedFolder
        Return New CompressedFolder(zipPath, prefix & name & "/")
    End Function

    ''' <summary>The names of the files that stand directly in this folder.</summary>
    Public Function GetFiles() As StringCollection
        Dim names As New StringCollection()
        Using zip As ZipArchive = ZipFile.OpenRead(zipPath)
            For Each entry As ZipArchiveEntry In zip.Entries
                Dim rest As String = entry.FullName.Replace("\", "/")
                If rest.StartsWith(prefix) AndAlso rest.Length > prefix.Length AndAlso Not rest.Substring(prefix.Length).Contains("/") Then
                    names.Add(rest.Substring(prefix.Length))
                End If
            Next
        End Using
        Return names
    End Function

    ''' <summary>Writes file name of this folder into folder, replacing a file of that name.</summary>
    Public Sub ExtractFile(ByVal name As String, ByVal folder As String)
        Using zip As ZipArchive = ZipFile.OpenRead(zipPath)
            zip.GetEntry(prefix & name).ExtractToFile(Path.Combine(folder, name), True)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
