Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("XMLSchemaRamChlorOutput1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class XMLSchemaRamChlorOutput1
    Inherits Global.System.Data.DataSet
    
    Private tableOutput As OutputDataTable
    
    Private tableOutput1 As Output1DataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Output")) Is Nothing) Then
                MyBase.Tables.Add(New OutputDataTable(ds.Tables("Output")))
            End If
            If (Not (ds.Tables("Output1")) Is Nothing) Then
                MyBase.Tables.Add(New Output1DataTable(ds.Tables("Output1")))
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
    Public ReadOnly Property Output() As OutputDataTable
        Get
            Return Me.tableOutput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Output1() As Output1DataTable
        Get
            Return Me.tableOutput1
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
        Dim cln As XMLSchemaRamChlorOutput1 = CType(MyBase.Clone,XMLSchemaRamChlorOutput1)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Output")) Is Nothing) Then
                MyBase.Tables.Add(New OutputDataTable(ds.Tables("Output")))
            End If
            If (Not (ds.Tables("Output1")) Is Nothing) Then
                MyBase.Tables.Add(New Output1DataTable(ds.Tables("Output1")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableOutput = CType(MyBase.Tables("Output"),OutputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutput) Is Nothing) Then
                Me.tableOutput.InitVars
            End If
        End If
        Me.tableOutput1 = CType(MyBase.Tables("Output1"),Output1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOutput1) Is Nothing) Then
                Me.tableOutput1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XMLSchemaRamChlorOutput1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/XMLSchemaRamChlorOutput1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOutput = New OutputDataTable
        MyBase.Tables.Add(Me.tableOutput)
        Me.tableOutput1 = New Output1DataTable
        MyBase.Tables.Add(Me.tableOutput1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOutput() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOutput1() As Boolean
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
        Dim ds As XMLSchemaRamChlorOutput1 = New XMLSchemaRamChlorOutput1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    Public Delegate Sub OutputRowChangeEventHandler(ByVal sender As Object, ByVal e As OutputRowChangeEvent)
    
    Public Delegate Sub Output1RowChangeEventHandler(ByVal sender As Object, ByVal e As Output1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OutputDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnx As Global.System.Data.DataColumn
        
        Private columny As Global.System.Data.DataColumn
        
        Private columnz As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnCD1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnCD2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnCD3 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnCD4 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnCD5 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnCD6 As Global.System.Data.DataColumn
        
        Private columnC7 As Global.System.Data.DataColumn
        
        Private columnCD7 As Global.System.Data.DataColumn
        
        Private columnC8 As Global.System.Data.DataColumn
        
        Private columnCD8 As Global.System.Data.DataColumn
        
        Private columnC9 As Global.System.Data.DataColumn
        
        Private columnCD9 As Global.System.Data.DataColumn
        
        Private columnC10 As Global.System.Data.DataColumn
        
        Private columnCD10 As Global.System.Data.DataColumn
        
        Private columnC11 As Global.System.Data.DataColumn
        
        Private columnCD11 As Global.System.Data.DataColumn
        
        Private columnC12 As Global.System.Data.DataColumn
        
        Private columnCD12 As Global.System.Data.DataColumn
        
        Private columnC13 As Global.System.Data.DataColumn
        
        Private columnCD13 As Global.System.Data.DataColumn
        
        Private columnC14 As Global.System.Data.DataColumn
        
        Private columnCD14 As Global.System.Data.DataColumn
        
        Private columnC15 As Global.System.Data.DataColumn
        
        Private columnCD15 As Global.System.Data.DataColumn
        
        Private columnC16 As Global.System.Data.DataColumn
        
        Private columnCD16 As Global.System.Data.DataColumn
        
        Private columnC17 As Global.System.Data.DataColumn
        
        Private columnCD17 As Global.System.Data.DataColumn
        
        Private columnC18 As Global.System.Data.DataColumn
        
        Private columnCD18 As Global.System.Data.DataColumn
        
        Private columnC19 As Global.System.Data.DataColumn
        
        Private columnCD19 As Global.System.Data.DataColumn
        
        Private columnC20 As Global.System.Data.DataColumn
        
        Private columnCD20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Output"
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
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OutputRow
            Get
                Return CType(Me.Rows(index),OutputRow)
            End Get
        End Property
        
        Public Event OutputRowChanging As OutputRowChangeEventHandler
        
        Public Event OutputRowChanged As OutputRowChangeEventHandler
        
        Public Event OutputRowDeleting As OutputRowChangeEventHandler
        
        Public Event OutputRowDeleted As OutputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOutputRow(ByVal row As OutputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOutputRow(ByVal Time As Double, ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal C1 As Double, ByVal CD1 As Double, ByVal C2 As Double, ByVal CD2 As Double, ByVal C3 As Double, ByVal CD3 As Double, ByVal C4 As Double, ByVal CD4 As Double, ByVal C5 As Double, ByVal CD5 As Double, ByVal C6 As Double, ByVal CD6 As Double, ByVal C7 As Double, ByVal CD7 As Double, ByVal C8 As Double, ByVal CD8 As Double, ByVal C9 As Double, ByVal CD9 As Double, ByVal C10 As Double, ByVal CD10 As Double, ByVal C11 As Double, ByVal CD11 As Double, ByVal C12 As Double, ByVal CD12 As Double, ByVal C13 As Double, ByVal CD13 As Double, ByVal C14 As Double, ByVal CD14 As Double, ByVal C15 As Double, ByVal CD15 As Double, ByVal C16 As Double, ByVal CD16 As Double, ByVal C17 As Double, ByVal CD17 As Double, ByVal C18 As Double, ByVal CD18 As Double, ByVal C19 As Double, ByVal CD19 As Double, ByVal C20 As Double, ByVal CD20 As Double) As OutputRow
            Dim rowOutputRow As OutputRow = CType(Me.NewRow,OutputRow)
            Dim columnValuesArray() As Object = New Object() {Time, x, y, z, C1, CD1, C2, CD2, C3, CD3, C4, CD4, C5, CD5, C6, CD6, C7, CD7, C8, CD8, C9, CD9, C10, CD10, C11, CD11, C12, CD12, C13, CD13, C14, CD14, C15, CD15, C16, CD16, C17, CD17, C18, CD18, C19, CD19, C20, CD20}
            rowOutputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOutputRow)
            Return rowOutputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OutputDataTable = CType(MyBase.Clone,OutputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OutputDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTime = MyBase.Columns("Time")
            Me.columnx = MyBase.Columns("x")
            Me.columny = MyBase.Columns("y")
            Me.columnz = MyBase.Columns("z")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnCD1 = MyBase.Columns("CD1")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnCD2 = MyBase.Columns("CD2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnCD3 = MyBase.Columns("CD3")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnCD4 = MyBase.Columns("CD4")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnCD5 = MyBase.Columns("CD5")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnCD6 = MyBase.Columns("CD6")
            Me.columnC7 = MyBase.Columns("C7")
            Me.columnCD7 = MyBase.Columns("CD7")
            Me.columnC8 = MyBase.Columns("C8")
            Me.columnCD8 = MyBase.Columns("CD8")
            Me.columnC9 = MyBase.Columns("C9")
            Me.columnCD9 = MyBase.Columns("CD9")
            Me.columnC10 = MyBase.Columns("C10")
            Me.columnCD10 = MyBase.Columns("CD10")
            Me.columnC11 = MyBase.Columns("C11")
            Me.columnCD11 = MyBase.Columns("CD11")
            Me.columnC12 = MyBase.Columns("C12")
            Me.columnCD12 = MyBase.Columns("CD12")
            Me.columnC13 = MyBase.Columns("C13")
            Me.columnCD13 = MyBase.Columns("CD13")
            Me.columnC14 = MyBase.Columns("C14")
            Me.columnCD14 = MyBase.Columns("CD14")
            Me.columnC15 = MyBase.Columns("C15")
            Me.columnCD15 = MyBase.Columns("CD15")
            Me.columnC16 = MyBase.Columns("C16")
            Me.columnCD16 = MyBase.Columns("CD16")
            Me.columnC17 = MyBase.Columns("C17")
            Me.columnCD17 = MyBase.Columns("CD17")
            Me.columnC18 = MyBase.Columns("C18")
            Me.columnCD18 = MyBase.Columns("CD18")
            Me.columnC19 = MyBase.Columns("C19")
            Me.columnCD19 = MyBase.Columns("CD19")
            Me.columnC20 = MyBase.Columns("C20")
            Me.columnCD20 = MyBase.Columns("CD20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnx = New Global.System.Data.DataColumn("x", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx)
            Me.columny = New Global.System.Data.DataColumn("y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny)
            Me.columnz = New Global.System.Data.DataColumn("z", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnz)
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1)
            Me.columnCD1 = New Global.System.Data.DataColumn("CD1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD1)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnCD2 = New Global.System.Data.DataColumn("CD2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD2)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnCD3 = New Global.System.Data.DataColumn("CD3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD3)
            Me.columnC4 = New Global.System.Data.DataColumn("C4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC4)
            Me.columnCD4 = New Global.System.Data.DataColumn("CD4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD4)
            Me.columnC5 = New Global.System.Data.DataColumn("C5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC5)
            Me.columnCD5 = New Global.System.Data.DataColumn("CD5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD5)
            Me.columnC6 = New Global.System.Data.DataColumn("C6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC6)
            Me.columnCD6 = New Global.System.Data.DataColumn("CD6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD6)
            Me.columnC7 = New Global.System.Data.DataColumn("C7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC7)
            Me.columnCD7 = New Global.System.Data.DataColumn("CD7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD7)
            Me.columnC8 = New Global.System.Data.DataColumn("C8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC8)
            Me.columnCD8 = New Global.System.Data.DataColumn("CD8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD8)
            Me.columnC9 = New Global.System.Data.DataColumn("C9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC9)
            Me.columnCD9 = New Global.System.Data.DataColumn("CD9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD9)
            Me.columnC10 = New Global.System.Data.DataColumn("C10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC10)
            Me.columnCD10 = New Global.System.Data.DataColumn("CD10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD10)
            Me.columnC11 = New Global.System.Data.DataColumn("C11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11)
            Me.columnCD11 = New Global.System.Data.DataColumn("CD11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD11)
            Me.columnC12 = New Global.System.Data.DataColumn("C12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC12)
            Me.columnCD12 = New Global.System.Data.DataColumn("CD12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD12)
            Me.columnC13 = New Global.System.Data.DataColumn("C13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13)
            Me.columnCD13 = New Global.System.Data.DataColumn("CD13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD13)
            Me.columnC14 = New Global.System.Data.DataColumn("C14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC14)
            Me.columnCD14 = New Global.System.Data.DataColumn("CD14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD14)
            Me.columnC15 = New Global.System.Data.DataColumn("C15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC15)
            Me.columnCD15 = New Global.System.Data.DataColumn("CD15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD15)
            Me.columnC16 = New Global.System.Data.DataColumn("C16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC16)
            Me.columnCD16 = New Global.System.Data.DataColumn("CD16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD16)
            Me.columnC17 = New Global.System.Data.DataColumn("C17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC17)
            Me.columnCD17 = New Global.System.Data.DataColumn("CD17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD17)
            Me.columnC18 = New Global.System.Data.DataColumn("C18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC18)
            Me.columnCD18 = New Global.System.Data.DataColumn("CD18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD18)
            Me.columnC19 = New Global.System.Data.DataColumn("C19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC19)
            Me.columnCD19 = New Global.System.Data.DataColumn("CD19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD19)
            Me.columnC20 = New Global.System.Data.DataColumn("C20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC20)
            Me.columnCD20 = New Global.System.Data.DataColumn("CD20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD20)
            Me.columnTime.AllowDBNull = false
            Me.columnx.AllowDBNull = false
            Me.columny.AllowDBNull = false
            Me.columnz.AllowDBNull = false
            Me.columnC1.AllowDBNull = false
            Me.columnC1.DefaultValue = CType(0,Double)
            Me.columnCD1.AllowDBNull = false
            Me.columnCD1.DefaultValue = CType(0,Double)
            Me.columnC2.AllowDBNull = false
            Me.columnC2.DefaultValue = CType(0,Double)
            Me.columnCD2.AllowDBNull = false
            Me.columnCD2.DefaultValue = CType(0,Double)
            Me.columnC3.AllowDBNull = false
            Me.columnC3.DefaultValue = CType(0,Double)
            Me.columnCD3.AllowDBNull = false
            Me.columnCD3.DefaultValue = CType(0,Double)
            Me.columnC4.AllowDBNull = false
            Me.columnC4.DefaultValue = CType(0,Double)
            Me.columnCD4.AllowDBNull = false
            Me.columnCD4.DefaultValue = CType(0,Double)
            Me.columnC5.AllowDBNull = false
            Me.columnC5.DefaultValue = CType(0,Double)
            Me.columnCD5.AllowDBNull = false
            Me.columnCD5.DefaultValue = CType(0,Double)
            Me.columnC6.AllowDBNull = false
            Me.columnC6.DefaultValue = CType(0,Double)
            Me.columnCD6.AllowDBNull = false
            Me.columnCD6.DefaultValue = CType(0,Double)
            Me.columnC7.AllowDBNull = false
            Me.columnC7.DefaultValue = CType(0,Double)
            Me.columnCD7.AllowDBNull = false
            Me.columnCD7.DefaultValue = CType(0,Double)
            Me.columnC8.AllowDBNull = false
            Me.columnC8.DefaultValue = CType(0,Double)
            Me.columnCD8.AllowDBNull = false
            Me.columnCD8.DefaultValue = CType(0,Double)
            Me.columnC9.AllowDBNull = false
            Me.columnC9.DefaultValue = CType(0,Double)
            Me.columnCD9.AllowDBNull = false
            Me.columnCD9.DefaultValue = CType(0,Double)
            Me.columnC10.AllowDBNull = false
            Me.columnC10.DefaultValue = CType(0,Double)
            Me.columnCD10.AllowDBNull = false
            Me.columnCD10.DefaultValue = CType(0,Double)
            Me.columnC11.AllowDBNull = false
            Me.columnC11.DefaultValue = CType(0,Double)
            Me.columnCD11.AllowDBNull = false
            Me.columnCD11.DefaultValue = CType(0,Double)
            Me.columnC12.AllowDBNull = false
            Me.columnC12.DefaultValue = CType(0,Double)
            Me.columnCD12.AllowDBNull = false
            Me.columnCD12.DefaultValue = CType(0,Double)
            Me.columnC13.AllowDBNull = false
            Me.columnC13.DefaultValue = CType(0,Double)
            Me.columnCD13.AllowDBNull = false
            Me.columnCD13.DefaultValue = CType(0,Double)
            Me.columnC14.AllowDBNull = false
            Me.columnC14.DefaultValue = CType(0,Double)
            Me.columnCD14.AllowDBNull = false
            Me.columnCD14.DefaultValue = CType(0,Double)
            Me.columnC15.AllowDBNull = false
            Me.columnC15.DefaultValue = CType(0,Double)
            Me.columnCD15.AllowDBNull = false
            Me.columnCD15.DefaultValue = CType(0,Double)
            Me.columnC16.AllowDBNull = false
            Me.columnC16.DefaultValue = CType(0,Double)
            Me.columnCD16.AllowDBNull = false
            Me.columnCD16.DefaultValue = CType(0,Double)
            Me.columnC17.AllowDBNull = false
            Me.columnC17.DefaultValue = CType(0,Double)
            Me.columnCD17.AllowDBNull = false
            Me.columnCD17.DefaultValue = CType(0,Double)
            Me.columnC18.AllowDBNull = false
            Me.columnC18.DefaultValue = CType(0,Double)
            Me.columnCD18.AllowDBNull = false
            Me.columnCD18.DefaultValue = CType(0,Double)
            Me.columnC19.AllowDBNull = false
            Me.columnC19.DefaultValue = CType(0,Double)
            Me.columnCD19.AllowDBNull = false
            Me.columnCD19.DefaultValue = CType(0,Double)
            Me.columnC20.AllowDBNull = false
            Me.columnC20.DefaultValue = CType(0,Double)
            Me.columnCD20.AllowDBNull = false
            Me.columnCD20.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOutputRow() As OutputRow
            Return CType(Me.NewRow,OutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OutputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OutputRowChangedEvent) Is Nothing) Then
                RaiseEvent OutputRowChanged(Me, New OutputRowChangeEvent(CType(e.Row,OutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OutputRowChangingEvent) Is Nothing) Then
                RaiseEvent OutputRowChanging(Me, New OutputRowChangeEvent(CType(e.Row,OutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OutputRowDeletedEvent) Is Nothing) Then
                RaiseEvent OutputRowDeleted(Me, New OutputRowChangeEvent(CType(e.Row,OutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OutputRowDeletingEvent) Is Nothing) Then
                RaiseEvent OutputRowDeleting(Me, New OutputRowChangeEvent(CType(e.Row,OutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOutputRow(ByVal row As OutputRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As XMLSchemaRamChlorOutput1 = New XMLSchemaRamChlorOutput1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OutputDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Output1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnx As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnCD1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnCD2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnCD3 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnCD4 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnCD5 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnCD6 As Global.System.Data.DataColumn
        
        Private columnC7 As Global.System.Data.DataColumn
        
        Private columnCD7 As Global.System.Data.DataColumn
        
        Private columnC8 As Global.System.Data.DataColumn
        
        Private columnCD8 As Global.System.Data.DataColumn
        
        Private columnC9 As Global.System.Data.DataColumn
        
        Private columnCD9 As Global.System.Data.DataColumn
        
        Private columnC10 As Global.System.Data.DataColumn
        
        Private columnCD10 As Global.System.Data.DataColumn
        
        Private columnC11 As Global.System.Data.DataColumn
        
        Private columnCD11 As Global.System.Data.DataColumn
        
        Private columnC12 As Global.System.Data.DataColumn
        
        Private columnCD12 As Global.System.Data.DataColumn
        
        Private columnC13 As Global.System.Data.DataColumn
        
        Private columnCD13 As Global.System.Data.DataColumn
        
        Private columnC14 As Global.System.Data.DataColumn
        
        Private columnCD14 As Global.System.Data.DataColumn
        
        Private columnC15 As Global.System.Data.DataColumn
        
        Private columnCD15 As Global.System.Data.DataColumn
        
        Private columnC16 As Global.System.Data.DataColumn
        
        Private columnCD16 As Global.System.Data.DataColumn
        
        Private columnC17 As Global.System.Data.DataColumn
        
        Private columnCD17 As Global.System.Data.DataColumn
        
        Private columnC18 As Global.System.Data.DataColumn
        
        Private columnCD18 As Global.System.Data.DataColumn
        
        Private columnC19 As Global.System.Data.DataColumn
        
        Private columnCD19 As Global.System.Data.DataColumn
        
        Private columnC20 As Global.System.Data.DataColumn
        
        Private columnCD20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Output1"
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
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCD20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Output1Row
            Get
                Return CType(Me.Rows(index),Output1Row)
            End Get
        End Property
        
        Public Event Output1RowChanging As Output1RowChangeEventHandler
        
        Public Event Output1RowChanged As Output1RowChangeEventHandler
        
        Public Event Output1RowDeleting As Output1RowChangeEventHandler
        
        Public Event Output1RowDeleted As Output1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOutput1Row(ByVal row As Output1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOutput1Row(ByVal Time As Double, ByVal x As Double, ByVal C1 As Double, ByVal CD1 As Double, ByVal C2 As Double, ByVal CD2 As Double, ByVal C3 As Double, ByVal CD3 As Double, ByVal C4 As Double, ByVal CD4 As Double, ByVal C5 As Double, ByVal CD5 As Double, ByVal C6 As Double, ByVal CD6 As Double, ByVal C7 As Double, ByVal CD7 As Double, ByVal C8 As Double, ByVal CD8 As Double, ByVal C9 As Double, ByVal CD9 As Double, ByVal C10 As Double, ByVal CD10 As Double, ByVal C11 As Double, ByVal CD11 As Double, ByVal C12 As Double, ByVal CD12 As Double, ByVal C13 As Double, ByVal CD13 As Double, ByVal C14 As Double, ByVal CD14 As Double, ByVal C15 As Double, ByVal CD15 As Double, ByVal C16 As Double, ByVal CD16 As Double, ByVal C17 As Double, ByVal CD17 As Double, ByVal C18 As Double, ByVal CD18 As Double, ByVal C19 As Double, ByVal CD19 As Double, ByVal C20 As Double, ByVal CD20 As Double) As Output1Row
            Dim rowOutput1Row As Output1Row = CType(Me.NewRow,Output1Row)
            Dim columnValuesArray() As Object = New Object() {Time, x, C1, CD1, C2, CD2, C3, CD3, C4, CD4, C5, CD5, C6, CD6, C7, CD7, C8, CD8, C9, CD9, C10, CD10, C11, CD11, C12, CD12, C13, CD13, C14, CD14, C15, CD15, C16, CD16, C17, CD17, C18, CD18, C19, CD19, C20, CD20}
            rowOutput1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowOutput1Row)
            Return rowOutput1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Output1DataTable = CType(MyBase.Clone,Output1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Output1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTime = MyBase.Columns("Time")
            Me.columnx = MyBase.Columns("x")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnCD1 = MyBase.Columns("CD1")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnCD2 = MyBase.Columns("CD2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnCD3 = MyBase.Columns("CD3")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnCD4 = MyBase.Columns("CD4")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnCD5 = MyBase.Columns("CD5")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnCD6 = MyBase.Columns("CD6")
            Me.columnC7 = MyBase.Columns("C7")
            Me.columnCD7 = MyBase.Columns("CD7")
            Me.columnC8 = MyBase.Columns("C8")
            Me.columnCD8 = MyBase.Columns("CD8")
            Me.columnC9 = MyBase.Columns("C9")
            Me.columnCD9 = MyBase.Columns("CD9")
            Me.columnC10 = MyBase.Columns("C10")
            Me.columnCD10 = MyBase.Columns("CD10")
            Me.columnC11 = MyBase.Columns("C11")
            Me.columnCD11 = MyBase.Columns("CD11")
            Me.columnC12 = MyBase.Columns("C12")
            Me.columnCD12 = MyBase.Columns("CD12")
            Me.columnC13 = MyBase.Columns("C13")
            Me.columnCD13 = MyBase.Columns("CD13")
            Me.columnC14 = MyBase.Columns("C14")
            Me.columnCD14 = MyBase.Columns("CD14")
            Me.columnC15 = MyBase.Columns("C15")
            Me.columnCD15 = MyBase.Columns("CD15")
            Me.columnC16 = MyBase.Columns("C16")
            Me.columnCD16 = MyBase.Columns("CD16")
            Me.columnC17 = MyBase.Columns("C17")
            Me.columnCD17 = MyBase.Columns("CD17")
            Me.columnC18 = MyBase.Columns("C18")
            Me.columnCD18 = MyBase.Columns("CD18")
            Me.columnC19 = MyBase.Columns("C19")
            Me.columnCD19 = MyBase.Columns("CD19")
            Me.columnC20 = MyBase.Columns("C20")
            Me.columnCD20 = MyBase.Columns("CD20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnx = New Global.System.Data.DataColumn("x", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx)
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1)
            Me.columnCD1 = New Global.System.Data.DataColumn("CD1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD1)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnCD2 = New Global.System.Data.DataColumn("CD2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD2)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnCD3 = New Global.System.Data.DataColumn("CD3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD3)
            Me.columnC4 = New Global.System.Data.DataColumn("C4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC4)
            Me.columnCD4 = New Global.System.Data.DataColumn("CD4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD4)
            Me.columnC5 = New Global.System.Data.DataColumn("C5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC5)
            Me.columnCD5 = New Global.System.Data.DataColumn("CD5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD5)
            Me.columnC6 = New Global.System.Data.DataColumn("C6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC6)
            Me.columnCD6 = New Global.System.Data.DataColumn("CD6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD6)
            Me.columnC7 = New Global.System.Data.DataColumn("C7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC7)
            Me.columnCD7 = New Global.System.Data.DataColumn("CD7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD7)
            Me.columnC8 = New Global.System.Data.DataColumn("C8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC8)
            Me.columnCD8 = New Global.System.Data.DataColumn("CD8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD8)
            Me.columnC9 = New Global.System.Data.DataColumn("C9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC9)
            Me.columnCD9 = New Global.System.Data.DataColumn("CD9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD9)
            Me.columnC10 = New Global.System.Data.DataColumn("C10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC10)
            Me.columnCD10 = New Global.System.Data.DataColumn("CD10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD10)
            Me.columnC11 = New Global.System.Data.DataColumn("C11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11)
            Me.columnCD11 = New Global.System.Data.DataColumn("CD11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD11)
            Me.columnC12 = New Global.System.Data.DataColumn("C12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC12)
            Me.columnCD12 = New Global.System.Data.DataColumn("CD12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD12)
            Me.columnC13 = New Global.System.Data.DataColumn("C13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13)
            Me.columnCD13 = New Global.System.Data.DataColumn("CD13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD13)
            Me.columnC14 = New Global.System.Data.DataColumn("C14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC14)
            Me.columnCD14 = New Global.System.Data.DataColumn("CD14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD14)
            Me.columnC15 = New Global.System.Data.DataColumn("C15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC15)
            Me.columnCD15 = New Global.System.Data.DataColumn("CD15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD15)
            Me.columnC16 = New Global.System.Data.DataColumn("C16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC16)
            Me.columnCD16 = New Global.System.Data.DataColumn("CD16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD16)
            Me.columnC17 = New Global.System.Data.DataColumn("C17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC17)
            Me.columnCD17 = New Global.System.Data.DataColumn("CD17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD17)
            Me.columnC18 = New Global.System.Data.DataColumn("C18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC18)
            Me.columnCD18 = New Global.System.Data.DataColumn("CD18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD18)
            Me.columnC19 = New Global.System.Data.DataColumn("C19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC19)
            Me.columnCD19 = New Global.System.Data.DataColumn("CD19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD19)
            Me.columnC20 = New Global.System.Data.DataColumn("C20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC20)
            Me.columnCD20 = New Global.System.Data.DataColumn("CD20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCD20)
            Me.columnTime.AllowDBNull = false
            Me.columnx.AllowDBNull = false
            Me.columnC1.AllowDBNull = false
            Me.columnC1.DefaultValue = CType(0,Double)
            Me.columnCD1.AllowDBNull = false
            Me.columnCD1.DefaultValue = CType(0,Double)
            Me.columnC2.AllowDBNull = false
            Me.columnC2.DefaultValue = CType(0,Double)
            Me.columnCD2.AllowDBNull = false
            Me.columnCD2.DefaultValue = CType(0,Double)
            Me.columnC3.AllowDBNull = false
            Me.columnC3.DefaultValue = CType(0,Double)
            Me.columnCD3.AllowDBNull = false
            Me.columnCD3.DefaultValue = CType(0,Double)
            Me.columnC4.AllowDBNull = false
            Me.columnC4.DefaultValue = CType(0,Double)
            Me.columnCD4.AllowDBNull = false
            Me.columnCD4.DefaultValue = CType(0,Double)
            Me.columnC5.AllowDBNull = false
            Me.columnC5.DefaultValue = CType(0,Double)
            Me.columnCD5.AllowDBNull = false
            Me.columnCD5.DefaultValue = CType(0,Double)
            Me.columnC6.AllowDBNull = false
            Me.columnC6.DefaultValue = CType(0,Double)
            Me.columnCD6.AllowDBNull = false
            Me.columnCD6.DefaultValue = CType(0,Double)
            Me.columnC7.AllowDBNull = false
            Me.columnC7.DefaultValue = CType(0,Double)
            Me.columnCD7.AllowDBNull = false
            Me.columnCD7.DefaultValue = CType(0,Double)
            Me.columnC8.AllowDBNull = false
            Me.columnC8.DefaultValue = CType(0,Double)
            Me.columnCD8.AllowDBNull = false
            Me.columnCD8.DefaultValue = CType(0,Double)
            Me.columnC9.AllowDBNull = false
            Me.columnC9.DefaultValue = CType(0,Double)
            Me.columnCD9.AllowDBNull = false
            Me.columnCD9.DefaultValue = CType(0,Double)
            Me.columnC10.AllowDBNull = false
            Me.columnC10.DefaultValue = CType(0,Double)
            Me.columnCD10.AllowDBNull = false
            Me.columnCD10.DefaultValue = CType(0,Double)
            Me.columnC11.AllowDBNull = false
            Me.columnC11.DefaultValue = CType(0,Double)
            Me.columnCD11.AllowDBNull = false
            Me.columnCD11.DefaultValue = CType(0,Double)
            Me.columnC12.AllowDBNull = false
            Me.columnC12.DefaultValue = CType(0,Double)
            Me.columnCD12.AllowDBNull = false
            Me.columnCD12.DefaultValue = CType(0,Double)
            Me.columnC13.AllowDBNull = false
            Me.columnC13.DefaultValue = CType(0,Double)
            Me.columnCD13.AllowDBNull = false
            Me.columnCD13.DefaultValue = CType(0,Double)
            Me.columnC14.AllowDBNull = false
            Me.columnC14.DefaultValue = CType(0,Double)
            Me.columnCD14.AllowDBNull = false
            Me.columnCD14.DefaultValue = CType(0,Double)
            Me.columnC15.AllowDBNull = false
            Me.columnC15.DefaultValue = CType(0,Double)
            Me.columnCD15.AllowDBNull = false
            Me.columnCD15.DefaultValue = CType(0,Double)
            Me.columnC16.AllowDBNull = false
            Me.columnC16.DefaultValue = CType(0,Double)
            Me.columnCD16.AllowDBNull = false
            Me.columnCD16.DefaultValue = CType(0,Double)
            Me.columnC17.AllowDBNull = false
            Me.columnC17.DefaultValue = CType(0,Double)
            Me.columnCD17.AllowDBNull = false
            Me.columnCD17.DefaultValue = CType(0,Double)
            Me.columnC18.AllowDBNull = false
            Me.columnC18.DefaultValue = CType(0,Double)
            Me.columnCD18.AllowDBNull = false
            Me.columnCD18.DefaultValue = CType(0,Double)
            Me.columnC19.AllowDBNull = false
            Me.columnC19.DefaultValue = CType(0,Double)
            Me.columnCD19.AllowDBNull = false
            Me.columnCD19.DefaultValue = CType(0,Double)
            Me.columnC20.AllowDBNull = false
            Me.columnC20.DefaultValue = CType(0,Double)
            Me.columnCD20.AllowDBNull = false
            Me.columnCD20.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOutput1Row() As Output1Row
            Return CType(Me.NewRow,Output1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Output1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Output1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Output1RowChangedEvent) Is Nothing) Then
                RaiseEvent Output1RowChanged(Me, New Output1RowChangeEvent(CType(e.Row,Output1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Output1RowChangingEvent) Is Nothing) Then
                RaiseEvent Output1RowChanging(Me, New Output1RowChangeEvent(CType(e.Row,Output1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Output1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Output1RowDeleted(Me, New Output1RowChangeEvent(CType(e.Row,Output1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Output1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Output1RowDeleting(Me, New Output1RowChangeEvent(CType(e.Row,Output1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOutput1Row(ByVal row As Output1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As XMLSchemaRamChlorOutput1 = New XMLSchemaRamChlorOutput1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Output1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class OutputRow
        Inherits Global.System.Data.DataRow
        
        Private tableOutput As OutputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutput = CType(Me.Table,OutputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As Double
            Get
                Return CType(Me(Me.tableOutput.TimeColumn),Double)
            End Get
            Set
                Me(Me.tableOutput.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property x() As Double
            Get
                Return CType(Me(Me.tableOutput.xColumn),Double)
            End Get
            Set
                Me(Me.tableOutput.xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property y() As Double
            Get
                Return CType(Me(Me.tableOutput.yColumn),Double)
            End Get
            Set
                Me(Me.tableOutput.yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property z() As Double
            Get
                Return CType(Me(Me.tableOutput.zColumn),Double)
            End Get
            Set
                Me(Me.tableOutput.zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1() As Double
            Get
                Return CType(Me(Me.tableOutput.C1Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD1() As Double
            Get
                Return CType(Me(Me.tableOutput.CD1Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2() As Double
            Get
                Return CType(Me(Me.tableOutput.C2Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD2() As Double
            Get
                Return CType(Me(Me.tableOutput.CD2Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C3() As Double
            Get
                Return CType(Me(Me.tableOutput.C3Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD3() As Double
            Get
                Return CType(Me(Me.tableOutput.CD3Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C4() As Double
            Get
                Return CType(Me(Me.tableOutput.C4Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD4() As Double
            Get
                Return CType(Me(Me.tableOutput.CD4Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C5() As Double
            Get
                Return CType(Me(Me.tableOutput.C5Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD5() As Double
            Get
                Return CType(Me(Me.tableOutput.CD5Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C6() As Double
            Get
                Return CType(Me(Me.tableOutput.C6Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD6() As Double
            Get
                Return CType(Me(Me.tableOutput.CD6Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C7() As Double
            Get
                Return CType(Me(Me.tableOutput.C7Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD7() As Double
            Get
                Return CType(Me(Me.tableOutput.CD7Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C8() As Double
            Get
                Return CType(Me(Me.tableOutput.C8Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD8() As Double
            Get
                Return CType(Me(Me.tableOutput.CD8Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C9() As Double
            Get
                Return CType(Me(Me.tableOutput.C9Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD9() As Double
            Get
                Return CType(Me(Me.tableOutput.CD9Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C10() As Double
            Get
                Return CType(Me(Me.tableOutput.C10Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD10() As Double
            Get
                Return CType(Me(Me.tableOutput.CD10Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C11() As Double
            Get
                Return CType(Me(Me.tableOutput.C11Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD11() As Double
            Get
                Return CType(Me(Me.tableOutput.CD11Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C12() As Double
            Get
                Return CType(Me(Me.tableOutput.C12Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD12() As Double
            Get
                Return CType(Me(Me.tableOutput.CD12Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C13() As Double
            Get
                Return CType(Me(Me.tableOutput.C13Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD13() As Double
            Get
                Return CType(Me(Me.tableOutput.CD13Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C14() As Double
            Get
                Return CType(Me(Me.tableOutput.C14Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD14() As Double
            Get
                Return CType(Me(Me.tableOutput.CD14Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C15() As Double
            Get
                Return CType(Me(Me.tableOutput.C15Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD15() As Double
            Get
                Return CType(Me(Me.tableOutput.CD15Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C16() As Double
            Get
                Return CType(Me(Me.tableOutput.C16Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD16() As Double
            Get
                Return CType(Me(Me.tableOutput.CD16Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C17() As Double
            Get
                Return CType(Me(Me.tableOutput.C17Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD17() As Double
            Get
                Return CType(Me(Me.tableOutput.CD17Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C18() As Double
            Get
                Return CType(Me(Me.tableOutput.C18Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD18() As Double
            Get
                Return CType(Me(Me.tableOutput.CD18Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C19() As Double
            Get
                Return CType(Me(Me.tableOutput.C19Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD19() As Double
            Get
                Return CType(Me(Me.tableOutput.CD19Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C20() As Double
            Get
                Return CType(Me(Me.tableOutput.C20Column),Double)
            End Get
            Set
                Me(Me.tableOutput.C20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD20() As Double
            Get
                Return CType(Me(Me.tableOutput.CD20Column),Double)
            End Get
            Set
                Me(Me.tableOutput.CD20Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Output1Row
        Inherits Global.System.Data.DataRow
        
        Private tableOutput1 As Output1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOutput1 = CType(Me.Table,Output1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As Double
            Get
                Return CType(Me(Me.tableOutput1.TimeColumn),Double)
            End Get
            Set
                Me(Me.tableOutput1.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property x() As Double
            Get
                Return CType(Me(Me.tableOutput1.xColumn),Double)
            End Get
            Set
                Me(Me.tableOutput1.xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1() As Double
            Get
                Return CType(Me(Me.tableOutput1.C1Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD1() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD1Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2() As Double
            Get
                Return CType(Me(Me.tableOutput1.C2Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD2() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD2Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C3() As Double
            Get
                Return CType(Me(Me.tableOutput1.C3Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD3() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD3Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C4() As Double
            Get
                Return CType(Me(Me.tableOutput1.C4Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD4() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD4Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C5() As Double
            Get
                Return CType(Me(Me.tableOutput1.C5Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD5() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD5Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C6() As Double
            Get
                Return CType(Me(Me.tableOutput1.C6Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD6() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD6Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C7() As Double
            Get
                Return CType(Me(Me.tableOutput1.C7Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD7() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD7Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C8() As Double
            Get
                Return CType(Me(Me.tableOutput1.C8Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD8() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD8Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C9() As Double
            Get
                Return CType(Me(Me.tableOutput1.C9Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD9() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD9Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C10() As Double
            Get
                Return CType(Me(Me.tableOutput1.C10Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD10() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD10Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C11() As Double
            Get
                Return CType(Me(Me.tableOutput1.C11Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD11() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD11Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C12() As Double
            Get
                Return CType(Me(Me.tableOutput1.C12Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD12() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD12Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C13() As Double
            Get
                Return CType(Me(Me.tableOutput1.C13Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD13() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD13Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C14() As Double
            Get
                Return CType(Me(Me.tableOutput1.C14Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD14() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD14Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C15() As Double
            Get
                Return CType(Me(Me.tableOutput1.C15Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD15() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD15Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C16() As Double
            Get
                Return CType(Me(Me.tableOutput1.C16Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD16() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD16Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C17() As Double
            Get
                Return CType(Me(Me.tableOutput1.C17Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD17() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD17Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C18() As Double
            Get
                Return CType(Me(Me.tableOutput1.C18Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD18() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD18Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C19() As Double
            Get
                Return CType(Me(Me.tableOutput1.C19Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD19() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD19Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C20() As Double
            Get
                Return CType(Me(Me.tableOutput1.C20Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.C20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CD20() As Double
            Get
                Return CType(Me(Me.tableOutput1.CD20Column),Double)
            End Get
            Set
                Me(Me.tableOutput1.CD20Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OutputRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OutputRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OutputRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OutputRow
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
    Public Class Output1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Output1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Output1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Output1Row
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
