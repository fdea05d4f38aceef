''' <summary>
''' Drives the main window as a user would and checks the tree, the labels, the active project and
''' the saved list that result. Each test writes a fresh project list. Every test joins the
''' "program" collection, so they share one ProgramFolder fixture and run one after another. This
''' matters because all of them write the same ProjectDir.pds. Dialogs are answered through
''' Dialogs.Answering, so each Titles assertion lists, in order, the captions of the modal forms a
''' step opened. Answers left unused fail the step, and a dialog with no answer left is cancelled
''' and recorded as "unexpected".
''' </summary>
<Collection("program")>
Public Class ProjectListTests

    ''' <summary>
    ''' Reads the project names from the children of the first root node, in tree order, so every
    ''' comparison with it is order-sensitive.
    ''' </summary>
    Private Shared Function Names(ByVal window As VleachGUI.MIDImainAPP) As String()
        Dim list As New List(Of String)
        For Each node As TreeNode In window.mainTR.Nodes(0).Nodes
            list.Add(node.Text)
        Next
        Return list.ToArray()
    End Function

    <Fact>
    Public Sub FirstRunRegistersTheBundledProjectsAndAsksForARestart()
        Dim list As String = Path.Combine(Application.StartupPath, "SystemFiles", "ProjectDir.pds")
        ' Overwrites the list written by earlier tests with the bundled one, so the program meets
        ' the list as shipped.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SystemFiles", "ProjectDir.pds"), list, True)
        Dim org As VleachGUI.ProjectOrg = Nothing
        ' Building a ProjectOrg on the bundled list is enough to register the projects. Exactly
        ' one dialog, captioned REMFuel, must appear, and it is answered OK.
        Answering(Sub() org = New VleachGUI.ProjectOrg(New TreeView, New VleachGUI.XMLSchemaProj1), Press(DialogResult.OK))
        Assert.Equal(New String() {"REMFuel"}, Titles.ToArray())
        ' The quit message of Application.Exit would end the next test's first dialog.
        Application.DoEvents()
        Dim saved As New VleachGUI.XMLSchemaProj1
        saved.ReadXml(list)
        ' Registration leaves three rows. Row 1 must name Tutorial 1 with its folder in the
        ' program's own form, built on StartupPath and ending in a backslash.
        Assert.Equal(3, saved.Project.Rows.Count)
        Assert.Equal(New Object() {"Remfuel", "Tutorial 1", ProgramFolder.ProjectFolder("Tutorial 1")}, saved.Project.Rows(1).ItemArray)
        ' A list that another program reads is read, and the failed write says so.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SystemFiles", "ProjectDir.pds"), list, True)
        ' FileShare.Read lets others read the file but refuses any opener that wants write access,
        ' so the program can still read the list while its write fails.
        Using reader As New FileStream(list, FileMode.Open, FileAccess.Read, FileShare.Read)
            Answering(Sub() org = New VleachGUI.ProjectOrg(New TreeView, New VleachGUI.XMLSchemaProj1), Press(DialogResult.OK), Press(DialogResult.OK))
        End Using
        Application.DoEvents()
        ' The Error box comes before the REMFuel box: the failed write is reported first, and then
        ' the usual message still follows.
        Assert.Equal(New String() {"Error", "REMFuel"}, Titles.ToArray())
    End Sub

    <Fact>
    Public Sub LaterStartListsTheProjectsAndSelectionShowsNameAndFolder()
        ' StartWith lists the two projects in this order, and the tree must keep that order.
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha", "Beta")
            Assert.Equal(New String() {"Alpha", "Beta"}, Names(window))
            ' Selecting a project node fills Label7 with its name and Label8 with its folder.
            ' Selecting the root, which is no project, must leave Label8 empty.
            window.mainTR.SelectedNode = window.mainTR.Nodes(0).Nodes(1)
            Assert.Equal("Beta", window.Label7.Text)
            Assert.Equal(ProgramFolder.ProjectFolder("Beta"), window.Label8.Text)
            window.mainTR.SelectedNode = window.mainTR.Nodes(0)
            Assert.Equal("", window.Label8.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewProjectFromTheTemplateAndAsACopy()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            ' Appending a space makes Alpha's file differ from the template, so the later checks
            ' can tell a copy of Alpha from a fresh template.
            File.AppendAllText(ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl", " ")
            ' The first NewProject dialog is submitted with no name. That raises a message box,
            ' answered OK, and leaves the dialog open, so the third answer goes to the same
            ' dialog, now named Gamma.
            Answering(Sub() window.MenuItem3.PerformClick(),
                      Sub(f) DirectCast(f, VleachGUI.NewProject).Button1.PerformClick(),
                      Press(DialogResult.OK),
                      Sub(f)
                          Dim dialog As VleachGUI.NewProject = f
                          dialog.TextBox1.Text = "Gamma"
                          dialog.Button1.PerformClick()
                      End Sub)
            ' All three captions match because the message box raised by the empty name is
            ' captioned New Project as well.
            Assert.Equal(New String() {"New Project", "New Project", "New Project"}, Titles.ToArray())
            ' Gamma was made from the template, not from the altered Alpha, so its file equals
            ' SysProjStart.rfl.
            Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "SystemFiles", "SysProjStart.rfl")), File.ReadAllText(ProgramFolder.ProjectFolder("Gamma") & "Gamma.rfl"))
            Assert.Equal("Gamma", window.projOrg.actName)
            ' Closing the active project opens exactly one dialog, answered No, before the copy is
            ' made.
            Answering(Sub() window.closeproject(), Press(DialogResult.No))
            Answering(Sub() window.MenuItem10.PerformClick(),
                      Sub(f)
                          Dim dialog As VleachGUI.NewProject = f
                          dialog.TextBox1.Text = "Delta"
                          ' RadioButton2 picks copying an existing project, and ListBox1 index 0
                          ' picks Alpha, so Delta's file must equal Alpha's altered one.
                          dialog.RadioButton2.Checked = True
                          dialog.ListBox1.SelectedIndex = 0
                          dialog.Button1.PerformClick()
                      End Sub)
            Assert.Equal(File.ReadAllText(ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl"), File.ReadAllText(ProgramFolder.ProjectFolder("Delta") & "Delta.rfl"))
            ' New projects are added at the end of the list.
            Assert.Equal(New String() {"Alpha", "Gamma", "Delta"}, Names(window))
            Assert.Equal(ProgramFolder.ProjectFolder("Delta"), window.projOrg.actFlderPath)
        End Using
    End Sub

    <Fact>
    Public Sub OpenProjectAddsTheChosenFileToTheListAndOpensIt()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            ' Rewriting the list on disk makes Outside's folder and file while the running window
            ' still lists only Alpha, so Outside comes from outside the window's list.
            ProgramFolder.WriteProjectList("Outside")
            ' The path is typed with forward slashes, unlike the backslash form the list stores.
            Answering(Sub() window.MenuItem21.PerformClick(), Sub(f) TypeFileName(f, Application.StartupPath & "/Projects/Outside/Outside.rfl"))
            Assert.Equal(New String() {"Alpha", "Outside"}, Names(window))
            Assert.Equal("Outside", window.projOrg.actName)
            Assert.Equal("21", window.RamForm.TextBox2.Text)
            ' A project already in the list is opened, not added again.
            Answering(Sub() window.MenuItem21.PerformClick(), Sub(f) TypeFileName(f, Application.StartupPath & "/Projects/Alpha/Alpha.rfl"))
            Assert.Equal(New String() {"Alpha", "Outside"}, Names(window))
            Assert.Equal("Alpha", window.projOrg.actName)
        End Using
    End Sub

    <Fact>
    Public Sub OpenSelectedProjectAndAProjectWhoseFileIsGone()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha", "Beta")
            ' Alpha stays in the list but loses its .rfl file.
            File.Delete(ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl")
            window.mainTR.SelectedNode = window.mainTR.Nodes(0).Nodes(0)
            ' The private double-click handler is called by reflection. The missing file must give
            ' one Error box and no input form.
            Answering(Sub() Raise(window, "mainTR_DoubleClick", EventArgs.Empty), Press(DialogResult.OK))
            Assert.Equal(New String() {"Error"}, Titles.ToArray())
            Assert.Null(window.RamForm)
            ' Beta then opens normally, so the failure left the window usable.
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 1)
            Assert.Equal("Beta", window.projOrg.actName)
            Assert.Equal("Project: Beta", window.actProjTREE.Nodes(0).Text)
            Assert.Equal("21", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AProjectThatFailsToOpenLeavesNothingToClose()
        ' The list is written before the window exists, so the window loads it when it starts.
        ProgramFolder.WriteProjectList("Alpha")
        Dim list As String = Path.Combine(Application.StartupPath, "SystemFiles", "ProjectDir.pds")
        ' Swapping every backslash for a slash changes Alpha's stored folder, and opening it then
        ' fails with one Error box.
        File.WriteAllText(list, File.ReadAllText(list).Replace("\", "/"))
        Using window As New VleachGUI.MIDImainAPP
            window.Show()
            Answering(Sub() OpenProject(window, 0), Press(DialogResult.OK))
            Assert.Equal(New String() {"Error"}, Titles.ToArray())
            Assert.Equal("None", window.projectType)
            ' MenuItem17 is clicked outside Answering, so any dialog it opened would block the
            ' test.
            window.MenuItem17.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub CutFromTheListKeepsTheFolderAndDeleteRemovesIt()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha", "Beta", "Gamma")
            window.mainTR.SelectedNode = window.mainTR.Nodes(0).Nodes(0)
            ' MenuItem20 answered Yes takes Alpha out of the list but keeps its folder, and Beta
            ' moves to index 0.
            Answering(Sub() window.MenuItem20.PerformClick(), Press(DialogResult.Yes))
            Assert.True(Directory.Exists(ProgramFolder.ProjectFolder("Alpha")))
            window.mainTR.SelectedNode = window.mainTR.Nodes(0).Nodes(0)
            ' MenuItem16 answered Yes removes Beta from the list and deletes its folder.
            Answering(Sub() window.MenuItem16.PerformClick(), Press(DialogResult.Yes))
            Assert.False(Directory.Exists(ProgramFolder.ProjectFolder("Beta")))
            Assert.Equal(New String() {"Gamma"}, Names(window))
            ' The folders kept beside the list still match it.
            Assert.Equal(ProgramFolder.ProjectFolder("Gamma"), window.projOrg.retrievePath(0, 0))
            ' saveDIR writes the list back, and only Gamma's row must be left.
            window.saveDIR()
            Dim saved As New VleachGUI.XMLSchemaProj1
            saved.ReadXml(Path.Combine(Application.StartupPath, "SystemFiles", "ProjectDir.pds"))
            Assert.Equal(1, saved.Project.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersion()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            ' The about box opens without being modal, since PerformClick returns. It is therefore
            ' found among the open forms by name and closed by hand.
            window.MenuItem14.PerformClick()
            Dim about As VleachGUI.FrmAbout = Application.OpenForms("FrmAbout")
            Assert.Equal("Version 1.0", about.Label3.Text)
            about.Close()
        End Using
    End Sub

End Class
