Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet14"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet14
    Inherits Global.System.Data.DataSet
    
    Private tableVOB_PACKING_LIST_CXS_VO1 As VOB_PACKING_LIST_CXS_VO1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("VOB_PACKING_LIST_CXS_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_PACKING_LIST_CXS_VO1DataTable(ds.Tables("VOB_PACKING_LIST_CXS_VO1")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOB_PACKING_LIST_CXS_VO1() As VOB_PACKING_LIST_CXS_VO1DataTable
        Get
            Return Me.tableVOB_PACKING_LIST_CXS_VO1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet14 = CType(MyBase.Clone,DataSet14)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("VOB_PACKING_LIST_CXS_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_PACKING_LIST_CXS_VO1DataTable(ds.Tables("VOB_PACKING_LIST_CXS_VO1")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVOB_PACKING_LIST_CXS_VO1 = CType(MyBase.Tables("VOB_PACKING_LIST_CXS_VO1"),VOB_PACKING_LIST_CXS_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOB_PACKING_LIST_CXS_VO1) Is Nothing) Then
                Me.tableVOB_PACKING_LIST_CXS_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet14"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet14.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVOB_PACKING_LIST_CXS_VO1 = New VOB_PACKING_LIST_CXS_VO1DataTable()
        MyBase.Tables.Add(Me.tableVOB_PACKING_LIST_CXS_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOB_PACKING_LIST_CXS_VO1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet14 = New DataSet14()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOB_PACKING_LIST_CXS_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VOB_PACKING_LIST_CXS_VO1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VOB_PACKING_LIST_CXS_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VOB_PACKING_LIST_CXS_VO1Row)
        
        Private columnPRO_ID As Global.System.Data.DataColumn
        
        Private columnOBO_ID As Global.System.Data.DataColumn
        
        Private columnOBO_CST_ID As Global.System.Data.DataColumn
        
        Private columnOBO_SOLDTO_NAME As Global.System.Data.DataColumn
        
        Private columnOBO_SOLDTO_ADDRESS As Global.System.Data.DataColumn
        
        Private columnOBO_SOLDTO_CITY As Global.System.Data.DataColumn
        
        Private columnOBO_SHIPTO_CODE As Global.System.Data.DataColumn
        
        Private columnOBO_SHIPTO_NAME As Global.System.Data.DataColumn
        
        Private columnOBO_TRACKING_NUMBER As Global.System.Data.DataColumn
        
        Private columnOBO_INVOICE As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER As Global.System.Data.DataColumn
        
        Private columnOBO_PURCHASE_ORDER As Global.System.Data.DataColumn
        
        Private columnPKO_EACH_QTY As Global.System.Data.DataColumn
        
        Private columnPKO_CASE_COUNT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOB_PACKING_LIST_CXS_VO1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_CST_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_CST_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_SOLDTO_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_SOLDTO_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_SOLDTO_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_SOLDTO_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_SOLDTO_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_SOLDTO_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_SHIPTO_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_SHIPTO_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_SHIPTO_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_SHIPTO_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_TRACKING_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_TRACKING_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_INVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_INVOICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_PURCHASE_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_PURCHASE_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PKO_EACH_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKO_EACH_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PKO_CASE_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKO_CASE_COUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOB_PACKING_LIST_CXS_VO1Row
            Get
                Return CType(Me.Rows(index),VOB_PACKING_LIST_CXS_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_PACKING_LIST_CXS_VO1RowChanging As VOB_PACKING_LIST_CXS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_PACKING_LIST_CXS_VO1RowChanged As VOB_PACKING_LIST_CXS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_PACKING_LIST_CXS_VO1RowDeleting As VOB_PACKING_LIST_CXS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_PACKING_LIST_CXS_VO1RowDeleted As VOB_PACKING_LIST_CXS_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOB_PACKING_LIST_CXS_VO1Row(ByVal row As VOB_PACKING_LIST_CXS_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOB_PACKING_LIST_CXS_VO1Row(ByVal PRO_ID As Long, ByVal OBO_ID As Long, ByVal OBO_CST_ID As Long, ByVal OBO_SOLDTO_NAME As String, ByVal OBO_SOLDTO_ADDRESS As String, ByVal OBO_SOLDTO_CITY As String, ByVal OBO_SHIPTO_CODE As String, ByVal OBO_SHIPTO_NAME As String, ByVal OBO_TRACKING_NUMBER As String, ByVal OBO_INVOICE As String, ByVal OBO_ORDER As String, ByVal OBO_PURCHASE_ORDER As String, ByVal PKO_EACH_QTY As Decimal, ByVal PKO_CASE_COUNT As Decimal) As VOB_PACKING_LIST_CXS_VO1Row
            Dim rowVOB_PACKING_LIST_CXS_VO1Row As VOB_PACKING_LIST_CXS_VO1Row = CType(Me.NewRow,VOB_PACKING_LIST_CXS_VO1Row)
            Dim columnValuesArray() As Object = New Object() {PRO_ID, OBO_ID, OBO_CST_ID, OBO_SOLDTO_NAME, OBO_SOLDTO_ADDRESS, OBO_SOLDTO_CITY, OBO_SHIPTO_CODE, OBO_SHIPTO_NAME, OBO_TRACKING_NUMBER, OBO_INVOICE, OBO_ORDER, OBO_PURCHASE_ORDER, PKO_EACH_QTY, PKO_CASE_COUNT}
            rowVOB_PACKING_LIST_CXS_VO1Row.ItemArray = CType(columnValuesArray,Object())
            Me.Rows.Add(rowVOB_PACKING_LIST_CXS_VO1Row)
            Return rowVOB_PACKING_LIST_CXS_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOB_PACKING_LIST_CXS_VO1DataTable = CType(MyBase.Clone,VOB_PACKING_LIST_CXS_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOB_PACKING_LIST_CXS_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRO_ID = MyBase.Columns("PRO_ID")
            Me.columnOBO_ID = MyBase.Columns("OBO_ID")
            Me.columnOBO_CST_ID = MyBase.Columns("OBO_CST_ID")
            Me.columnOBO_SOLDTO_NAME = MyBase.Columns("OBO_SOLDTO_NAME")
            Me.columnOBO_SOLDTO_ADDRESS = MyBase.Columns("OBO_SOLDTO_ADDRESS")
            Me.columnOBO_SOLDTO_CITY = MyBase.Columns("OBO_SOLDTO_CITY")
            Me.columnOBO_SHIPTO_CODE = MyBase.Columns("OBO_SHIPTO_CODE")
            Me.columnOBO_SHIPTO_NAME = MyBase.Columns("OBO_SHIPTO_NAME")
            Me.columnOBO_TRACKING_NUMBER = MyBase.Columns("OBO_TRACKING_NUMBER")
            Me.columnOBO_INVOICE = MyBase.Columns("OBO_INVOICE")
            Me.columnOBO_ORDER = MyBase.Columns("OBO_ORDER")
            Me.columnOBO_PURCHASE_ORDER = MyBase.Columns("OBO_PURCHASE_ORDER")
            Me.columnPKO_EACH_QTY = MyBase.Columns("PKO_EACH_QTY")
            Me.columnPKO_CASE_COUNT = MyBase.Columns("PKO_CASE_COUNT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPRO_ID = New Global.System.Data.DataColumn("PRO_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRO_ID)
            Me.columnOBO_ID = New Global.System.Data.DataColumn("OBO_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ID)
            Me.columnOBO_CST_ID = New Global.System.Data.DataColumn("OBO_CST_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_CST_ID)
            Me.columnOBO_SOLDTO_NAME = New Global.System.Data.DataColumn("OBO_SOLDTO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_SOLDTO_NAME)
            Me.columnOBO_SOLDTO_ADDRESS = New Global.System.Data.DataColumn("OBO_SOLDTO_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_SOLDTO_ADDRESS)
            Me.columnOBO_SOLDTO_CITY = New Global.System.Data.DataColumn("OBO_SOLDTO_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_SOLDTO_CITY)
            Me.columnOBO_SHIPTO_CODE = New Global.System.Data.DataColumn("OBO_SHIPTO_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_SHIPTO_CODE)
            Me.columnOBO_SHIPTO_NAME = New Global.System.Data.DataColumn("OBO_SHIPTO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_SHIPTO_NAME)
            Me.columnOBO_TRACKING_NUMBER = New Global.System.Data.DataColumn("OBO_TRACKING_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_TRACKING_NUMBER)
            Me.columnOBO_INVOICE = New Global.System.Data.DataColumn("OBO_INVOICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_INVOICE)
            Me.columnOBO_ORDER = New Global.System.Data.DataColumn("OBO_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER)
            Me.columnOBO_PURCHASE_ORDER = New Global.System.Data.DataColumn("OBO_PURCHASE_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_PURCHASE_ORDER)
            Me.columnPKO_EACH_QTY = New Global.System.Data.DataColumn("PKO_EACH_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKO_EACH_QTY)
            Me.columnPKO_CASE_COUNT = New Global.System.Data.DataColumn("PKO_CASE_COUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKO_CASE_COUNT)
            Me.columnPRO_ID.AllowDBNull = false
            Me.columnOBO_ID.AllowDBNull = false
            Me.columnOBO_CST_ID.AllowDBNull = false
            Me.columnOBO_SOLDTO_NAME.AllowDBNull = false
            Me.columnOBO_SOLDTO_NAME.MaxLength = 512
            Me.columnOBO_SOLDTO_ADDRESS.MaxLength = 512
            Me.columnOBO_SOLDTO_CITY.AllowDBNull = false
            Me.columnOBO_SOLDTO_CITY.MaxLength = 64
            Me.columnOBO_SHIPTO_CODE.MaxLength = 128
            Me.columnOBO_SHIPTO_NAME.AllowDBNull = false
            Me.columnOBO_SHIPTO_NAME.MaxLength = 512
            Me.columnOBO_TRACKING_NUMBER.MaxLength = 32
            Me.columnOBO_INVOICE.MaxLength = 128
            Me.columnOBO_ORDER.AllowDBNull = false
            Me.columnOBO_ORDER.MaxLength = 128
            Me.columnOBO_PURCHASE_ORDER.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOB_PACKING_LIST_CXS_VO1Row() As VOB_PACKING_LIST_CXS_VO1Row
            Return CType(Me.NewRow,VOB_PACKING_LIST_CXS_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOB_PACKING_LIST_CXS_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOB_PACKING_LIST_CXS_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VOB_PACKING_LIST_CXS_VO1RowChangedEvent) Is Nothing) Then
                RaiseEvent VOB_PACKING_LIST_CXS_VO1RowChanged(Me, New VOB_PACKING_LIST_CXS_VO1RowChangeEvent(CType(e.Row,VOB_PACKING_LIST_CXS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VOB_PACKING_LIST_CXS_VO1RowChangingEvent) Is Nothing) Then
                RaiseEvent VOB_PACKING_LIST_CXS_VO1RowChanging(Me, New VOB_PACKING_LIST_CXS_VO1RowChangeEvent(CType(e.Row,VOB_PACKING_LIST_CXS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VOB_PACKING_LIST_CXS_VO1RowDeletedEvent) Is Nothing) Then
                RaiseEvent VOB_PACKING_LIST_CXS_VO1RowDeleted(Me, New VOB_PACKING_LIST_CXS_VO1RowChangeEvent(CType(e.Row,VOB_PACKING_LIST_CXS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VOB_PACKING_LIST_CXS_VO1RowDeletingEvent) Is Nothing) Then
                RaiseEvent VOB_PACKING_LIST_CXS_VO1RowDeleting(Me, New VOB_PACKING_LIST_CXS_VO1RowChangeEvent(CType(e.Row,VOB_PACKING_LIST_CXS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVOB_PACKING_LIST_CXS_VO1Row(ByVal row As VOB_PACKING_LIST_CXS_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet14 = New DataSet14()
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
            attribute2.FixedValue = "VOB_PACKING_LIST_CXS_VO1DataTable"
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
    Public Class VOB_PACKING_LIST_CXS_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVOB_PACKING_LIST_CXS_VO1 As VOB_PACKING_LIST_CXS_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOB_PACKING_LIST_CXS_VO1 = CType(Me.Table,VOB_PACKING_LIST_CXS_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PRO_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PRO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_CST_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_CST_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_CST_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_SOLDTO_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_SOLDTO_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_SOLDTO_ADDRESS' in table 'VOB_PACKING_LIST_CXS_VO1' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_SOLDTO_CITY() As String
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_CITYColumn),String)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_SHIPTO_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_SHIPTO_CODE' in table 'VOB_PACKING_LIST_CXS_VO1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_SHIPTO_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_TRACKING_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_TRACKING_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_TRACKING_NUMBER' in table 'VOB_PACKING_LIST_CXS_VO1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_TRACKING_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_INVOICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_INVOICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_INVOICE' in table 'VOB_PACKING_LIST_CXS_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER() As String
            Get
                Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_ORDERColumn),String)
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_PURCHASE_ORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_PURCHASE_ORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_PURCHASE_ORDER' in table 'VOB_PACKING_LIST_CXS_VO1' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_PURCHASE_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PKO_EACH_QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_EACH_QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PKO_EACH_QTY' in table 'VOB_PACKING_LIST_CXS_VO1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_EACH_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PKO_CASE_COUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_CASE_COUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PKO_CASE_COUNT' in table 'VOB_PACKING_LIST_CXS_VO1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_CASE_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_SOLDTO_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_SOLDTO_ADDRESSNull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SOLDTO_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_SHIPTO_CODENull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_SHIPTO_CODENull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_SHIPTO_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_TRACKING_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_TRACKING_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_TRACKING_NUMBERNull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_TRACKING_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_INVOICENull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_INVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_INVOICENull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_INVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_PURCHASE_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_PURCHASE_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_PURCHASE_ORDERNull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.OBO_PURCHASE_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPKO_EACH_QTYNull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_EACH_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPKO_EACH_QTYNull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_EACH_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPKO_CASE_COUNTNull() As Boolean
            Return Me.IsNull(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_CASE_COUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPKO_CASE_COUNTNull()
            Me(Me.tableVOB_PACKING_LIST_CXS_VO1.PKO_CASE_COUNTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOB_PACKING_LIST_CXS_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOB_PACKING_LIST_CXS_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOB_PACKING_LIST_CXS_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOB_PACKING_LIST_CXS_VO1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
