'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet11"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet11
    Inherits Global.System.Data.DataSet
    
    Private tableVIN_LPN_SETTINGSLINES_VO1 As VIN_LPN_SETTINGSLINES_VO1DataTable
    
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
            If (Not (ds.Tables("VIN_LPN_SETTINGSLINES_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_LPN_SETTINGSLINES_VO1DataTable(ds.Tables("VIN_LPN_SETTINGSLINES_VO1")))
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
    Public ReadOnly Property VIN_LPN_SETTINGSLINES_VO1() As VIN_LPN_SETTINGSLINES_VO1DataTable
        Get
            Return Me.tableVIN_LPN_SETTINGSLINES_VO1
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
        Dim cln As DataSet11 = CType(MyBase.Clone,DataSet11)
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
            If (Not (ds.Tables("VIN_LPN_SETTINGSLINES_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_LPN_SETTINGSLINES_VO1DataTable(ds.Tables("VIN_LPN_SETTINGSLINES_VO1")))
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
        Me.tableVIN_LPN_SETTINGSLINES_VO1 = CType(MyBase.Tables("VIN_LPN_SETTINGSLINES_VO1"),VIN_LPN_SETTINGSLINES_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIN_LPN_SETTINGSLINES_VO1) Is Nothing) Then
                Me.tableVIN_LPN_SETTINGSLINES_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet11"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet11.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVIN_LPN_SETTINGSLINES_VO1 = New VIN_LPN_SETTINGSLINES_VO1DataTable()
        MyBase.Tables.Add(Me.tableVIN_LPN_SETTINGSLINES_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVIN_LPN_SETTINGSLINES_VO1() As Boolean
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
        Dim ds As DataSet11 = New DataSet11()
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
    Public Delegate Sub VIN_LPN_SETTINGSLINES_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIN_LPN_SETTINGSLINES_VO1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VIN_LPN_SETTINGSLINES_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VIN_LPN_SETTINGSLINES_VO1Row)
        
        Private columnLSL_ID As Global.System.Data.DataColumn
        
        Private columnLSL_LPNSETTING_ID As Global.System.Data.DataColumn
        
        Private columnLSL_LPNITEM_ID As Global.System.Data.DataColumn
        
        Private columnLSL_LOCATION_TYPE As Global.System.Data.DataColumn
        
        Private columnLSL_LOCATION_ID As Global.System.Data.DataColumn
        
        Private columnLSL_LOCATION As Global.System.Data.DataColumn
        
        Private columnLSL_LPN_ID As Global.System.Data.DataColumn
        
        Private columnLSL_LPN_CODE As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_ID As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_SKU As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_QA_STATE_ID As Global.System.Data.DataColumn
        
        Private columnQST_NAME As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_LOT As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_EXPIRY_DATE As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_CREATED_DATE As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_WEIGHT As Global.System.Data.DataColumn
        
        Private columnLSL_ITEM_SERIAL As Global.System.Data.DataColumn
        
        Private columnLSL_QTY_BEFORE As Global.System.Data.DataColumn
        
        Private columnLSL_QTY As Global.System.Data.DataColumn
        
        Private columnLSL_QTY_AFTER As Global.System.Data.DataColumn
        
        Private columnLSL_UOM_ID As Global.System.Data.DataColumn
        
        Private columnUOM_DESCRIPTION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIN_LPN_SETTINGSLINES_VO1"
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
        Public ReadOnly Property LSL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LPNSETTING_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LPNSETTING_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LPNITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LPNITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LOCATION_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LOCATION_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LOCATION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LOCATION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LPN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LPN_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_LPN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_LPN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_SKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_QA_STATE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_QA_STATE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_LOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_LOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_EXPIRY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_EXPIRY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_CREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_WEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_WEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_ITEM_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_ITEM_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_QTY_BEFOREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_QTY_BEFORE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_QTY_AFTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_QTY_AFTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LSL_UOM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSL_UOM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UOM_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM_DESCRIPTION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIN_LPN_SETTINGSLINES_VO1Row
            Get
                Return CType(Me.Rows(index),VIN_LPN_SETTINGSLINES_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_LPN_SETTINGSLINES_VO1RowChanging As VIN_LPN_SETTINGSLINES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_LPN_SETTINGSLINES_VO1RowChanged As VIN_LPN_SETTINGSLINES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_LPN_SETTINGSLINES_VO1RowDeleting As VIN_LPN_SETTINGSLINES_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_LPN_SETTINGSLINES_VO1RowDeleted As VIN_LPN_SETTINGSLINES_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVIN_LPN_SETTINGSLINES_VO1Row(ByVal row As VIN_LPN_SETTINGSLINES_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVIN_LPN_SETTINGSLINES_VO1Row(ByVal LSL_ID As Long, ByVal LSL_LPNSETTING_ID As Long, ByVal LSL_LPNITEM_ID As Long, ByVal LSL_LOCATION_TYPE As String, ByVal LSL_LOCATION_ID As Long, ByVal LSL_LOCATION As String, ByVal LSL_LPN_ID As Long, ByVal LSL_LPN_CODE As String, ByVal LSL_ITEM_ID As Long, ByVal LSL_ITEM_SKU As String, ByVal LSL_ITEM_DESCRIPTION As String, ByVal LSL_ITEM_QA_STATE_ID As Long, ByVal QST_NAME As String, ByVal LSL_ITEM_LOT As String, ByVal LSL_ITEM_EXPIRY_DATE As Date, ByVal LSL_ITEM_CREATED_DATE As Date, ByVal LSL_ITEM_WEIGHT As Long, ByVal LSL_ITEM_SERIAL As String, ByVal LSL_QTY_BEFORE As Decimal, ByVal LSL_QTY As Decimal, ByVal LSL_QTY_AFTER As Decimal, ByVal LSL_UOM_ID As Long, ByVal UOM_DESCRIPTION As String) As VIN_LPN_SETTINGSLINES_VO1Row
            Dim rowVIN_LPN_SETTINGSLINES_VO1Row As VIN_LPN_SETTINGSLINES_VO1Row = CType(Me.NewRow,VIN_LPN_SETTINGSLINES_VO1Row)
            Dim columnValuesArray() As Object = New Object() {LSL_ID, LSL_LPNSETTING_ID, LSL_LPNITEM_ID, LSL_LOCATION_TYPE, LSL_LOCATION_ID, LSL_LOCATION, LSL_LPN_ID, LSL_LPN_CODE, LSL_ITEM_ID, LSL_ITEM_SKU, LSL_ITEM_DESCRIPTION, LSL_ITEM_QA_STATE_ID, QST_NAME, LSL_ITEM_LOT, LSL_ITEM_EXPIRY_DATE, LSL_ITEM_CREATED_DATE, LSL_ITEM_WEIGHT, LSL_ITEM_SERIAL, LSL_QTY_BEFORE, LSL_QTY, LSL_QTY_AFTER, LSL_UOM_ID, UOM_DESCRIPTION}
            rowVIN_LPN_SETTINGSLINES_VO1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIN_LPN_SETTINGSLINES_VO1Row)
            Return rowVIN_LPN_SETTINGSLINES_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIN_LPN_SETTINGSLINES_VO1DataTable = CType(MyBase.Clone,VIN_LPN_SETTINGSLINES_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIN_LPN_SETTINGSLINES_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLSL_ID = MyBase.Columns("LSL_ID")
            Me.columnLSL_LPNSETTING_ID = MyBase.Columns("LSL_LPNSETTING_ID")
            Me.columnLSL_LPNITEM_ID = MyBase.Columns("LSL_LPNITEM_ID")
            Me.columnLSL_LOCATION_TYPE = MyBase.Columns("LSL_LOCATION_TYPE")
            Me.columnLSL_LOCATION_ID = MyBase.Columns("LSL_LOCATION_ID")
            Me.columnLSL_LOCATION = MyBase.Columns("LSL_LOCATION")
            Me.columnLSL_LPN_ID = MyBase.Columns("LSL_LPN_ID")
            Me.columnLSL_LPN_CODE = MyBase.Columns("LSL_LPN_CODE")
            Me.columnLSL_ITEM_ID = MyBase.Columns("LSL_ITEM_ID")
            Me.columnLSL_ITEM_SKU = MyBase.Columns("LSL_ITEM_SKU")
            Me.columnLSL_ITEM_DESCRIPTION = MyBase.Columns("LSL_ITEM_DESCRIPTION")
            Me.columnLSL_ITEM_QA_STATE_ID = MyBase.Columns("LSL_ITEM_QA_STATE_ID")
            Me.columnQST_NAME = MyBase.Columns("QST_NAME")
            Me.columnLSL_ITEM_LOT = MyBase.Columns("LSL_ITEM_LOT")
            Me.columnLSL_ITEM_EXPIRY_DATE = MyBase.Columns("LSL_ITEM_EXPIRY_DATE")
            Me.columnLSL_ITEM_CREATED_DATE = MyBase.Columns("LSL_ITEM_CREATED_DATE")
            Me.columnLSL_ITEM_WEIGHT = MyBase.Columns("LSL_ITEM_WEIGHT")
            Me.columnLSL_ITEM_SERIAL = MyBase.Columns("LSL_ITEM_SERIAL")
            Me.columnLSL_QTY_BEFORE = MyBase.Columns("LSL_QTY_BEFORE")
            Me.columnLSL_QTY = MyBase.Columns("LSL_QTY")
            Me.columnLSL_QTY_AFTER = MyBase.Columns("LSL_QTY_AFTER")
            Me.columnLSL_UOM_ID = MyBase.Columns("LSL_UOM_ID")
            Me.columnUOM_DESCRIPTION = MyBase.Columns("UOM_DESCRIPTION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLSL_ID = New Global.System.Data.DataColumn("LSL_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ID)
            Me.columnLSL_LPNSETTING_ID = New Global.System.Data.DataColumn("LSL_LPNSETTING_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LPNSETTING_ID)
            Me.columnLSL_LPNITEM_ID = New Global.System.Data.DataColumn("LSL_LPNITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LPNITEM_ID)
            Me.columnLSL_LOCATION_TYPE = New Global.System.Data.DataColumn("LSL_LOCATION_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LOCATION_TYPE)
            Me.columnLSL_LOCATION_ID = New Global.System.Data.DataColumn("LSL_LOCATION_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LOCATION_ID)
            Me.columnLSL_LOCATION = New Global.System.Data.DataColumn("LSL_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LOCATION)
            Me.columnLSL_LPN_ID = New Global.System.Data.DataColumn("LSL_LPN_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LPN_ID)
            Me.columnLSL_LPN_CODE = New Global.System.Data.DataColumn("LSL_LPN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_LPN_CODE)
            Me.columnLSL_ITEM_ID = New Global.System.Data.DataColumn("LSL_ITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_ID)
            Me.columnLSL_ITEM_SKU = New Global.System.Data.DataColumn("LSL_ITEM_SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_SKU)
            Me.columnLSL_ITEM_DESCRIPTION = New Global.System.Data.DataColumn("LSL_ITEM_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_DESCRIPTION)
            Me.columnLSL_ITEM_QA_STATE_ID = New Global.System.Data.DataColumn("LSL_ITEM_QA_STATE_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_QA_STATE_ID)
            Me.columnQST_NAME = New Global.System.Data.DataColumn("QST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQST_NAME)
            Me.columnLSL_ITEM_LOT = New Global.System.Data.DataColumn("LSL_ITEM_LOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_LOT)
            Me.columnLSL_ITEM_EXPIRY_DATE = New Global.System.Data.DataColumn("LSL_ITEM_EXPIRY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_EXPIRY_DATE)
            Me.columnLSL_ITEM_CREATED_DATE = New Global.System.Data.DataColumn("LSL_ITEM_CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_CREATED_DATE)
            Me.columnLSL_ITEM_WEIGHT = New Global.System.Data.DataColumn("LSL_ITEM_WEIGHT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_WEIGHT)
            Me.columnLSL_ITEM_SERIAL = New Global.System.Data.DataColumn("LSL_ITEM_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_ITEM_SERIAL)
            Me.columnLSL_QTY_BEFORE = New Global.System.Data.DataColumn("LSL_QTY_BEFORE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_QTY_BEFORE)
            Me.columnLSL_QTY = New Global.System.Data.DataColumn("LSL_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_QTY)
            Me.columnLSL_QTY_AFTER = New Global.System.Data.DataColumn("LSL_QTY_AFTER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_QTY_AFTER)
            Me.columnLSL_UOM_ID = New Global.System.Data.DataColumn("LSL_UOM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSL_UOM_ID)
            Me.columnUOM_DESCRIPTION = New Global.System.Data.DataColumn("UOM_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM_DESCRIPTION)
            Me.columnLSL_ID.AllowDBNull = false
            Me.columnLSL_LPNSETTING_ID.AllowDBNull = false
            Me.columnLSL_LOCATION_TYPE.MaxLength = 32
            Me.columnLSL_LOCATION.MaxLength = 32
            Me.columnLSL_LPN_CODE.MaxLength = 32
            Me.columnLSL_ITEM_ID.AllowDBNull = false
            Me.columnLSL_ITEM_SKU.AllowDBNull = false
            Me.columnLSL_ITEM_SKU.MaxLength = 128
            Me.columnLSL_ITEM_DESCRIPTION.AllowDBNull = false
            Me.columnLSL_ITEM_DESCRIPTION.MaxLength = 128
            Me.columnLSL_ITEM_QA_STATE_ID.AllowDBNull = false
            Me.columnQST_NAME.MaxLength = 32
            Me.columnLSL_ITEM_LOT.MaxLength = 32
            Me.columnLSL_ITEM_SERIAL.MaxLength = 64
            Me.columnLSL_QTY_BEFORE.AllowDBNull = false
            Me.columnLSL_QTY.AllowDBNull = false
            Me.columnLSL_QTY_AFTER.AllowDBNull = false
            Me.columnLSL_UOM_ID.AllowDBNull = false
            Me.columnUOM_DESCRIPTION.AllowDBNull = false
            Me.columnUOM_DESCRIPTION.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVIN_LPN_SETTINGSLINES_VO1Row() As VIN_LPN_SETTINGSLINES_VO1Row
            Return CType(Me.NewRow,VIN_LPN_SETTINGSLINES_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIN_LPN_SETTINGSLINES_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIN_LPN_SETTINGSLINES_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VIN_LPN_SETTINGSLINES_VO1RowChangedEvent) Is Nothing) Then
                RaiseEvent VIN_LPN_SETTINGSLINES_VO1RowChanged(Me, New VIN_LPN_SETTINGSLINES_VO1RowChangeEvent(CType(e.Row,VIN_LPN_SETTINGSLINES_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VIN_LPN_SETTINGSLINES_VO1RowChangingEvent) Is Nothing) Then
                RaiseEvent VIN_LPN_SETTINGSLINES_VO1RowChanging(Me, New VIN_LPN_SETTINGSLINES_VO1RowChangeEvent(CType(e.Row,VIN_LPN_SETTINGSLINES_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VIN_LPN_SETTINGSLINES_VO1RowDeletedEvent) Is Nothing) Then
                RaiseEvent VIN_LPN_SETTINGSLINES_VO1RowDeleted(Me, New VIN_LPN_SETTINGSLINES_VO1RowChangeEvent(CType(e.Row,VIN_LPN_SETTINGSLINES_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VIN_LPN_SETTINGSLINES_VO1RowDeletingEvent) Is Nothing) Then
                RaiseEvent VIN_LPN_SETTINGSLINES_VO1RowDeleting(Me, New VIN_LPN_SETTINGSLINES_VO1RowChangeEvent(CType(e.Row,VIN_LPN_SETTINGSLINES_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVIN_LPN_SETTINGSLINES_VO1Row(ByVal row As VIN_LPN_SETTINGSLINES_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet11 = New DataSet11()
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
            attribute2.FixedValue = "VIN_LPN_SETTINGSLINES_VO1DataTable"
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
    Public Class VIN_LPN_SETTINGSLINES_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVIN_LPN_SETTINGSLINES_VO1 As VIN_LPN_SETTINGSLINES_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIN_LPN_SETTINGSLINES_VO1 = CType(Me.Table,VIN_LPN_SETTINGSLINES_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LPNSETTING_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNSETTING_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNSETTING_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LPNITEM_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNITEM_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LPNITEM_ID' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LOCATION_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LOCATION_TYPE' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LOCATION_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LOCATION_ID' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LOCATION' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LPN_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LPN_ID' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_LPN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_LPN_CODE' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_SKU() As String
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SKUColumn),String)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_QA_STATE_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_QA_STATE_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_QA_STATE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.QST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QST_NAME' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.QST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_LOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_LOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_ITEM_LOT' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_LOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_EXPIRY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_EXPIRY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_ITEM_EXPIRY_DATE' in table 'VIN_LPN_SETTINGSLINES_VO1' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_EXPIRY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_ITEM_CREATED_DATE' in table 'VIN_LPN_SETTINGSLINES_VO1' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_WEIGHT() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_WEIGHTColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_ITEM_WEIGHT' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_WEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_ITEM_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSL_ITEM_SERIAL' in table 'VIN_LPN_SETTINGSLINES_VO1' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_QTY_BEFORE() As Decimal
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTY_BEFOREColumn),Decimal)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTY_BEFOREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_QTY() As Decimal
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTYColumn),Decimal)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_QTY_AFTER() As Decimal
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTY_AFTERColumn),Decimal)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_QTY_AFTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSL_UOM_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_UOM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_UOM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UOM_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.UOM_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.UOM_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LPNITEM_IDNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNITEM_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LPNITEM_IDNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPNITEM_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LOCATION_TYPENull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LOCATION_TYPENull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LOCATION_IDNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LOCATION_IDNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATION_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LOCATIONNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LOCATIONNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LOCATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LPN_IDNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LPN_IDNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_LPN_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_LPN_CODENull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_LPN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.QST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQST_NAMENull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.QST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_ITEM_LOTNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_LOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_ITEM_LOTNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_LOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_ITEM_EXPIRY_DATENull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_EXPIRY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_ITEM_EXPIRY_DATENull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_EXPIRY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_ITEM_CREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_ITEM_CREATED_DATENull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_ITEM_WEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_WEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_ITEM_WEIGHTNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_WEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLSL_ITEM_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLSL_ITEM_SERIALNull()
            Me(Me.tableVIN_LPN_SETTINGSLINES_VO1.LSL_ITEM_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VIN_LPN_SETTINGSLINES_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIN_LPN_SETTINGSLINES_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VIN_LPN_SETTINGSLINES_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VIN_LPN_SETTINGSLINES_VO1Row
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
