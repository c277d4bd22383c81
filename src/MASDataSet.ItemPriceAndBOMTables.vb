' Defines typed DataTable classes inside MASDataSet for an item-price table and two
' bill-of-materials tables, each with a fixed set of typed, constrained columns holding typed
' DataRow subclasses. The parameterless constructors run InitClass between BeginInit and EndInit
' to create the columns. The deserialization constructor and Clone instead call InitVars, which
' rebinds the column fields by name to columns that already exist. Rows made through NewRow pass
' through NewRowFromBuilder and come back as the typed row class. The OnRow overrides forward each
' base change notification to a typed event, and GetTypedTableSchema supplies the XML schema type
' used when a table is serialized.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSItemPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemPriceRow)
        
        ''' <summary>
        ''' Creates every column of the price table and sets its constraints. The order of the
        ''' Columns.Add calls fixes each column's position, and that is the order a positional
        ''' ItemArray must follow. Types matter when values are assigned. Integer keys, Short codes,
        ''' Decimal quantities and prices, and a Date column reject values that cannot be converted
        ''' to those types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemKey = New Global.System.Data.DataColumn("ItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemKey)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnConfiguratorNo = New Global.System.Data.DataColumn("ConfiguratorNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfiguratorNo)
            Me.columnMinSaleQty = New Global.System.Data.DataColumn("MinSaleQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSaleQty)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnItemTypeDesc = New Global.System.Data.DataColumn("ItemTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTypeDesc)
            Me.columnBuildType = New Global.System.Data.DataColumn("BuildType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildType)
            Me.columnStockStatus = New Global.System.Data.DataColumn("StockStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockStatus)
            Me.columnReplacedBy = New Global.System.Data.DataColumn("ReplacedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplacedBy)
            Me.columnCalmeroGramWt = New Global.System.Data.DataColumn("CalmeroGramWt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalmeroGramWt)
            Me.columnParentPart = New Global.System.Data.DataColumn("ParentPart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentPart)
            Me.columnReplaces = New Global.System.Data.DataColumn("Replaces", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplaces)
            Me.columnSpecPartNum = New Global.System.Data.DataColumn("SpecPartNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecPartNum)
            Me.columnShortDesc = New Global.System.Data.DataColumn("ShortDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortDesc)
            Me.columnLongDesc = New Global.System.Data.DataColumn("LongDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongDesc)
            Me.columnStdPrice = New Global.System.Data.DataColumn("StdPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdPrice)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnSheet1Price = New Global.System.Data.DataColumn("Sheet1Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet1Price)
            Me.columnSheet2Price = New Global.System.Data.DataColumn("Sheet2Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet2Price)
            Me.columnSheet3Price = New Global.System.Data.DataColumn("Sheet3Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet3Price)
            Me.columnSheet4Price = New Global.System.Data.DataColumn("Sheet4Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet4Price)
            Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnSalesProdLineID = New Global.System.Data.DataColumn("SalesProdLineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesProdLineID)
            Me.columnSalesUnitMeasKey = New Global.System.Data.DataColumn("SalesUnitMeasKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesUnitMeasKey)
            ' Passing True makes ItemKey the table's primary key. Adding a second row with the
            ' same ItemKey raises a ConstraintException, and Rows.Find can look rows up by that
            ' key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemKey}, true))
            ' Columns marked AllowDBNull = false here are ItemKey, ItemID, MinSaleQty, Status,
            ' ItemType, BuildType, ShortDesc, LongDesc, StdPrice and SalesProdLineID. A row
            ' missing any of them is rejected when it is added to the table.
            Me.columnItemKey.AllowDBNull = false
            Me.columnItemKey.Unique = true
            Me.columnItemID.AllowDBNull = false
            ' MaxLength bounds string values only. Assigning a 31-character ItemID to this
            ' 30-character column raises an ArgumentException instead of truncating the value.
            Me.columnItemID.MaxLength = 30
            Me.columnConfiguratorNo.MaxLength = 10
            Me.columnMinSaleQty.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' The ReadOnly columns here are StatusDesc, ItemTypeDesc and EffectiveDate. They take
            ' their values while a row is still detached or being loaded, and changing them on a
            ' row already in the table raises a ReadOnlyException.
            Me.columnStatusDesc.ReadOnly = true
            Me.columnStatusDesc.MaxLength = 12
            Me.columnItemType.AllowDBNull = false
            Me.columnItemTypeDesc.ReadOnly = true
            Me.columnItemTypeDesc.MaxLength = 13
            Me.columnBuildType.AllowDBNull = false
            Me.columnBuildType.MaxLength = 3
            Me.columnStockStatus.MaxLength = 2
            Me.columnReplacedBy.MaxLength = 30
            Me.columnCalmeroGramWt.MaxLength = 15
            Me.columnParentPart.MaxLength = 15
            Me.columnReplaces.MaxLength = 15
            Me.columnSpecPartNum.MaxLength = 15
            Me.columnShortDesc.AllowDBNull = false
            Me.columnShortDesc.MaxLength = 40
            Me.columnLongDesc.AllowDBNull = false
            Me.columnLongDesc.MaxLength = 255
            Me.columnStdPrice.AllowDBNull = false
            Me.columnEffectiveDate.ReadOnly = true
            Me.columnSalesProdLineID.AllowDBNull = false
            Me.columnSalesProdLineID.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows. The caller
        ''' fills it and then adds it to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSItemPriceRow() As spwcWSItemPriceRow
            Return CType(Me.NewRow,spwcWSItemPriceRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow and row loading call this factory, which is why the CType casts on
        ''' NewRow and on e.Row elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSItemPriceRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays, for example
        ''' for Select results.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSItemPriceRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' VB keeps an implicit backing field, named with the Event suffix, for each event.
            ' Checking it skips building the event-args object when no handler is attached.
            If (Not (Me.spwcWSItemPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemPriceRowChanged(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSItemPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemPriceRowChanging(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSItemPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemPriceRowDeleted(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSItemPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemPriceRowDeleting(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. A
        ''' later adapter update therefore has no deleted row to send, so use the row's Delete when
        ''' the change must be persisted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSItemPriceRow(ByVal row As spwcWSItemPriceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by XmlSchemaProviderAttribute, so XML serialization calls this method to describe
        ''' the table. It returns a complex type and also makes sure the whole MASDataSet schema is
        ''' in the caller's set xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh MASDataSet is built on each call only to read its Namespace and its
            ' serializable schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MASDataSet = New MASDataSet()
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace,
            ' where an inline schema travels. Lax processing validates those elements only when a
            ' matching declaration is found.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which carries the row data and its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed attributes record the data set's namespace and this table's type
            ' name, so that the reader can map the XML back to this class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spwcWSItemPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The rest of the method adds dsSchema to xs unless a schema with byte-identical
            ' serialized text is already there. Repeated calls for several tables of the same data
            ' set therefore leave one copy of the shared schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema in xs has this target namespace, the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized candidate schema. s2 is reused for each existing schema
                ' and is emptied with SetLength(0) before every write.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only the schemas registered under the same target namespace are compared.
                    ' Schemas under other namespaces cannot be duplicates of this one.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, which is a cheap filter. For example,
                        ' lengths of 812 and 815 skip the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams while their bytes match. With
                            ' 100-byte streams that first differ at byte 40, it stops with
                            ' s1.Position at 40, short of the length, so that schema is judged
                            ' different.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already in xs, so the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the method returns
                    ' early from inside the loop or falls through to add the schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when the namespace was absent
            ' from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemBOMCompDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemBOMCompRow)
        
        ''' <summary>
        ''' Each column field caches its DataColumn so the typed column properties avoid a name
        ''' lookup. InitClass or InitVars sets it.
        ''' </summary>
        Private columnItemID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Caches the BOMItem column, which is set by InitClass or rebound by InitVars.
        ''' </summary>
        Private columnBOMItem As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Caches the BOMQTYREQ column, which holds a Decimal quantity.
        ''' </summary>
        Private columnBOMQTYREQ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Caches the QTYHAND column, which is read-only once rows are in the table.
        ''' </summary>
        Private columnQTYHAND As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column setup so the table treats it as a single
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSItemBOMComp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of another table but adds no columns. The column fields
        ''' stay Nothing until InitVars runs on a table that has the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source overrides its DataSet's value; otherwise
            ' this table keeps inheriting it. table.DataSet is dereferenced here, so the source
            ' table must belong to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names from ToString, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' DataSet-level value to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used by binary deserialization. The base class restores the columns from info, and
        ''' InitVars then points the fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this rebinding, the typed column properties would return Nothing after the
            ' table is deserialized.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties expose the DataColumn objects for use in expressions, Select
        ''' filters or bindings, rather than the values of a particular row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOMItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOMQTYREQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMQTYREQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTYHANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTYHAND
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids. It returns the same number as Rows.Count, including
        ''' rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 raises the exception thrown by
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSItemBOMCompRow
            Get
                Return CType(Me.Rows(index),spwcWSItemBOMCompRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base DataTable row events. They are raised only from
        ''' the OnRow overrides below.
        ''' </summary>
        Public Event spwcWSItemBOMCompRowChanging As spwcWSItemBOMCompRowChangeEventHandler
        
        Public Event spwcWSItemBOMCompRowChanged As spwcWSItemBOMCompRowChangeEventHandler
        
        Public Event spwcWSItemBOMCompRowDeleting As spwcWSItemBOMCompRowChangeEventHandler
        
        Public Event spwcWSItemBOMCompRowDeleted As spwcWSItemBOMCompRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewspwcWSItemBOMCompRow on this table. Rows.Add rejects a row
        ''' that already belongs to a table, and it enforces the column constraints on entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSItemBOMCompRow(ByVal row As spwcWSItemBOMCompRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns the row now in the table. A
        ''' Nothing ItemID or BOMItem becomes DBNull and is rejected because those columns forbid
        ''' nulls. A string longer than 30 characters raises an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSItemBOMCompRow(ByVal ItemID As String, ByVal BOMItem As String, ByVal BOMQTYREQ As Decimal, ByVal QTYHAND As Decimal) As spwcWSItemBOMCompRow
            Dim rowspwcWSItemBOMCompRow As spwcWSItemBOMCompRow = CType(Me.NewRow,spwcWSItemBOMCompRow)
            ' Values are matched by position to the column order set in InitClass, so reordering
            ' either list would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ItemID, BOMItem, BOMQTYREQ, QTYHAND}
            ' QTYHAND is ReadOnly, but it can still be set here because the row is detached when
            ' ItemArray is assigned.
            rowspwcWSItemBOMCompRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSItemBOMCompRow)
            Return rowspwcWSItemBOMCompRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone obtains the new instance from CreateInstance and copies this table's schema
        ''' into it, but copies no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spwcWSItemBOMCompDataTable = CType(MyBase.Clone,spwcWSItemBOMCompDataTable)
            ' Rebinds the clone's column fields to its own columns by name, so they do not keep
            ' pointing at columns of this table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations such as Clone call this to create an instance of this typed class rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSItemBOMCompDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its exact name. A name that is missing from the table leaves the
        ''' matching field Nothing instead of raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnBOMItem = MyBase.Columns("BOMItem")
            Me.columnBOMQTYREQ = MyBase.Columns("BOMQTYREQ")
            Me.columnQTYHAND = MyBase.Columns("QTYHAND")
        End Sub
        
        ''' <summary>
        ''' Creates the four BOM component columns in the positional order the Add overload relies
        ''' on. No primary key or unique constraint is declared, so repeated ItemID and BOMItem
        ''' pairs are allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnBOMItem = New Global.System.Data.DataColumn("BOMItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMItem)
            Me.columnBOMQTYREQ = New Global.System.Data.DataColumn("BOMQTYREQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMQTYREQ)
            Me.columnQTYHAND = New Global.System.Data.DataColumn("QTYHAND", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTYHAND)
            ' ItemID, BOMItem and BOMQTYREQ must have values before a row can join the table.
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.MaxLength = 30
            Me.columnBOMItem.AllowDBNull = false
            Me.columnBOMItem.MaxLength = 30
            Me.columnBOMQTYREQ.AllowDBNull = false
            ' QTYHAND has no null rule, so it may stay DBNull. Once a row is in the table,
            ' assigning this column raises a ReadOnlyException.
            Me.columnQTYHAND.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. Fill it and pass it to AddspwcWSItemBOMCompRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSItemBOMCompRow() As spwcWSItemBOMCompRow
            Return CType(Me.NewRow,spwcWSItemBOMCompRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and during loading, so that rows of this table are spwcWSItemBOMCompRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSItemBOMCompRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base class create typed arrays of this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSItemBOMCompRow)
        End Function
        
        ''' <summary>
        ''' Each override calls the base first, then raises its typed event only when a handler is
        ''' attached. This applies to Changed here and to Changing, Deleted and Deleting below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSItemBOMCompRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMCompRowChanged(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSItemBOMCompRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMCompRowChanging(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSItemBOMCompRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMCompRowDeleted(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSItemBOMCompRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMCompRowDeleting(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows at once instead of marking it Deleted, so it is not seen as a
        ''' deletion by later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSItemBOMCompRow(ByVal row As spwcWSItemBOMCompRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Applies the same schema construction and duplicate check as the price table's version.
        ''' Only the fixed tableTypeName value differs, and the shared MASDataSet schema is added to
        ''' xs at most once for identical text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MASDataSet = New MASDataSet()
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
            attribute2.FixedValue = "spwcWSItemBOMCompDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spwcWSItemBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemBOMRow)
        
        ''' <summary>
        ''' Sets the table name before the column setup runs between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSItemBOM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only when the source differs from its own
        ''' DataSet, and creates no columns. The source table must belong to a DataSet.
        ''' </summary>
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
        
    End Class
    
End Class
