''' <summary>
''' Test helpers: the program's data files where it looks for them (beside the running program),
''' and answers to the modal dialogs and message boxes that a job opens, given as a user would.
''' </summary>
Public Class ProgramFolder
    Implements IDisposable

    Private ReadOnly created As New List(Of String)

    Public Sub New()
        For Each folder As String In New String() {"SystemFiles", "Projects"}
            If Not Directory.Exists(Path.Combine(Application.StartupPath, folder)) Then created.Add(Path.Combine(Application.StartupPath, folder))
        Next
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "SystemFiles"))
        For Each source As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SystemFiles"))
            File.Copy(source, Path.Combine(Application.StartupPath, "SystemFiles", Path.GetFileName(source)), True)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each folder As String In created
            Directory.Delete(folder, True)
        Next
    End Sub

    ''' <summary>Writes the project list with these projects (name, folder) and makes each from the template.</summary>
    Public Shared Sub WriteProjectList(ByVal ParamArray names() As String)
        Dim list As New VleachGUI.XMLSchemaProj1
        For Each name As String In names
            Dim folder As String = ProjectFolder(name)
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            Directory.CreateDirectory(folder)
            File.Copy(Path.Combine(Application.StartupPath, "SystemFiles", "SysProjStart.rfl"), Path.Combine(folder, name & ".rfl"), True)
            list.Project.Rows.Add("Remfuel", name, folder)
        Next
        list.WriteXml(Path.Combine(Application.StartupPath, "SystemFiles", "ProjectDir.pds"))
    End Sub

    ''' <summary>A project's folder as the program writes it: ending in a backslash.</summary>
    Public Shared Function ProjectFolder(ByVal name As String) As String
        Return Application.StartupPath & "\Projects\" & name & "\"
    End Function
End Class

<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFolder)
End Class

Public Module Dialogs
    ''' <summary>Titles of the dialogs answered by the last Answering call; "unexpected" ones were cancelled.</summary>
    Public ReadOnly Titles As New List(Of String)

    ''' <summary>
    ''' Runs action, answering the modal form on top with the next answer each time one shows (the
    ''' same dialog again when an answer leaves it open); one more is cancelled as "unexpected".
    ''' </summary>
    Public Sub Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Titles.Clear()
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim last As Date = Date.MinValue
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub(sender, e)
                                   If (Date.Now - last).TotalMilliseconds < 400 Then Return
                                   Dim top As Form = Nothing
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible Then top = f
                                   Next
                                   If top Is Nothing Then Return
                                   last = Date.Now
                                   Dim answer As Action(Of Form) = Press(DialogResult.Cancel)
                                   If pending.Count > 0 Then answer = pending.Dequeue() Else Titles.Add("unexpected")
                                   Titles.Add(top.Text)
                                   top.BeginInvoke(answer, top)
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(pending)
    End Sub

    ''' <summary>Types a file name into a file dialog and presses its Open or Save button.</summary>
    Public Sub TypeFileName(ByVal dialog As Form, ByVal name As String)
        Dim controls As New Queue(Of Control)(New Control() {dialog})
        Dim button As Button = Nothing
        While controls.Count > 0
            Dim c As Control = controls.Dequeue()
            For Each child As Control In c.Controls
                controls.Enqueue(child)
            Next
            If TypeOf c Is ComboBox AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = name
            If TypeOf c Is Button AndAlso (c.Text = "Save" OrElse c.Text = "Open") Then button = c
        End While
        button.PerformClick()
    End Sub

    Public Function Press(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function
End Module

Public Module Main
    ''' <summary>Starts the main window on a project list of these projects, made from the template.</summary>
    Public Function StartWith(ByVal ParamArray projects() As String) As VleachGUI.MIDImainAPP
        ProgramFolder.WriteProjectList(projects)
        Dim window As New VleachGUI.MIDImainAPP
        window.Show()
        Return window
    End Function

    ''' <summary>Opens the project at this place in the list, as Open Selected Project does.</summary>
    Public Function OpenProject(ByVal window As VleachGUI.MIDImainAPP, ByVal index As Integer) As VleachGUI.RamChlorInput
        window.mainTR.SelectedNode = window.mainTR.Nodes(0).Nodes(index)
        window.openSelectedNode()
        Return window.RamForm
    End Function

    ''' <summary>Calls one of a form's own event handlers, as a click on its control does.</summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {Nothing, e})
    End Sub
End Module
