' Stand-in for the FileListBox of the VB6 compatibility library, which can't be had here: a ListBox
' that lists, sorted and each once, the names of the files in Path that match Pattern (several
' patterns separated by ";"). Setting Path or Pattern, or calling Refresh, lists them again.

Public Class FileListBox
    Inherits ListBox

    Private _path As String = ""
    Private _pattern As String = "*.*"

    ''' <summary>Kept; the list shows files only.</summary>
    Public Property System As Boolean

    Public Property Path As String
        Get
            Return _path
        End Get
        Set(ByVal value As String)
            _path = value
            Refresh()
        End Set
    End Property

    Public Property Pattern As String
        Get
            Return _pattern
        End Get
        Set(ByVal value As String)
            _pattern = value
            Refresh()
        End Set
    End Property

    Public Shadows Sub Refresh()
        Items.Clear()
        If _path <> "" AndAlso Directory.Exists(_path) Then
            Dim names As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each part As String In _pattern.Split(";"c)
                If part.Trim() = "" Then Continue For
                For Each found As String In Directory.GetFiles(_path, part.Trim())
                    names.Add(found.Substring(found.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1))
                Next
            Next
            For Each name As String In names
                Items.Add(name)
            Next
        End If
        MyBase.Refresh()
    End Sub
End Class
