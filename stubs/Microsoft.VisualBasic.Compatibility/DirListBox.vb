' Stands in for the DirListBox of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which can't be had here. It lists the parents of Path, Path itself and its subfolders; a double-click on
' one of them makes it the Path.
Public Class DirListBox
    Inherits System.Windows.Forms.ListBox

    Public Event Change As EventHandler

    Private m_Path As String

    Public Sub New()
        Path = IO.Directory.GetCurrentDirectory()
    End Sub

    ' Setting it to a folder that does not exist throws and leaves it as it was.
    Public Property Path As String
        Get
            Return m_Path
        End Get
        Set(ByVal value As String)
            Dim folder As New IO.DirectoryInfo(value)
            Dim subfolders() As IO.DirectoryInfo = folder.GetDirectories()
            If folder.FullName = m_Path Then Exit Property
            Dim folders As New List(Of String)
            Dim parent As IO.DirectoryInfo = folder
            Do While parent IsNot Nothing
                folders.Insert(0, parent.FullName)
                parent = parent.Parent
            Loop
            Dim current As Integer = folders.Count - 1
            Array.Sort(subfolders, Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))
            For Each subfolder As IO.DirectoryInfo In subfolders
                folders.Add(subfolder.FullName)
            Next
            Items.Clear()
            Items.AddRange(folders.ToArray())
            SelectedIndex = current
            m_Path = folder.FullName
            RaiseEvent Change(Me, EventArgs.Empty)
        End Set
    End Property

    Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
        MyBase.OnDoubleClick(e)
        If SelectedItem IsNot Nothing Then Path = CStr(SelectedItem)
    End Sub
End Class
