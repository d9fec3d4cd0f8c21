'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet10"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet10
    Inherits Global.System.Data.DataSet
    
    Private tableVMT_TRAFFIC_CONTROL_VO1 As VMT_TRAFFIC_CONTROL_VO1DataTable
    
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
            If (Not (ds.Tables("VMT_TRAFFIC_CONTROL_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VMT_TRAFFIC_CONTROL_VO1DataTable(ds.Tables("VMT_TRAFFIC_CONTROL_VO1")))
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
    Public ReadOnly Property VMT_TRAFFIC_CONTROL_VO1() As VMT_TRAFFIC_CONTROL_VO1DataTable
        Get
            Return Me.tableVMT_TRAFFIC_CONTROL_VO1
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
        Dim cln As DataSet10 = CType(MyBase.Clone,DataSet10)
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
            If (Not (ds.Tables("VMT_TRAFFIC_CONTROL_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VMT_TRAFFIC_CONTROL_VO1DataTable(ds.Tables("VMT_TRAFFIC_CONTROL_VO1")))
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
        Me.tableVMT_TRAFFIC_CONTROL_VO1 = CType(MyBase.Tables("VMT_TRAFFIC_CONTROL_VO1"),VMT_TRAFFIC_CONTROL_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVMT_TRAFFIC_CONTROL_VO1) Is Nothing) Then
                Me.tableVMT_TRAFFIC_CONTROL_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet10"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet10.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVMT_TRAFFIC_CONTROL_VO1 = New VMT_TRAFFIC_CONTROL_VO1DataTable()
        MyBase.Tables.Add(Me.tableVMT_TRAFFIC_CONTROL_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVMT_TRAFFIC_CONTROL_VO1() As Boolean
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
        Dim ds As DataSet10 = New DataSet10()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VMT_TRAFFIC_CONTROL_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VMT_TRAFFIC_CONTROL_VO1Row)
        
        Private columnTTC_ID As Global.System.Data.DataColumn
        
        Private columnTTC_CARRIER_ID As Global.System.Data.DataColumn
        
        Private columnTTC_TRUCKER_ID As Global.System.Data.DataColumn
        
        Private columnTTC_PLANT_ID As Global.System.Data.DataColumn
        
        Private columnTTC_PLATE As Global.System.Data.DataColumn
        
        Private columnTTC_DATE As Global.System.Data.DataColumn
        
        Private columnTTC_CHECK_IN As Global.System.Data.DataColumn
        
        Private columnTTC_CHECK_OUT As Global.System.Data.DataColumn
        
        Private columnTTC_VERSION As Global.System.Data.DataColumn
        
        Private columnTTC_STATE As Global.System.Data.DataColumn
        
        Private columnTTC_DELETED As Global.System.Data.DataColumn
        
        Private columnCRR_UID As Global.System.Data.DataColumn
        
        Private columnCRR_NAME As Global.System.Data.DataColumn
        
        Private columnCRR_STATE As Global.System.Data.DataColumn
        
        Private columnCRR_DELETED As Global.System.Data.DataColumn
        
        Private columnTRK_UID As Global.System.Data.DataColumn
        
        Private columnTRK_NAME As Global.System.Data.DataColumn
        
        Private columnTRK_STATE As Global.System.Data.DataColumn
        
        Private columnTRK_DELETED As Global.System.Data.DataColumn
        
        Private columnPLT_ID As Global.System.Data.DataColumn
        
        Private columnPLT_CODE As Global.System.Data.DataColumn
        
        Private columnPLT_NAME As Global.System.Data.DataColumn
        
        Private columnPLT_STATE As Global.System.Data.DataColumn
        
        Private columnPLT_DELETED As Global.System.Data.DataColumn
        
        Private columnCRR_OWNER_ID As Global.System.Data.DataColumn
        
        Private columnOWN_NAME As Global.System.Data.DataColumn
        
        Private columnOWN_DELETED As Global.System.Data.DataColumn
        
        Private columnOWN_UID As Global.System.Data.DataColumn
        
        Private columnOWN_PCL As Global.System.Data.DataColumn
        
        Private columnOWN_ADDRESS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VMT_TRAFFIC_CONTROL_VO1"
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
        Public ReadOnly Property TTC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_CARRIER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_CARRIER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_TRUCKER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_TRUCKER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_PLANT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_PLANT_ID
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
        Public ReadOnly Property TTC_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_CHECK_INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_CHECK_IN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_CHECK_OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_CHECK_OUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_VERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_VERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TTC_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CRR_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRR_UID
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
        Public ReadOnly Property CRR_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRR_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CRR_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRR_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRK_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRK_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRK_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRK_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRK_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRK_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLT_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLT_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLT_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLT_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CRR_OWNER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRR_OWNER_ID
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
        Public ReadOnly Property OWN_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWN_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OWN_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWN_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OWN_PCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWN_PCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OWN_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWN_ADDRESS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VMT_TRAFFIC_CONTROL_VO1Row
            Get
                Return CType(Me.Rows(index),VMT_TRAFFIC_CONTROL_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VMT_TRAFFIC_CONTROL_VO1RowChanging As VMT_TRAFFIC_CONTROL_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VMT_TRAFFIC_CONTROL_VO1RowChanged As VMT_TRAFFIC_CONTROL_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VMT_TRAFFIC_CONTROL_VO1RowDeleting As VMT_TRAFFIC_CONTROL_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VMT_TRAFFIC_CONTROL_VO1RowDeleted As VMT_TRAFFIC_CONTROL_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVMT_TRAFFIC_CONTROL_VO1Row(ByVal row As VMT_TRAFFIC_CONTROL_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVMT_TRAFFIC_CONTROL_VO1Row( _
                    ByVal TTC_ID As Long,  _
                    ByVal TTC_CARRIER_ID As Long,  _
                    ByVal TTC_TRUCKER_ID As Long,  _
                    ByVal TTC_PLANT_ID As Long,  _
                    ByVal TTC_PLATE As String,  _
                    ByVal TTC_DATE As Date,  _
                    ByVal TTC_CHECK_IN As Date,  _
                    ByVal TTC_CHECK_OUT As Date,  _
                    ByVal TTC_VERSION As Long,  _
                    ByVal TTC_STATE As String,  _
                    ByVal TTC_DELETED As String,  _
                    ByVal CRR_UID As String,  _
                    ByVal CRR_NAME As String,  _
                    ByVal CRR_STATE As String,  _
                    ByVal CRR_DELETED As String,  _
                    ByVal TRK_UID As String,  _
                    ByVal TRK_NAME As String,  _
                    ByVal TRK_STATE As String,  _
                    ByVal TRK_DELETED As String,  _
                    ByVal PLT_ID As Long,  _
                    ByVal PLT_CODE As String,  _
                    ByVal PLT_NAME As String,  _
                    ByVal PLT_STATE As String,  _
                    ByVal PLT_DELETED As String,  _
                    ByVal CRR_OWNER_ID As Long,  _
                    ByVal OWN_NAME As String,  _
                    ByVal OWN_DELETED As String,  _
                    ByVal OWN_UID As String,  _
                    ByVal OWN_PCL As String,  _
                    ByVal OWN_ADDRESS As String) As VMT_TRAFFIC_CONTROL_VO1Row
            Dim rowVMT_TRAFFIC_CONTROL_VO1Row As VMT_TRAFFIC_CONTROL_VO1Row = CType(Me.NewRow,VMT_TRAFFIC_CONTROL_VO1Row)
            Dim columnValuesArray() As Object = New Object() {TTC_ID, TTC_CARRIER_ID, TTC_TRUCKER_ID, TTC_PLANT_ID, TTC_PLATE, TTC_DATE, TTC_CHECK_IN, TTC_CHECK_OUT, TTC_VERSION, TTC_STATE, TTC_DELETED, CRR_UID, CRR_NAME, CRR_STATE, CRR_DELETED, TRK_UID, TRK_NAME, TRK_STATE, TRK_DELETED, PLT_ID, PLT_CODE, PLT_NAME, PLT_STATE, PLT_DELETED, CRR_OWNER_ID, OWN_NAME, OWN_DELETED, OWN_UID, OWN_PCL, OWN_ADDRESS}
            rowVMT_TRAFFIC_CONTROL_VO1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVMT_TRAFFIC_CONTROL_VO1Row)
            Return rowVMT_TRAFFIC_CONTROL_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VMT_TRAFFIC_CONTROL_VO1DataTable = CType(MyBase.Clone,VMT_TRAFFIC_CONTROL_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VMT_TRAFFIC_CONTROL_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTTC_ID = MyBase.Columns("TTC_ID")
            Me.columnTTC_CARRIER_ID = MyBase.Columns("TTC_CARRIER_ID")
            Me.columnTTC_TRUCKER_ID = MyBase.Columns("TTC_TRUCKER_ID")
            Me.columnTTC_PLANT_ID = MyBase.Columns("TTC_PLANT_ID")
            Me.columnTTC_PLATE = MyBase.Columns("TTC_PLATE")
            Me.columnTTC_DATE = MyBase.Columns("TTC_DATE")
            Me.columnTTC_CHECK_IN = MyBase.Columns("TTC_CHECK_IN")
            Me.columnTTC_CHECK_OUT = MyBase.Columns("TTC_CHECK_OUT")
            Me.columnTTC_VERSION = MyBase.Columns("TTC_VERSION")
            Me.columnTTC_STATE = MyBase.Columns("TTC_STATE")
            Me.columnTTC_DELETED = MyBase.Columns("TTC_DELETED")
            Me.columnCRR_UID = MyBase.Columns("CRR_UID")
            Me.columnCRR_NAME = MyBase.Columns("CRR_NAME")
            Me.columnCRR_STATE = MyBase.Columns("CRR_STATE")
            Me.columnCRR_DELETED = MyBase.Columns("CRR_DELETED")
            Me.columnTRK_UID = MyBase.Columns("TRK_UID")
            Me.columnTRK_NAME = MyBase.Columns("TRK_NAME")
            Me.columnTRK_STATE = MyBase.Columns("TRK_STATE")
            Me.columnTRK_DELETED = MyBase.Columns("TRK_DELETED")
            Me.columnPLT_ID = MyBase.Columns("PLT_ID")
            Me.columnPLT_CODE = MyBase.Columns("PLT_CODE")
            Me.columnPLT_NAME = MyBase.Columns("PLT_NAME")
            Me.columnPLT_STATE = MyBase.Columns("PLT_STATE")
            Me.columnPLT_DELETED = MyBase.Columns("PLT_DELETED")
            Me.columnCRR_OWNER_ID = MyBase.Columns("CRR_OWNER_ID")
            Me.columnOWN_NAME = MyBase.Columns("OWN_NAME")
            Me.columnOWN_DELETED = MyBase.Columns("OWN_DELETED")
            Me.columnOWN_UID = MyBase.Columns("OWN_UID")
            Me.columnOWN_PCL = MyBase.Columns("OWN_PCL")
            Me.columnOWN_ADDRESS = MyBase.Columns("OWN_ADDRESS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTTC_ID = New Global.System.Data.DataColumn("TTC_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_ID)
            Me.columnTTC_CARRIER_ID = New Global.System.Data.DataColumn("TTC_CARRIER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_CARRIER_ID)
            Me.columnTTC_TRUCKER_ID = New Global.System.Data.DataColumn("TTC_TRUCKER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_TRUCKER_ID)
            Me.columnTTC_PLANT_ID = New Global.System.Data.DataColumn("TTC_PLANT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_PLANT_ID)
            Me.columnTTC_PLATE = New Global.System.Data.DataColumn("TTC_PLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_PLATE)
            Me.columnTTC_DATE = New Global.System.Data.DataColumn("TTC_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_DATE)
            Me.columnTTC_CHECK_IN = New Global.System.Data.DataColumn("TTC_CHECK_IN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_CHECK_IN)
            Me.columnTTC_CHECK_OUT = New Global.System.Data.DataColumn("TTC_CHECK_OUT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_CHECK_OUT)
            Me.columnTTC_VERSION = New Global.System.Data.DataColumn("TTC_VERSION", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_VERSION)
            Me.columnTTC_STATE = New Global.System.Data.DataColumn("TTC_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_STATE)
            Me.columnTTC_DELETED = New Global.System.Data.DataColumn("TTC_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC_DELETED)
            Me.columnCRR_UID = New Global.System.Data.DataColumn("CRR_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_UID)
            Me.columnCRR_NAME = New Global.System.Data.DataColumn("CRR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_NAME)
            Me.columnCRR_STATE = New Global.System.Data.DataColumn("CRR_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_STATE)
            Me.columnCRR_DELETED = New Global.System.Data.DataColumn("CRR_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_DELETED)
            Me.columnTRK_UID = New Global.System.Data.DataColumn("TRK_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRK_UID)
            Me.columnTRK_NAME = New Global.System.Data.DataColumn("TRK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRK_NAME)
            Me.columnTRK_STATE = New Global.System.Data.DataColumn("TRK_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRK_STATE)
            Me.columnTRK_DELETED = New Global.System.Data.DataColumn("TRK_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRK_DELETED)
            Me.columnPLT_ID = New Global.System.Data.DataColumn("PLT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLT_ID)
            Me.columnPLT_CODE = New Global.System.Data.DataColumn("PLT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLT_CODE)
            Me.columnPLT_NAME = New Global.System.Data.DataColumn("PLT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLT_NAME)
            Me.columnPLT_STATE = New Global.System.Data.DataColumn("PLT_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLT_STATE)
            Me.columnPLT_DELETED = New Global.System.Data.DataColumn("PLT_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLT_DELETED)
            Me.columnCRR_OWNER_ID = New Global.System.Data.DataColumn("CRR_OWNER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRR_OWNER_ID)
            Me.columnOWN_NAME = New Global.System.Data.DataColumn("OWN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_NAME)
            Me.columnOWN_DELETED = New Global.System.Data.DataColumn("OWN_DELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_DELETED)
            Me.columnOWN_UID = New Global.System.Data.DataColumn("OWN_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_UID)
            Me.columnOWN_PCL = New Global.System.Data.DataColumn("OWN_PCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_PCL)
            Me.columnOWN_ADDRESS = New Global.System.Data.DataColumn("OWN_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWN_ADDRESS)
            Me.columnTTC_ID.AllowDBNull = false
            Me.columnTTC_CARRIER_ID.AllowDBNull = false
            Me.columnTTC_TRUCKER_ID.AllowDBNull = false
            Me.columnTTC_PLANT_ID.AllowDBNull = false
            Me.columnTTC_PLATE.AllowDBNull = false
            Me.columnTTC_PLATE.MaxLength = 7
            Me.columnTTC_DATE.AllowDBNull = false
            Me.columnTTC_VERSION.AllowDBNull = false
            Me.columnTTC_STATE.AllowDBNull = false
            Me.columnTTC_STATE.MaxLength = 2
            Me.columnTTC_DELETED.AllowDBNull = false
            Me.columnTTC_DELETED.MaxLength = 1
            Me.columnCRR_UID.AllowDBNull = false
            Me.columnCRR_UID.MaxLength = 32
            Me.columnCRR_NAME.AllowDBNull = false
            Me.columnCRR_NAME.MaxLength = 128
            Me.columnCRR_STATE.MaxLength = 1
            Me.columnCRR_DELETED.AllowDBNull = false
            Me.columnCRR_DELETED.MaxLength = 1
            Me.columnTRK_UID.AllowDBNull = false
            Me.columnTRK_UID.MaxLength = 32
            Me.columnTRK_NAME.AllowDBNull = false
            Me.columnTRK_NAME.MaxLength = 128
            Me.columnTRK_STATE.AllowDBNull = false
            Me.columnTRK_STATE.MaxLength = 2
            Me.columnTRK_DELETED.AllowDBNull = false
            Me.columnTRK_DELETED.MaxLength = 1
            Me.columnPLT_ID.AllowDBNull = false
            Me.columnPLT_CODE.AllowDBNull = false
            Me.columnPLT_CODE.MaxLength = 8
            Me.columnPLT_NAME.AllowDBNull = false
            Me.columnPLT_NAME.MaxLength = 128
            Me.columnPLT_STATE.AllowDBNull = false
            Me.columnPLT_STATE.MaxLength = 1
            Me.columnPLT_DELETED.AllowDBNull = false
            Me.columnPLT_DELETED.MaxLength = 1
            Me.columnOWN_NAME.AllowDBNull = false
            Me.columnOWN_NAME.MaxLength = 128
            Me.columnOWN_DELETED.AllowDBNull = false
            Me.columnOWN_DELETED.MaxLength = 1
            Me.columnOWN_UID.AllowDBNull = false
            Me.columnOWN_UID.MaxLength = 32
            Me.columnOWN_PCL.MaxLength = 1
            Me.columnOWN_ADDRESS.AllowDBNull = false
            Me.columnOWN_ADDRESS.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVMT_TRAFFIC_CONTROL_VO1Row() As VMT_TRAFFIC_CONTROL_VO1Row
            Return CType(Me.NewRow,VMT_TRAFFIC_CONTROL_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VMT_TRAFFIC_CONTROL_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VMT_TRAFFIC_CONTROL_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VMT_TRAFFIC_CONTROL_VO1RowChanged(Me, New VMT_TRAFFIC_CONTROL_VO1RowChangeEvent(CType(e.Row,VMT_TRAFFIC_CONTROL_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VMT_TRAFFIC_CONTROL_VO1RowChanging(Me, New VMT_TRAFFIC_CONTROL_VO1RowChangeEvent(CType(e.Row,VMT_TRAFFIC_CONTROL_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VMT_TRAFFIC_CONTROL_VO1RowDeleted(Me, New VMT_TRAFFIC_CONTROL_VO1RowChangeEvent(CType(e.Row,VMT_TRAFFIC_CONTROL_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VMT_TRAFFIC_CONTROL_VO1RowDeleting(Me, New VMT_TRAFFIC_CONTROL_VO1RowChangeEvent(CType(e.Row,VMT_TRAFFIC_CONTROL_VO1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVMT_TRAFFIC_CONTROL_VO1Row(ByVal row As VMT_TRAFFIC_CONTROL_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet10 = New DataSet10()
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
            attribute2.FixedValue = "VMT_TRAFFIC_CONTROL_VO1DataTable"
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
    Public Class VMT_TRAFFIC_CONTROL_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVMT_TRAFFIC_CONTROL_VO1 As VMT_TRAFFIC_CONTROL_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVMT_TRAFFIC_CONTROL_VO1 = CType(Me.Table,VMT_TRAFFIC_CONTROL_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_ID() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_CARRIER_ID() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CARRIER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CARRIER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_TRUCKER_ID() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_TRUCKER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_TRUCKER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_PLANT_ID() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_PLANT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_PLANT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_PLATE() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_PLATEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_PLATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_DATE() As Date
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_CHECK_IN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_INColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTC_CHECK_IN' in table 'VMT_TRAFFIC_CONTROL_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_CHECK_OUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_OUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTC_CHECK_OUT' in table 'VMT_TRAFFIC_CONTROL_VO1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_OUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_VERSION() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_VERSIONColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_VERSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_STATE() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_STATEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TTC_DELETED() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_UID() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_UIDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_NAME() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRR_STATE' in table 'VMT_TRAFFIC_CONTROL_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_DELETED() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRK_UID() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_UIDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRK_NAME() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRK_STATE() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_STATEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRK_DELETED() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TRK_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLT_ID() As Long
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLT_CODE() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLT_NAME() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLT_STATE() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_STATEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLT_DELETED() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.PLT_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRR_OWNER_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_OWNER_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRR_OWNER_ID' in table 'VMT_TRAFFIC_CONTROL_VO1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_OWNER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_NAME() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_DELETED() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_DELETEDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_UID() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_UIDColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_PCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_PCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWN_PCL' in table 'VMT_TRAFFIC_CONTROL_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_PCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWN_ADDRESS() As String
            Get
                Return CType(Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_ADDRESSColumn),String)
            End Get
            Set
                Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTTC_CHECK_INNull() As Boolean
            Return Me.IsNull(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_INColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTTC_CHECK_INNull()
            Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_INColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTTC_CHECK_OUTNull() As Boolean
            Return Me.IsNull(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_OUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTTC_CHECK_OUTNull()
            Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.TTC_CHECK_OUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCRR_STATENull() As Boolean
            Return Me.IsNull(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCRR_STATENull()
            Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCRR_OWNER_IDNull() As Boolean
            Return Me.IsNull(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_OWNER_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCRR_OWNER_IDNull()
            Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.CRR_OWNER_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOWN_PCLNull() As Boolean
            Return Me.IsNull(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_PCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOWN_PCLNull()
            Me(Me.tableVMT_TRAFFIC_CONTROL_VO1.OWN_PCLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VMT_TRAFFIC_CONTROL_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VMT_TRAFFIC_CONTROL_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VMT_TRAFFIC_CONTROL_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VMT_TRAFFIC_CONTROL_VO1Row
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VMT_TRAFFIC_CONTROL_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VMT_TRAFFIC_CONTROL_VO1RowChangeEvent)
End Class
