' Keeps a list of projects in a DataSet that is read from and written to an XML file under the
' startup folder. It mirrors that list into two trees: MainTREE shows project names, and pathTree
' holds the file paths at the same positions. The constructor loads the file, seeds three default
' projects and exits the application on a first run, and otherwise fills both trees. ActProjTREE
' builds the navigation tree for the active project and records its path, folder and name, which
' the actRetrieve functions return. retrievePath and del work by index on pathTree alone, so
' callers must keep MainTREE in step themselves.
Imports System.IO
Public Class ProjectOrg
    Public MainTREE As New TreeView
    Private ds1 As DataSet
    Public pathTree As New TreeView
    Public actTREE As TreeView
    Public actPathTREE As New TreeView
    Public actPath As String
    Public actName As String
    Public actFlderPath As String
    Public vleachCT As Integer
    Public pestanCT As Integer
    ''' <summary>
    ''' load_dataset must run first, because it fills ds1 and adds the root nodes that loadTree and
    ''' addProject index as node 0.
    ''' </summary>
    Public Sub New(ByVal mainTR As TreeView, ByVal ds As DataSet)
        MainTREE = mainTR
        ds1 = ds
        Me.load_dataset()
        ' A first column of "INIT" in the first row marks a first run. A list that could not be
        ' read holds no row, and the program starts with no projects.
        If ds1.Tables(0).Rows.Count > 0 AndAlso ds1.Tables(0).Rows(0).Item(0) = "INIT" Then
            ds1.Tables(0).Clear()
            ds1.AcceptChanges()
            ' Each call adds a row and a pathTree node. saveDIR then writes the rows, and the
            ' application exits, so the trees are rebuilt from the file on the next start.
            Me.addProject(Application.StartupPath & "\Projects\RemFuel\", "REMFuel", "Remfuel")
            Me.addProject(Application.StartupPath & "\Projects\Tutorial 1\", "Tutorial 1", "Remfuel")
            Me.addProject(Application.StartupPath & "\Projects\Tutorial 2\", "Tutorial 2", "Remfuel")
            saveDIR()
            ds1.AcceptChanges()
            MsgBox("REMFuel Initialization Complete. Please restart Application!", MsgBoxStyle.OkOnly, "REMFuel")
            Application.Exit()
        End If
        Me.loadTree()
    End Sub
    Public Sub load_dataset()
        Dim fr As String = Application.StartupPath & "\SystemFiles\ProjectDir.pds"
        Dim fs As Stream = Nothing

        Try
            fs = New FileStream(fr, FileMode.Open, FileAccess.Read)
            ' Clearing first keeps rows from an earlier read out of the set. If the read fails,
            ' the error is shown and the set stays empty.
            ds1.Clear()
            ds1.ReadXml(fs)
            fs.Close()
        Catch ex As Exception
            If fs IsNot Nothing Then
                fs.Close()
            End If
            MsgBox(ex.Message, , "Error")
        End Try

        ' The roots are added even after a failed read, so Nodes.Item(0) exists for the later
        ' calls.
        Me.MainTREE.Nodes.Add("REMFuel Projects")
        Me.pathTree.Nodes.Add("REMFuel Projects")
    End Sub

    Public Sub loadTree()
        Dim rowx As DataRow
        ' Column 1 holds the name and column 2 the path, matching the order addProject writes. Row
        ' i therefore sits at child i in both trees.
        For Each rowx In ds1.Tables(0).Rows
            Me.MainTREE.Nodes.Item(0).Nodes.Add(rowx(1))
            Me.pathTree.Nodes.Item(0).Nodes.Add(rowx(2))
        Next
    End Sub
    Public Sub ActProjTREE(ByVal TR As TreeView, ByVal path As String, ByVal Type As String)
        Dim name, flder As String
        Select Case Type
            Case "Remfuel"
                actPath = path
                ' For example, "C:\P\a\proj.xml" gives the folder "C:\P\a\" and the name "proj". A
                ' file name with no dot makes the second Substring throw.
                flder = path.Substring(0, path.LastIndexOf("\"))
                actFlderPath = flder & "\"
                name = path.Substring(path.LastIndexOf("\") + 1)
                name = name.Substring(0, name.LastIndexOf("."))
                actName = name
                actTREE = TR
                actTREE.Nodes.Clear()
                actTREE.Nodes.Add("Project: " & name)
                ' Child 1 of the root is "View Model Results", and its child 1 holds the "Output
                ' vs. Distance" node.
                actTREE.Nodes.Item(0).Nodes.Add("Model Parameters")
                actTREE.Nodes.Item(0).Nodes.Add("View Model Results")
                actTREE.Nodes.Item(0).Nodes.Item(1).Nodes.Add("View File Output")
                actTREE.Nodes.Item(0).Nodes.Item(1).Nodes.Add("View Graphical Output")
                actTREE.Nodes.Item(0).Nodes.Item(1).Nodes.Item(1).Nodes.Add("Output vs. Distance")

        End Select
    End Sub
    Public Function actRetrievePath() As String
        Return actPath
    End Function
    Public Function actRetrieveName() As String
        Return actName
    End Function
    Public Function actRetrieveFlderPath() As String
        Return actFlderPath
    End Function

    Public Function retrievePath(ByVal rootIDX As Integer, ByVal itemIDX As Integer) As String
        Return Me.pathTree.Nodes(rootIDX).Nodes(itemIDX).Text
    End Function
    Public Sub del(ByVal rootIDX As Integer, ByVal itemIDX As Integer)
        Me.pathTree.Nodes(rootIDX).Nodes(itemIDX).Remove()
    End Sub
    Public Sub addProject(ByVal filename As String, ByVal projname As String, ByVal type As String)
        ' The array has three elements (indices 0 to 2), in the column order that loadTree reads.
        ' Any type other than "Remfuel" adds nothing.
        Dim strArray(2) As String
        Select Case type
            Case "Remfuel"
                strArray(0) = "Remfuel"
                strArray(1) = projname
                strArray(2) = filename
                ds1.Tables(0).LoadDataRow(strArray, True)
                pathTree.Nodes(0).Nodes.Add(filename)
        End Select

    End Sub

    Public Function getDataset() As DataSet
        Return ds1
    End Function

    Public Sub saveDIR()
        ' Marking the rows unchanged keeps WriteXml from writing any pending-change state.
        ds1.AcceptChanges()
        Dim fr As String = Application.StartupPath & "\SystemFiles\ProjectDir.pds"
        Dim fs As FileStream = Nothing
        Try
            fs = New FileStream(fr, FileMode.OpenOrCreate)
            ds1.WriteXml(fs)
            fs.Close()
        Catch ex As Exception
            If fs IsNot Nothing Then
                fs.Close()
            End If
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub
End Class
