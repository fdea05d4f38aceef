''' <summary>
''' File > New Project: TextBox1 is the project name and TextBox2 its folder, ending in a backslash.
''' With RadioButton2 the new project copies the one chosen in the list: TextBox3 its name and
''' TextBox4 its folder.
''' </summary>
Public Class NewProject
    Private projects As DataSet

    Public Sub New(ByVal projectList As DataSet)
        InitializeComponent()
        projects = projectList
        For Each row As DataRow In projects.Tables(0).Rows
            ListBox1.Items.Add(row(1))
        Next
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox2.Text = Application.StartupPath & "\Projects\" & Trim(TextBox1.Text) & "\"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ListBox1.Enabled = RadioButton2.Checked
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        Dim row As DataRow = projects.Tables(0).Rows(ListBox1.SelectedIndex)
        TextBox3.Text = row(1)
        TextBox4.Text = row(2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = Trim(TextBox1.Text)
        If TextBox1.Text = "" Then
            MsgBox("Please enter a project name", MsgBoxStyle.OkOnly, "New Project")
            Exit Sub
        End If
        If Not TextBox2.Text.EndsWith("\") Then TextBox2.Text = TextBox2.Text & "\"
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
