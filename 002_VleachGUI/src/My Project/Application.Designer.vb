Namespace My

    ' The start of the program: the main form is MIDImainAPP.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' As on .NET, an error that an event handler leaves is shown and the program goes on
            ' (Mono would end it): Mono can't start a .BAT, for one.
            AddHandler Global.System.Windows.Forms.Application.ThreadException, Sub(sender, e) MsgBox(e.Exception.Message, MsgBoxStyle.Critical, "Error")
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VleachGUI.MIDImainAPP
        End Sub
    End Class
End Namespace
