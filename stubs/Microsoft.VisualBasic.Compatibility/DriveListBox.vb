' Stands in for the DriveListBox of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which can't be had here. It lists the machine's drives and starts on the drive of the current folder.
Public Class DriveListBox
    Inherits System.Windows.Forms.ComboBox

    Public Sub New()
        DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList
        Items.AddRange(Environment.GetLogicalDrives())
        SelectedItem = IO.Path.GetPathRoot(IO.Directory.GetCurrentDirectory())
    End Sub

    ' The chosen drive, as a folder that Dir1.Path takes.
    Public ReadOnly Property Drive As String
        Get
            Return CStr(SelectedItem)
        End Get
    End Property
End Class
