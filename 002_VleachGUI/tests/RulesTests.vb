''' <summary>
''' Sets one input value of a freshly opened project and calls the private CheckErrors by
''' reflection. It checks that CheckErrors returns True exactly when the rule is broken. A broken
''' rule must show one message box captioned Source Zone Input Parameters. A kept rule is checked
''' outside Answering, so any dialog there would block the test.
''' </summary>
<Collection("program")>
Public Class RulesTests

    ' Each case breaks one input rule of a run; "t1 = t2" is allowed.
    <Theory>
    <InlineData("REMFuel", "t1", 7.0, True)>
    <InlineData("REMFuel", "t1", 6.0, False)>
    <InlineData("REMFuel", "tPlume1", 20.0, True)>
    <InlineData("REMFuel", "distZoneX1", 200.0, True)>
    <InlineData("Compound", "czero", 0.0, True)>
    <InlineData("Compound", "tzeromass", -1.0, True)>
    <InlineData("Compound", "retard", 0.0, True)>
    Public Sub CheckErrorsFindsEachBrokenRule(ByVal table As String, ByVal column As String, ByVal value As Double, ByVal broken As Boolean)
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            form.XmlSchemaRemFuelINIT2.Tables(table).Rows(0)(column) = value
            Dim found As Boolean
            Dim check As Reflection.MethodInfo = GetType(VleachGUI.RamChlorInput).GetMethod("CheckErrors", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If broken Then
                Answering(Sub() found = check.Invoke(form, Nothing), Press(DialogResult.OK))
                Assert.Equal(New String() {"Source Zone Input Parameters"}, Titles.ToArray())
            Else
                found = check.Invoke(form, Nothing)
            End If
            Assert.Equal(broken, found)
        End Using
    End Sub

End Class
