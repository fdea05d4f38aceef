''' <summary>
''' Typed DataSet of the project list, saved as SystemFiles\ProjectDir.pds: table Project with the
''' columns type, name and folder, in the order the code reads them (0 = type, 1 = name, 2 = folder).
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Public Class XMLSchemaProj1
    Inherits Global.System.Data.DataSet

    Public ReadOnly Project As New Global.System.Data.DataTable("Project")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "XMLSchemaProj1"
        Me.Project.Columns.Add("Type", GetType(String))
        Me.Project.Columns.Add("Name", GetType(String))
        Me.Project.Columns.Add("Folder", GetType(String))
        Me.Tables.Add(Me.Project)
    End Sub
End Class
