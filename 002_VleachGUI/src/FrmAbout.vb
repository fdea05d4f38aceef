''' <summary>
''' Help > About: the program's name and version, as the start panel shows them.
''' </summary>
Public Class FrmAbout

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
