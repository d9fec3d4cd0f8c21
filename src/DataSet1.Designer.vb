Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableVIN_INVT_EXPIRING_ITEMS_VO1 As VIN_INVT_EXPIRING_ITEMS_VO1DataTable
    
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
            If (Not (ds.Tables("VIN_INVT_EXPIRING_ITEMS_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_INVT_EXPIRING_ITEMS_VO1DataTable(ds.Tables("VIN_INVT_EXPIRING_ITEMS_VO1")))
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
    Public ReadOnly Property VIN_INVT_EXPIRING_ITEMS_VO1() As VIN_INVT_EXPIRING_ITEMS_VO1DataTable
        Get
            Return Me.tableVIN_INVT_EXPIRING_ITEMS_VO1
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
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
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
            If (Not (ds.Tables("VIN_INVT_EXPIRING_ITEMS_VO1")) Is Nothing) Then
                MyBase.Tables.Add(New VIN_INVT_EXPIRING_ITEMS_VO1DataTable(ds.Tables("VIN_INVT_EXPIRING_ITEMS_VO1")))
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
        Me.tableVIN_INVT_EXPIRING_ITEMS_VO1 = CType(MyBase.Tables("VIN_INVT_EXPIRING_ITEMS_VO1"),VIN_INVT_EXPIRING_ITEMS_VO1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIN_INVT_EXPIRING_ITEMS_VO1) Is Nothing) Then
                Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVIN_INVT_EXPIRING_ITEMS_VO1 = New VIN_INVT_EXPIRING_ITEMS_VO1DataTable()
        MyBase.Tables.Add(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVIN_INVT_EXPIRING_ITEMS_VO1() As Boolean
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
        Dim ds As DataSet1 = New DataSet1()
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
    Public Class VIN_INVT_EXPIRING_ITEMS_VO1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VIN_INVT_EXPIRING_ITEMS_VO1Row)
        
        Private columnLPI_ID As Global.System.Data.DataColumn
        
        Private columnLPN_CODE As Global.System.Data.DataColumn
        
        Private columnLPN_OWNER_ID As Global.System.Data.DataColumn
        
        Private columnLPN_DEPOT_ID As Global.System.Data.DataColumn
        
        Private columnLPI_ITEM_ID As Global.System.Data.DataColumn
        
        Private columnMAI_SKU As Global.System.Data.DataColumn
        
        Private columnMAI_SKU2 As Global.System.Data.DataColumn
        
        Private columnMAI_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnLPI_EXPIRY_DATE As Global.System.Data.DataColumn
        
        Private columnEMIT_MARGIN_VALUE As Global.System.Data.DataColumn
        
        Private columnDAYS_LEFT As Global.System.Data.DataColumn
        
        Private columnDAYS_LEFT_TO_OUTBOUND As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIN_INVT_EXPIRING_ITEMS_VO1"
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
        Public ReadOnly Property LPI_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPI_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPN_OWNER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPN_OWNER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPN_DEPOT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPN_DEPOT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPI_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPI_ITEM_ID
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
        Public ReadOnly Property MAI_SKU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAI_SKU2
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
        Public ReadOnly Property LPI_EXPIRY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPI_EXPIRY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIT_MARGIN_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMIT_MARGIN_VALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAYS_LEFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAYS_LEFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAYS_LEFT_TO_OUTBOUNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAYS_LEFT_TO_OUTBOUND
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIN_INVT_EXPIRING_ITEMS_VO1Row
            Get
                Return CType(Me.Rows(index),VIN_INVT_EXPIRING_ITEMS_VO1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_INVT_EXPIRING_ITEMS_VO1RowChanging As VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_INVT_EXPIRING_ITEMS_VO1RowChanged As VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_INVT_EXPIRING_ITEMS_VO1RowDeleting As VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VIN_INVT_EXPIRING_ITEMS_VO1RowDeleted As VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVIN_INVT_EXPIRING_ITEMS_VO1Row(ByVal row As VIN_INVT_EXPIRING_ITEMS_VO1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVIN_INVT_EXPIRING_ITEMS_VO1Row( _
                    ByVal LPI_ID As Long,  _
                    ByVal LPN_CODE As String,  _
                    ByVal LPN_OWNER_ID As Long,  _
                    ByVal LPN_DEPOT_ID As Long,  _
                    ByVal LPI_ITEM_ID As Long,  _
                    ByVal MAI_SKU As String,  _
                    ByVal MAI_SKU2 As String,  _
                    ByVal MAI_DESCRIPTION As String,  _
                    ByVal LPI_EXPIRY_DATE As Date,  _
                    ByVal EMIT_MARGIN_VALUE As Decimal,  _
                    ByVal DAYS_LEFT As Decimal,  _
                    ByVal DAYS_LEFT_TO_OUTBOUND As Decimal) As VIN_INVT_EXPIRING_ITEMS_VO1Row
            Dim rowVIN_INVT_EXPIRING_ITEMS_VO1Row As VIN_INVT_EXPIRING_ITEMS_VO1Row = CType(Me.NewRow,VIN_INVT_EXPIRING_ITEMS_VO1Row)
            Dim columnValuesArray() As Object = New Object() {LPI_ID, LPN_CODE, LPN_OWNER_ID, LPN_DEPOT_ID, LPI_ITEM_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, LPI_EXPIRY_DATE, EMIT_MARGIN_VALUE, DAYS_LEFT, DAYS_LEFT_TO_OUTBOUND}
            rowVIN_INVT_EXPIRING_ITEMS_VO1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIN_INVT_EXPIRING_ITEMS_VO1Row)
            Return rowVIN_INVT_EXPIRING_ITEMS_VO1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLPI_ID(ByVal LPI_ID As Long) As VIN_INVT_EXPIRING_ITEMS_VO1Row
            Return CType(Me.Rows.Find(New Object() {LPI_ID}),VIN_INVT_EXPIRING_ITEMS_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIN_INVT_EXPIRING_ITEMS_VO1DataTable = CType(MyBase.Clone,VIN_INVT_EXPIRING_ITEMS_VO1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIN_INVT_EXPIRING_ITEMS_VO1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLPI_ID = MyBase.Columns("LPI_ID")
            Me.columnLPN_CODE = MyBase.Columns("LPN_CODE")
            Me.columnLPN_OWNER_ID = MyBase.Columns("LPN_OWNER_ID")
            Me.columnLPN_DEPOT_ID = MyBase.Columns("LPN_DEPOT_ID")
            Me.columnLPI_ITEM_ID = MyBase.Columns("LPI_ITEM_ID")
            Me.columnMAI_SKU = MyBase.Columns("MAI_SKU")
            Me.columnMAI_SKU2 = MyBase.Columns("MAI_SKU2")
            Me.columnMAI_DESCRIPTION = MyBase.Columns("MAI_DESCRIPTION")
            Me.columnLPI_EXPIRY_DATE = MyBase.Columns("LPI_EXPIRY_DATE")
            Me.columnEMIT_MARGIN_VALUE = MyBase.Columns("EMIT_MARGIN_VALUE")
            Me.columnDAYS_LEFT = MyBase.Columns("DAYS_LEFT")
            Me.columnDAYS_LEFT_TO_OUTBOUND = MyBase.Columns("DAYS_LEFT_TO_OUTBOUND")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLPI_ID = New Global.System.Data.DataColumn("LPI_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPI_ID)
            Me.columnLPN_CODE = New Global.System.Data.DataColumn("LPN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPN_CODE)
            Me.columnLPN_OWNER_ID = New Global.System.Data.DataColumn("LPN_OWNER_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPN_OWNER_ID)
            Me.columnLPN_DEPOT_ID = New Global.System.Data.DataColumn("LPN_DEPOT_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPN_DEPOT_ID)
            Me.columnLPI_ITEM_ID = New Global.System.Data.DataColumn("LPI_ITEM_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPI_ITEM_ID)
            Me.columnMAI_SKU = New Global.System.Data.DataColumn("MAI_SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI_SKU)
            Me.columnMAI_SKU2 = New Global.System.Data.DataColumn("MAI_SKU2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI_SKU2)
            Me.columnMAI_DESCRIPTION = New Global.System.Data.DataColumn("MAI_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI_DESCRIPTION)
            Me.columnLPI_EXPIRY_DATE = New Global.System.Data.DataColumn("LPI_EXPIRY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPI_EXPIRY_DATE)
            Me.columnEMIT_MARGIN_VALUE = New Global.System.Data.DataColumn("EMIT_MARGIN_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMIT_MARGIN_VALUE)
            Me.columnDAYS_LEFT = New Global.System.Data.DataColumn("DAYS_LEFT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAYS_LEFT)
            Me.columnDAYS_LEFT_TO_OUTBOUND = New Global.System.Data.DataColumn("DAYS_LEFT_TO_OUTBOUND", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAYS_LEFT_TO_OUTBOUND)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLPI_ID}, true))
            Me.columnLPI_ID.AllowDBNull = false
            Me.columnLPI_ID.Unique = true
            Me.columnLPN_CODE.AllowDBNull = false
            Me.columnLPN_CODE.MaxLength = 32
            Me.columnLPN_OWNER_ID.AllowDBNull = false
            Me.columnLPN_DEPOT_ID.AllowDBNull = false
            Me.columnLPI_ITEM_ID.AllowDBNull = false
            Me.columnMAI_SKU.AllowDBNull = false
            Me.columnMAI_SKU.MaxLength = 128
            Me.columnMAI_SKU2.MaxLength = 128
            Me.columnMAI_DESCRIPTION.AllowDBNull = false
            Me.columnMAI_DESCRIPTION.MaxLength = 512
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVIN_INVT_EXPIRING_ITEMS_VO1Row() As VIN_INVT_EXPIRING_ITEMS_VO1Row
            Return CType(Me.NewRow,VIN_INVT_EXPIRING_ITEMS_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIN_INVT_EXPIRING_ITEMS_VO1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIN_INVT_EXPIRING_ITEMS_VO1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VIN_INVT_EXPIRING_ITEMS_VO1RowChangedEvent) Is Nothing) Then
                RaiseEvent VIN_INVT_EXPIRING_ITEMS_VO1RowChanged(Me, New VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent(CType(e.Row,VIN_INVT_EXPIRING_ITEMS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VIN_INVT_EXPIRING_ITEMS_VO1RowChangingEvent) Is Nothing) Then
                RaiseEvent VIN_INVT_EXPIRING_ITEMS_VO1RowChanging(Me, New VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent(CType(e.Row,VIN_INVT_EXPIRING_ITEMS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VIN_INVT_EXPIRING_ITEMS_VO1RowDeletedEvent) Is Nothing) Then
                RaiseEvent VIN_INVT_EXPIRING_ITEMS_VO1RowDeleted(Me, New VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent(CType(e.Row,VIN_INVT_EXPIRING_ITEMS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VIN_INVT_EXPIRING_ITEMS_VO1RowDeletingEvent) Is Nothing) Then
                RaiseEvent VIN_INVT_EXPIRING_ITEMS_VO1RowDeleting(Me, New VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent(CType(e.Row,VIN_INVT_EXPIRING_ITEMS_VO1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVIN_INVT_EXPIRING_ITEMS_VO1Row(ByVal row As VIN_INVT_EXPIRING_ITEMS_VO1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "VIN_INVT_EXPIRING_ITEMS_VO1DataTable"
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
    Public Class VIN_INVT_EXPIRING_ITEMS_VO1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVIN_INVT_EXPIRING_ITEMS_VO1 As VIN_INVT_EXPIRING_ITEMS_VO1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIN_INVT_EXPIRING_ITEMS_VO1 = CType(Me.Table,VIN_INVT_EXPIRING_ITEMS_VO1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPI_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPN_CODE() As String
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_CODEColumn),String)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPN_OWNER_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_OWNER_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_OWNER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPN_DEPOT_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_DEPOT_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPN_DEPOT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPI_ITEM_ID() As Long
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_ITEM_IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAI_SKU() As String
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKUColumn),String)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAI_SKU2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKU2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAI_SKU2' in table 'VIN_INVT_EXPIRING_ITEMS_VO1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAI_DESCRIPTION() As String
            Get
                Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_DESCRIPTIONColumn),String)
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPI_EXPIRY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_EXPIRY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPI_EXPIRY_DATE' in table 'VIN_INVT_EXPIRING_ITEMS_VO1' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_EXPIRY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMIT_MARGIN_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.EMIT_MARGIN_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMIT_MARGIN_VALUE' in table 'VIN_INVT_EXPIRING_ITEMS_VO1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.EMIT_MARGIN_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYS_LEFT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYS_LEFT' in table 'VIN_INVT_EXPIRING_ITEMS_VO1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYS_LEFT_TO_OUTBOUND() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFT_TO_OUTBOUNDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYS_LEFT_TO_OUTBOUND' in table 'VIN_INVT_EXPIRING_ITEMS"& _ 
                            "_VO1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFT_TO_OUTBOUNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAI_SKU2Null() As Boolean
            Return Me.IsNull(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKU2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAI_SKU2Null()
            Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.MAI_SKU2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLPI_EXPIRY_DATENull() As Boolean
            Return Me.IsNull(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_EXPIRY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLPI_EXPIRY_DATENull()
            Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.LPI_EXPIRY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMIT_MARGIN_VALUENull() As Boolean
            Return Me.IsNull(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.EMIT_MARGIN_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMIT_MARGIN_VALUENull()
            Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.EMIT_MARGIN_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAYS_LEFTNull() As Boolean
            Return Me.IsNull(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAYS_LEFTNull()
            Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAYS_LEFT_TO_OUTBOUNDNull() As Boolean
            Return Me.IsNull(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFT_TO_OUTBOUNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAYS_LEFT_TO_OUTBOUNDNull()
            Me(Me.tableVIN_INVT_EXPIRING_ITEMS_VO1.DAYS_LEFT_TO_OUTBOUNDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIN_INVT_EXPIRING_ITEMS_VO1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VIN_INVT_EXPIRING_ITEMS_VO1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VIN_INVT_EXPIRING_ITEMS_VO1Row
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
    Public Delegate Sub VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIN_INVT_EXPIRING_ITEMS_VO1RowChangeEvent)
End Class
