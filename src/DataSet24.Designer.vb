Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet24"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet24
    Inherits Global.System.Data.DataSet
    
    Private tableVOB_OUTBOUND_PACKINGSLIP_VO2 As VOB_OUTBOUND_PACKINGSLIP_VO2DataTable
    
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
            If (Not (ds.Tables("VOB_OUTBOUND_PACKINGSLIP_VO2")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_OUTBOUND_PACKINGSLIP_VO2DataTable(ds.Tables("VOB_OUTBOUND_PACKINGSLIP_VO2")))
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
    Public ReadOnly Property VOB_OUTBOUND_PACKINGSLIP_VO2() As VOB_OUTBOUND_PACKINGSLIP_VO2DataTable
        Get
            Return Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2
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
        Dim cln As DataSet24 = CType(MyBase.Clone,DataSet24)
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
            If (Not (ds.Tables("VOB_OUTBOUND_PACKINGSLIP_VO2")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_OUTBOUND_PACKINGSLIP_VO2DataTable(ds.Tables("VOB_OUTBOUND_PACKINGSLIP_VO2")))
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
        Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2 = CType(MyBase.Tables("VOB_OUTBOUND_PACKINGSLIP_VO2"),VOB_OUTBOUND_PACKINGSLIP_VO2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2) Is Nothing) Then
                Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet24"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet24.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2 = New VOB_OUTBOUND_PACKINGSLIP_VO2DataTable()
        MyBase.Tables.Add(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOB_OUTBOUND_PACKINGSLIP_VO2() As Boolean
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
        Dim ds As DataSet24 = New DataSet24()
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
    Public Delegate Sub VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEventHandler(ByVal sender As Object, ByVal e As VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VOB_OUTBOUND_PACKINGSLIP_VO2DataTable
        Inherits Global.System.Data.TypedTableBase(Of VOB_OUTBOUND_PACKINGSLIP_VO2Row)
        
        Private columnOBO_OWNER_ID As Global.System.Data.DataColumn
        
        Private columnOBO_DEPOT_ID As Global.System.Data.DataColumn
        
        Private columnTPS_ID As Global.System.Data.DataColumn
        
        Private columnOBO_ID As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER2 As Global.System.Data.DataColumn
        
        Private columnOBO_PURCHASE_ORDER As Global.System.Data.DataColumn
        
        Private columnOBO_INVOICE As Global.System.Data.DataColumn
        
        Private columnCRR_NAME As Global.System.Data.DataColumn
        
        Private columnTTC_PLATE As Global.System.Data.DataColumn
        
        Private columnOBO_TRACKING_NUMBER As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER_DATE As Global.System.Data.DataColumn
        
        Private columnOBT_CODE As Global.System.Data.DataColumn
        
        Private columnOBO_CREATED_BY As Global.System.Data.DataColumn
        
        Private columnPSL_ITEM_ID As Global.System.Data.DataColumn
        
        Private columnPSL_ITEM_SKU As Global.System.Data.DataColumn
        
        Private columnPSL_ITEM_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnPSL_SERIAL As Global.System.Data.DataColumn
        
        Private columnPSL_QTY_PR As Global.System.Data.DataColumn
        
        Private columnPSL_PRICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOB_OUTBOUND_PACKINGSLIP_VO2"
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
        Public ReadOnly Property OBO_OWNER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_OWNER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_DEPOT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_DEPOT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TPS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTPS_ID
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
        Public ReadOnly Property OBO_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_ORDER2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_ORDER2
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
        Public ReadOnly Property OBO_INVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_INVOICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CRR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_PLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_PLATE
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
        Public ReadOnly Property OBO_ORDER_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_ORDER_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_CREATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_ITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_ITEM_SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_ITEM_SKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_ITEM_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_ITEM_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_QTY_PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_QTY_PR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSL_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSL_PRICE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOB_OUTBOUND_PACKINGSLIP_VO2Row
            Get
                Return CType(Me.Rows(index),VOB_OUTBOUND_PACKINGSLIP_VO2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUND_PACKINGSLIP_VO2RowChanging As VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUND_PACKINGSLIP_VO2RowChanged As VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUND_PACKINGSLIP_VO2RowDeleting As VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUND_PACKINGSLIP_VO2RowDeleted As VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOB_OUTBOUND_PACKINGSLIP_VO2Row(ByVal row As VOB_OUTBOUND_PACKINGSLIP_VO2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOB_OUTBOUND_PACKINGSLIP_VO2Row( _
                    ByVal OBO_OWNER_ID As Long,  _
                    ByVal OBO_DEPOT_ID As Long,  _
                    ByVal TPS_ID As Long,  _
                    ByVal OBO_ID As Long,  _
                    ByVal OBO_ORDER As String,  _
                    ByVal OBO_ORDER2 As String,  _
                    ByVal OBO_PURCHASE_ORDER As String,  _
                    ByVal OBO_INVOICE As String,  _
                    ByVal CRR_NAME As String,  _
                    ByVal TTC_PLATE As String,  _
                    ByVal OBO_TRACKING_NUMBER As String,  _
                    ByVal OBO_ORDER_DATE As Date,  _
                    ByVal OBT_CODE As String,  _
                    ByVal OBO_CREATED_BY As String,  _
                    ByVal PSL_ITEM_ID As Long,  _
                    ByVal PSL_ITEM_SKU As String,  _
                    ByVal PSL_ITEM_DESCRIPTION As String,  _
                    ByVal PSL_SERIAL As String,  _
                    ByVal PSL_QTY_PR As Decimal,  _
                    ByVal PSL_PRICE As Decimal) As VOB_OUTBOUND_PACKINGSLIP_VO2Row
            Dim rowVOB_OUTBOUND_PACKINGSLIP_VO2Row As VOB_OUTBOUND_PACKINGSLIP_VO2Row = CType(Me.NewRow,VOB_OUTBOUND_PACKINGSLIP_VO2Row)
            Dim columnValuesArray() As Object = New Object() {OBO_OWNER_ID, OBO_DEPOT_ID, TPS_ID, OBO_ID, OBO_ORDER, OBO_ORDER2, OBO_PURCHASE_ORDER, OBO_INVOICE, CRR_NAME, TTC_PLATE, OBO_TRACKING_NUMBER, OBO_ORDER_DATE, OBT_CODE, OBO_CREATED_BY, PSL_ITEM_ID, PSL_ITEM_SKU, PSL_ITEM_DESCRIPTION, PSL_SERIAL, PSL_QTY_PR, PSL_PRICE}
            rowVOB_OUTBOUND_PACKINGSLIP_VO2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOB_OUTBOUND_PACKINGSLIP_VO2Row)
            Return rowVOB_OUTBOUND_PACKINGSLIP_VO2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOB_OUTBOUND_PACKINGSLIP_VO2DataTable = CType(MyBase.Clone,VOB_OUTBOUND_PACKINGSLIP_VO2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOB_OUTBOUND_PACKINGSLIP_VO2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOBO_OWNER_ID = MyBase.Columns("OBO_OWNER_ID")
            Me.columnOBO_DEPOT_ID = MyBase.Columns("OBO_DEPOT_ID")
            Me.columnTPS_ID = MyBase.Columns("TPS_ID")
            Me.columnOBO_ID = MyBase.Columns("OBO_ID")
            Me.columnOBO_ORDER = MyBase.Columns("OBO_ORDER")
            Me.columnOBO_ORDER2 = MyBase.Columns("OBO_ORDER2")
            Me.columnOBO_PURCHASE_ORDER = MyBase.Columns("OBO_PURCHASE_ORDER")
            Me.columnOBO_INVOICE = MyBase.Columns("OBO_INVOICE")
            Me.columnCRR_NAME = MyBase.Columns("CRR_NAME")
            Me.columnTTC_PLATE = MyBase.Columns("TTC_PLATE")
            Me.columnOBO_TRACKING_NUMBER = MyBase.Columns("OBO_TRACKING_NUMBER")
            Me.columnOBO_ORDER_DATE = MyBase.Columns("OBO_ORDER_DATE")
            Me.columnOBT_CODE = MyBase.Columns("OBT_CODE")
            Me.columnOBO_CREATED_BY = MyBase.Columns("OBO_CREATED_BY")
            Me.columnPSL_ITEM_ID = MyBase.Columns("PSL_ITEM_ID")
            Me.columnPSL_ITEM_SKU = MyBase.Columns("PSL_ITEM_SKU")
            Me.columnPSL_ITEM_DESCRIPTION = MyBase.Columns("PSL_ITEM_DESCRIPTION")
            Me.columnPSL_SERIAL = MyBase.Columns("PSL_SERIAL")
            Me.columnPSL_QTY_PR = MyBase.Columns("PSL_QTY_PR")
            Me.columnPSL_PRICE = MyBase.Columns("PSL_PRICE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOBO_OWNER_ID = New Global.System.Data.DataColumn("OBO_OWNER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_OWNER_ID)
            Me.columnOBO_DEPOT_ID = New Global.System.Data.DataColumn("OBO_DEPOT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_DEPOT_ID)
            Me.columnTPS_ID = New Global.System.Data.DataColumn("TPS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPS_ID)
            Me.columnOBO_ID = New Global.System.Data.DataColumn("OBO_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ID)
            Me.columnOBO_ORDER = New Global.System.Data.DataColumn("OBO_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER)
            Me.columnOBO_ORDER2 = New Global.System.Data.DataColumn("OBO_ORDER2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER2)
            Me.columnOBO_PURCHASE_ORDER = New Global.System.Data.DataColumn("OBO_PURCHASE_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_PURCHASE_ORDER)
            Me.columnOBO_INVOICE = New Global.System.Data.DataColumn("OBO_INVOICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_INVOICE)
            Me.columnCRR_NAME = New Global.System.Data.DataColumn("CRR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_NAME)
            Me.columnTTC_PLATE = New Global.System.Data.DataColumn("TTC_PLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_PLATE)
            Me.columnOBO_TRACKING_NUMBER = New Global.System.Data.DataColumn("OBO_TRACKING_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_TRACKING_NUMBER)
            Me.columnOBO_ORDER_DATE = New Global.System.Data.DataColumn("OBO_ORDER_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER_DATE)
            Me.columnOBT_CODE = New Global.System.Data.DataColumn("OBT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBT_CODE)
            Me.columnOBO_CREATED_BY = New Global.System.Data.DataColumn("OBO_CREATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_CREATED_BY)
            Me.columnPSL_ITEM_ID = New Global.System.Data.DataColumn("PSL_ITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_ITEM_ID)
            Me.columnPSL_ITEM_SKU = New Global.System.Data.DataColumn("PSL_ITEM_SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_ITEM_SKU)
            Me.columnPSL_ITEM_DESCRIPTION = New Global.System.Data.DataColumn("PSL_ITEM_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_ITEM_DESCRIPTION)
            Me.columnPSL_SERIAL = New Global.System.Data.DataColumn("PSL_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_SERIAL)
            Me.columnPSL_QTY_PR = New Global.System.Data.DataColumn("PSL_QTY_PR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_QTY_PR)
            Me.columnPSL_PRICE = New Global.System.Data.DataColumn("PSL_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSL_PRICE)
            Me.columnOBO_OWNER_ID.AllowDBNull = false
            Me.columnOBO_DEPOT_ID.AllowDBNull = false
            Me.columnTPS_ID.AllowDBNull = false
            Me.columnOBO_ID.AllowDBNull = false
            Me.columnOBO_ORDER.AllowDBNull = false
            Me.columnOBO_ORDER.MaxLength = 128
            Me.columnOBO_ORDER2.MaxLength = 128
            Me.columnOBO_PURCHASE_ORDER.MaxLength = 128
            Me.columnOBO_INVOICE.MaxLength = 128
            Me.columnCRR_NAME.AllowDBNull = false
            Me.columnCRR_NAME.MaxLength = 128
            Me.columnTTC_PLATE.AllowDBNull = false
            Me.columnTTC_PLATE.MaxLength = 7
            Me.columnOBO_TRACKING_NUMBER.MaxLength = 32
            Me.columnOBO_ORDER_DATE.AllowDBNull = false
            Me.columnOBT_CODE.AllowDBNull = false
            Me.columnOBT_CODE.MaxLength = 8
            Me.columnOBO_CREATED_BY.AllowDBNull = false
            Me.columnOBO_CREATED_BY.MaxLength = 32
            Me.columnPSL_ITEM_ID.AllowDBNull = false
            Me.columnPSL_ITEM_SKU.AllowDBNull = false
            Me.columnPSL_ITEM_SKU.MaxLength = 128
            Me.columnPSL_ITEM_DESCRIPTION.AllowDBNull = false
            Me.columnPSL_ITEM_DESCRIPTION.MaxLength = 128
            Me.columnPSL_SERIAL.MaxLength = 128
            Me.columnPSL_QTY_PR.AllowDBNull = false
            Me.columnPSL_PRICE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOB_OUTBOUND_PACKINGSLIP_VO2Row() As VOB_OUTBOUND_PACKINGSLIP_VO2Row
            Return CType(Me.NewRow,VOB_OUTBOUND_PACKINGSLIP_VO2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOB_OUTBOUND_PACKINGSLIP_VO2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOB_OUTBOUND_PACKINGSLIP_VO2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VOB_OUTBOUND_PACKINGSLIP_VO2RowChanged(Me, New VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent(CType(e.Row,VOB_OUTBOUND_PACKINGSLIP_VO2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VOB_OUTBOUND_PACKINGSLIP_VO2RowChanging(Me, New VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent(CType(e.Row,VOB_OUTBOUND_PACKINGSLIP_VO2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VOB_OUTBOUND_PACKINGSLIP_VO2RowDeleted(Me, New VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent(CType(e.Row,VOB_OUTBOUND_PACKINGSLIP_VO2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VOB_OUTBOUND_PACKINGSLIP_VO2RowDeleting(Me, New VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent(CType(e.Row,VOB_OUTBOUND_PACKINGSLIP_VO2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVOB_OUTBOUND_PACKINGSLIP_VO2Row(ByVal row As VOB_OUTBOUND_PACKINGSLIP_VO2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet24 = New DataSet24()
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
            attribute2.FixedValue = "VOB_OUTBOUND_PACKINGSLIP_VO2DataTable"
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
    Public Class VOB_OUTBOUND_PACKINGSLIP_VO2Row
        Inherits Global.System.Data.DataRow
        
        Private tableVOB_OUTBOUND_PACKINGSLIP_VO2 As VOB_OUTBOUND_PACKINGSLIP_VO2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2 = CType(Me.Table,VOB_OUTBOUND_PACKINGSLIP_VO2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_OWNER_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_OWNER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_OWNER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_DEPOT_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_DEPOT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_DEPOT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TPS_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.TPS_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.TPS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDERColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_ORDER2' in table 'VOB_OUTBOUND_PACKINGSLIP_VO2' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_PURCHASE_ORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_PURCHASE_ORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_PURCHASE_ORDER' in table 'VOB_OUTBOUND_PACKINGSLIP_VO2' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_PURCHASE_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_INVOICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_INVOICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_INVOICE' in table 'VOB_OUTBOUND_PACKINGSLIP_VO2' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.CRR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.CRR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_PLATE() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.TTC_PLATEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.TTC_PLATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_TRACKING_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_TRACKING_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_TRACKING_NUMBER' in table 'VOB_OUTBOUND_PACKINGSLIP_VO2' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_TRACKING_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER_DATE() As Date
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBT_CODE() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBT_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_CREATED_BY() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_CREATED_BYColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_CREATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_ITEM_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_ITEM_SKU() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_SKUColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_ITEM_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_ITEM_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSL_SERIAL' in table 'VOB_OUTBOUND_PACKINGSLIP_VO2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_QTY_PR() As Decimal
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_QTY_PRColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_QTY_PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSL_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_ORDER2Null() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_ORDER2Null()
            Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_ORDER2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_PURCHASE_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_PURCHASE_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_PURCHASE_ORDERNull()
            Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_PURCHASE_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_INVOICENull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_INVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_INVOICENull()
            Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_INVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_TRACKING_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_TRACKING_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_TRACKING_NUMBERNull()
            Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.OBO_TRACKING_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPSL_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPSL_SERIALNull()
            Me(Me.tableVOB_OUTBOUND_PACKINGSLIP_VO2.PSL_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOB_OUTBOUND_PACKINGSLIP_VO2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOB_OUTBOUND_PACKINGSLIP_VO2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOB_OUTBOUND_PACKINGSLIP_VO2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOB_OUTBOUND_PACKINGSLIP_VO2Row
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
