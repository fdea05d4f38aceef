''' <summary>
''' MDI child that shows the text of one project file, read-only.
''' </summary>
Public Class frmOutputFile

    Public Sub showFiles(ByVal path As String)
        TextBox1.Text = IO.File.ReadAllText(path)
        Me.Text = path.Substring(path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        TextBox1.Select(0, 0)
    End Sub

End Class
