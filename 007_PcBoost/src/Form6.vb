' Declares the designer half of the Form6 window: its controls, a set of per-instance state
' fields, and two native entry points into dwmapi.dll that read and write colorization parameters
' through the DwmColorParams type. Controls are created only when the constructor calls
' InitializeComponent, so every control field stays Nothing until then. Dispose releases the
' component container and then always runs the base form's cleanup.
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Security.Principal
Imports System.ServiceProcess
Imports System.Security.AccessControl
Imports System.Drawing.Imaging.ImageAttributes
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports SemitransparentForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components that need disposal; Dispose touches it only when disposing
    ''' is True and it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on these fields attach event handlers, and the handlers
    ''' follow whatever control is assigned to the field.
    ''' </summary>
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' StButton comes from the imported SemitransparentForm library rather than from Windows Forms.
    ''' </summary>
    Friend WithEvents StButton13 As SemitransparentForm.StButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents StButton12 As SemitransparentForm.StButton
    Friend WithEvents StButton17 As SemitransparentForm.StButton
    Friend WithEvents StButton16 As SemitransparentForm.StButton
    Friend WithEvents StButton15 As SemitransparentForm.StButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents StButton18 As SemitransparentForm.StButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    ''' <summary>
    ''' ListView3 is paired with the four ColumnHeader fields that follow it.
    ''' </summary>
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents StButton19 As SemitransparentForm.StButton
    Friend WithEvents StButton20 As SemitransparentForm.StButton
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Short fields hold values from -32768 to 32767, while t9state1 is a 64-bit Long.
    ''' </summary>
    Dim t9state As Short
    Dim t11 As Short
    Dim t9state1 As Long
    ''' <summary>
    ''' A leading '#' in EntryPoint makes the runtime resolve the function by export ordinal instead
    ''' of by name; ByRef lets the native call fill the caller's DwmColorParams.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll", EntryPoint:="#127")>
    Public Shared Function DwmpGetColorizationParameters(ByRef dcpParams As DwmColorParams) As Integer
    End Function

    ''' <summary>
    ''' The Boolean argument is marshaled by default as a four-byte Win32 BOOL.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll", EntryPoint:="#131")>
    Public Shared Function DwmpSetColorizationParameters(ByRef dcpParams As DwmColorParams, ByVal someBool As Boolean) As Integer
    End Function
    ''' <summary>
    ''' Allocates 100,000 string slots (indices 0 to 99999) for every Form6 instance, each starting
    ''' as Nothing.
    ''' </summary>
    Dim DIRC(0 To 99999) As String
    Dim DIRCP As Short

    Public ss As String
    Public incr As Short
    Public lastchange As Date

    ''' <summary>
    ''' defcolor and custcolor are two separate DwmColorParams values, so each can hold its own
    ''' parameter set for the get and set calls.
    ''' </summary>
    Dim defcolor As New Form6.DwmColorParams
    Dim custcolor As New Form6.DwmColorParams

    ''' <summary>
    ''' Bounds 0 To 100 give 101 elements.
    ''' </summary>
    Public usageh(0 To 100) As Short
    Public pieSweep As Short
    Public lastSweep As Short
    ''' <summary>
    ''' This ListBox is created while fields initialize, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Public bw1 As System.Windows.Forms.ListBox = New System.Windows.Forms.ListBox()
    Public frame As Short

    ''' <summary>
    ''' InitializeComponent must run first, or the WithEvents control fields stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Usuário substituiu o método dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
