'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet9"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet9
    Inherits Global.System.Data.DataSet
    
    Private tableVIN_TRACKING_QA_STATES_VO1 As VIN_TRACKING_QA_STATES_VO1DataTable
    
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
            If (Not (ds.Tables("VIN_TRACKING_QA_STATES_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_TRACKING_QA_STATES_VO1DataTable(ds.Tables("VIN_TRACKING_QA_STATES_VO1")))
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
    Public ReadOnly Property VIN_TRACKING_QA_STATES_VO1() As VIN_TRACKING_QA_STATES_VO1DataTable
        Get
            Return Me.tableVIN_TRACKING_QA_STATES_VO1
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
        Dim cln As DataSet9 = CType(MyBase.Clone,DataSet9)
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
            If (Not (ds.Tables("VIN_TRACKING_QA_STATES_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_TRACKING_QA_STATES_VO1DataTable(ds.Tables("VIN_TRACKING_QA_STATES_VO1")))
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
        Me.tableVIN_TRACKING_QA_STATES_VO1 = CType(MyBase.Tables("VIN_TRACKING_QA_STATES_VO1"),VIN_TRACKING_QA_STATES_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIN_TRACKING_QA_STATES_VO1) Is Nothing) Then
                Me.tableVIN_TRACKING_QA_STATES_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet9"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet9.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVIN_TRACKING_QA_STATES_VO1 = New VIN_TRACKING_QA_STATES_VO1DataTable()
        MyBase.Tables.Add(Me.tableVIN_TRACKING_QA_STATES_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVIN_TRACKING_QA_STATES_VO1() As Boolean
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
        Dim ds As DataSet9 = New DataSet9()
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
    Public Delegate Sub VIN_TRACKING_QA_STATES_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIN_TRACKING_QA_STATES_VO1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VIN_TRACKING_QA_STATES_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VIN_TRACKING_QA_STATES_VO1Row)
        
        Private columnTQS_ID As Global.System.Data.DataColumn
        
        Private columnTQS_OWNER_ID As Global.System.Data.DataColumn
        
        Private columnTQS_DEPOT_ID As Global.System.Data.DataColumn
        
        Private columnTQS_LPNITEM_ID As Global.System.Data.DataColumn
        
        Private columnTQS_LPN_CODE As Global.System.Data.DataColumn
        
        Private columnTQS_MAI_SKU As Global.System.Data.DataColumn
        
        Private columnTQS_MAI_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_LOT As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_CREATED_DATE As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_EXPIRY_DATE As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_WEIGHT As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_SERIAL As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_QTY As Global.System.Data.DataColumn
        
        Private columnTQS_LPI_UOM_CODE As Global.System.Data.DataColumn
        
        Private columnTQS_OLD_QS_ID As Global.System.Data.DataColumn
        
        Private columnTQS_OLD_QS_CODE As Global.System.Data.DataColumn
        
        Private columnTQS_OLD_QS_NAME As Global.System.Data.DataColumn
        
        Private columnTQS_NEW_QS_ID As Global.System.Data.DataColumn
        
        Private columnTQS_OLD_QUALITY_STATE As Global.System.Data.DataColumn
        
        Private columnTQS_NEW_QUALITY_STATE As Global.System.Data.DataColumn
        
        Private columnTQS_CREATED_BY As Global.System.Data.DataColumn
        
        Private columnTQS_CREATED_ON As Global.System.Data.DataColumn
        
        Private columnTQS_DELETED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIN_TRACKING_QA_STATES_VO1"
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
        Public ReadOnly Property TQS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_OWNER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_OWNER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_DEPOT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_DEPOT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPNITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPNITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_MAI_SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_MAI_SKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_MAI_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_MAI_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_LOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_LOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_CREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_EXPIRY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_EXPIRY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_WEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_WEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_LPI_UOM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_LPI_UOM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_OLD_QS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_OLD_QS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_OLD_QS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_OLD_QS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_OLD_QS_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_OLD_QS_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_NEW_QS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_NEW_QS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_OLD_QUALITY_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_OLD_QUALITY_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_NEW_QUALITY_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_NEW_QUALITY_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_CREATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_CREATED_ONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_CREATED_ON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TQS_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTQS_DELETED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIN_TRACKING_QA_STATES_VO1Row
            Get
                Return CType(Me.Rows(index),VIN_TRACKING_QA_STATES_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_TRACKING_QA_STATES_VO1RowChanging As VIN_TRACKING_QA_STATES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_TRACKING_QA_STATES_VO1RowChanged As VIN_TRACKING_QA_STATES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_TRACKING_QA_STATES_VO1RowDeleting As VIN_TRACKING_QA_STATES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_TRACKING_QA_STATES_VO1RowDeleted As VIN_TRACKING_QA_STATES_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVIN_TRACKING_QA_STATES_VO1Row(ByVal row As VIN_TRACKING_QA_STATES_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVIN_TRACKING_QA_STATES_VO1Row( _
                    ByVal TQS_ID As Long,  _
                    ByVal TQS_OWNER_ID As Long,  _
                    ByVal TQS_DEPOT_ID As Long,  _
                    ByVal TQS_LPNITEM_ID As Long,  _
                    ByVal TQS_LPN_CODE As String,  _
                    ByVal TQS_MAI_SKU As String,  _
                    ByVal TQS_MAI_DESCRIPTION As String,  _
                    ByVal TQS_LPI_LOT As String,  _
                    ByVal TQS_LPI_CREATED_DATE As Date,  _
                    ByVal TQS_LPI_EXPIRY_DATE As Date,  _
                    ByVal TQS_LPI_WEIGHT As Decimal,  _
                    ByVal TQS_LPI_SERIAL As String,  _
                    ByVal TQS_LPI_QTY As Decimal,  _
                    ByVal TQS_LPI_UOM_CODE As String,  _
                    ByVal TQS_OLD_QS_ID As Long,  _
                    ByVal TQS_OLD_QS_CODE As String,  _
                    ByVal TQS_OLD_QS_NAME As String,  _
                    ByVal TQS_NEW_QS_ID As Long,  _
                    ByVal TQS_OLD_QUALITY_STATE As String,  _
                    ByVal TQS_NEW_QUALITY_STATE As String,  _
                    ByVal TQS_CREATED_BY As String,  _
                    ByVal TQS_CREATED_ON As Date,  _
                    ByVal TQS_DELETED As String) As VIN_TRACKING_QA_STATES_VO1Row
            Dim rowVIN_TRACKING_QA_STATES_VO1Row As VIN_TRACKING_QA_STATES_VO1Row = CType(Me.NewRow,VIN_TRACKING_QA_STATES_VO1Row)
            Dim columnValuesArray() As Object = New Object() {TQS_ID, TQS_OWNER_ID, TQS_DEPOT_ID, TQS_LPNITEM_ID, TQS_LPN_CODE, TQS_MAI_SKU, TQS_MAI_DESCRIPTION, TQS_LPI_LOT, TQS_LPI_CREATED_DATE, TQS_LPI_EXPIRY_DATE, TQS_LPI_WEIGHT, TQS_LPI_SERIAL, TQS_LPI_QTY, TQS_LPI_UOM_CODE, TQS_OLD_QS_ID, TQS_OLD_QS_CODE, TQS_OLD_QS_NAME, TQS_NEW_QS_ID, TQS_OLD_QUALITY_STATE, TQS_NEW_QUALITY_STATE, TQS_CREATED_BY, TQS_CREATED_ON, TQS_DELETED}
            rowVIN_TRACKING_QA_STATES_VO1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIN_TRACKING_QA_STATES_VO1Row)
            Return rowVIN_TRACKING_QA_STATES_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIN_TRACKING_QA_STATES_VO1DataTable = CType(MyBase.Clone,VIN_TRACKING_QA_STATES_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIN_TRACKING_QA_STATES_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTQS_ID = MyBase.Columns("TQS_ID")
            Me.columnTQS_OWNER_ID = MyBase.Columns("TQS_OWNER_ID")
            Me.columnTQS_DEPOT_ID = MyBase.Columns("TQS_DEPOT_ID")
            Me.columnTQS_LPNITEM_ID = MyBase.Columns("TQS_LPNITEM_ID")
            Me.columnTQS_LPN_CODE = MyBase.Columns("TQS_LPN_CODE")
            Me.columnTQS_MAI_SKU = MyBase.Columns("TQS_MAI_SKU")
            Me.columnTQS_MAI_DESCRIPTION = MyBase.Columns("TQS_MAI_DESCRIPTION")
            Me.columnTQS_LPI_LOT = MyBase.Columns("TQS_LPI_LOT")
            Me.columnTQS_LPI_CREATED_DATE = MyBase.Columns("TQS_LPI_CREATED_DATE")
            Me.columnTQS_LPI_EXPIRY_DATE = MyBase.Columns("TQS_LPI_EXPIRY_DATE")
            Me.columnTQS_LPI_WEIGHT = MyBase.Columns("TQS_LPI_WEIGHT")
            Me.columnTQS_LPI_SERIAL = MyBase.Columns("TQS_LPI_SERIAL")
            Me.columnTQS_LPI_QTY = MyBase.Columns("TQS_LPI_QTY")
            Me.columnTQS_LPI_UOM_CODE = MyBase.Columns("TQS_LPI_UOM_CODE")
            Me.columnTQS_OLD_QS_ID = MyBase.Columns("TQS_OLD_QS_ID")
            Me.columnTQS_OLD_QS_CODE = MyBase.Columns("TQS_OLD_QS_CODE")
            Me.columnTQS_OLD_QS_NAME = MyBase.Columns("TQS_OLD_QS_NAME")
            Me.columnTQS_NEW_QS_ID = MyBase.Columns("TQS_NEW_QS_ID")
            Me.columnTQS_OLD_QUALITY_STATE = MyBase.Columns("TQS_OLD_QUALITY_STATE")
            Me.columnTQS_NEW_QUALITY_STATE = MyBase.Columns("TQS_NEW_QUALITY_STATE")
            Me.columnTQS_CREATED_BY = MyBase.Columns("TQS_CREATED_BY")
            Me.columnTQS_CREATED_ON = MyBase.Columns("TQS_CREATED_ON")
            Me.columnTQS_DELETED = MyBase.Columns("TQS_DELETED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTQS_ID = New Global.System.Data.DataColumn("TQS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_ID)
            Me.columnTQS_OWNER_ID = New Global.System.Data.DataColumn("TQS_OWNER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_OWNER_ID)
            Me.columnTQS_DEPOT_ID = New Global.System.Data.DataColumn("TQS_DEPOT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_DEPOT_ID)
            Me.columnTQS_LPNITEM_ID = New Global.System.Data.DataColumn("TQS_LPNITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPNITEM_ID)
            Me.columnTQS_LPN_CODE = New Global.System.Data.DataColumn("TQS_LPN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPN_CODE)
            Me.columnTQS_MAI_SKU = New Global.System.Data.DataColumn("TQS_MAI_SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_MAI_SKU)
            Me.columnTQS_MAI_DESCRIPTION = New Global.System.Data.DataColumn("TQS_MAI_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_MAI_DESCRIPTION)
            Me.columnTQS_LPI_LOT = New Global.System.Data.DataColumn("TQS_LPI_LOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_LOT)
            Me.columnTQS_LPI_CREATED_DATE = New Global.System.Data.DataColumn("TQS_LPI_CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_CREATED_DATE)
            Me.columnTQS_LPI_EXPIRY_DATE = New Global.System.Data.DataColumn("TQS_LPI_EXPIRY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_EXPIRY_DATE)
            Me.columnTQS_LPI_WEIGHT = New Global.System.Data.DataColumn("TQS_LPI_WEIGHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_WEIGHT)
            Me.columnTQS_LPI_SERIAL = New Global.System.Data.DataColumn("TQS_LPI_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_SERIAL)
            Me.columnTQS_LPI_QTY = New Global.System.Data.DataColumn("TQS_LPI_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_QTY)
            Me.columnTQS_LPI_UOM_CODE = New Global.System.Data.DataColumn("TQS_LPI_UOM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_LPI_UOM_CODE)
            Me.columnTQS_OLD_QS_ID = New Global.System.Data.DataColumn("TQS_OLD_QS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_OLD_QS_ID)
            Me.columnTQS_OLD_QS_CODE = New Global.System.Data.DataColumn("TQS_OLD_QS_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_OLD_QS_CODE)
            Me.columnTQS_OLD_QS_NAME = New Global.System.Data.DataColumn("TQS_OLD_QS_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_OLD_QS_NAME)
            Me.columnTQS_NEW_QS_ID = New Global.System.Data.DataColumn("TQS_NEW_QS_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_NEW_QS_ID)
            Me.columnTQS_OLD_QUALITY_STATE = New Global.System.Data.DataColumn("TQS_OLD_QUALITY_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_OLD_QUALITY_STATE)
            Me.columnTQS_NEW_QUALITY_STATE = New Global.System.Data.DataColumn("TQS_NEW_QUALITY_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_NEW_QUALITY_STATE)
            Me.columnTQS_CREATED_BY = New Global.System.Data.DataColumn("TQS_CREATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_CREATED_BY)
            Me.columnTQS_CREATED_ON = New Global.System.Data.DataColumn("TQS_CREATED_ON", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_CREATED_ON)
            Me.columnTQS_DELETED = New Global.System.Data.DataColumn("TQS_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTQS_DELETED)
            Me.columnTQS_ID.AllowDBNull = false
            Me.columnTQS_OWNER_ID.AllowDBNull = false
            Me.columnTQS_DEPOT_ID.AllowDBNull = false
            Me.columnTQS_LPNITEM_ID.AllowDBNull = false
            Me.columnTQS_LPN_CODE.AllowDBNull = false
            Me.columnTQS_LPN_CODE.MaxLength = 32
            Me.columnTQS_MAI_SKU.AllowDBNull = false
            Me.columnTQS_MAI_SKU.MaxLength = 128
            Me.columnTQS_MAI_DESCRIPTION.AllowDBNull = false
            Me.columnTQS_MAI_DESCRIPTION.MaxLength = 512
            Me.columnTQS_LPI_LOT.MaxLength = 32
            Me.columnTQS_LPI_SERIAL.MaxLength = 128
            Me.columnTQS_LPI_QTY.AllowDBNull = false
            Me.columnTQS_LPI_UOM_CODE.AllowDBNull = false
            Me.columnTQS_LPI_UOM_CODE.MaxLength = 8
            Me.columnTQS_OLD_QS_ID.AllowDBNull = false
            Me.columnTQS_OLD_QS_CODE.AllowDBNull = false
            Me.columnTQS_OLD_QS_CODE.MaxLength = 8
            Me.columnTQS_OLD_QS_NAME.AllowDBNull = false
            Me.columnTQS_OLD_QS_NAME.MaxLength = 32
            Me.columnTQS_NEW_QS_ID.AllowDBNull = false
            Me.columnTQS_OLD_QUALITY_STATE.AllowDBNull = false
            Me.columnTQS_OLD_QUALITY_STATE.MaxLength = 32
            Me.columnTQS_NEW_QUALITY_STATE.AllowDBNull = false
            Me.columnTQS_NEW_QUALITY_STATE.MaxLength = 32
            Me.columnTQS_CREATED_BY.AllowDBNull = false
            Me.columnTQS_CREATED_BY.MaxLength = 32
            Me.columnTQS_CREATED_ON.AllowDBNull = false
            Me.columnTQS_DELETED.AllowDBNull = false
            Me.columnTQS_DELETED.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVIN_TRACKING_QA_STATES_VO1Row() As VIN_TRACKING_QA_STATES_VO1Row
            Return CType(Me.NewRow,VIN_TRACKING_QA_STATES_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIN_TRACKING_QA_STATES_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIN_TRACKING_QA_STATES_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIN_TRACKING_QA_STATES_VO1RowChanged(Me, New VIN_TRACKING_QA_STATES_VO1RowChangeEvent(CType(e.Row,VIN_TRACKING_QA_STATES_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIN_TRACKING_QA_STATES_VO1RowChanging(Me, New VIN_TRACKING_QA_STATES_VO1RowChangeEvent(CType(e.Row,VIN_TRACKING_QA_STATES_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIN_TRACKING_QA_STATES_VO1RowDeleted(Me, New VIN_TRACKING_QA_STATES_VO1RowChangeEvent(CType(e.Row,VIN_TRACKING_QA_STATES_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIN_TRACKING_QA_STATES_VO1RowDeleting(Me, New VIN_TRACKING_QA_STATES_VO1RowChangeEvent(CType(e.Row,VIN_TRACKING_QA_STATES_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVIN_TRACKING_QA_STATES_VO1Row(ByVal row As VIN_TRACKING_QA_STATES_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet9 = New DataSet9()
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
            attribute2.FixedValue = "VIN_TRACKING_QA_STATES_VO1DataTable"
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
    Public Class VIN_TRACKING_QA_STATES_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVIN_TRACKING_QA_STATES_VO1 As VIN_TRACKING_QA_STATES_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIN_TRACKING_QA_STATES_VO1 = CType(Me.Table,VIN_TRACKING_QA_STATES_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_OWNER_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OWNER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OWNER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_DEPOT_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_DEPOT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_DEPOT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPNITEM_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPNITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPNITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPN_CODE() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPN_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_MAI_SKU() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_MAI_SKUColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_MAI_SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_MAI_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_MAI_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_MAI_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_LOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_LOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TQS_LPI_LOT' in table 'VIN_TRACKING_QA_STATES_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_LOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TQS_LPI_CREATED_DATE' in table 'VIN_TRACKING_QA_STATES_VO1"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_EXPIRY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_EXPIRY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TQS_LPI_EXPIRY_DATE' in table 'VIN_TRACKING_QA_STATES_VO1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_EXPIRY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_WEIGHT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_WEIGHTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TQS_LPI_WEIGHT' in table 'VIN_TRACKING_QA_STATES_VO1' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_WEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TQS_LPI_SERIAL' in table 'VIN_TRACKING_QA_STATES_VO1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_QTY() As Decimal
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_QTYColumn),Decimal)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_LPI_UOM_CODE() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_UOM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_UOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_OLD_QS_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_OLD_QS_CODE() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_OLD_QS_NAME() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QS_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_NEW_QS_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_NEW_QS_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_NEW_QS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_OLD_QUALITY_STATE() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QUALITY_STATEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_OLD_QUALITY_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_NEW_QUALITY_STATE() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_NEW_QUALITY_STATEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_NEW_QUALITY_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_CREATED_BY() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_CREATED_BYColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_CREATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_CREATED_ON() As Date
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_CREATED_ONColumn),Date)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_CREATED_ONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TQS_DELETED() As String
            Get
                Return CType(Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTQS_LPI_LOTNull() As Boolean
            Return Me.IsNull(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_LOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTQS_LPI_LOTNull()
            Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_LOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTQS_LPI_CREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTQS_LPI_CREATED_DATENull()
            Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTQS_LPI_EXPIRY_DATENull() As Boolean
            Return Me.IsNull(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_EXPIRY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTQS_LPI_EXPIRY_DATENull()
            Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_EXPIRY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTQS_LPI_WEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_WEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTQS_LPI_WEIGHTNull()
            Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_WEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTQS_LPI_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTQS_LPI_SERIALNull()
            Me(Me.tableVIN_TRACKING_QA_STATES_VO1.TQS_LPI_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VIN_TRACKING_QA_STATES_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIN_TRACKING_QA_STATES_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VIN_TRACKING_QA_STATES_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VIN_TRACKING_QA_STATES_VO1Row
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
