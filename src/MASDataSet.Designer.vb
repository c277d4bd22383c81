'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MASDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablespwcWSOnOrder As spwcWSOnOrderDataTable
    
    Private tablespwcWSLeadTimeKit As spwcWSLeadTimeKitDataTable
    
    Private tablespwcWSLeadTime As spwcWSLeadTimeDataTable
    
    Private tablespwcWSItemPrice As spwcWSItemPriceDataTable
    
    Private tablespwcWSItemBOMComp As spwcWSItemBOMCompDataTable
    
    Private tablespwcWSItemBOM As spwcWSItemBOMDataTable
    
    Private tablespwcWSOnHand As spwcWSOnHandDataTable
    
    Private tablespimIMSItemGetItemPrice As spimIMSItemGetItemPriceDataTable
    
    Private tablespwcGetCustKey As spwcGetCustKeyDataTable
    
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
            If (Not (ds.Tables("spwcWSOnOrder")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnOrderDataTable(ds.Tables("spwcWSOnOrder")))
            End If
            If (Not (ds.Tables("spwcWSLeadTimeKit")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeKitDataTable(ds.Tables("spwcWSLeadTimeKit")))
            End If
            If (Not (ds.Tables("spwcWSLeadTime")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeDataTable(ds.Tables("spwcWSLeadTime")))
            End If
            If (Not (ds.Tables("spwcWSItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemPriceDataTable(ds.Tables("spwcWSItemPrice")))
            End If
            If (Not (ds.Tables("spwcWSItemBOMComp")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMCompDataTable(ds.Tables("spwcWSItemBOMComp")))
            End If
            If (Not (ds.Tables("spwcWSItemBOM")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMDataTable(ds.Tables("spwcWSItemBOM")))
            End If
            If (Not (ds.Tables("spwcWSOnHand")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnHandDataTable(ds.Tables("spwcWSOnHand")))
            End If
            If (Not (ds.Tables("spimIMSItemGetItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spimIMSItemGetItemPriceDataTable(ds.Tables("spimIMSItemGetItemPrice")))
            End If
            If (Not (ds.Tables("spwcGetCustKey")) Is Nothing) Then
                MyBase.Tables.Add(New spwcGetCustKeyDataTable(ds.Tables("spwcGetCustKey")))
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
    Public ReadOnly Property spwcWSOnOrder() As spwcWSOnOrderDataTable
        Get
            Return Me.tablespwcWSOnOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSLeadTimeKit() As spwcWSLeadTimeKitDataTable
        Get
            Return Me.tablespwcWSLeadTimeKit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSLeadTime() As spwcWSLeadTimeDataTable
        Get
            Return Me.tablespwcWSLeadTime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemPrice() As spwcWSItemPriceDataTable
        Get
            Return Me.tablespwcWSItemPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemBOMComp() As spwcWSItemBOMCompDataTable
        Get
            Return Me.tablespwcWSItemBOMComp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSItemBOM() As spwcWSItemBOMDataTable
        Get
            Return Me.tablespwcWSItemBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcWSOnHand() As spwcWSOnHandDataTable
        Get
            Return Me.tablespwcWSOnHand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spimIMSItemGetItemPrice() As spimIMSItemGetItemPriceDataTable
        Get
            Return Me.tablespimIMSItemGetItemPrice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spwcGetCustKey() As spwcGetCustKeyDataTable
        Get
            Return Me.tablespwcGetCustKey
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
        Dim cln As MASDataSet = CType(MyBase.Clone,MASDataSet)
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
            If (Not (ds.Tables("spwcWSOnOrder")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnOrderDataTable(ds.Tables("spwcWSOnOrder")))
            End If
            If (Not (ds.Tables("spwcWSLeadTimeKit")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeKitDataTable(ds.Tables("spwcWSLeadTimeKit")))
            End If
            If (Not (ds.Tables("spwcWSLeadTime")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSLeadTimeDataTable(ds.Tables("spwcWSLeadTime")))
            End If
            If (Not (ds.Tables("spwcWSItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemPriceDataTable(ds.Tables("spwcWSItemPrice")))
            End If
            If (Not (ds.Tables("spwcWSItemBOMComp")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMCompDataTable(ds.Tables("spwcWSItemBOMComp")))
            End If
            If (Not (ds.Tables("spwcWSItemBOM")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSItemBOMDataTable(ds.Tables("spwcWSItemBOM")))
            End If
            If (Not (ds.Tables("spwcWSOnHand")) Is Nothing) Then
                MyBase.Tables.Add(New spwcWSOnHandDataTable(ds.Tables("spwcWSOnHand")))
            End If
            If (Not (ds.Tables("spimIMSItemGetItemPrice")) Is Nothing) Then
                MyBase.Tables.Add(New spimIMSItemGetItemPriceDataTable(ds.Tables("spimIMSItemGetItemPrice")))
            End If
            If (Not (ds.Tables("spwcGetCustKey")) Is Nothing) Then
                MyBase.Tables.Add(New spwcGetCustKeyDataTable(ds.Tables("spwcGetCustKey")))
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
        Me.tablespwcWSOnOrder = CType(MyBase.Tables("spwcWSOnOrder"),spwcWSOnOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSOnOrder) Is Nothing) Then
                Me.tablespwcWSOnOrder.InitVars
            End If
        End If
        Me.tablespwcWSLeadTimeKit = CType(MyBase.Tables("spwcWSLeadTimeKit"),spwcWSLeadTimeKitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSLeadTimeKit) Is Nothing) Then
                Me.tablespwcWSLeadTimeKit.InitVars
            End If
        End If
        Me.tablespwcWSLeadTime = CType(MyBase.Tables("spwcWSLeadTime"),spwcWSLeadTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSLeadTime) Is Nothing) Then
                Me.tablespwcWSLeadTime.InitVars
            End If
        End If
        Me.tablespwcWSItemPrice = CType(MyBase.Tables("spwcWSItemPrice"),spwcWSItemPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemPrice) Is Nothing) Then
                Me.tablespwcWSItemPrice.InitVars
            End If
        End If
        Me.tablespwcWSItemBOMComp = CType(MyBase.Tables("spwcWSItemBOMComp"),spwcWSItemBOMCompDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemBOMComp) Is Nothing) Then
                Me.tablespwcWSItemBOMComp.InitVars
            End If
        End If
        Me.tablespwcWSItemBOM = CType(MyBase.Tables("spwcWSItemBOM"),spwcWSItemBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSItemBOM) Is Nothing) Then
                Me.tablespwcWSItemBOM.InitVars
            End If
        End If
        Me.tablespwcWSOnHand = CType(MyBase.Tables("spwcWSOnHand"),spwcWSOnHandDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcWSOnHand) Is Nothing) Then
                Me.tablespwcWSOnHand.InitVars
            End If
        End If
        Me.tablespimIMSItemGetItemPrice = CType(MyBase.Tables("spimIMSItemGetItemPrice"),spimIMSItemGetItemPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespimIMSItemGetItemPrice) Is Nothing) Then
                Me.tablespimIMSItemGetItemPrice.InitVars
            End If
        End If
        Me.tablespwcGetCustKey = CType(MyBase.Tables("spwcGetCustKey"),spwcGetCustKeyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespwcGetCustKey) Is Nothing) Then
                Me.tablespwcGetCustKey.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MASDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MASDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablespwcWSOnOrder = New spwcWSOnOrderDataTable()
        MyBase.Tables.Add(Me.tablespwcWSOnOrder)
        Me.tablespwcWSLeadTimeKit = New spwcWSLeadTimeKitDataTable()
        MyBase.Tables.Add(Me.tablespwcWSLeadTimeKit)
        Me.tablespwcWSLeadTime = New spwcWSLeadTimeDataTable()
        MyBase.Tables.Add(Me.tablespwcWSLeadTime)
        Me.tablespwcWSItemPrice = New spwcWSItemPriceDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemPrice)
        Me.tablespwcWSItemBOMComp = New spwcWSItemBOMCompDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemBOMComp)
        Me.tablespwcWSItemBOM = New spwcWSItemBOMDataTable()
        MyBase.Tables.Add(Me.tablespwcWSItemBOM)
        Me.tablespwcWSOnHand = New spwcWSOnHandDataTable()
        MyBase.Tables.Add(Me.tablespwcWSOnHand)
        Me.tablespimIMSItemGetItemPrice = New spimIMSItemGetItemPriceDataTable()
        MyBase.Tables.Add(Me.tablespimIMSItemGetItemPrice)
        Me.tablespwcGetCustKey = New spwcGetCustKeyDataTable()
        MyBase.Tables.Add(Me.tablespwcGetCustKey)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSOnOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSLeadTimeKit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSLeadTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSItemPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSItemBOMComp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSItemBOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcWSOnHand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespimIMSItemGetItemPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespwcGetCustKey() As Boolean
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
        Dim ds As MASDataSet = New MASDataSet()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spwcWSOnOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSOnOrderRow)
        
        Private columnItemKey As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnOrder_No As Global.System.Data.DataColumn
        
        Private columnQtyOnOrder As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnRcv_Whse As Global.System.Data.DataColumn
        
        Private columnShip_Whse As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSOnOrder"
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
        Public ReadOnly Property ItemKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Order_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyOnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyOnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rcv_WhseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcv_Whse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ship_WhseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShip_Whse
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSOnOrderRow
            Get
                Return CType(Me.Rows(index),spwcWSOnOrderRow)
            End Get
        End Property
        
        Public Event spwcWSOnOrderRowChanging As spwcWSOnOrderRowChangeEventHandler
        
        Public Event spwcWSOnOrderRowChanged As spwcWSOnOrderRowChangeEventHandler
        
        Public Event spwcWSOnOrderRowDeleting As spwcWSOnOrderRowChangeEventHandler
        
        Public Event spwcWSOnOrderRowDeleted As spwcWSOnOrderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSOnOrderRow(ByVal row As spwcWSOnOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSOnOrderRow(ByVal ItemKey As Integer, ByVal ItemID As String, ByVal _Date As Date, ByVal Type As String, ByVal Order_No As String, ByVal QtyOnOrder As Decimal, ByVal Company As String, ByVal Rcv_Whse As String, ByVal Ship_Whse As String) As spwcWSOnOrderRow
            Dim rowspwcWSOnOrderRow As spwcWSOnOrderRow = CType(Me.NewRow,spwcWSOnOrderRow)
            Dim columnValuesArray() As Object = New Object() {ItemKey, ItemID, _Date, Type, Order_No, QtyOnOrder, Company, Rcv_Whse, Ship_Whse}
            rowspwcWSOnOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSOnOrderRow)
            Return rowspwcWSOnOrderRow
        End Function
        
    End Class
    
End Class
