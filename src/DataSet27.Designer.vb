Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet27"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet27
    Inherits Global.System.Data.DataSet
    
    Private tableVOB_OUTBOUNDORDERS_PLANNING_VO1 As VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable
    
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
            If (Not (ds.Tables("VOB_OUTBOUNDORDERS_PLANNING_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable(ds.Tables("VOB_OUTBOUNDORDERS_PLANNING_VO1")))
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
    Public ReadOnly Property VOB_OUTBOUNDORDERS_PLANNING_VO1() As VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable
        Get
            Return Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1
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
        Dim cln As DataSet27 = CType(MyBase.Clone,DataSet27)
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
            If (Not (ds.Tables("VOB_OUTBOUNDORDERS_PLANNING_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable(ds.Tables("VOB_OUTBOUNDORDERS_PLANNING_VO1")))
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
        Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1 = CType(MyBase.Tables("VOB_OUTBOUNDORDERS_PLANNING_VO1"),VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1) Is Nothing) Then
                Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet27"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet27.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1 = New VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable()
        MyBase.Tables.Add(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOB_OUTBOUNDORDERS_PLANNING_VO1() As Boolean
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
        Dim ds As DataSet27 = New DataSet27()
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
    Public Delegate Sub VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
        
        Private columnOBO_OWNER_ID As Global.System.Data.DataColumn
        
        Private columnOWN_NAME As Global.System.Data.DataColumn
        
        Private columnOBO_DEPOT_ID As Global.System.Data.DataColumn
        
        Private columnDPT_CODE As Global.System.Data.DataColumn
        
        Private columnDPT_NAME As Global.System.Data.DataColumn
        
        Private columnOBO_ID As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER2 As Global.System.Data.DataColumn
        
        Private columnOBO_INVOICE As Global.System.Data.DataColumn
        
        Private columnOBO_TRACKING_NUMBER As Global.System.Data.DataColumn
        
        Private columnOBO_ORDER_DATE As Global.System.Data.DataColumn
        
        Private columnOOS_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnOBT_CODE2 As Global.System.Data.DataColumn
        
        Private columnOBT_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnCIT_NAME As Global.System.Data.DataColumn
        
        Private columnSTR_NAME As Global.System.Data.DataColumn
        
        Private columnOBO_STORE_TOWN As Global.System.Data.DataColumn
        
        Private columnOBO_STORE_NEIGHBORHOOD As Global.System.Data.DataColumn
        
        Private columnOBO_STORE_ADDRESS As Global.System.Data.DataColumn
        
        Private columnOBO_STORE_PHONE As Global.System.Data.DataColumn
        
        Private columnMAI_SKU As Global.System.Data.DataColumn
        
        Private columnMAI_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnITT_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnITC_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnOOL_QTY_BOOKED As Global.System.Data.DataColumn
        
        Private columnOOL_PRICETAX As Global.System.Data.DataColumn
        
        Private columnITU_WEIGHT_VALUE As Global.System.Data.DataColumn
        
        Private columnITU_VOLUME_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOB_OUTBOUNDORDERS_PLANNING_VO1"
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
        Public ReadOnly Property OWN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWN_NAME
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
        Public ReadOnly Property DPT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_NAME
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
        Public ReadOnly Property OBO_INVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_INVOICE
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
        Public ReadOnly Property OOS_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOS_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBT_CODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBT_CODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBT_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBT_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CIT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_STORE_TOWNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_STORE_TOWN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_STORE_NEIGHBORHOODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_STORE_NEIGHBORHOOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_STORE_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_STORE_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBO_STORE_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBO_STORE_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAI_SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAI_SKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAI_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAI_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITT_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITT_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITC_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOL_QTY_BOOKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOL_QTY_BOOKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOL_PRICETAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOL_PRICETAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITU_WEIGHT_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITU_WEIGHT_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITU_VOLUME_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITU_VOLUME_VALUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOB_OUTBOUNDORDERS_PLANNING_VO1Row
            Get
                Return CType(Me.Rows(index),VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUNDORDERS_PLANNING_VO1RowChanging As VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUNDORDERS_PLANNING_VO1RowChanged As VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUNDORDERS_PLANNING_VO1RowDeleting As VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOB_OUTBOUNDORDERS_PLANNING_VO1RowDeleted As VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOB_OUTBOUNDORDERS_PLANNING_VO1Row(ByVal row As VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOB_OUTBOUNDORDERS_PLANNING_VO1Row( _
                    ByVal OBO_OWNER_ID As Long,  _
                    ByVal OWN_NAME As String,  _
                    ByVal OBO_DEPOT_ID As Long,  _
                    ByVal DPT_CODE As String,  _
                    ByVal DPT_NAME As String,  _
                    ByVal OBO_ID As Long,  _
                    ByVal OBO_ORDER As String,  _
                    ByVal OBO_ORDER2 As String,  _
                    ByVal OBO_INVOICE As String,  _
                    ByVal OBO_TRACKING_NUMBER As String,  _
                    ByVal OBO_ORDER_DATE As Date,  _
                    ByVal OOS_DESCRIPTION As String,  _
                    ByVal OBT_CODE2 As String,  _
                    ByVal OBT_DESCRIPTION As String,  _
                    ByVal CIT_NAME As String,  _
                    ByVal STR_NAME As String,  _
                    ByVal OBO_STORE_TOWN As String,  _
                    ByVal OBO_STORE_NEIGHBORHOOD As String,  _
                    ByVal OBO_STORE_ADDRESS As String,  _
                    ByVal OBO_STORE_PHONE As String,  _
                    ByVal MAI_SKU As String,  _
                    ByVal MAI_DESCRIPTION As String,  _
                    ByVal ITT_DESCRIPTION As String,  _
                    ByVal ITC_DESCRIPTION As String,  _
                    ByVal OOL_QTY_BOOKED As Decimal,  _
                    ByVal OOL_PRICETAX As Decimal,  _
                    ByVal ITU_WEIGHT_VALUE As Decimal,  _
                    ByVal ITU_VOLUME_VALUE As Decimal) As VOB_OUTBOUNDORDERS_PLANNING_VO1Row
            Dim rowVOB_OUTBOUNDORDERS_PLANNING_VO1Row As VOB_OUTBOUNDORDERS_PLANNING_VO1Row = CType(Me.NewRow,VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
            Dim columnValuesArray() As Object = New Object() {OBO_OWNER_ID, OWN_NAME, OBO_DEPOT_ID, DPT_CODE, DPT_NAME, OBO_ID, OBO_ORDER, OBO_ORDER2, OBO_INVOICE, OBO_TRACKING_NUMBER, OBO_ORDER_DATE, OOS_DESCRIPTION, OBT_CODE2, OBT_DESCRIPTION, CIT_NAME, STR_NAME, OBO_STORE_TOWN, OBO_STORE_NEIGHBORHOOD, OBO_STORE_ADDRESS, OBO_STORE_PHONE, MAI_SKU, MAI_DESCRIPTION, ITT_DESCRIPTION, ITC_DESCRIPTION, OOL_QTY_BOOKED, OOL_PRICETAX, ITU_WEIGHT_VALUE, ITU_VOLUME_VALUE}
            rowVOB_OUTBOUNDORDERS_PLANNING_VO1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOB_OUTBOUNDORDERS_PLANNING_VO1Row)
            Return rowVOB_OUTBOUNDORDERS_PLANNING_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable = CType(MyBase.Clone,VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOBO_OWNER_ID = MyBase.Columns("OBO_OWNER_ID")
            Me.columnOWN_NAME = MyBase.Columns("OWN_NAME")
            Me.columnOBO_DEPOT_ID = MyBase.Columns("OBO_DEPOT_ID")
            Me.columnDPT_CODE = MyBase.Columns("DPT_CODE")
            Me.columnDPT_NAME = MyBase.Columns("DPT_NAME")
            Me.columnOBO_ID = MyBase.Columns("OBO_ID")
            Me.columnOBO_ORDER = MyBase.Columns("OBO_ORDER")
            Me.columnOBO_ORDER2 = MyBase.Columns("OBO_ORDER2")
            Me.columnOBO_INVOICE = MyBase.Columns("OBO_INVOICE")
            Me.columnOBO_TRACKING_NUMBER = MyBase.Columns("OBO_TRACKING_NUMBER")
            Me.columnOBO_ORDER_DATE = MyBase.Columns("OBO_ORDER_DATE")
            Me.columnOOS_DESCRIPTION = MyBase.Columns("OOS_DESCRIPTION")
            Me.columnOBT_CODE2 = MyBase.Columns("OBT_CODE2")
            Me.columnOBT_DESCRIPTION = MyBase.Columns("OBT_DESCRIPTION")
            Me.columnCIT_NAME = MyBase.Columns("CIT_NAME")
            Me.columnSTR_NAME = MyBase.Columns("STR_NAME")
            Me.columnOBO_STORE_TOWN = MyBase.Columns("OBO_STORE_TOWN")
            Me.columnOBO_STORE_NEIGHBORHOOD = MyBase.Columns("OBO_STORE_NEIGHBORHOOD")
            Me.columnOBO_STORE_ADDRESS = MyBase.Columns("OBO_STORE_ADDRESS")
            Me.columnOBO_STORE_PHONE = MyBase.Columns("OBO_STORE_PHONE")
            Me.columnMAI_SKU = MyBase.Columns("MAI_SKU")
            Me.columnMAI_DESCRIPTION = MyBase.Columns("MAI_DESCRIPTION")
            Me.columnITT_DESCRIPTION = MyBase.Columns("ITT_DESCRIPTION")
            Me.columnITC_DESCRIPTION = MyBase.Columns("ITC_DESCRIPTION")
            Me.columnOOL_QTY_BOOKED = MyBase.Columns("OOL_QTY_BOOKED")
            Me.columnOOL_PRICETAX = MyBase.Columns("OOL_PRICETAX")
            Me.columnITU_WEIGHT_VALUE = MyBase.Columns("ITU_WEIGHT_VALUE")
            Me.columnITU_VOLUME_VALUE = MyBase.Columns("ITU_VOLUME_VALUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOBO_OWNER_ID = New Global.System.Data.DataColumn("OBO_OWNER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_OWNER_ID)
            Me.columnOWN_NAME = New Global.System.Data.DataColumn("OWN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_NAME)
            Me.columnOBO_DEPOT_ID = New Global.System.Data.DataColumn("OBO_DEPOT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_DEPOT_ID)
            Me.columnDPT_CODE = New Global.System.Data.DataColumn("DPT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_CODE)
            Me.columnDPT_NAME = New Global.System.Data.DataColumn("DPT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_NAME)
            Me.columnOBO_ID = New Global.System.Data.DataColumn("OBO_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ID)
            Me.columnOBO_ORDER = New Global.System.Data.DataColumn("OBO_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER)
            Me.columnOBO_ORDER2 = New Global.System.Data.DataColumn("OBO_ORDER2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER2)
            Me.columnOBO_INVOICE = New Global.System.Data.DataColumn("OBO_INVOICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_INVOICE)
            Me.columnOBO_TRACKING_NUMBER = New Global.System.Data.DataColumn("OBO_TRACKING_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_TRACKING_NUMBER)
            Me.columnOBO_ORDER_DATE = New Global.System.Data.DataColumn("OBO_ORDER_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_ORDER_DATE)
            Me.columnOOS_DESCRIPTION = New Global.System.Data.DataColumn("OOS_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOOS_DESCRIPTION)
            Me.columnOBT_CODE2 = New Global.System.Data.DataColumn("OBT_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBT_CODE2)
            Me.columnOBT_DESCRIPTION = New Global.System.Data.DataColumn("OBT_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBT_DESCRIPTION)
            Me.columnCIT_NAME = New Global.System.Data.DataColumn("CIT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIT_NAME)
            Me.columnSTR_NAME = New Global.System.Data.DataColumn("STR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR_NAME)
            Me.columnOBO_STORE_TOWN = New Global.System.Data.DataColumn("OBO_STORE_TOWN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_STORE_TOWN)
            Me.columnOBO_STORE_NEIGHBORHOOD = New Global.System.Data.DataColumn("OBO_STORE_NEIGHBORHOOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_STORE_NEIGHBORHOOD)
            Me.columnOBO_STORE_ADDRESS = New Global.System.Data.DataColumn("OBO_STORE_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_STORE_ADDRESS)
            Me.columnOBO_STORE_PHONE = New Global.System.Data.DataColumn("OBO_STORE_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBO_STORE_PHONE)
            Me.columnMAI_SKU = New Global.System.Data.DataColumn("MAI_SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI_SKU)
            Me.columnMAI_DESCRIPTION = New Global.System.Data.DataColumn("MAI_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI_DESCRIPTION)
            Me.columnITT_DESCRIPTION = New Global.System.Data.DataColumn("ITT_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITT_DESCRIPTION)
            Me.columnITC_DESCRIPTION = New Global.System.Data.DataColumn("ITC_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_DESCRIPTION)
            Me.columnOOL_QTY_BOOKED = New Global.System.Data.DataColumn("OOL_QTY_BOOKED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOOL_QTY_BOOKED)
            Me.columnOOL_PRICETAX = New Global.System.Data.DataColumn("OOL_PRICETAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOOL_PRICETAX)
            Me.columnITU_WEIGHT_VALUE = New Global.System.Data.DataColumn("ITU_WEIGHT_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_WEIGHT_VALUE)
            Me.columnITU_VOLUME_VALUE = New Global.System.Data.DataColumn("ITU_VOLUME_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITU_VOLUME_VALUE)
            Me.columnOBO_OWNER_ID.AllowDBNull = false
            Me.columnOWN_NAME.AllowDBNull = false
            Me.columnOWN_NAME.MaxLength = 128
            Me.columnOBO_DEPOT_ID.AllowDBNull = false
            Me.columnDPT_CODE.AllowDBNull = false
            Me.columnDPT_CODE.MaxLength = 8
            Me.columnDPT_NAME.AllowDBNull = false
            Me.columnDPT_NAME.MaxLength = 128
            Me.columnOBO_ID.AllowDBNull = false
            Me.columnOBO_ORDER.AllowDBNull = false
            Me.columnOBO_ORDER.MaxLength = 128
            Me.columnOBO_ORDER2.MaxLength = 128
            Me.columnOBO_INVOICE.MaxLength = 128
            Me.columnOBO_TRACKING_NUMBER.MaxLength = 32
            Me.columnOBO_ORDER_DATE.AllowDBNull = false
            Me.columnOOS_DESCRIPTION.AllowDBNull = false
            Me.columnOOS_DESCRIPTION.MaxLength = 128
            Me.columnOBT_CODE2.MaxLength = 8
            Me.columnOBT_DESCRIPTION.AllowDBNull = false
            Me.columnOBT_DESCRIPTION.MaxLength = 128
            Me.columnCIT_NAME.AllowDBNull = false
            Me.columnCIT_NAME.MaxLength = 64
            Me.columnSTR_NAME.AllowDBNull = false
            Me.columnSTR_NAME.MaxLength = 512
            Me.columnOBO_STORE_TOWN.MaxLength = 128
            Me.columnOBO_STORE_NEIGHBORHOOD.MaxLength = 128
            Me.columnOBO_STORE_ADDRESS.AllowDBNull = false
            Me.columnOBO_STORE_ADDRESS.MaxLength = 512
            Me.columnOBO_STORE_PHONE.MaxLength = 68
            Me.columnMAI_SKU.AllowDBNull = false
            Me.columnMAI_SKU.MaxLength = 128
            Me.columnMAI_DESCRIPTION.AllowDBNull = false
            Me.columnMAI_DESCRIPTION.MaxLength = 512
            Me.columnITT_DESCRIPTION.AllowDBNull = false
            Me.columnITT_DESCRIPTION.MaxLength = 128
            Me.columnITC_DESCRIPTION.MaxLength = 256
            Me.columnOOL_QTY_BOOKED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOB_OUTBOUNDORDERS_PLANNING_VO1Row() As VOB_OUTBOUNDORDERS_PLANNING_VO1Row
            Return CType(Me.NewRow,VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOB_OUTBOUNDORDERS_PLANNING_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VOB_OUTBOUNDORDERS_PLANNING_VO1RowChanged(Me, New VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent(CType(e.Row,VOB_OUTBOUNDORDERS_PLANNING_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VOB_OUTBOUNDORDERS_PLANNING_VO1RowChanging(Me, New VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent(CType(e.Row,VOB_OUTBOUNDORDERS_PLANNING_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VOB_OUTBOUNDORDERS_PLANNING_VO1RowDeleted(Me, New VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent(CType(e.Row,VOB_OUTBOUNDORDERS_PLANNING_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VOB_OUTBOUNDORDERS_PLANNING_VO1RowDeleting(Me, New VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent(CType(e.Row,VOB_OUTBOUNDORDERS_PLANNING_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVOB_OUTBOUNDORDERS_PLANNING_VO1Row(ByVal row As VOB_OUTBOUNDORDERS_PLANNING_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet27 = New DataSet27()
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
            attribute2.FixedValue = "VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable"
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
    Public Class VOB_OUTBOUNDORDERS_PLANNING_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVOB_OUTBOUNDORDERS_PLANNING_VO1 As VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1 = CType(Me.Table,VOB_OUTBOUNDORDERS_PLANNING_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_OWNER_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_OWNER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_OWNER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OWN_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OWN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_DEPOT_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_DEPOT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_DEPOT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT_CODE() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.DPT_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.DPT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.DPT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.DPT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ID() As Long
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDERColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_ORDER2' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_INVOICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_INVOICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_INVOICE' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_TRACKING_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_TRACKING_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_TRACKING_NUMBER' in table 'VOB_OUTBOUNDORDERS_PLANNING_"& _ 
                            "VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_TRACKING_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_ORDER_DATE() As Date
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOS_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOS_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOS_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBT_CODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_CODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBT_CODE2' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_CODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBT_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIT_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.CIT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.CIT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STR_NAME() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.STR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.STR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_STORE_TOWN() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_TOWNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_STORE_TOWN' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_TOWNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_STORE_NEIGHBORHOOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_NEIGHBORHOODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_STORE_NEIGHBORHOOD' in table 'VOB_OUTBOUNDORDERS_PLANNI"& _ 
                            "NG_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_NEIGHBORHOODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_STORE_ADDRESS() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_ADDRESSColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBO_STORE_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBO_STORE_PHONE' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAI_SKU() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.MAI_SKUColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.MAI_SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAI_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.MAI_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.MAI_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITT_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITT_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITT_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITC_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITC_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_DESCRIPTION' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITC_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOL_QTY_BOOKED() As Decimal
            Get
                Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_QTY_BOOKEDColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_QTY_BOOKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOL_PRICETAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_PRICETAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOL_PRICETAX' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_PRICETAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITU_WEIGHT_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_WEIGHT_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITU_WEIGHT_VALUE' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_WEIGHT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITU_VOLUME_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_VOLUME_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITU_VOLUME_VALUE' in table 'VOB_OUTBOUNDORDERS_PLANNING_VO1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_VOLUME_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_ORDER2Null() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_ORDER2Null()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_ORDER2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_INVOICENull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_INVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_INVOICENull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_INVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_TRACKING_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_TRACKING_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_TRACKING_NUMBERNull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_TRACKING_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBT_CODE2Null() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBT_CODE2Null()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBT_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_STORE_TOWNNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_TOWNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_STORE_TOWNNull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_TOWNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_STORE_NEIGHBORHOODNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_NEIGHBORHOODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_STORE_NEIGHBORHOODNull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_NEIGHBORHOODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBO_STORE_PHONENull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBO_STORE_PHONENull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OBO_STORE_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITC_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITC_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITC_DESCRIPTIONNull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITC_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOOL_PRICETAXNull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_PRICETAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOOL_PRICETAXNull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.OOL_PRICETAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITU_WEIGHT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_WEIGHT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITU_WEIGHT_VALUENull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_WEIGHT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsITU_VOLUME_VALUENull() As Boolean
            Return Me.IsNull(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_VOLUME_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetITU_VOLUME_VALUENull()
            Me(Me.tableVOB_OUTBOUNDORDERS_PLANNING_VO1.ITU_VOLUME_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOB_OUTBOUNDORDERS_PLANNING_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOB_OUTBOUNDORDERS_PLANNING_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOB_OUTBOUNDORDERS_PLANNING_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOB_OUTBOUNDORDERS_PLANNING_VO1Row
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
