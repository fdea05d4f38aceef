' Runs the main MDI window of a project manager: a tree lists saved projects, one project at a
' time is opened into a second tab, and child forms show its input parameters, output files and
' graphs. ProjectOrg (projOrg) and the dataset XmlSchemaProj11 hold the project list, where each
' row stores type, name and folder, and saveDIR writes that list back to disk. A project's file is
' its folder plus node text plus ".rfl", and the folder is looked up from the selected mainTR
' node's parent and child indexes. projectType ("None" or "Remfuel") decides whether save,
' save-as, run and close do anything, and closeFlag ties the form's Closing event to closeproject
' so that an exit can still be cancelled. The child forms are kept in fields and are rebuilt
' inside Catch blocks whenever a call on the old instance throws.
Imports System.IO


Public Class MIDImainAPP

    ''' <summary>
    ''' Built in the Load handler and used for every folder lookup, tree fill and project-list
    ''' change.
    ''' </summary>
    Public projOrg As ProjectOrg
    ''' <summary>
    ''' Created when the field is initialised; the handlers below replace it with a new instance
    ''' when showing the old one throws.
    ''' </summary>
    Public outFileForm As New frmOutputFile
    ''' <summary>
    ''' Holds "None" or "Remfuel"; save, save-as, close and run each match only "Remfuel", so any
    ''' other value makes them do nothing.
    ''' </summary>
    Public projectType As String
    ''' <summary>
    ''' True means the close under way should end the application once closeproject finishes;
    ''' closeproject resets it when the user cancels.
    ''' </summary>
    Public closeFlag As Boolean
    ''' <summary>
    ''' Both tab pages are kept here so they can be taken out of mainTabCTL and put back, because
    ''' only one of them is shown at a time.
    ''' </summary>
    Public TPageActProj As TabPage
    Public TPageProj As TabPage
    ''' <summary>
    ''' Input form of the open project; the graph views also ask it for the component names they are
    ''' built with.
    ''' </summary>
    Public RamForm As RamChlorInput
    ''' <summary>
    ''' Graph forms stay Nothing until first viewed and are set back to Nothing by CloseGraphicOut.
    ''' </summary>
    Public REMchlorOUT As RamChlorOuput
    Public REMChlorOutContour As RamChlorOutCountour

    Private Sub MIDImainAPP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initially Set closeFlag to False
        closeFlag = False
        ' Choose option
        projectType = "None"
        ' Initialize Class to Access Data Set and Create Project Trees 
        projOrg = New ProjectOrg(mainTR, XmlSchemaProj11)
        ' Mono's Application.Exit in the first run has closed and disposed the form: the program ends.
        If IsDisposed Then End
        ' Opens the root "REMFuel Projects" node so the saved projects are listed straight away.
        mainTR.Nodes(0).Expand()
        ' SET Control values for Projects View
        TPageProj = Me.mainTabCTL.TabPages.Item(0)
        TPageActProj = Me.mainTabCTL.TabPages.Item(1)
        ' Leaves only the projects page in the control. showActProject and showMainProject always
        ' remove index 0 and add the other page, which works only while exactly one page is
        ' present.
        Me.mainTabCTL.TabPages.RemoveAt(1)
    End Sub

    ''' <summary>
    ''' Closes both graph forms. Errors, such as calling Close on a form that was never created, are
    ''' swallowed, and the rest of the Try is skipped from the step that threw.
    ''' </summary>
    Public Sub CloseGraphicOut()
        Try
            REMchlorOUT.Close()
            REMchlorOUT = Nothing
            REMChlorOutContour.Close()
            REMChlorOutContour = Nothing
        Catch ex As Exception
        End Try

    End Sub

    Private Sub mainTR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mainTR.DoubleClick
        ' An exception here, for example no node being selected, is swallowed, so the double-click
        ' does nothing.
        Try
            ' 1. Exit Event if "REMFuel Projects " 
            If mainTR.Nodes(0).IsSelected Then Return
            ' 2. File Path name and open Project if project and model type name in project folder
            If mainTR.SelectedNode.Parent.Text = "REMFuel Projects" Then
                ' The project file is the folder plus node text plus ".rfl"; a folder
                ' "C:\P\Site1\" and node "Site1" give "C:\P\Site1\Site1.rfl".
                If Not File.Exists(projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & mainTR.SelectedNode.Text & ".rfl") Then
                    ' Throw warning
                    MsgBox("Project path has changed or been deleted. Please remove from project list.", , "Error")
                    Exit Sub
                End If
                ' OpenProjNew reads mainTR.SelectedNode rather than its node argument, which works
                ' here because a double-click has already selected the node.
                OpenProjNew(mainTR.SelectedNode, "Remfuel")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FileListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox1.SelectedIndexChanged
        Dim fType As String = FileListBox1.SelectedItem
        ' Keeps the text after the last dot: "run.out" gives "out". With no dot, LastIndexOf gives
        ' -1, so the start is 0 and the whole name is kept.
        fType = fType.Substring(fType.LastIndexOf(".") + 1)
        ' Enable Open EXCEL file context menu if file is csv
        If UCase(fType) = "CSV" Then
            ' MenuItem25 opens the selected file in Excel, so it is offered only for .csv files.
            MenuItem25.Enabled = True
        Else : MenuItem25.Enabled = False
        End If

        Try
            ' The existing output form is reused first; if it has been closed and disposed, the
            ' call throws and the Catch builds a fresh one.
            Try
                ' The full path is the selected project's folder plus the file name picked in the
                ' list.
                outFileForm.showFiles(projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & FileListBox1.SelectedItem)
                outFileForm.MdiParent = Me
                outFileForm.WindowState = FormWindowState.Maximized
                outFileForm.Show()
                outFileForm.Activate()
            Catch ex As Exception
                outFileForm = New frmOutputFile
                outFileForm.showFiles(projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & FileListBox1.SelectedItem)
                outFileForm.MdiParent = Me
                outFileForm.WindowState = FormWindowState.Maximized
                outFileForm.Show()
                outFileForm.Activate()
            End Try
            Dim X As Form
            ' Children are matched by form Name: the output form is brought forward and maximised,
            ' and every other child is hidden.
            For Each X In MdiChildren
                If X.Name = "frmOutputFile" Then
                    X.Activate()
                    X.Show()
                    X.WindowState = FormWindowState.Maximized
                Else : X.Hide()
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    Private Sub MIDImainAPP_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Mono's Application.Exit raises Closing again; once closeproject has decided to exit, the
        ' close goes ahead.
        If closeFlag Then Exit Sub
        ' Runs only on the first close request, while closeFlag is still False.
        saveDIR()
        closeFlag = True
        ' A first close request is cancelled here. closeproject then ends the application only if
        ' closeFlag is still True, so closeFlag must be set before that call. saveDIR runs first,
        ' so the project list is written even when the user then cancels the close.
        e.Cancel = True
        Me.closeproject()
    End Sub


    ' Open up Data Input Form here if "Data Input Parameters" selected in working project 
    Private Sub actProjTREE_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles actProjTREE.AfterSelect
        ' Show Form Associated with tree selection
        activeProjTree_Change()
    End Sub

    ''' <summary>
    ''' Shows the child form that matches the text of the node picked in the active-project tree;
    ''' node texts not listed in the cases change nothing.
    ''' </summary>
    Public Sub activeProjTree_Change()
        ' Set Form Visible for each case
        Dim X As Form
        Dim showFlag As Boolean = False
        Select Case actProjTREE.SelectedNode.Text
            ' Show Files
            Case "View Model Results", "View File Output"
                Label4.Visible = True
                Label2.Visible = True
                FileListBox1.Visible = True
                ' showFlag records whether an output form is already an MDI child, so a new one is
                ' set up only when none is.
                For Each X In Me.MdiChildren
                    If X.Name = "frmOutputFile" Then
                        X.Activate()
                        X.Show()
                        showFlag = True
                        X.WindowState = FormWindowState.Maximized
                    Else : X.Hide()
                    End If
                Next
                ' Throw error if no output file exists
                If FileListBox1.Items.Count = 0 Then
                    MsgBox("No Output Files - Please Run Model!", , "Error")
                    Return
                End If
                If Not showFlag Then
                    Try
                        outFileForm.showFiles(projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & FileListBox1.SelectedItem)
                        outFileForm.MdiParent = Me
                        outFileForm.Show()
                        outFileForm.WindowState = FormWindowState.Maximized
                    Catch ex As Exception
                        ' The new form needs a file to show, so the first list entry is selected
                        ' to give SelectedItem a value.
                        outFileForm = New frmOutputFile
                        Try
                            FileListBox1.SelectedIndex = 0
                        Catch ex1 As Exception
                            FileListBox1.SelectedIndex = 0
                        End Try
                        outFileForm.showFiles(projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & FileListBox1.SelectedItem)
                        outFileForm.MdiParent = Me
                        outFileForm.Show()
                        outFileForm.WindowState = FormWindowState.Maximized
                    End Try
                End If

                ' Display Graphical Output
            Case "View Graphical Output", "Output vs. Distance"
                ' The graph needs REMFuel.csv in the active project's folder, which only exists
                ' once the model has been run.
                If Not File.Exists(projOrg.actFlderPath & "REMFuel.csv") Then
                    MsgBox("Please Run REMFuel Model to view Graphical Output.")
                Else
                    Try
                        ' Each hide or minimise has its own Try so a form that is Nothing does not
                        ' stop the others.
                        Try
                            REMChlorOutContour.WindowState = FormWindowState.Minimized
                        Catch ex As Exception
                        End Try
                        Try
                            RamForm.Hide()
                        Catch ex As Exception
                        End Try
                        ' When REMchlorOUT is Nothing or already closed, this throws and the Catch
                        ' builds it again with component names taken from RamForm.
                        REMchlorOUT.Show()
                        REMchlorOUT.WindowState = FormWindowState.Maximized
                    Catch ex As Exception
                        Dim comName() As String = RamForm.getComNames()
                        REMchlorOUT = New RamChlorOuput(projOrg, comName)
                        REMchlorOUT.MdiParent = Me
                        REMchlorOUT.Show()
                        REMchlorOUT.WindowState = FormWindowState.Maximized
                    End Try
                End If
                ' Show "2D Contour Output"
            Case "2D Contour"
                ' The contour view checks for REMChlor.csv, a different file from the one the line
                ' graph needs.
                If Not File.Exists(projOrg.actFlderPath & "REMChlor.csv") Then
                    MsgBox("Please Run REMChlor Model to view Graphical Output.")
                Else
                    Try
                        ' Minimize Other Forms
                        Try
                            REMchlorOUT.WindowState = FormWindowState.Minimized
                        Catch ex As Exception
                        End Try
                        Try
                            RamForm.Hide()
                        Catch ex As Exception
                        End Try
                        REMChlorOutContour.Show()
                        REMChlorOutContour.WindowState = FormWindowState.Maximized
                    Catch ex As Exception
                        ' Create form
                        Dim comName() As String = RamForm.getComNames
                        ' Built the same way as the line graph, from projOrg and the component
                        ' names of the input form.
                        REMChlorOutContour = New RamChlorOutCountour(projOrg, comName)
                        REMChlorOutContour.MdiParent = Me
                        REMChlorOutContour.Show()
                        REMChlorOutContour.WindowState = FormWindowState.Maximized
                    End Try
                End If
                ' Show Model Parameters Window
            Case "Model Parameters"
                ' Show Form
                Try
                    ' With no project open, RamForm is Nothing and the error is swallowed.
                    RamForm.Show()
                    RamForm.WindowState = FormWindowState.Maximized
                Catch ex As Exception
                End Try

        End Select
    End Sub

#Region " Project Methods "
    ''' <summary>
    ''' Creates a project folder and project file from a save dialog, adds it to the list and opens
    ''' it. Only type "Remfuel" is handled.
    ''' </summary>
    Public Sub projNEW(ByVal type As String)
        Dim hostFolderPath As String ' Project Folder
        Dim projFile As String
        Dim projName As String
        SaveFileDialog1.Reset()
        SaveFileDialog1.Filter = "Creates Project Folder\Project File|"
        Select Case type
            ' Create New REMFuel Project
            Case "Remfuel"
                SaveFileDialog1.Title = "New Remfuel Project"
                SaveFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath & "\Projects"
                SaveFileDialog1.DefaultExt = "rfl"
                If SaveFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
                projectType = "Remfuel"
                projFile = SaveFileDialog1.FileName
                ' Cuts the extension off the chosen name: "C:\A\Site1.rfl" becomes "C:\A\Site1",
                ' which is then created as the project folder.
                projFile = projFile.Remove(SaveFileDialog1.FileName.LastIndexOf("."), SaveFileDialog1.FileName.Length - SaveFileDialog1.FileName.LastIndexOf("."))
                Directory.CreateDirectory(projFile)
                hostFolderPath = projFile & "\"
                ' Adds the part from the last "\" onward, giving "C:\A\Site1\Site1.rfl" inside the
                ' new folder.
                projFile = projFile & SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.LastIndexOf("\"), SaveFileDialog1.FileName.Length - SaveFileDialog1.FileName.LastIndexOf("\"))
                ' The new project starts as a copy of the template; File.Copy without overwrite
                ' throws if the file already exists.
                File.Copy(Application.StartupPath & "\SystemFiles\SysProjStart.rfl", projFile)

                ' Takes the text between the last "\" and the last ".", e.g. "Site1", as the
                ' project name.
                projFile = SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.LastIndexOf("\") + 1, (SaveFileDialog1.FileName.LastIndexOf(".")) - SaveFileDialog1.FileName.LastIndexOf("\") - 1)
                
                projName = projFile
                ' Add File to Project Directory 
                mainTR.Nodes(0).Nodes.Add(projName)
                projOrg.addProject(hostFolderPath, projName, "Remfuel")

                'Attempt to open created project
                Dim projNode As TreeNode
                ' Every node with that name is selected before OpenProjNew runs, because
                ' OpenProjNew reads the selected node.
                For Each projNode In mainTR.Nodes(0).Nodes
                    If projNode.Text = projName Then
                        mainTR.SelectedNode = projNode
                        OpenProjNew(projNode, "Remfuel")
                    End If
                Next

        End Select
    End Sub

    ''' <summary>
    ''' Loads the selected mainTR project into the active-project tab, creates its input form and
    ''' points the file list at its folder.
    ''' </summary>
    Sub OpenProjNew(ByVal node As TreeNode, ByVal type As String)
        Select Case type
            Case "Remfuel"
                ' Image index 1 marks that a project is open; closeproject sets it back to 0.
                TPageActProj.ImageIndex = 1
                ' Remove Tree Nodes and Repopulate
                projOrg.ActProjTREE(actProjTREE, projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index) & mainTR.SelectedNode.Text & ".rfl", "Remfuel")
                showActProject()
                actProjTREE.ExpandAll()
                ' Selecting the first child raises AfterSelect, which runs activeProjTree_Change
                ' for that node.
                actProjTREE.SelectedNode = actProjTREE.Nodes(0).Nodes(0)

                'Open up Data Input Form
                Try
                    'openform
                    Dim tempform As RamChlorInput = New RamChlorInput(projOrg, Me)
                    tempform.MdiParent = Me
                    startPanel.Visible = False
                    ' RamForm is replaced only after the new input form was built, so a
                    ' constructor failure leaves the previous state in place.
                    RamForm = tempform
                    ' Set only once the input form exists, which closing the project uses.
                    projectType = "Remfuel"
                    tempform.Show()
                    actProjTREE.Select()
                    FileListBox1.Path = projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index)
                    Dim projectName As String = mainTR.SelectedNode.Text
                    ' For a project "Site1" the pattern becomes "Site1.inp;Site1.out;*.out;*.csv",
                    ' so the list shows the input, the outputs and the CSV results.
                    FileListBox1.Pattern = projectName + ".inp;" + projectName + ".out;*.out;*.csv"
                    showActProject()


                    'refresh toolbar to match project
                    MenuItem26.Enabled = True
                    ' Maximized only now: Mono shows a maximized child's menu as a copy of this one,
                    ' taken when it is maximized.
                    tempform.WindowState = FormWindowState.Maximized

                Catch ex As Exception
                    MsgBox(ex.Message, , "Remfuel Error")
                End Try

        End Select
    End Sub


    ''' <summary>
    ''' Saves the open project through its input form; when no child forms exist there is nothing to
    ''' save.
    ''' </summary>
    Public Sub saveProject()
        Select Case projectType
            Case "Remfuel"
                Try
                    ' Throw Error if No Child Forms Exist
                    If Me.MdiChildren.Length = 0 Then Exit Sub

                    RamForm.saveParameters()
                Catch ex As Exception
                    MsgBox(ex.Message, , "Remfuel Error")
                End Try

        End Select
    End Sub
    ''' <summary>
    ''' Copies the open project into a new folder and file, adds it to the list, closes the current
    ''' project and opens the copy.
    ''' </summary>
    Public Sub saveAS()
        Dim hostFolderPath As String ' Project Folder
        Dim projFile As String
        Dim projName As String
        Select Case projectType
            Case "Remfuel"
                ' Save Dialog Initial and Default File Type
                SaveFileDialog1.Reset()
                SaveFileDialog1.Title = "Save As ..."
                SaveFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath & "\Projects"
                SaveFileDialog1.DefaultExt = "rfl"
                SaveFileDialog1.Filter = "Creates Project Folder\Project File|*.rfl"
                If SaveFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
                SaveFileDialog1.FileName = SaveFileDialog1.FileName.Replace("/", "\")
                projFile = SaveFileDialog1.FileName
                ' Same path handling as projNEW: "C:\A\New.rfl" yields the folder "C:\A\New" and
                ' then the file "C:\A\New\New.rfl".
                projFile = projFile.Remove(SaveFileDialog1.FileName.LastIndexOf("."), SaveFileDialog1.FileName.Length - SaveFileDialog1.FileName.LastIndexOf("."))
                Directory.CreateDirectory(projFile)
                hostFolderPath = projFile & "\"
                projFile = projFile & SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.LastIndexOf("\"), SaveFileDialog1.FileName.Length - SaveFileDialog1.FileName.LastIndexOf("\"))

                ' The input form writes the current parameters to the new project file.
                RamForm.SaveAS(projFile)
                projFile = SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.LastIndexOf("\") + 1, (SaveFileDialog1.FileName.LastIndexOf(".")) - SaveFileDialog1.FileName.LastIndexOf("\") - 1)

                projName = projFile
                ' Add File to Project Directory 
                mainTR.Nodes(0).Nodes.Add(projName)
                projOrg.addProject(hostFolderPath, projName, "Remfuel")
                ' Set before closeproject, which calls the input form's closeProj.
                RamForm.saveflag = True

                ' Close and re-open Project as Modeling Project
                closeproject()

                'Attempt to open created project
                Dim projNode As TreeNode
                For Each projNode In mainTR.Nodes(0).Nodes
                    If projNode.Text = projName Then
                        mainTR.SelectedNode = projNode
                        OpenProjNew(projNode, "Remfuel")
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Writes the project list to SystemFiles\ProjectDir.pds; pending row changes are accepted
    ''' first, and FileMode.Create replaces any earlier file.
    ''' </summary>
    Public Sub saveDIR()
        XmlSchemaProj11.AcceptChanges()
        Dim schemaPath As String = System.Windows.Forms.Application.StartupPath & "\SystemFiles\ProjectDir.pds"
        Dim fileStreamobj As FileStream
        Try
            fileStreamobj = New FileStream(schemaPath, FileMode.Create)
            XmlSchemaProj11.WriteXml(fileStreamobj)
            fileStreamobj.Close()
        Catch ex As Exception
            ' The stream is still Nothing when the FileStream constructor threw, so Close is
            ' skipped then.
            If fileStreamobj IsNot Nothing Then fileStreamobj.Close()
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Closes the open project through its input form, returns to the project list, closes all
    ''' children, and ends the application when closeFlag is set.
    ''' </summary>
    Public Sub closeproject()
        ' Determine Node Type Selected and Close Project
        Select Case projectType
            Case "Remfuel"
                ' Call Save Function Here
                RamForm.senders = "ME1"
                RamForm.closeProj()
                Try
                    ' cancelFlag means the user cancelled the close: the project stays open and
                    ' closeFlag is cleared so a later Closing event runs the full path again.
                    If RamForm.cancelFlag Then
                        RamForm.cancelFlag = False
                        closeFlag = False
                        Exit Sub
                    End If

                    ' Set Projects as defualt View for files
                    TPageActProj.ImageIndex = 0

                    showMainProject()
                    startPanel.Visible = True
                    Dim X As Form
                    ' Each child is shown before it is closed; the loop covers every MDI child,
                    ' including the output and graph forms.
                    For Each X In Me.MdiChildren
                        X.Show()
                        X.Close()
                    Next
                    ' With projectType back to "None", run is disabled and the New and Open items
                    ' are enabled again.
                    projectType = "None"
                    MenuItem19.Enabled = False
                    MenuItem21.Enabled = True
                    MenuItem3.Enabled = True
                    CloseGraphicOut()
                Catch ex As Exception
                End Try

        End Select
        ' Runs even when no project was open, so the folder item is disabled either way.
        MenuItem26.Enabled = False
        ' Close Application if referred from "Close Application" Sub
        If closeFlag = True Then Application.Exit()
    End Sub

    ' Rename node in project tree
    Public Sub updatePolyTree(ByVal newName As String, ByVal oldname As String)
        ' Renames the first node whose text equals oldname, searching only the children of the
        ' first node three levels down in actProjTREE.
        Dim sectionNode As TreeNode
        For Each sectionNode In actProjTREE.Nodes(0).Nodes(0).Nodes(0).Nodes
            If sectionNode.Text = oldname Then
                sectionNode.Text = newName
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the selected mainTR project; the root or no selection makes the Parent access throw,
    ''' which shows the message.
    ''' </summary>
    Public Sub openSelectedNode()
        Try
            If mainTR.SelectedNode.Parent.Text = "REMFuel Projects" Then OpenProjNew(mainTR.SelectedNode, "Remfuel")
        Catch ex As Exception
            MsgBox("Please Select Project and Retry!", , "Error")
        End Try
    End Sub

    Public Sub openProjFile()
        OpenFileDialog1.InitialDirectory = System.Windows.Forms.Application.StartupPath & "\Projects"
        If OpenFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
        ' Mono's dialogs answer with "/" paths; the name and folder are taken apart at "\".
        OpenFileDialog1.FileName = OpenFileDialog1.FileName.Replace("/", "\")

        ' Get Project Title and Host Folder
        Dim projName As String
        Dim projFolder As String
        ' For "C:\P\Site1\Site1.rfl" the name is "Site1" and the folder, with its trailing "\", is
        ' "C:\P\Site1\".
        projName = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.LastIndexOf("\") + 1, (OpenFileDialog1.FileName.LastIndexOf(".")) - OpenFileDialog1.FileName.LastIndexOf("\") - 1)
        projFolder = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.LastIndexOf("\") + 1)

        ' Determine if REMFuel Type File 
        If OpenFileDialog1.FilterIndex = 1 Then
            XmlSchemaProj11.AcceptChanges()
            Dim datarow As DataRow

            Dim projNode As TreeNode
            With XmlSchemaProj11
                For Each datarow In .Tables(0).Rows
                    ' Columns are 0 = type, 1 = name, 2 = folder. A project already in the list is
                    ' selected and reopened instead of being added a second time. The stored folder is
                    ' compared in the all-backslash form of the dialog's answer.
                    If (datarow(0) = "Remfuel") And (datarow(1) = projName) And (CStr(datarow(2)).Replace("/", "\") = projFolder) Then
                        'Attempt to open created project
                        For Each projNode In Me.mainTR.Nodes(0).Nodes
                            If projNode.Text = projName Then
                                Me.mainTR.SelectedNode = projNode
                                Me.openSelectedNode()
                                Me.projectType = "Remfuel"
                                Exit Sub
                            End If
                        Next
                    End If
                Next
            End With
            ' No matching row was found, so the project is added to the list and tree, selected,
            ' and opened.
            projOrg.addProject(projFolder, projName, "Remfuel")
            mainTR.SelectedNode = mainTR.Nodes(0).Nodes.Add(projName)
            Me.openSelectedNode()
            projectType = "Remfuel"


        End If
    End Sub

#End Region

    ''' <summary>
    ''' Replaces whatever page is at index 0 with the active-project page; the control must hold
    ''' exactly one page.
    ''' </summary>
    Public Sub showActProject()
        ' Remove Page 1
        ' Focus leaves the page first: Mono fails to remove a page that holds the focus.
        mainTabCTL.Select()
        mainTabCTL.TabPages.RemoveAt(0)
        mainTabCTL.TabPages.Add(TPageActProj)

    End Sub

    ''' <summary>
    ''' The reverse swap, putting the projects page back after a project is closed.
    ''' </summary>
    Public Sub showMainProject()
        mainTabCTL.Select()
        mainTabCTL.TabPages.RemoveAt(0)
        mainTabCTL.TabPages.Add(TPageProj)
    End Sub
 
    ''' <summary>
    ''' Creates a project from the NewProject dialog: with RadioButton2 checked, an existing project
    ''' file (TextBox4 folder plus TextBox3 name) is copied; otherwise the template is copied.
    ''' TextBox2 is the new folder and TextBox1 the new name.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' create new file and add it to the list of projects
        Dim newProjectForm As New VleachGUI.NewProject(projOrg.getDataset)
        ' Add to ListBox if OK result
        If newProjectForm.ShowDialog = DialogResult.OK Then
            If newProjectForm.RadioButton2.Checked Then
                Try
                    Directory.CreateDirectory(newProjectForm.TextBox2.Text)
                    ' The folder text is joined straight to the name, so it must end with "\";
                    ' overwrite is True, so an existing file of that name is replaced.
                    File.Copy(newProjectForm.TextBox4.Text & newProjectForm.TextBox3.Text & ".rfl", newProjectForm.TextBox2.Text & newProjectForm.TextBox1.Text & ".rfl", True)
                    Dim projNode As TreeNode
                    ' The tree node is added and selected before opening, because OpenProjNew
                    ' reads the selected node.
                    projNode = mainTR.Nodes(0).Nodes.Add(newProjectForm.TextBox1.Text)
                    projOrg.addProject(newProjectForm.TextBox2.Text, newProjectForm.TextBox1.Text, "Remfuel")
                    mainTR.SelectedNode = projNode
                    OpenProjNew(projNode, "Remfuel")
                Catch ex As Exception
                    MsgBox(ex.Message, , "Error Creating Project")
                End Try
            Else
                Try
                    Directory.CreateDirectory(newProjectForm.TextBox2.Text)
                    File.Copy(Application.StartupPath & "\SystemFiles\SysProjStart.rfl", newProjectForm.TextBox2.Text & newProjectForm.TextBox1.Text & ".rfl", True)
                    Dim projNode As TreeNode
                    projNode = mainTR.Nodes(0).Nodes.Add(newProjectForm.TextBox1.Text)
                    projOrg.addProject(newProjectForm.TextBox2.Text, newProjectForm.TextBox1.Text, "Remfuel")
                    mainTR.SelectedNode = projNode
                    OpenProjNew(projNode, "Remfuel")
                Catch ex As Exception
                    MsgBox(ex.Message, , "Error Creating Project")
                End Try
            End If
        End If
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        projNEW("Remfuel")
    End Sub


    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        saveProject()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        saveAS()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        openSelectedNode()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        ' Open About REMFuel Form 
        Dim tempform As New VleachGUI.FrmAbout
        tempform.Show()
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' Any failure in building the path or starting Notepad is ignored.
        On Error Resume Next
        ' Build the file's path
        Dim filePath As String = projOrg.actRetrievePath()
        ' actRetrievePath returns a file path; everything after the last "\" is cut off to leave
        ' the folder.
        filePath = filePath.Substring(0, filePath.LastIndexOf("\") + 1)

        'Start NotePad
        Dim quote As String = ControlChars.Quote
        ' Quotes keep a path with spaces as one argument to Notepad.
        filePath = quote & filePath & FileListBox1.SelectedItem & quote
        Process.Start("NotePad.EXE", filePath)
    End Sub

    ''' <summary>
    ''' Deletes the selected project's folder from disk and removes it from the list, tree and
    ''' dataset after a Yes answer.
    ''' </summary>
    Private Sub MenuItem16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        ' Delete Project Directory Associated with node
        Dim projName As String
        Dim result As DialogResult

        Try
            ' The root node has no parent, so reading Parent.Text throws and the handler exits
            ' without deleting anything.
            projName = mainTR.SelectedNode.Parent.Text
        Catch ex As Exception
            Exit Sub
        End Try

        projName = mainTR.SelectedNode.Text
        result = MsgBox("Delete " & projName & " Project Files", MsgBoxStyle.YesNo, "Project Delete")
        If result = DialogResult.Yes Then
            Dim datarow As DataRow
            With XmlSchemaProj11
                For Each datarow In .Tables(0).Rows
                    ' A row must match both the name and the folder, so two projects with the same
                    ' name in different folders are told apart.
                    If (datarow(1) = projName) AndAlso (datarow(2) = projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index)) Then
                        ' Delete Folder Associated with Project
                        Dim projFolder As String = datarow(2)
                        ' Drops the trailing "\": "C:\P\Site1\" becomes "C:\P\Site1" for
                        ' Directory.Delete.
                        projFolder = projFolder.Substring(0, projFolder.Length - 1)
                        Try
                            ' Moves the process's working directory to the program folder so it
                            ' does not sit inside the folder being deleted.
                            System.IO.Directory.SetCurrentDirectory(System.Windows.Forms.Application.StartupPath)
                            System.IO.Directory.Delete(projFolder, True)
                        Catch ex As Exception
                            MsgBox(ex.Message, , "Error")
                        End Try
                        ' Update Project Directory
                        projOrg.del(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index)
                        datarow.Delete()
                        mainTR.SelectedNode.Remove()
                        Exit Sub
                    End If
                Next
            End With
            ' Reached only when no row matched both the name and the folder.
            MsgBox("Error Deleting From Project List")
        End If
    End Sub


    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        closeproject()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        'Save and close current project and close application 
        Me.closeproject()
        ' A project left open means the user cancelled its close: the program stays.
        If projectType = "Remfuel" Then Exit Sub
        saveDIR()
        ' With closeFlag still False, the Closing handler saves the list again, cancels, and calls
        ' closeproject; since no project is open, that sets closeFlag True and exits.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Runs the model through the input form and refreshes the file list so new output files
    ''' appear.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Select Case projectType

            Case "Remfuel"
                'Run Model here
                RamForm.RunRamChlor()

                FileListBox1.Refresh()
        End Select

    End Sub

    ' Remove project from listing
    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim projName As String
        Dim result As DialogResult

        Try
            projName = mainTR.SelectedNode.Parent.Text
        Catch ex As Exception
            Exit Sub
        End Try

        projName = mainTR.SelectedNode.Text
        result = MsgBox("Remove " & projName & " Project from Project Directory", MsgBoxStyle.YesNo, "Remove Project")
        If result = DialogResult.Yes Then
            Dim datarow As DataRow
            With XmlSchemaProj11
                For Each datarow In .Tables(0).Rows
                    If (datarow(1) = projName) AndAlso (datarow(2) = projOrg.retrievePath(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index)) Then
                        ' Update Project Directory
                        projOrg.del(mainTR.SelectedNode.Parent.Index, mainTR.SelectedNode.Index)
                        datarow.Delete()
                        mainTR.SelectedNode.Remove()
                        ' Accepting changes commits the row deletion to the dataset right away.
                        XmlSchemaProj11.AcceptChanges()
                        Exit Sub
                    End If
                Next
            End With
            MsgBox("Error Deleting From Project List")
        End If

    End Sub

    ' Open Existing File and Include In ProjectDir.xml
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        openProjFile()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        ' Open in EXCEL
        Try
            Dim quote As String = ControlChars.Quote
            ' Builds the folder the same way as MenuItem15; Process.Start throws when "EXCEL"
            ' cannot be found, which shows the message.
            Dim filePath As String = projOrg.actRetrievePath()
            filePath = filePath.Substring(0, filePath.LastIndexOf("\") + 1)
            filePath = filePath & FileListBox1.SelectedItem
            filePath = quote & filePath & quote
            Process.Start("EXCEL", filePath)
        Catch ex As Exception
            MsgBox("Error: Unable to create Excel Application", , "Error")
        End Try
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim folderPath As String
        Select Case projectType

            Case "Remfuel"
                ' With a project open, its folder is shown; otherwise the Projects folder under
                ' the program is shown.
                folderPath = projOrg.actFlderPath

            Case Else
                folderPath = System.Windows.Forms.Application.StartupPath & "\Projects"

        End Select
        ' Quoted and without the closing backslash, which Mono's argument parser takes for an escape.
        Process.Start("IEXPLORE.EXE", ControlChars.Quote & folderPath.TrimEnd("\"c) & ControlChars.Quote)
    End Sub

    ''' <summary>
    ''' Shows the name and folder of the first list row whose name matches the selected node; Label8
    ''' is what Button1 opens.
    ''' </summary>
    Private Sub mainTR_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles mainTR.AfterSelect
        ' Set Rows in Data Set and find project Data
        Me.XmlSchemaProj11.AcceptChanges()
        Dim datarow As DataRow
        Select Case mainTR.SelectedNode.Text
            ' The root has no project, so both labels are cleared; Button1 then asks the user to
            ' select a project.
            Case "REMFuel Projects"
                Label7.Text = ""
                Label8.Text = ""
            Case Else
                With XmlSchemaProj11
                    For Each datarow In .Tables(0).Rows
                        If datarow(1) = mainTR.SelectedNode.Text Then
                            Label7.Text = datarow(1)
                            Label8.Text = datarow(2)
                            Exit Sub
                        End If
                    Next
                End With
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Empty while the root is selected or when no row matched the selected name.
        If Label8.Text = "" Then
            MsgBox("Please Select a Project", , "REMFuel")
            Exit Sub
        End If
        Dim projFolder As String
        projFolder = Label8.Text
        Process.Start("IEXPLORE.EXE", ControlChars.Quote & projFolder.TrimEnd("\"c) & ControlChars.Quote)
    End Sub


    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        'show user's manual
        Try
            ' Opened through the shell's file association, so whichever program handles .pdf files
            ' starts.
            System.Diagnostics.Process.Start(Application.StartupPath & "\UserManuals\REMFuelUserManual.pdf")
        Catch ex As Exception
            MsgBox("Couldn't Start Adobe Reader", , "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as MenuItem3_Click, reached from a different menu item.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ' create new file and add it to the list of projects
        Dim projLokControl As New VleachGUI.NewProject(projOrg.getDataset)
        ' Add to ListBox if OK result
        If projLokControl.ShowDialog = DialogResult.OK Then
            If projLokControl.RadioButton2.Checked Then
                Try
                    Directory.CreateDirectory(projLokControl.TextBox2.Text)
                    File.Copy(projLokControl.TextBox4.Text & projLokControl.TextBox3.Text & ".rfl", projLokControl.TextBox2.Text & projLokControl.TextBox1.Text & ".rfl", True)
                    Dim projNode As TreeNode
                    projNode = mainTR.Nodes(0).Nodes.Add(projLokControl.TextBox1.Text)
                    projOrg.addProject(projLokControl.TextBox2.Text, projLokControl.TextBox1.Text, "Remfuel")
                    mainTR.SelectedNode = projNode
                    OpenProjNew(projNode, "Remfuel")
                Catch ex As Exception
                    MsgBox(ex.Message, , "Error Creating Project")
                End Try
            Else
                Try
                    Directory.CreateDirectory(projLokControl.TextBox2.Text)
                    File.Copy(Application.StartupPath & "\SystemFiles\SysProjStart.rfl", projLokControl.TextBox2.Text & projLokControl.TextBox1.Text & ".rfl", True)
                    Dim projNode As TreeNode
                    projNode = mainTR.Nodes(0).Nodes.Add(projLokControl.TextBox1.Text)
                    projOrg.addProject(projLokControl.TextBox2.Text, projLokControl.TextBox1.Text, "Remfuel")
                    mainTR.SelectedNode = projNode
                    OpenProjNew(projNode, "Remfuel")
                Catch ex As Exception
                    MsgBox(ex.Message, , "Error Creating Project")
                End Try
            End If
        End If
    End Sub

    Private Sub MenuItem4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Try
            ' Opened through the shell's file association for .chm files.
            System.Diagnostics.Process.Start(Application.StartupPath & "\REMFuel Help.chm")
        Catch ex As Exception
            MsgBox("Couldn't Start Help File", , "Error")
        End Try
    End Sub
End Class
