Option Strict Off
Option Explicit On

Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSLeadTimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSLeadTimeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSLeadTimeRow(ByVal LeadTime As Short) As spwcWSLeadTimeRow
            ' Builds the row through NewRow so it takes this table's column layout, fills it from
            ' an array whose single slot lines up with the LeadTime column, and only then adds it
            ' to Rows, so change events fire once for the finished row.
            Dim rowspwcWSLeadTimeRow As spwcWSLeadTimeRow = CType(Me.NewRow,spwcWSLeadTimeRow)
            Dim columnValuesArray() As Object = New Object() {LeadTime}
            rowspwcWSLeadTimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSLeadTimeRow)
            Return rowspwcWSLeadTimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spwcWSLeadTimeDataTable = CType(MyBase.Clone,spwcWSLeadTimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSLeadTimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLeadTime = MyBase.Columns("LeadTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The column holds a Short and is written as an XML child element. Because AllowDBNull
            ' is False, a row must carry a LeadTime value before it can be added, or the add
            ' fails.
            Me.columnLeadTime = New Global.System.Data.DataColumn("LeadTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeadTime)
            Me.columnLeadTime.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSLeadTimeRow() As spwcWSLeadTimeRow
            Return CType(Me.NewRow,spwcWSLeadTimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSLeadTimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSLeadTimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSLeadTimeRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeRowChanged(Me, New spwcWSLeadTimeRowChangeEvent(CType(e.Row,spwcWSLeadTimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSLeadTimeRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeRowChanging(Me, New spwcWSLeadTimeRowChangeEvent(CType(e.Row,spwcWSLeadTimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSLeadTimeRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeRowDeleted(Me, New spwcWSLeadTimeRowChangeEvent(CType(e.Row,spwcWSLeadTimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSLeadTimeRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeRowDeleting(Me, New spwcWSLeadTimeRowChangeEvent(CType(e.Row,spwcWSLeadTimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSLeadTimeRow(ByVal row As spwcWSLeadTimeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that describes this table when it is serialized by
            ' itself. It also makes sure the whole data set's schema is present in xs exactly
            ' once, and returns that type either way.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway MASDataSet instance, used only to read its Namespace and its
            ' serializable schema.
            Dim ds As MASDataSet = New MASDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace.
            ' Setting MaxOccurs to Decimal.MaxValue is how the schema object model expresses
            ' unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' is the format a DataSet uses to write rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the data set's namespace and the table's type name, so a
            ' reader of the schema can identify which typed table it describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spwcWSLeadTimeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this target namespace, each one is serialized
            ' and compared with the data set schema before anything is added. This keeps a second
            ' identical copy out of the set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 before each candidate schema is written, so each
                        ' comparison sees only that schema's bytes. s1 is written once, before the
                        ' loop, and reused.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths are skipped without comparing
                        ' any bytes. For example, a 900-byte candidate against an 850-byte s1
                        ' never enters the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per step and stops at the
                            ' first pair that differs or when s1 runs out. It has no body because
                            ' all the work is done by the reads in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the reads have carried s1 to its end, the candidate is treated
                            ' as the same schema. The method returns without calling xs.Add, and
                            ' the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both memory streams whether the loop returns early, finishes,
                    ' or a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for this namespace is in the set yet, or none of them
            ' matched, so the data set schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spwcWSItemPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemPriceRow)
        
        ''' <summary>
        ''' Each column field is filled either by InitClass, when the table is built, or by
        ''' InitVars, which looks the column up by name. The typed accessors below return these
        ''' fields directly, so any field left unbound reads as Nothing.
        ''' </summary>
        Private columnItemKey As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnConfiguratorNo As Global.System.Data.DataColumn
        
        Private columnMinSaleQty As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStatusDesc As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnItemTypeDesc As Global.System.Data.DataColumn
        
        Private columnBuildType As Global.System.Data.DataColumn
        
        Private columnStockStatus As Global.System.Data.DataColumn
        
        Private columnReplacedBy As Global.System.Data.DataColumn
        
        Private columnCalmeroGramWt As Global.System.Data.DataColumn
        
        Private columnParentPart As Global.System.Data.DataColumn
        
        Private columnReplaces As Global.System.Data.DataColumn
        
        Private columnSpecPartNum As Global.System.Data.DataColumn
        
        Private columnShortDesc As Global.System.Data.DataColumn
        
        Private columnLongDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The list price and the four sheet prices are separate columns. AddspwcWSItemPriceRow
        ''' takes them as Decimal values in that same order.
        ''' </summary>
        Private columnStdPrice As Global.System.Data.DataColumn
        
        Private columnListPrice As Global.System.Data.DataColumn
        
        Private columnSheet1Price As Global.System.Data.DataColumn
        
        Private columnSheet2Price As Global.System.Data.DataColumn
        
        Private columnSheet3Price As Global.System.Data.DataColumn
        
        Private columnSheet4Price As Global.System.Data.DataColumn
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        Private columnSalesProdLineID As Global.System.Data.DataColumn
        
        Private columnSalesUnitMeasKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSItemPrice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies CaseSensitive, Locale and Namespace from the source table only where they
            ' differ from its DataSet's values. Otherwise this table picks them up from whichever
            ' DataSet it joins. Locales are compared by their culture name strings.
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
            ' MinimumCapacity sets how many rows the table makes room for in advance. Copying it
            ' keeps the same starting size as the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' must follow, because it is the step that binds the column fields to those restored
            ' columns.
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
        Public ReadOnly Property ConfiguratorNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfiguratorNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinSaleQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinSaleQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuildTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuildType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReplacedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplacedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalmeroGramWtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalmeroGramWt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentPart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReplacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecPartNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecPartNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShortDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StdPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStdPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sheet1PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheet1Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sheet2PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheet2Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sheet3PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheet3Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sheet4PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheet4Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesProdLineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesProdLineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesUnitMeasKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesUnitMeasKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) keeps this property out of designer property grids. The value
                ' is simply the number of rows currently in Rows, counting rows in any state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSItemPriceRow
            Get
                ' Indexes Rows by position and casts to the typed row. An index outside 0 to Count
                ' - 1 throws, and there is no by-key lookup here; use FindByItemKey for that.
                Return CType(Me.Rows(index),spwcWSItemPriceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers receive the typed row and the DataRowAction, through
        ''' spwcWSItemPriceRowChangeEventHandler.
        ''' </summary>
        Public Event spwcWSItemPriceRowChanging As spwcWSItemPriceRowChangeEventHandler
        
        Public Event spwcWSItemPriceRowChanged As spwcWSItemPriceRowChangeEventHandler
        
        Public Event spwcWSItemPriceRowDeleting As spwcWSItemPriceRowChangeEventHandler
        
        Public Event spwcWSItemPriceRowDeleted As spwcWSItemPriceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSItemPriceRow(ByVal row As spwcWSItemPriceRow)
            ' The row should come from this table's NewRow. Rows.Add rejects a row that already
            ' belongs to another table and fails if a non-null column is left empty.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSItemPriceRow(ByVal ItemKey As Integer, ByVal ItemID As String, ByVal ConfiguratorNo As String, ByVal MinSaleQty As Decimal, ByVal Status As Short, ByVal StatusDesc As String, ByVal ItemType As Short, ByVal ItemTypeDesc As String, ByVal BuildType As String, ByVal StockStatus As String, ByVal ReplacedBy As String, ByVal CalmeroGramWt As String, ByVal ParentPart As String, ByVal Replaces As String, ByVal SpecPartNum As String, ByVal ShortDesc As String, ByVal LongDesc As String, ByVal StdPrice As Decimal, ByVal ListPrice As Decimal, ByVal Sheet1Price As Decimal, ByVal Sheet2Price As Decimal, ByVal Sheet3Price As Decimal, ByVal Sheet4Price As Decimal, ByVal EffectiveDate As Date, ByVal SalesProdLineID As String, ByVal SalesUnitMeasKey As Integer) As spwcWSItemPriceRow
            ' Builds a row and sets all 26 values through ItemArray in one step. Their order must
            ' match the table's column order exactly, so changing the order or the number of
            ' parameters without the matching column change puts values in the wrong columns or
            ' fails the conversion.
            Dim rowspwcWSItemPriceRow As spwcWSItemPriceRow = CType(Me.NewRow,spwcWSItemPriceRow)
            Dim columnValuesArray() As Object = New Object() {ItemKey, ItemID, ConfiguratorNo, MinSaleQty, Status, StatusDesc, ItemType, ItemTypeDesc, BuildType, StockStatus, ReplacedBy, CalmeroGramWt, ParentPart, Replaces, SpecPartNum, ShortDesc, LongDesc, StdPrice, ListPrice, Sheet1Price, Sheet2Price, Sheet3Price, Sheet4Price, EffectiveDate, SalesProdLineID, SalesUnitMeasKey}
            rowspwcWSItemPriceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSItemPriceRow)
            Return rowspwcWSItemPriceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemKey(ByVal ItemKey As Integer) As spwcWSItemPriceRow
            ' Rows.Find searches on the table's primary key, using ItemKey as the only key value.
            ' It returns Nothing when no row has that key and throws if the table has no primary
            ' key.
            Return CType(Me.Rows.Find(New Object() {ItemKey}),spwcWSItemPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Same pattern as the lead-time table's Clone. InitVars rebinds all 26 column fields
            ' by name to the clone's columns.
            Dim cln As spwcWSItemPriceDataTable = CType(MyBase.Clone,spwcWSItemPriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns the typed class so the copy made by Clone can be cast back to
            ' spwcWSItemPriceDataTable.
            Return New spwcWSItemPriceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each field is looked up by its exact column name. A column that was renamed or is
            ' missing leaves its field as Nothing, and only its typed accessor and the code that
            ' uses that accessor notice, with no error at binding time.
            Me.columnItemKey = MyBase.Columns("ItemKey")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnConfiguratorNo = MyBase.Columns("ConfiguratorNo")
            Me.columnMinSaleQty = MyBase.Columns("MinSaleQty")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatusDesc = MyBase.Columns("StatusDesc")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnItemTypeDesc = MyBase.Columns("ItemTypeDesc")
            Me.columnBuildType = MyBase.Columns("BuildType")
            Me.columnStockStatus = MyBase.Columns("StockStatus")
            Me.columnReplacedBy = MyBase.Columns("ReplacedBy")
            Me.columnCalmeroGramWt = MyBase.Columns("CalmeroGramWt")
            Me.columnParentPart = MyBase.Columns("ParentPart")
            Me.columnReplaces = MyBase.Columns("Replaces")
            Me.columnSpecPartNum = MyBase.Columns("SpecPartNum")
            Me.columnShortDesc = MyBase.Columns("ShortDesc")
            Me.columnLongDesc = MyBase.Columns("LongDesc")
            Me.columnStdPrice = MyBase.Columns("StdPrice")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnSheet1Price = MyBase.Columns("Sheet1Price")
            Me.columnSheet2Price = MyBase.Columns("Sheet2Price")
            Me.columnSheet3Price = MyBase.Columns("Sheet3Price")
            Me.columnSheet4Price = MyBase.Columns("Sheet4Price")
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnSalesProdLineID = MyBase.Columns("SalesProdLineID")
            Me.columnSalesUnitMeasKey = MyBase.Columns("SalesUnitMeasKey")
        End Sub
        
    End Class
    
End Class
