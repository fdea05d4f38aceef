'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("XMLSchemaRemFuelINIT"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class XMLSchemaRemFuelINIT
    Inherits Global.System.Data.DataSet
    
    Private tableOutXYZ As OutXYZDataTable
    
    Private tableRateConst As RateConstDataTable
    
    Private tableCompound As CompoundDataTable
    
    Private tableREMFuel As REMFuelDataTable
    
    Private tableRefTable As RefTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("OutXYZ")) Is Nothing) Then
                MyBase.Tables.Add(New OutXYZDataTable(ds.Tables("OutXYZ")))
            End If
            If (Not (ds.Tables("RateConst")) Is Nothing) Then
                MyBase.Tables.Add(New RateConstDataTable(ds.Tables("RateConst")))
            End If
            If (Not (ds.Tables("Compound")) Is Nothing) Then
                MyBase.Tables.Add(New CompoundDataTable(ds.Tables("Compound")))
            End If
            If (Not (ds.Tables("REMFuel")) Is Nothing) Then
                MyBase.Tables.Add(New REMFuelDataTable(ds.Tables("REMFuel")))
            End If
            If (Not (ds.Tables("RefTable")) Is Nothing) Then
                MyBase.Tables.Add(New RefTableDataTable(ds.Tables("RefTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OutXYZ() As OutXYZDataTable
        Get
            Return Me.tableOutXYZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RateConst() As RateConstDataTable
        Get
            Return Me.tableRateConst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Compound() As CompoundDataTable
        Get
            Return Me.tableCompound
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REMFuel() As REMFuelDataTable
        Get
            Return Me.tableREMFuel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RefTable() As RefTableDataTable
        Get
            Return Me.tableRefTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As XMLSchemaRemFuelINIT = CType(MyBase.Clone,XMLSchemaRemFuelINIT)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("OutXYZ")) Is Nothing) Then
                MyBase.Tables.Add(New OutXYZDataTable(ds.Tables("OutXYZ")))
            End If
            If (Not (ds.Tables("RateConst")) Is Nothing) Then
                MyBase.Tables.Add(New RateConstDataTable(ds.Tables("RateConst")))
            End If
            If (Not (ds.Tables("Compound")) Is Nothing) Then
                MyBase.Tables.Add(New CompoundDataTable(ds.Tables("Compound")))
            End If
            If (Not (ds.Tables("REMFuel")) Is Nothing) Then
                MyBase.Tables.Add(New REMFuelDataTable(ds.Tables("REMFuel")))
            End If
            If (Not (ds.Tables("RefTable")) Is Nothing) Then
                MyBase.Tables.Add(New RefTableDataTable(ds.Tables("RefTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOutXYZ = CType(MyBase.Tables("OutXYZ"),OutXYZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutXYZ) Is Nothing) Then
                Me.tableOutXYZ.InitVars
            End If
        End If
        Me.tableRateConst = CType(MyBase.Tables("RateConst"),RateConstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRateConst) Is Nothing) Then
                Me.tableRateConst.InitVars
            End If
        End If
        Me.tableCompound = CType(MyBase.Tables("Compound"),CompoundDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompound) Is Nothing) Then
                Me.tableCompound.InitVars
            End If
        End If
        Me.tableREMFuel = CType(MyBase.Tables("REMFuel"),REMFuelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREMFuel) Is Nothing) Then
                Me.tableREMFuel.InitVars
            End If
        End If
        Me.tableRefTable = CType(MyBase.Tables("RefTable"),RefTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefTable) Is Nothing) Then
                Me.tableRefTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XMLSchemaRemFuelINIT"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/XMLSchemaRemFuelINIT.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOutXYZ = New OutXYZDataTable()
        MyBase.Tables.Add(Me.tableOutXYZ)
        Me.tableRateConst = New RateConstDataTable()
        MyBase.Tables.Add(Me.tableRateConst)
        Me.tableCompound = New CompoundDataTable()
        MyBase.Tables.Add(Me.tableCompound)
        Me.tableREMFuel = New REMFuelDataTable()
        MyBase.Tables.Add(Me.tableREMFuel)
        Me.tableRefTable = New RefTableDataTable()
        MyBase.Tables.Add(Me.tableRefTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOutXYZ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRateConst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompound() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREMFuel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRefTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub OutXYZRowChangeEventHandler(ByVal sender As Object, ByVal e As OutXYZRowChangeEvent)
    
    Public Delegate Sub RateConstRowChangeEventHandler(ByVal sender As Object, ByVal e As RateConstRowChangeEvent)
    
    Public Delegate Sub CompoundRowChangeEventHandler(ByVal sender As Object, ByVal e As CompoundRowChangeEvent)
    
    Public Delegate Sub REMFuelRowChangeEventHandler(ByVal sender As Object, ByVal e As REMFuelRowChangeEvent)
    
    Public Delegate Sub RefTableRowChangeEventHandler(ByVal sender As Object, ByVal e As RefTableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OutXYZDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnnx As Global.System.Data.DataColumn
        
        Private columnxMin As Global.System.Data.DataColumn
        
        Private columnxMax As Global.System.Data.DataColumn
        
        Private columnny As Global.System.Data.DataColumn
        
        Private columnyMin As Global.System.Data.DataColumn
        
        Private columnyMax As Global.System.Data.DataColumn
        
        Private columnnz As Global.System.Data.DataColumn
        
        Private columnzMin As Global.System.Data.DataColumn
        
        Private columnzMax As Global.System.Data.DataColumn
        
        Private columnnt As Global.System.Data.DataColumn
        
        Private columntMin As Global.System.Data.DataColumn
        
        Private columntMax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OutXYZ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OutXYZRow
            Get
                Return CType(Me.Rows(index),OutXYZRow)
            End Get
        End Property
        
        Public Event OutXYZRowChanging As OutXYZRowChangeEventHandler
        
        Public Event OutXYZRowChanged As OutXYZRowChangeEventHandler
        
        Public Event OutXYZRowDeleting As OutXYZRowChangeEventHandler
        
        Public Event OutXYZRowDeleted As OutXYZRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOutXYZRow(ByVal row As OutXYZRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOutXYZRow(ByVal Name As String, ByVal nx As Long, ByVal xMin As Double, ByVal xMax As Double, ByVal ny As Long, ByVal yMin As Double, ByVal yMax As Double, ByVal nz As Long, ByVal zMin As Double, ByVal zMax As Double, ByVal nt As Long, ByVal tMin As Double, ByVal tMax As Double) As OutXYZRow
            Dim rowOutXYZRow As OutXYZRow = CType(Me.NewRow,OutXYZRow)
            Dim columnValuesArray() As Object = New Object() {Name, nx, xMin, xMax, ny, yMin, yMax, nz, zMin, zMax, nt, tMin, tMax}
            rowOutXYZRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOutXYZRow)
            Return rowOutXYZRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OutXYZDataTable = CType(MyBase.Clone,OutXYZDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OutXYZDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnnx = MyBase.Columns("nx")
            Me.columnxMin = MyBase.Columns("xMin")
            Me.columnxMax = MyBase.Columns("xMax")
            Me.columnny = MyBase.Columns("ny")
            Me.columnyMin = MyBase.Columns("yMin")
            Me.columnyMax = MyBase.Columns("yMax")
            Me.columnnz = MyBase.Columns("nz")
            Me.columnzMin = MyBase.Columns("zMin")
            Me.columnzMax = MyBase.Columns("zMax")
            Me.columnnt = MyBase.Columns("nt")
            Me.columntMin = MyBase.Columns("tMin")
            Me.columntMax = MyBase.Columns("tMax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnnx = New Global.System.Data.DataColumn("nx", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnx)
            Me.columnxMin = New Global.System.Data.DataColumn("xMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxMin)
            Me.columnxMax = New Global.System.Data.DataColumn("xMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxMax)
            Me.columnny = New Global.System.Data.DataColumn("ny", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnny)
            Me.columnyMin = New Global.System.Data.DataColumn("yMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyMin)
            Me.columnyMax = New Global.System.Data.DataColumn("yMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyMax)
            Me.columnnz = New Global.System.Data.DataColumn("nz", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnz)
            Me.columnzMin = New Global.System.Data.DataColumn("zMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzMin)
            Me.columnzMax = New Global.System.Data.DataColumn("zMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzMax)
            Me.columnnt = New Global.System.Data.DataColumn("nt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnt)
            Me.columntMin = New Global.System.Data.DataColumn("tMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMin)
            Me.columntMax = New Global.System.Data.DataColumn("tMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMax)
            Me.columnName.AllowDBNull = false
            Me.columnnx.AllowDBNull = false
            Me.columnxMin.AllowDBNull = false
            Me.columnxMax.AllowDBNull = false
            Me.columnny.AllowDBNull = false
            Me.columnyMin.AllowDBNull = false
            Me.columnyMax.AllowDBNull = false
            Me.columnnz.AllowDBNull = false
            Me.columnzMin.AllowDBNull = false
            Me.columnzMax.AllowDBNull = false
            Me.columnnt.AllowDBNull = false
            Me.columntMin.AllowDBNull = false
            Me.columntMax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOutXYZRow() As OutXYZRow
            Return CType(Me.NewRow,OutXYZRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OutXYZRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OutXYZRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OutXYZRowChanged(Me, New OutXYZRowChangeEvent(CType(e.Row,OutXYZRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OutXYZRowChanging(Me, New OutXYZRowChangeEvent(CType(e.Row,OutXYZRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OutXYZRowDeleted(Me, New OutXYZRowChangeEvent(CType(e.Row,OutXYZRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OutXYZRowDeleting(Me, New OutXYZRowChangeEvent(CType(e.Row,OutXYZRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOutXYZRow(ByVal row As OutXYZRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OutXYZDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OutXYZRow
        Inherits Global.System.Data.DataRow
        
        Private tableOutXYZ As OutXYZDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutXYZ = CType(Me.Table,OutXYZDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableOutXYZ.NameColumn),String)
            End Get
            Set
                Me(Me.tableOutXYZ.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nx() As Long
            Get
                Return CType(Me(Me.tableOutXYZ.nxColumn),Long)
            End Get
            Set
                Me(Me.tableOutXYZ.nxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xMin() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.xMinColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.xMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xMax() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.xMaxColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.xMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ny() As Long
            Get
                Return CType(Me(Me.tableOutXYZ.nyColumn),Long)
            End Get
            Set
                Me(Me.tableOutXYZ.nyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yMin() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.yMinColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.yMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yMax() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.yMaxColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.yMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nz() As Long
            Get
                Return CType(Me(Me.tableOutXYZ.nzColumn),Long)
            End Get
            Set
                Me(Me.tableOutXYZ.nzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zMin() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.zMinColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.zMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zMax() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.zMaxColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.zMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nt() As Long
            Get
                Return CType(Me(Me.tableOutXYZ.ntColumn),Long)
            End Get
            Set
                Me(Me.tableOutXYZ.ntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tMin() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.tMinColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.tMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tMax() As Double
            Get
                Return CType(Me(Me.tableOutXYZ.tMaxColumn),Double)
            End Get
            Set
                Me(Me.tableOutXYZ.tMaxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RateConstDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnComponent As Global.System.Data.DataColumn
        
        Private columnFamily As Global.System.Data.DataColumn
        
        Private columnZone As Global.System.Data.DataColumn
        
        Private columnTimePeriod As Global.System.Data.DataColumn
        
        Private columnRateConstant As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RateConst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComponentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComponent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateConstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateConstant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RateConstRow
            Get
                Return CType(Me.Rows(index),RateConstRow)
            End Get
        End Property
        
        Public Event RateConstRowChanging As RateConstRowChangeEventHandler
        
        Public Event RateConstRowChanged As RateConstRowChangeEventHandler
        
        Public Event RateConstRowDeleting As RateConstRowChangeEventHandler
        
        Public Event RateConstRowDeleted As RateConstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRateConstRow(ByVal row As RateConstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRateConstRow(ByVal Component As String, ByVal Family As String, ByVal Zone As Integer, ByVal TimePeriod As Integer, ByVal RateConstant As Double) As RateConstRow
            Dim rowRateConstRow As RateConstRow = CType(Me.NewRow,RateConstRow)
            Dim columnValuesArray() As Object = New Object() {Component, Family, Zone, TimePeriod, RateConstant}
            rowRateConstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRateConstRow)
            Return rowRateConstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RateConstDataTable = CType(MyBase.Clone,RateConstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RateConstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComponent = MyBase.Columns("Component")
            Me.columnFamily = MyBase.Columns("Family")
            Me.columnZone = MyBase.Columns("Zone")
            Me.columnTimePeriod = MyBase.Columns("TimePeriod")
            Me.columnRateConstant = MyBase.Columns("RateConstant")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComponent = New Global.System.Data.DataColumn("Component", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComponent)
            Me.columnFamily = New Global.System.Data.DataColumn("Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamily)
            Me.columnZone = New Global.System.Data.DataColumn("Zone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZone)
            Me.columnTimePeriod = New Global.System.Data.DataColumn("TimePeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimePeriod)
            Me.columnRateConstant = New Global.System.Data.DataColumn("RateConstant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateConstant)
            Me.columnComponent.AllowDBNull = false
            Me.columnFamily.AllowDBNull = false
            Me.columnZone.AllowDBNull = false
            Me.columnTimePeriod.AllowDBNull = false
            Me.columnRateConstant.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRateConstRow() As RateConstRow
            Return CType(Me.NewRow,RateConstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RateConstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RateConstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RateConstRowChanged(Me, New RateConstRowChangeEvent(CType(e.Row,RateConstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RateConstRowChanging(Me, New RateConstRowChangeEvent(CType(e.Row,RateConstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RateConstRowDeleted(Me, New RateConstRowChangeEvent(CType(e.Row,RateConstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RateConstRowDeleting(Me, New RateConstRowChangeEvent(CType(e.Row,RateConstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRateConstRow(ByVal row As RateConstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RateConstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RateConstRow
        Inherits Global.System.Data.DataRow
        
        Private tableRateConst As RateConstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRateConst = CType(Me.Table,RateConstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component() As String
            Get
                Return CType(Me(Me.tableRateConst.ComponentColumn),String)
            End Get
            Set
                Me(Me.tableRateConst.ComponentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Family() As String
            Get
                Return CType(Me(Me.tableRateConst.FamilyColumn),String)
            End Get
            Set
                Me(Me.tableRateConst.FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zone() As Integer
            Get
                Return CType(Me(Me.tableRateConst.ZoneColumn),Integer)
            End Get
            Set
                Me(Me.tableRateConst.ZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimePeriod() As Integer
            Get
                Return CType(Me(Me.tableRateConst.TimePeriodColumn),Integer)
            End Get
            Set
                Me(Me.tableRateConst.TimePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateConstant() As Double
            Get
                Return CType(Me(Me.tableRateConst.RateConstantColumn),Double)
            End Get
            Set
                Me(Me.tableRateConst.RateConstantColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CompoundDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnczero As Global.System.Data.DataColumn
        
        Private columntzeromass As Global.System.Data.DataColumn
        
        Private columnrates As Global.System.Data.DataColumn
        
        Private columnretard As Global.System.Data.DataColumn
        
        Private columnYield21 As Global.System.Data.DataColumn
        
        Private columnIreact As Global.System.Data.DataColumn
        
        Private columnDName As Global.System.Data.DataColumn
        
        Private columnKoc As Global.System.Data.DataColumn
        
        Private columnRefCName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Compound"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property czeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnczero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tzeromassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntzeromass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ratesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yield21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYield21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IreactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIreact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefCNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefCName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompoundRow
            Get
                Return CType(Me.Rows(index),CompoundRow)
            End Get
        End Property
        
        Public Event CompoundRowChanging As CompoundRowChangeEventHandler
        
        Public Event CompoundRowChanged As CompoundRowChangeEventHandler
        
        Public Event CompoundRowDeleting As CompoundRowChangeEventHandler
        
        Public Event CompoundRowDeleted As CompoundRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompoundRow(ByVal row As CompoundRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompoundRow(ByVal ID As Long, ByVal Name As String, ByVal czero As Double, ByVal tzeromass As Double, ByVal rates As Double, ByVal retard As Double, ByVal Yield21 As Double, ByVal Ireact As Long, ByVal DName As String, ByVal Koc As Double, ByVal RefCName As String) As CompoundRow
            Dim rowCompoundRow As CompoundRow = CType(Me.NewRow,CompoundRow)
            Dim columnValuesArray() As Object = New Object() {ID, Name, czero, tzeromass, rates, retard, Yield21, Ireact, DName, Koc, RefCName}
            rowCompoundRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompoundRow)
            Return rowCompoundRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompoundDataTable = CType(MyBase.Clone,CompoundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompoundDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnczero = MyBase.Columns("czero")
            Me.columntzeromass = MyBase.Columns("tzeromass")
            Me.columnrates = MyBase.Columns("rates")
            Me.columnretard = MyBase.Columns("retard")
            Me.columnYield21 = MyBase.Columns("Yield21")
            Me.columnIreact = MyBase.Columns("Ireact")
            Me.columnDName = MyBase.Columns("DName")
            Me.columnKoc = MyBase.Columns("Koc")
            Me.columnRefCName = MyBase.Columns("RefCName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnczero = New Global.System.Data.DataColumn("czero", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczero)
            Me.columntzeromass = New Global.System.Data.DataColumn("tzeromass", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntzeromass)
            Me.columnrates = New Global.System.Data.DataColumn("rates", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrates)
            Me.columnretard = New Global.System.Data.DataColumn("retard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretard)
            Me.columnYield21 = New Global.System.Data.DataColumn("Yield21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield21)
            Me.columnIreact = New Global.System.Data.DataColumn("Ireact", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIreact)
            Me.columnDName = New Global.System.Data.DataColumn("DName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDName)
            Me.columnKoc = New Global.System.Data.DataColumn("Koc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoc)
            Me.columnRefCName = New Global.System.Data.DataColumn("RefCName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefCName)
            Me.columnID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnczero.AllowDBNull = false
            Me.columnczero.DefaultValue = CType(0,Double)
            Me.columntzeromass.AllowDBNull = false
            Me.columntzeromass.DefaultValue = CType(0,Double)
            Me.columnrates.AllowDBNull = false
            Me.columnrates.DefaultValue = CType(0,Double)
            Me.columnretard.DefaultValue = CType(0,Double)
            Me.columnYield21.AllowDBNull = false
            Me.columnIreact.AllowDBNull = false
            Me.columnDName.AllowDBNull = false
            Me.columnKoc.DefaultValue = CType(0,Double)
            Me.columnRefCName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompoundRow() As CompoundRow
            Return CType(Me.NewRow,CompoundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompoundRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompoundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompoundRowChanged(Me, New CompoundRowChangeEvent(CType(e.Row,CompoundRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompoundRowChanging(Me, New CompoundRowChangeEvent(CType(e.Row,CompoundRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompoundRowDeleted(Me, New CompoundRowChangeEvent(CType(e.Row,CompoundRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompoundRowDeleting(Me, New CompoundRowChangeEvent(CType(e.Row,CompoundRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompoundRow(ByVal row As CompoundRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CompoundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompoundRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompound As CompoundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompound = CType(Me.Table,CompoundDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableCompound.IDColumn),Long)
            End Get
            Set
                Me(Me.tableCompound.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCompound.NameColumn),String)
            End Get
            Set
                Me(Me.tableCompound.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property czero() As Double
            Get
                Return CType(Me(Me.tableCompound.czeroColumn),Double)
            End Get
            Set
                Me(Me.tableCompound.czeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tzeromass() As Double
            Get
                Return CType(Me(Me.tableCompound.tzeromassColumn),Double)
            End Get
            Set
                Me(Me.tableCompound.tzeromassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rates() As Double
            Get
                Return CType(Me(Me.tableCompound.ratesColumn),Double)
            End Get
            Set
                Me(Me.tableCompound.ratesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retard() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompound.retardColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retard' in table 'Compound' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompound.retardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yield21() As Double
            Get
                Return CType(Me(Me.tableCompound.Yield21Column),Double)
            End Get
            Set
                Me(Me.tableCompound.Yield21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ireact() As Long
            Get
                Return CType(Me(Me.tableCompound.IreactColumn),Long)
            End Get
            Set
                Me(Me.tableCompound.IreactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DName() As String
            Get
                Return CType(Me(Me.tableCompound.DNameColumn),String)
            End Get
            Set
                Me(Me.tableCompound.DNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompound.KocColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Koc' in table 'Compound' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompound.KocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefCName() As String
            Get
                Return CType(Me(Me.tableCompound.RefCNameColumn),String)
            End Get
            Set
                Me(Me.tableCompound.RefCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretardNull() As Boolean
            Return Me.IsNull(Me.tableCompound.retardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretardNull()
            Me(Me.tableCompound.retardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKocNull() As Boolean
            Return Me.IsNull(Me.tableCompound.KocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKocNull()
            Me(Me.tableCompound.KocColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class REMFuelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columngamma As Global.System.Data.DataColumn
        
        Private columnxremove As Global.System.Data.DataColumn
        
        Private columnt1 As Global.System.Data.DataColumn
        
        Private columnt2 As Global.System.Data.DataColumn
        
        Private columnrates As Global.System.Data.DataColumn
        
        Private columnxsource As Global.System.Data.DataColumn
        
        Private columnysource As Global.System.Data.DataColumn
        
        Private columnzsource As Global.System.Data.DataColumn
        
        Private columnvd As Global.System.Data.DataColumn
        
        Private columnporosity As Global.System.Data.DataColumn
        
        Private columnretard As Global.System.Data.DataColumn
        
        Private columnsigmav As Global.System.Data.DataColumn
        
        Private columnvmin As Global.System.Data.DataColumn
        
        Private columnvmax As Global.System.Data.DataColumn
        
        Private columnntubes As Global.System.Data.DataColumn
        
        Private columnalphay As Global.System.Data.DataColumn
        
        Private columnalphaz As Global.System.Data.DataColumn
        
        Private columndistZoneX1 As Global.System.Data.DataColumn
        
        Private columnDistZoneX2 As Global.System.Data.DataColumn
        
        Private columntPlume1 As Global.System.Data.DataColumn
        
        Private columntPlume2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REMFuel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gammaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngamma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xremoveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxremove
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ratesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xsourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxsource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ysourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnysource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zsourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzsource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property porosityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporosity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sigmavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsigmav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ntubesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnntubes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alphayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalphay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alphazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalphaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property distZoneX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndistZoneX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistZoneX2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistZoneX2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tPlume1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPlume1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tPlume2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPlume2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As REMFuelRow
            Get
                Return CType(Me.Rows(index),REMFuelRow)
            End Get
        End Property
        
        Public Event REMFuelRowChanging As REMFuelRowChangeEventHandler
        
        Public Event REMFuelRowChanged As REMFuelRowChangeEventHandler
        
        Public Event REMFuelRowDeleting As REMFuelRowChangeEventHandler
        
        Public Event REMFuelRowDeleted As REMFuelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREMFuelRow(ByVal row As REMFuelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREMFuelRow(ByVal Title As String, ByVal gamma As Double, ByVal xremove As Double, ByVal t1 As Double, ByVal t2 As Double, ByVal rates As Double, ByVal xsource As Double, ByVal ysource As Double, ByVal zsource As Double, ByVal vd As Double, ByVal porosity As Double, ByVal retard As Double, ByVal sigmav As Double, ByVal vmin As Double, ByVal vmax As Double, ByVal ntubes As Long, ByVal alphay As Double, ByVal alphaz As Double, ByVal distZoneX1 As Double, ByVal DistZoneX2 As Double, ByVal tPlume1 As Double, ByVal tPlume2 As Double) As REMFuelRow
            Dim rowREMFuelRow As REMFuelRow = CType(Me.NewRow,REMFuelRow)
            Dim columnValuesArray() As Object = New Object() {Title, gamma, xremove, t1, t2, rates, xsource, ysource, zsource, vd, porosity, retard, sigmav, vmin, vmax, ntubes, alphay, alphaz, distZoneX1, DistZoneX2, tPlume1, tPlume2}
            rowREMFuelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREMFuelRow)
            Return rowREMFuelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REMFuelDataTable = CType(MyBase.Clone,REMFuelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REMFuelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTitle = MyBase.Columns("Title")
            Me.columngamma = MyBase.Columns("gamma")
            Me.columnxremove = MyBase.Columns("xremove")
            Me.columnt1 = MyBase.Columns("t1")
            Me.columnt2 = MyBase.Columns("t2")
            Me.columnrates = MyBase.Columns("rates")
            Me.columnxsource = MyBase.Columns("xsource")
            Me.columnysource = MyBase.Columns("ysource")
            Me.columnzsource = MyBase.Columns("zsource")
            Me.columnvd = MyBase.Columns("vd")
            Me.columnporosity = MyBase.Columns("porosity")
            Me.columnretard = MyBase.Columns("retard")
            Me.columnsigmav = MyBase.Columns("sigmav")
            Me.columnvmin = MyBase.Columns("vmin")
            Me.columnvmax = MyBase.Columns("vmax")
            Me.columnntubes = MyBase.Columns("ntubes")
            Me.columnalphay = MyBase.Columns("alphay")
            Me.columnalphaz = MyBase.Columns("alphaz")
            Me.columndistZoneX1 = MyBase.Columns("distZoneX1")
            Me.columnDistZoneX2 = MyBase.Columns("DistZoneX2")
            Me.columntPlume1 = MyBase.Columns("tPlume1")
            Me.columntPlume2 = MyBase.Columns("tPlume2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columngamma = New Global.System.Data.DataColumn("gamma", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngamma)
            Me.columnxremove = New Global.System.Data.DataColumn("xremove", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxremove)
            Me.columnt1 = New Global.System.Data.DataColumn("t1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1)
            Me.columnt2 = New Global.System.Data.DataColumn("t2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2)
            Me.columnrates = New Global.System.Data.DataColumn("rates", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrates)
            Me.columnxsource = New Global.System.Data.DataColumn("xsource", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxsource)
            Me.columnysource = New Global.System.Data.DataColumn("ysource", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnysource)
            Me.columnzsource = New Global.System.Data.DataColumn("zsource", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzsource)
            Me.columnvd = New Global.System.Data.DataColumn("vd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvd)
            Me.columnporosity = New Global.System.Data.DataColumn("porosity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporosity)
            Me.columnretard = New Global.System.Data.DataColumn("retard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretard)
            Me.columnsigmav = New Global.System.Data.DataColumn("sigmav", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsigmav)
            Me.columnvmin = New Global.System.Data.DataColumn("vmin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmin)
            Me.columnvmax = New Global.System.Data.DataColumn("vmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmax)
            Me.columnntubes = New Global.System.Data.DataColumn("ntubes", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnntubes)
            Me.columnalphay = New Global.System.Data.DataColumn("alphay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalphay)
            Me.columnalphaz = New Global.System.Data.DataColumn("alphaz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalphaz)
            Me.columndistZoneX1 = New Global.System.Data.DataColumn("distZoneX1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistZoneX1)
            Me.columnDistZoneX2 = New Global.System.Data.DataColumn("DistZoneX2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistZoneX2)
            Me.columntPlume1 = New Global.System.Data.DataColumn("tPlume1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPlume1)
            Me.columntPlume2 = New Global.System.Data.DataColumn("tPlume2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPlume2)
            Me.columnTitle.AllowDBNull = false
            Me.columngamma.AllowDBNull = false
            Me.columngamma.DefaultValue = CType(0,Double)
            Me.columnxremove.AllowDBNull = false
            Me.columnxremove.DefaultValue = CType(0,Double)
            Me.columnt1.AllowDBNull = false
            Me.columnt1.DefaultValue = CType(0,Double)
            Me.columnt2.AllowDBNull = false
            Me.columnt2.DefaultValue = CType(0,Double)
            Me.columnrates.AllowDBNull = false
            Me.columnrates.DefaultValue = CType(0,Double)
            Me.columnxsource.AllowDBNull = false
            Me.columnxsource.DefaultValue = CType(0,Double)
            Me.columnysource.AllowDBNull = false
            Me.columnysource.DefaultValue = CType(0,Double)
            Me.columnzsource.AllowDBNull = false
            Me.columnzsource.DefaultValue = CType(0,Double)
            Me.columnvd.AllowDBNull = false
            Me.columnvd.DefaultValue = CType(0,Double)
            Me.columnporosity.DefaultValue = CType(0,Double)
            Me.columnretard.DefaultValue = CType(0,Double)
            Me.columnsigmav.AllowDBNull = false
            Me.columnsigmav.DefaultValue = CType(0,Double)
            Me.columnvmin.AllowDBNull = false
            Me.columnvmin.DefaultValue = CType(0,Double)
            Me.columnvmax.AllowDBNull = false
            Me.columnvmax.DefaultValue = CType(0,Double)
            Me.columnntubes.AllowDBNull = false
            Me.columnntubes.DefaultValue = CType(0,Long)
            Me.columnalphay.AllowDBNull = false
            Me.columnalphay.DefaultValue = CType(0,Double)
            Me.columnalphaz.AllowDBNull = false
            Me.columnalphaz.DefaultValue = CType(0,Double)
            Me.columndistZoneX1.AllowDBNull = false
            Me.columndistZoneX1.DefaultValue = CType(0,Double)
            Me.columnDistZoneX2.AllowDBNull = false
            Me.columnDistZoneX2.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREMFuelRow() As REMFuelRow
            Return CType(Me.NewRow,REMFuelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REMFuelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REMFuelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent REMFuelRowChanged(Me, New REMFuelRowChangeEvent(CType(e.Row,REMFuelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent REMFuelRowChanging(Me, New REMFuelRowChangeEvent(CType(e.Row,REMFuelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent REMFuelRowDeleted(Me, New REMFuelRowChangeEvent(CType(e.Row,REMFuelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent REMFuelRowDeleting(Me, New REMFuelRowChangeEvent(CType(e.Row,REMFuelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREMFuelRow(ByVal row As REMFuelRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "REMFuelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REMFuelRow
        Inherits Global.System.Data.DataRow
        
        Private tableREMFuel As REMFuelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREMFuel = CType(Me.Table,REMFuelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableREMFuel.TitleColumn),String)
            End Get
            Set
                Me(Me.tableREMFuel.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gamma() As Double
            Get
                Return CType(Me(Me.tableREMFuel.gammaColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.gammaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xremove() As Double
            Get
                Return CType(Me(Me.tableREMFuel.xremoveColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.xremoveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t1() As Double
            Get
                Return CType(Me(Me.tableREMFuel.t1Column),Double)
            End Get
            Set
                Me(Me.tableREMFuel.t1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t2() As Double
            Get
                Return CType(Me(Me.tableREMFuel.t2Column),Double)
            End Get
            Set
                Me(Me.tableREMFuel.t2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rates() As Double
            Get
                Return CType(Me(Me.tableREMFuel.ratesColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.ratesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xsource() As Double
            Get
                Return CType(Me(Me.tableREMFuel.xsourceColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.xsourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ysource() As Double
            Get
                Return CType(Me(Me.tableREMFuel.ysourceColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.ysourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zsource() As Double
            Get
                Return CType(Me(Me.tableREMFuel.zsourceColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.zsourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vd() As Double
            Get
                Return CType(Me(Me.tableREMFuel.vdColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.vdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porosity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableREMFuel.porosityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porosity' in table 'REMFuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMFuel.porosityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retard() As Double
            Get
                Try 
                    Return CType(Me(Me.tableREMFuel.retardColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retard' in table 'REMFuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMFuel.retardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sigmav() As Double
            Get
                Return CType(Me(Me.tableREMFuel.sigmavColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.sigmavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vmin() As Double
            Get
                Return CType(Me(Me.tableREMFuel.vminColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.vminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vmax() As Double
            Get
                Return CType(Me(Me.tableREMFuel.vmaxColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.vmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ntubes() As Long
            Get
                Return CType(Me(Me.tableREMFuel.ntubesColumn),Long)
            End Get
            Set
                Me(Me.tableREMFuel.ntubesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alphay() As Double
            Get
                Return CType(Me(Me.tableREMFuel.alphayColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.alphayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alphaz() As Double
            Get
                Return CType(Me(Me.tableREMFuel.alphazColumn),Double)
            End Get
            Set
                Me(Me.tableREMFuel.alphazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property distZoneX1() As Double
            Get
                Return CType(Me(Me.tableREMFuel.distZoneX1Column),Double)
            End Get
            Set
                Me(Me.tableREMFuel.distZoneX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DistZoneX2() As Double
            Get
                Return CType(Me(Me.tableREMFuel.DistZoneX2Column),Double)
            End Get
            Set
                Me(Me.tableREMFuel.DistZoneX2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tPlume1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableREMFuel.tPlume1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPlume1' in table 'REMFuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMFuel.tPlume1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tPlume2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableREMFuel.tPlume2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPlume2' in table 'REMFuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMFuel.tPlume2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporosityNull() As Boolean
            Return Me.IsNull(Me.tableREMFuel.porosityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporosityNull()
            Me(Me.tableREMFuel.porosityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretardNull() As Boolean
            Return Me.IsNull(Me.tableREMFuel.retardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretardNull()
            Me(Me.tableREMFuel.retardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstPlume1Null() As Boolean
            Return Me.IsNull(Me.tableREMFuel.tPlume1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettPlume1Null()
            Me(Me.tableREMFuel.tPlume1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstPlume2Null() As Boolean
            Return Me.IsNull(Me.tableREMFuel.tPlume2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettPlume2Null()
            Me(Me.tableREMFuel.tPlume2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RefTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnComponent As Global.System.Data.DataColumn
        
        Private columnKoc As Global.System.Data.DataColumn
        
        Private column_1OrderDRate As Global.System.Data.DataColumn
        
        Private column_0OrderDRate As Global.System.Data.DataColumn
        
        Private columnHalfSatConst As Global.System.Data.DataColumn
        
        Private columnMaxSatConst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RefTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComponentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComponent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1OrderDRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_1OrderDRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _0OrderDRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_0OrderDRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HalfSatConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHalfSatConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxSatConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSatConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RefTableRow
            Get
                Return CType(Me.Rows(index),RefTableRow)
            End Get
        End Property
        
        Public Event RefTableRowChanging As RefTableRowChangeEventHandler
        
        Public Event RefTableRowChanged As RefTableRowChangeEventHandler
        
        Public Event RefTableRowDeleting As RefTableRowChangeEventHandler
        
        Public Event RefTableRowDeleted As RefTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRefTableRow(ByVal row As RefTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRefTableRow(ByVal Component As String, ByVal Koc As Double, ByVal _1OrderDRate As Double, ByVal _0OrderDRate As Double, ByVal HalfSatConst As Double, ByVal MaxSatConst As Double) As RefTableRow
            Dim rowRefTableRow As RefTableRow = CType(Me.NewRow,RefTableRow)
            Dim columnValuesArray() As Object = New Object() {Component, Koc, _1OrderDRate, _0OrderDRate, HalfSatConst, MaxSatConst}
            rowRefTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRefTableRow)
            Return rowRefTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RefTableDataTable = CType(MyBase.Clone,RefTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RefTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComponent = MyBase.Columns("Component")
            Me.columnKoc = MyBase.Columns("Koc")
            Me.column_1OrderDRate = MyBase.Columns("1OrderDRate")
            Me.column_0OrderDRate = MyBase.Columns("0OrderDRate")
            Me.columnHalfSatConst = MyBase.Columns("HalfSatConst")
            Me.columnMaxSatConst = MyBase.Columns("MaxSatConst")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComponent = New Global.System.Data.DataColumn("Component", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComponent)
            Me.columnKoc = New Global.System.Data.DataColumn("Koc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoc)
            Me.column_1OrderDRate = New Global.System.Data.DataColumn("1OrderDRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_1OrderDRate)
            Me.column_0OrderDRate = New Global.System.Data.DataColumn("0OrderDRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_0OrderDRate)
            Me.columnHalfSatConst = New Global.System.Data.DataColumn("HalfSatConst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfSatConst)
            Me.columnMaxSatConst = New Global.System.Data.DataColumn("MaxSatConst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSatConst)
            Me.columnComponent.AllowDBNull = false
            Me.columnKoc.AllowDBNull = false
            Me.columnKoc.DefaultValue = CType(0,Double)
            Me.column_1OrderDRate.AllowDBNull = false
            Me.column_1OrderDRate.DefaultValue = CType(0,Double)
            Me.column_0OrderDRate.AllowDBNull = false
            Me.column_0OrderDRate.DefaultValue = CType(0,Double)
            Me.columnHalfSatConst.AllowDBNull = false
            Me.columnHalfSatConst.DefaultValue = CType(0,Double)
            Me.columnMaxSatConst.AllowDBNull = false
            Me.columnMaxSatConst.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRefTableRow() As RefTableRow
            Return CType(Me.NewRow,RefTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RefTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RefTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RefTableRowChanged(Me, New RefTableRowChangeEvent(CType(e.Row,RefTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RefTableRowChanging(Me, New RefTableRowChangeEvent(CType(e.Row,RefTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RefTableRowDeleted(Me, New RefTableRowChangeEvent(CType(e.Row,RefTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RefTableRowDeleting(Me, New RefTableRowChangeEvent(CType(e.Row,RefTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRefTableRow(ByVal row As RefTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaRemFuelINIT = New XMLSchemaRemFuelINIT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RefTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RefTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableRefTable As RefTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRefTable = CType(Me.Table,RefTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component() As String
            Get
                Return CType(Me(Me.tableRefTable.ComponentColumn),String)
            End Get
            Set
                Me(Me.tableRefTable.ComponentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koc() As Double
            Get
                Return CType(Me(Me.tableRefTable.KocColumn),Double)
            End Get
            Set
                Me(Me.tableRefTable.KocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1OrderDRate() As Double
            Get
                Return CType(Me(Me.tableRefTable._1OrderDRateColumn),Double)
            End Get
            Set
                Me(Me.tableRefTable._1OrderDRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _0OrderDRate() As Double
            Get
                Return CType(Me(Me.tableRefTable._0OrderDRateColumn),Double)
            End Get
            Set
                Me(Me.tableRefTable._0OrderDRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HalfSatConst() As Double
            Get
                Return CType(Me(Me.tableRefTable.HalfSatConstColumn),Double)
            End Get
            Set
                Me(Me.tableRefTable.HalfSatConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxSatConst() As Double
            Get
                Return CType(Me(Me.tableRefTable.MaxSatConstColumn),Double)
            End Get
            Set
                Me(Me.tableRefTable.MaxSatConstColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OutXYZRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OutXYZRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OutXYZRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OutXYZRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RateConstRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RateConstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RateConstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RateConstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompoundRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompoundRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CompoundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CompoundRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REMFuelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REMFuelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REMFuelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REMFuelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RefTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RefTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RefTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RefTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
