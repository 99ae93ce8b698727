' Stand-in for the VB6 compatibility library's DriveListBox (not to be had here): a drop-down of
' this machine's drives, in the order IO.DriveInfo.GetDrives gives them.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each d As DriveInfo In DriveInfo.GetDrives()
                Items.Add(d.Name)
            Next
        End Sub

        ''' <summary>The selected drive, as its item reads.</summary>
        Public Property Drive As String
            Get
                Return Text
            End Get
            Set(value As String)
                SelectedIndex = Items.IndexOf(value)
            End Set
        End Property
    End Class
End Namespace
