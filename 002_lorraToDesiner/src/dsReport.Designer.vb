'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsReport
    Inherits Global.System.Data.DataSet
    
    Private tableeZeeTable As brireNexTableDataTable
    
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
            If (Not (ds.Tables("brireNexTable")) Is Nothing) Then
                MyBase.Tables.Add(New brireNexTableDataTable(ds.Tables("brireNexTable")))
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
    Public ReadOnly Property brireNexTable() As brireNexTableDataTable
        Get
            Return Me.tableeZeeTable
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
        Dim cln As dsReport = CType(MyBase.Clone,dsReport)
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
            If (Not (ds.Tables("brireNexTable")) Is Nothing) Then
                MyBase.Tables.Add(New brireNexTableDataTable(ds.Tables("brireNexTable")))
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
        Me.tableeZeeTable = CType(MyBase.Tables("brireNexTable"),brireNexTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeZeeTable) Is Nothing) Then
                Me.tableeZeeTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableeZeeTable = New brireNexTableDataTable()
        MyBase.Tables.Add(Me.tableeZeeTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeZeeTable() As Boolean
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
        Dim ds As dsReport = New dsReport()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub brireNexTableRowChangeEventHandler(ByVal sender As Object, ByVal e As brireNexTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class brireNexTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnColumn1 As Global.System.Data.DataColumn
        
        Private columnColumn2 As Global.System.Data.DataColumn
        
        Private columnColumn3 As Global.System.Data.DataColumn
        
        Private columnColumn4 As Global.System.Data.DataColumn
        
        Private columnColumn5 As Global.System.Data.DataColumn
        
        Private columnColumn6 As Global.System.Data.DataColumn
        
        Private columnColumn7 As Global.System.Data.DataColumn
        
        Private columnColumn8 As Global.System.Data.DataColumn
        
        Private columnColumn9 As Global.System.Data.DataColumn
        
        Private columnColumn10 As Global.System.Data.DataColumn
        
        Private columnColumn11 As Global.System.Data.DataColumn
        
        Private columnColumn12 As Global.System.Data.DataColumn
        
        Private columnColumn13 As Global.System.Data.DataColumn
        
        Private columnColumn14 As Global.System.Data.DataColumn
        
        Private columnColumn15 As Global.System.Data.DataColumn
        
        Private columnColumn16 As Global.System.Data.DataColumn
        
        Private columnColumn17 As Global.System.Data.DataColumn
        
        Private columnColumn18 As Global.System.Data.DataColumn
        
        Private columnColumn19 As Global.System.Data.DataColumn
        
        Private columnColumn20 As Global.System.Data.DataColumn
        
        Private columnColumn21 As Global.System.Data.DataColumn
        
        Private columnColumn22 As Global.System.Data.DataColumn
        
        Private columnColumn23 As Global.System.Data.DataColumn
        
        Private columnColumn24 As Global.System.Data.DataColumn
        
        Private columnColumn25 As Global.System.Data.DataColumn
        
        Private columnColumn26 As Global.System.Data.DataColumn
        
        Private columnColumn27 As Global.System.Data.DataColumn
        
        Private columnColumn28 As Global.System.Data.DataColumn
        
        Private columnColumn29 As Global.System.Data.DataColumn
        
        Private columnColumn30 As Global.System.Data.DataColumn
        
        Private columnColumn31 As Global.System.Data.DataColumn
        
        Private columnColumn32 As Global.System.Data.DataColumn
        
        Private columnColumn33 As Global.System.Data.DataColumn
        
        Private columnColumn34 As Global.System.Data.DataColumn
        
        Private columnColumn35 As Global.System.Data.DataColumn
        
        Private columnColumn36 As Global.System.Data.DataColumn
        
        Private columnColumn37 As Global.System.Data.DataColumn
        
        Private columnColumn38 As Global.System.Data.DataColumn
        
        Private columnColumn39 As Global.System.Data.DataColumn
        
        Private columnColumn40 As Global.System.Data.DataColumn
        
        Private columnColumn41 As Global.System.Data.DataColumn
        
        Private columnColumn42 As Global.System.Data.DataColumn
        
        Private columnColumn43 As Global.System.Data.DataColumn
        
        Private columnColumn44 As Global.System.Data.DataColumn
        
        Private columnColumn45 As Global.System.Data.DataColumn
        
        Private columnColumn46 As Global.System.Data.DataColumn
        
        Private columnColumn47 As Global.System.Data.DataColumn
        
        Private columnColumn48 As Global.System.Data.DataColumn
        
        Private columnColumn49 As Global.System.Data.DataColumn
        
        Private columnColumn50 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "brireNexTable"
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
        Public ReadOnly Property Column1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn50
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As brireNexTableRow
            Get
                Return CType(Me.Rows(index),brireNexTableRow)
            End Get
        End Property
        
        Public Event brireNexTableRowChanging As brireNexTableRowChangeEventHandler
        
        Public Event brireNexTableRowChanged As brireNexTableRowChangeEventHandler
        
        Public Event brireNexTableRowDeleting As brireNexTableRowChangeEventHandler
        
        Public Event brireNexTableRowDeleted As brireNexTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeZeeTableRow(ByVal row As brireNexTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeZeeTableRow( _
                    ByVal Column1 As String,  _
                    ByVal Column2 As String,  _
                    ByVal Column3 As String,  _
                    ByVal Column4 As String,  _
                    ByVal Column5 As String,  _
                    ByVal Column6 As String,  _
                    ByVal Column7 As String,  _
                    ByVal Column8 As String,  _
                    ByVal Column9 As String,  _
                    ByVal Column10 As String,  _
                    ByVal Column11 As String,  _
                    ByVal Column12 As String,  _
                    ByVal Column13 As String,  _
                    ByVal Column14 As String,  _
                    ByVal Column15 As String,  _
                    ByVal Column16 As String,  _
                    ByVal Column17 As String,  _
                    ByVal Column18 As String,  _
                    ByVal Column19 As String,  _
                    ByVal Column20 As String,  _
                    ByVal Column21 As String,  _
                    ByVal Column22 As String,  _
                    ByVal Column23 As String,  _
                    ByVal Column24 As String,  _
                    ByVal Column25 As String,  _
                    ByVal Column26 As String,  _
                    ByVal Column27 As String,  _
                    ByVal Column28 As String,  _
                    ByVal Column29 As String,  _
                    ByVal Column30 As String,  _
                    ByVal Column31 As String,  _
                    ByVal Column32 As String,  _
                    ByVal Column33 As String,  _
                    ByVal Column34 As String,  _
                    ByVal Column35 As String,  _
                    ByVal Column36 As String,  _
                    ByVal Column37 As String,  _
                    ByVal Column38 As String,  _
                    ByVal Column39 As String,  _
                    ByVal Column40 As String,  _
                    ByVal Column41 As String,  _
                    ByVal Column42 As String,  _
                    ByVal Column43 As String,  _
                    ByVal Column44 As String,  _
                    ByVal Column45 As String,  _
                    ByVal Column46 As String,  _
                    ByVal Column47 As String,  _
                    ByVal Column48 As String,  _
                    ByVal Column49 As String,  _
                    ByVal Column50 As String) As brireNexTableRow
            Dim roweZeeTableRow As brireNexTableRow = CType(Me.NewRow,brireNexTableRow)
            Dim columnValuesArray() As Object = New Object() {Column1, Column2, Column3, Column4, Column5, Column6, Column7, Column8, Column9, Column10, Column11, Column12, Column13, Column14, Column15, Column16, Column17, Column18, Column19, Column20, Column21, Column22, Column23, Column24, Column25, Column26, Column27, Column28, Column29, Column30, Column31, Column32, Column33, Column34, Column35, Column36, Column37, Column38, Column39, Column40, Column41, Column42, Column43, Column44, Column45, Column46, Column47, Column48, Column49, Column50}
            roweZeeTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(roweZeeTableRow)
            Return roweZeeTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As brireNexTableDataTable = CType(MyBase.Clone,brireNexTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New brireNexTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnColumn1 = MyBase.Columns("Column1")
            Me.columnColumn2 = MyBase.Columns("Column2")
            Me.columnColumn3 = MyBase.Columns("Column3")
            Me.columnColumn4 = MyBase.Columns("Column4")
            Me.columnColumn5 = MyBase.Columns("Column5")
            Me.columnColumn6 = MyBase.Columns("Column6")
            Me.columnColumn7 = MyBase.Columns("Column7")
            Me.columnColumn8 = MyBase.Columns("Column8")
            Me.columnColumn9 = MyBase.Columns("Column9")
            Me.columnColumn10 = MyBase.Columns("Column10")
            Me.columnColumn11 = MyBase.Columns("Column11")
            Me.columnColumn12 = MyBase.Columns("Column12")
            Me.columnColumn13 = MyBase.Columns("Column13")
            Me.columnColumn14 = MyBase.Columns("Column14")
            Me.columnColumn15 = MyBase.Columns("Column15")
            Me.columnColumn16 = MyBase.Columns("Column16")
            Me.columnColumn17 = MyBase.Columns("Column17")
            Me.columnColumn18 = MyBase.Columns("Column18")
            Me.columnColumn19 = MyBase.Columns("Column19")
            Me.columnColumn20 = MyBase.Columns("Column20")
            Me.columnColumn21 = MyBase.Columns("Column21")
            Me.columnColumn22 = MyBase.Columns("Column22")
            Me.columnColumn23 = MyBase.Columns("Column23")
            Me.columnColumn24 = MyBase.Columns("Column24")
            Me.columnColumn25 = MyBase.Columns("Column25")
            Me.columnColumn26 = MyBase.Columns("Column26")
            Me.columnColumn27 = MyBase.Columns("Column27")
            Me.columnColumn28 = MyBase.Columns("Column28")
            Me.columnColumn29 = MyBase.Columns("Column29")
            Me.columnColumn30 = MyBase.Columns("Column30")
            Me.columnColumn31 = MyBase.Columns("Column31")
            Me.columnColumn32 = MyBase.Columns("Column32")
            Me.columnColumn33 = MyBase.Columns("Column33")
            Me.columnColumn34 = MyBase.Columns("Column34")
            Me.columnColumn35 = MyBase.Columns("Column35")
            Me.columnColumn36 = MyBase.Columns("Column36")
            Me.columnColumn37 = MyBase.Columns("Column37")
            Me.columnColumn38 = MyBase.Columns("Column38")
            Me.columnColumn39 = MyBase.Columns("Column39")
            Me.columnColumn40 = MyBase.Columns("Column40")
            Me.columnColumn41 = MyBase.Columns("Column41")
            Me.columnColumn42 = MyBase.Columns("Column42")
            Me.columnColumn43 = MyBase.Columns("Column43")
            Me.columnColumn44 = MyBase.Columns("Column44")
            Me.columnColumn45 = MyBase.Columns("Column45")
            Me.columnColumn46 = MyBase.Columns("Column46")
            Me.columnColumn47 = MyBase.Columns("Column47")
            Me.columnColumn48 = MyBase.Columns("Column48")
            Me.columnColumn49 = MyBase.Columns("Column49")
            Me.columnColumn50 = MyBase.Columns("Column50")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnColumn1 = New Global.System.Data.DataColumn("Column1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn1)
            Me.columnColumn2 = New Global.System.Data.DataColumn("Column2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn2)
            Me.columnColumn3 = New Global.System.Data.DataColumn("Column3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn3)
            Me.columnColumn4 = New Global.System.Data.DataColumn("Column4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn4)
            Me.columnColumn5 = New Global.System.Data.DataColumn("Column5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn5)
            Me.columnColumn6 = New Global.System.Data.DataColumn("Column6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn6)
            Me.columnColumn7 = New Global.System.Data.DataColumn("Column7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn7)
            Me.columnColumn8 = New Global.System.Data.DataColumn("Column8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn8)
            Me.columnColumn9 = New Global.System.Data.DataColumn("Column9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn9)
            Me.columnColumn10 = New Global.System.Data.DataColumn("Column10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn10)
            Me.columnColumn11 = New Global.System.Data.DataColumn("Column11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn11)
            Me.columnColumn12 = New Global.System.Data.DataColumn("Column12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn12)
            Me.columnColumn13 = New Global.System.Data.DataColumn("Column13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn13)
            Me.columnColumn14 = New Global.System.Data.DataColumn("Column14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn14)
            Me.columnColumn15 = New Global.System.Data.DataColumn("Column15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn15)
            Me.columnColumn16 = New Global.System.Data.DataColumn("Column16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn16)
            Me.columnColumn17 = New Global.System.Data.DataColumn("Column17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn17)
            Me.columnColumn18 = New Global.System.Data.DataColumn("Column18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn18)
            Me.columnColumn19 = New Global.System.Data.DataColumn("Column19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn19)
            Me.columnColumn20 = New Global.System.Data.DataColumn("Column20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn20)
            Me.columnColumn21 = New Global.System.Data.DataColumn("Column21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn21)
            Me.columnColumn22 = New Global.System.Data.DataColumn("Column22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn22)
            Me.columnColumn23 = New Global.System.Data.DataColumn("Column23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn23)
            Me.columnColumn24 = New Global.System.Data.DataColumn("Column24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn24)
            Me.columnColumn25 = New Global.System.Data.DataColumn("Column25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn25)
            Me.columnColumn26 = New Global.System.Data.DataColumn("Column26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn26)
            Me.columnColumn27 = New Global.System.Data.DataColumn("Column27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn27)
            Me.columnColumn28 = New Global.System.Data.DataColumn("Column28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn28)
            Me.columnColumn29 = New Global.System.Data.DataColumn("Column29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn29)
            Me.columnColumn30 = New Global.System.Data.DataColumn("Column30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn30)
            Me.columnColumn31 = New Global.System.Data.DataColumn("Column31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn31)
            Me.columnColumn32 = New Global.System.Data.DataColumn("Column32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn32)
            Me.columnColumn33 = New Global.System.Data.DataColumn("Column33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn33)
            Me.columnColumn34 = New Global.System.Data.DataColumn("Column34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn34)
            Me.columnColumn35 = New Global.System.Data.DataColumn("Column35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn35)
            Me.columnColumn36 = New Global.System.Data.DataColumn("Column36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn36)
            Me.columnColumn37 = New Global.System.Data.DataColumn("Column37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn37)
            Me.columnColumn38 = New Global.System.Data.DataColumn("Column38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn38)
            Me.columnColumn39 = New Global.System.Data.DataColumn("Column39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn39)
            Me.columnColumn40 = New Global.System.Data.DataColumn("Column40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn40)
            Me.columnColumn41 = New Global.System.Data.DataColumn("Column41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn41)
            Me.columnColumn42 = New Global.System.Data.DataColumn("Column42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn42)
            Me.columnColumn43 = New Global.System.Data.DataColumn("Column43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn43)
            Me.columnColumn44 = New Global.System.Data.DataColumn("Column44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn44)
            Me.columnColumn45 = New Global.System.Data.DataColumn("Column45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn45)
            Me.columnColumn46 = New Global.System.Data.DataColumn("Column46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn46)
            Me.columnColumn47 = New Global.System.Data.DataColumn("Column47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn47)
            Me.columnColumn48 = New Global.System.Data.DataColumn("Column48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn48)
            Me.columnColumn49 = New Global.System.Data.DataColumn("Column49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn49)
            Me.columnColumn50 = New Global.System.Data.DataColumn("Column50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn50)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweZeeTableRow() As brireNexTableRow
            Return CType(Me.NewRow,brireNexTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New brireNexTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(brireNexTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent brireNexTableRowChanged(Me, New brireNexTableRowChangeEvent(CType(e.Row,brireNexTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent brireNexTableRowChanging(Me, New brireNexTableRowChangeEvent(CType(e.Row,brireNexTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent brireNexTableRowDeleted(Me, New brireNexTableRowChangeEvent(CType(e.Row,brireNexTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent brireNexTableRowDeleting(Me, New brireNexTableRowChangeEvent(CType(e.Row,brireNexTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeZeeTableRow(ByVal row As brireNexTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReport = New dsReport()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "brireNexTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class brireNexTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableeZeeTable As brireNexTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeZeeTable = CType(Me.Table,brireNexTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column1' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column2' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column3' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column4() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column4' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column5() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column5' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column6() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column6' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column7() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column7' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column8() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column8' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column9() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column9' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column10() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column10' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column11() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column11' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column12() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column12' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column13() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column13' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column14() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column14' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column15() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column15' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column16() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column16' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column17() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column17' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column18() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column18' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column19() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column19' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column20() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column20' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column21() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column21' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column22() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column22' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column23() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column23' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column24() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column24' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column25() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column25' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column26() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column26' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column27() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column27' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column28() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column28' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column29() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column29' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column30() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column30' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column31() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column31' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column32() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column32' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column33() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column33' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column34() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column34' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column35() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column35' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column36() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column36' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column37() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column37' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column38() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column38' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column39() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column39' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column40() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column40' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column41() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column41' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column42() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column42' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column43() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column43' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column44() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column44' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column45() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column45' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column46() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column46' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column47() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column47' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column48() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column48' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column49() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column49' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column50() As String
            Get
                Try 
                    Return CType(Me(Me.tableeZeeTable.Column50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column50' in table 'brireNexTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeZeeTable.Column50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn1Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn1Null()
            Me(Me.tableeZeeTable.Column1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn2Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn2Null()
            Me(Me.tableeZeeTable.Column2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn3Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn3Null()
            Me(Me.tableeZeeTable.Column3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn4Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn4Null()
            Me(Me.tableeZeeTable.Column4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn5Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn5Null()
            Me(Me.tableeZeeTable.Column5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn6Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn6Null()
            Me(Me.tableeZeeTable.Column6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn7Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn7Null()
            Me(Me.tableeZeeTable.Column7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn8Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn8Null()
            Me(Me.tableeZeeTable.Column8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn9Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn9Null()
            Me(Me.tableeZeeTable.Column9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn10Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn10Null()
            Me(Me.tableeZeeTable.Column10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn11Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn11Null()
            Me(Me.tableeZeeTable.Column11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn12Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn12Null()
            Me(Me.tableeZeeTable.Column12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn13Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn13Null()
            Me(Me.tableeZeeTable.Column13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn14Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn14Null()
            Me(Me.tableeZeeTable.Column14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn15Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn15Null()
            Me(Me.tableeZeeTable.Column15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn16Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn16Null()
            Me(Me.tableeZeeTable.Column16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn17Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn17Null()
            Me(Me.tableeZeeTable.Column17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn18Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn18Null()
            Me(Me.tableeZeeTable.Column18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn19Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn19Null()
            Me(Me.tableeZeeTable.Column19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn20Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn20Null()
            Me(Me.tableeZeeTable.Column20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn21Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn21Null()
            Me(Me.tableeZeeTable.Column21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn22Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn22Null()
            Me(Me.tableeZeeTable.Column22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn23Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn23Null()
            Me(Me.tableeZeeTable.Column23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn24Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn24Null()
            Me(Me.tableeZeeTable.Column24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn25Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn25Null()
            Me(Me.tableeZeeTable.Column25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn26Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn26Null()
            Me(Me.tableeZeeTable.Column26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn27Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn27Null()
            Me(Me.tableeZeeTable.Column27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn28Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn28Null()
            Me(Me.tableeZeeTable.Column28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn29Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn29Null()
            Me(Me.tableeZeeTable.Column29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn30Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn30Null()
            Me(Me.tableeZeeTable.Column30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn31Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn31Null()
            Me(Me.tableeZeeTable.Column31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn32Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn32Null()
            Me(Me.tableeZeeTable.Column32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn33Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn33Null()
            Me(Me.tableeZeeTable.Column33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn34Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn34Null()
            Me(Me.tableeZeeTable.Column34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn35Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn35Null()
            Me(Me.tableeZeeTable.Column35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn36Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn36Null()
            Me(Me.tableeZeeTable.Column36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn37Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn37Null()
            Me(Me.tableeZeeTable.Column37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn38Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn38Null()
            Me(Me.tableeZeeTable.Column38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn39Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn39Null()
            Me(Me.tableeZeeTable.Column39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn40Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn40Null()
            Me(Me.tableeZeeTable.Column40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn41Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn41Null()
            Me(Me.tableeZeeTable.Column41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn42Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn42Null()
            Me(Me.tableeZeeTable.Column42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn43Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn43Null()
            Me(Me.tableeZeeTable.Column43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn44Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn44Null()
            Me(Me.tableeZeeTable.Column44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn45Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn45Null()
            Me(Me.tableeZeeTable.Column45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn46Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn46Null()
            Me(Me.tableeZeeTable.Column46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn47Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn47Null()
            Me(Me.tableeZeeTable.Column47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn48Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn48Null()
            Me(Me.tableeZeeTable.Column48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn49Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn49Null()
            Me(Me.tableeZeeTable.Column49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn50Null() As Boolean
            Return Me.IsNull(Me.tableeZeeTable.Column50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn50Null()
            Me(Me.tableeZeeTable.Column50Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class brireNexTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As brireNexTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As brireNexTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As brireNexTableRow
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
