' Stands in for the FileListBox of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which can't be had here. It lists, sorted by name, the files in Path that match Pattern and the attribute flags.
Public Class FileListBox
    Inherits Global.System.Windows.Forms.ListBox

    Private m_Path As String = IO.Directory.GetCurrentDirectory()

    ' Wildcard patterns split by ";", matched ignoring case.
    Public Property Pattern As String = "*.*"
    Public Property Archive As Boolean = True
    Public Property Hidden As Boolean
    Public Property Normal As Boolean = True
    Public Property [ReadOnly] As Boolean = True
    Public Property System As Boolean

    Public Property Path As String
        Get
            Return m_Path
        End Get
        Set(ByVal value As String)
            m_Path = value
            ReadFolder()
        End Set
    End Property

    Public Overrides Sub Refresh()
        ReadFolder()
        MyBase.Refresh()
    End Sub

    Private Sub ReadFolder()
        Dim names As New List(Of String)
        For Each file As String In IO.Directory.GetFiles(m_Path)
            Dim name As String = IO.Path.GetFileName(file)
            If Matches(name) AndAlso Listed(IO.File.GetAttributes(file)) Then names.Add(name)
        Next
        names.Sort(StringComparer.OrdinalIgnoreCase)
        Items.Clear()
        Items.AddRange(names.ToArray())
    End Sub

    Private Function Matches(ByVal name As String) As Boolean
        For Each wildcard As String In Pattern.Split(";"c)
            If name.ToUpperInvariant() Like wildcard.Trim().ToUpperInvariant() Then Return True
        Next
        Return False
    End Function

    ' A file that is hidden, system, read-only or archive is listed only where each of those flags is True;
    ' a file with none of them only where Normal is True.
    Private Function Listed(ByVal attributes As IO.FileAttributes) As Boolean
        Dim kinds() As IO.FileAttributes = {IO.FileAttributes.Archive, IO.FileAttributes.Hidden, IO.FileAttributes.ReadOnly, IO.FileAttributes.System}
        Dim wanted() As Boolean = {Archive, Hidden, [ReadOnly], System}
        Dim marked As Boolean = False
        For i As Integer = 0 To kinds.Length - 1
            If (attributes And kinds(i)) <> 0 Then
                If Not wanted(i) Then Return False
                marked = True
            End If
        Next
        Return marked OrElse Normal
    End Function
End Class
