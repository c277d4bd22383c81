Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSItemBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemBOMRow)
        
        ''' <summary>
        ''' Cached reference to the ItemID column. InitClass sets it when it builds the schema, and
        ''' InitVars sets it again after deserialization or cloning, so the column properties never
        ''' need a lookup by name.
        ''' </summary>
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnBOMItem As Global.System.Data.DataColumn
        
        Private columnBOMQTYREQ As Global.System.Data.DataColumn
        
        Private columnQTYHAND As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Used during binary deserialization. The base constructor rebuilds the columns from the
        ''' serialized data, so InitVars must find them by name rather than create new ones. Without
        ''' this call every column field would stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, which callers can use in expressions, sorting or
        ''' binding without repeating the column name as a string.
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
        ''' Browsable(false) keeps this out of designer property grids. The value equals Rows.Count,
        ''' which includes rows marked deleted until their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. The cast always succeeds because NewRowFromBuilder makes every
        ''' row of this table a spwcWSItemBOMRow. An index outside 0 to Count-1 throws from the
        ''' underlying collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As spwcWSItemBOMRow
            Get
                Return CType(Me.Rows(index),spwcWSItemBOMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events. The matching On… override raises each one only
        ''' after the base DataTable handlers have run, and only when there is at least one
        ''' subscriber.
        ''' </summary>
        Public Event spwcWSItemBOMRowChanging As spwcWSItemBOMRowChangeEventHandler
        
        Public Event spwcWSItemBOMRowChanged As spwcWSItemBOMRowChangeEventHandler
        
        Public Event spwcWSItemBOMRowDeleting As spwcWSItemBOMRowChangeEventHandler
        
        Public Event spwcWSItemBOMRowDeleted As spwcWSItemBOMRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists. It must come from this table's NewspwcWSItemBOMRow and
        ''' must not already belong to a table, or Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSItemBOMRow(ByVal row As spwcWSItemBOMRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from plain values in one call and returns the attached row. ItemID and
        ''' BOMItem must be non-null and at most 30 characters, and BOMQTYREQ must be non-null,
        ''' because of the limits InitClass sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSItemBOMRow(ByVal ItemID As String, ByVal BOMItem As String, ByVal BOMQTYREQ As Decimal, ByVal QTYHAND As Decimal) As spwcWSItemBOMRow
            Dim rowspwcWSItemBOMRow As spwcWSItemBOMRow = CType(Me.NewRow,spwcWSItemBOMRow)
            ' Values are assigned by position, so this array order must match the column order
            ' created in InitClass. For example, ("A-100", "B-7", 2D, 0D) puts "A-100" in ItemID,
            ' "B-7" in BOMItem, 2 in BOMQTYREQ and 0 in QTYHAND.
            Dim columnValuesArray() As Object = New Object() {ItemID, BOMItem, BOMQTYREQ, QTYHAND}
            rowspwcWSItemBOMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSItemBOMRow)
            Return rowspwcWSItemBOMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance obtained through
            ' CreateInstance, which is why this cast to the typed class holds.
            Dim cln As spwcWSItemBOMDataTable = CType(MyBase.Clone,spwcWSItemBOMDataTable)
            ' Points the clone's column fields at the clone's own columns, found by name. Without
            ' this step the clone could hand out columns that belong to a different table, or
            ' Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs an empty table of the same kind, for example in
        ''' Clone. This makes copies come back as spwcWSItemBOMDataTable instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSItemBOMDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the cached fields to columns that already exist in Columns. A name that is not
        ''' found yields Nothing, so any rename in InitClass must be repeated here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnBOMItem = MyBase.Columns("BOMItem")
            Me.columnBOMQTYREQ = MyBase.Columns("BOMQTYREQ")
            Me.columnQTYHAND = MyBase.Columns("QTYHAND")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns and their constraints. The order of the Columns.Add calls fixes
        ''' the ItemArray positions that the value-based Add overload relies on.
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
            ' ItemID and BOMItem reject DBNull and strings longer than 30 characters. A violation
            ' throws when the value is set or when the row is added.
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.MaxLength = 30
            Me.columnBOMItem.AllowDBNull = false
            Me.columnBOMItem.MaxLength = 30
            ' BOMQTYREQ must always have a value, while QTYHAND has no null restriction.
            Me.columnBOMQTYREQ.AllowDBNull = false
            ' QTYHAND cannot be edited once the row belongs to the table, so any value must be in
            ' place before it is added.
            Me.columnQTYHAND.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema. The row is not in Rows until it is
        ''' passed to AddspwcWSItemBOMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSItemBOMRow() As spwcWSItemBOMRow
            Return CType(Me.NewRow,spwcWSItemBOMRow)
        End Function
        
        ''' <summary>
        ''' NewRow and the base loading paths create rows through this method. That is what makes
        ''' the typed casts elsewhere in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSItemBOMRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type to use when it builds typed row arrays for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSItemBOMRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before the
        ''' typed event fires. The typed event receives the same row, cast to the typed class, and
        ''' the same DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSItemBOMRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMRowChanged(Me, New spwcWSItemBOMRowChangeEvent(CType(e.Row,spwcWSItemBOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. A handler on either the base or the typed event that
        ''' throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSItemBOMRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMRowChanging(Me, New spwcWSItemBOMRowChangeEvent(CType(e.Row,spwcWSItemBOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted, with the same ordering as the other
        ''' overrides: base event first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSItemBOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMRowDeleted(Me, New spwcWSItemBOMRowChangeEvent(CType(e.Row,spwcWSItemBOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked deleted. A handler that throws prevents the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSItemBOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSItemBOMRowDeleting(Me, New spwcWSItemBOMRowChangeEvent(CType(e.Row,spwcWSItemBOMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it deleted. A row removed this
        ''' way does not appear in the table's pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSItemBOMRow(ByVal row As spwcWSItemBOMRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table to XML schema consumers as a complex type. The type holds any number
        ''' of XML Schema elements followed by one required diffgram element, and carries fixed
        ''' namespace and tableTypeName attributes. It also makes sure the dataset's own schema is
        ''' present in xs without adding a copy that is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset, used only for its Namespace and its serializable schema.
            Dim ds As MASDataSet = New MASDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows the inline schema to travel with the data. A MaxOccurs of Decimal.MaxValue
            ' stands for an unbounded count.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is expected. It carries the row data together with the
            ' row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attributes, so a consumer can map the XML back to this dataset
            ' namespace and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spwcWSItemBOMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already has a schema in this target namespace must the method check for
            ' a duplicate. Otherwise it falls through and adds dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the dataset schema once. Each candidate schema is then serialized
                    ' into s2 and compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that a shorter candidate does not keep bytes left over from
                        ' the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out without reading any bytes. For
                        ' example, a 1180-byte candidate against a 1200-byte s1 is skipped at
                        ' once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once s1's position reaches its length, the schema is treated as
                            ' already present, and the type is returned without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or when no candidate passed the comparison.
            ' The dataset schema is registered so that references to it can be resolved.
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
    Public Class spwcWSOnHandDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSOnHandRow)
        
        ''' <summary>
        ''' Cached references to the eight columns. InitClass sets them when it builds the schema,
        ''' and InitVars sets them when the columns already exist.
        ''' </summary>
        Private columnItemKey As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnWhseKey As Global.System.Data.DataColumn
        
        Private columnWhseID As Global.System.Data.DataColumn
        
        Private columnQtyOnHand As Global.System.Data.DataColumn
        
        Private columnQOHwB As Global.System.Data.DataColumn
        
        Private columnQtyOnHandBulk As Global.System.Data.DataColumn
        
        Private columnSortOrder As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its full column schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This is the name under which the table appears in its DataSet and in XML.
            Me.TableName = "spwcWSOnHand"
            ' BeginInit and EndInit wrap the column setup, so initialization work is deferred
            ' until all columns and constraints are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns. table.DataSet
        ''' must not be Nothing, because each setting is compared against the dataset's setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' dataset's values. When they are equal, this table keeps inheriting them from
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any condition.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The columns come from the serialized data, so InitVars
        ''' binds the fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, which holds Nothing if InitVars did not
        ''' find a column of that name.
        ''' </summary>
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
        Public ReadOnly Property WhseKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhseKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WhseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyOnHand
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the QOHwB column, a read-only Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QOHwBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQOHwB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyOnHandBulkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyOnHandBulk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, which also counts rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position. The cast holds because NewRowFromBuilder creates every row as
        ''' a spwcWSOnHandRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSOnHandRow
            Get
                Return CType(Me.Rows(index),spwcWSOnHandRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised by the On… overrides after the base events, and only when there
        ''' are subscribers.
        ''' </summary>
        Public Event spwcWSOnHandRowChanging As spwcWSOnHandRowChangeEventHandler
        
        Public Event spwcWSOnHandRowChanged As spwcWSOnHandRowChangeEventHandler
        
        Public Event spwcWSOnHandRowDeleting As spwcWSOnHandRowChangeEventHandler
        
        Public Event spwcWSOnHandRowDeleted As spwcWSOnHandRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table and must not be attached elsewhere, or
        ''' Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSOnHandRow(ByVal row As spwcWSOnHandRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Eight positional values go into a new row, which is added and returned. WhseKey, WhseID
        ''' and SortOrder must be non-null, WhseID is limited to 6 characters and ItemID to 30. For
        ''' example, "MAIN01" fits in WhseID, while "MAIN001" is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSOnHandRow(ByVal ItemKey As Integer, ByVal ItemID As String, ByVal WhseKey As Integer, ByVal WhseID As String, ByVal QtyOnHand As Decimal, ByVal QOHwB As Decimal, ByVal QtyOnHandBulk As Decimal, ByVal SortOrder As Short) As spwcWSOnHandRow
            Dim rowspwcWSOnHandRow As spwcWSOnHandRow = CType(Me.NewRow,spwcWSOnHandRow)
            ' The array order must match the column order fixed by InitClass: ItemKey, ItemID,
            ' WhseKey, WhseID, QtyOnHand, QOHwB, QtyOnHandBulk, SortOrder.
            Dim columnValuesArray() As Object = New Object() {ItemKey, ItemID, WhseKey, WhseID, QtyOnHand, QOHwB, QtyOnHandBulk, SortOrder}
            rowspwcWSOnHandRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSOnHandRow)
            Return rowspwcWSOnHandRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' CreateInstance supplies the new instance, so the cast holds. InitVars then moves the
            ' fields onto the clone's own columns.
            Dim cln As spwcWSOnHandDataTable = CType(MyBase.Clone,spwcWSOnHandDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class so that copies of this table keep the typed class.
            Return New spwcWSOnHandDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up existing columns by name. The names must stay identical to those created in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemKey = MyBase.Columns("ItemKey")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnWhseKey = MyBase.Columns("WhseKey")
            Me.columnWhseID = MyBase.Columns("WhseID")
            Me.columnQtyOnHand = MyBase.Columns("QtyOnHand")
            Me.columnQOHwB = MyBase.Columns("QOHwB")
            Me.columnQtyOnHandBulk = MyBase.Columns("QtyOnHandBulk")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in a fixed order and then applies their constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemKey = New Global.System.Data.DataColumn("ItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemKey)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnWhseKey = New Global.System.Data.DataColumn("WhseKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhseKey)
            Me.columnWhseID = New Global.System.Data.DataColumn("WhseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhseID)
            Me.columnQtyOnHand = New Global.System.Data.DataColumn("QtyOnHand", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOnHand)
            Me.columnQOHwB = New Global.System.Data.DataColumn("QOHwB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQOHwB)
            Me.columnQtyOnHandBulk = New Global.System.Data.DataColumn("QtyOnHandBulk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOnHandBulk)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            ' ItemKey, ItemID and the three quantity columns are read-only. Their values must be
            ' set before a row joins the table.
            Me.columnItemKey.ReadOnly = true
            Me.columnItemID.ReadOnly = true
            Me.columnItemID.MaxLength = 30
            ' WhseKey and WhseID reject DBNull, and WhseID rejects strings longer than 6
            ' characters.
            Me.columnWhseKey.AllowDBNull = false
            Me.columnWhseID.AllowDBNull = false
            Me.columnWhseID.MaxLength = 6
            Me.columnQtyOnHand.ReadOnly = true
            Me.columnQOHwB.ReadOnly = true
            Me.columnQtyOnHandBulk.ReadOnly = true
            ' SortOrder must always be supplied, as a Short.
            Me.columnSortOrder.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this schema. Pass it to AddspwcWSOnHandRow to attach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSOnHandRow() As spwcWSOnHandRow
            Return CType(Me.NewRow,spwcWSOnHandRow)
        End Function
        
        ''' <summary>
        ''' Every row of this table is created here, which is what the typed casts in the indexer
        ''' and the event overrides depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSOnHandRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the element type to use for typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSOnHandRow)
        End Function
        
        ''' <summary>
        ''' The base event fires first, and then the typed event fires with the cast row and the
        ''' same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSOnHandRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSOnHandRowChanged(Me, New spwcWSOnHandRowChangeEvent(CType(e.Row,spwcWSOnHandRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception from a handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSOnHandRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSOnHandRowChanging(Me, New spwcWSOnHandRowChangeEvent(CType(e.Row,spwcWSOnHandRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, with the base event first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSOnHandRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSOnHandRowDeleted(Me, New spwcWSOnHandRowChangeEvent(CType(e.Row,spwcWSOnHandRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion. A handler that throws keeps the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSOnHandRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSOnHandRowDeleting(Me, New spwcWSOnHandRowChangeEvent(CType(e.Row,spwcWSOnHandRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row at once, so it is not part of the pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSOnHandRow(ByVal row As spwcWSOnHandRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the BOM table's schema method, except that tableTypeName is
        ''' fixed to this class.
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
            ' One diffgram element is required after any number of XML Schema elements.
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
            attribute2.FixedValue = "spwcWSOnHandDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When this namespace already exists in xs, an identical serialized schema means
            ' nothing is added.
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
                        ' A length mismatch skips the candidate before any byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position reaches its length, the schema is treated as
                            ' present, and the method returns without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The dataset schema is added only when no existing schema in the namespace was
            ' treated as matching.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
