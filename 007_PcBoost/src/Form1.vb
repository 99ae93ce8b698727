Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.ComponentModel
Imports System.Security.AccessControl


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' VB bounds are upper indices, so each array holds one more slot than declared: lis(1000) has
    ''' 1001 entries, 0 to 1000.
    ''' </summary>
    Public lis(1000) As String
    Public lisa(1000) As Boolean
    Public logonlist(500) As String
    Public logonlistact(500) As Boolean
    Public walllist(500) As String
    Public walllistact(500) As Boolean
    ''' <summary>
    ''' Int16 counts stop at 32767; a larger value overflows.
    ''' </summary>
    Public usageh(500) As Int16
    Public img(60) As Image
    Public usagehm(500) As Int16
    Private read(10, 150) As Int16
    Private write(10, 150) As Int16
    Public bw1 As New ListBox
    Dim DIRC(99999) As String
    Public bw As New ListBox
    Public ulist(1000) As String
    Private values(10) As UInteger
    Private defcolor As New DwmColorParams
    Private custcolor As New DwmColorParams
    Public imagelist2 As New ImageList
    Private IsFormBeingDragged As Boolean = False
    Private statustext(5) As String
    ''' <summary>
    ''' These initializers run before InitializeComponent in New, so Icon here is the form's icon
    ''' before any designer setting applies.
    ''' </summary>
    Private WithEvents tbutton1 As New ThumbnailToolBarButton(Icon, "One Click Optimization")
    Private WithEvents tbutton2 As New ThumbnailToolBarButton(Icon, "Game mode")
    Private WithEvents tbutton3 As New ThumbnailToolBarButton(Icon, "Tools")
    Private WithEvents tbutton4 As New ThumbnailToolBarButton(Icon, "Update")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
