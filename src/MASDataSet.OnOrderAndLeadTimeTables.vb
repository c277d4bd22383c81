Option Strict Off
Option Explicit On

Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class spwcWSOnOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSOnOrderRow)
        
        ''' <summary>
        ''' Clone relies on the base DataTable.Clone, which makes an empty copy through
        ''' CreateInstance and copies the schema into it. The copy's columns are new objects, so
        ''' InitVars looks each field up again by name in the copy's own Columns collection. Without
        ''' that, the copy's typed column fields would not refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance below always returns a spwcWSOnOrderDataTable.
            Dim cln As spwcWSOnOrderDataTable = CType(MyBase.Clone,spwcWSOnOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same kind, for example
        ''' during Clone. Returning the typed class keeps copies strongly typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSOnOrderDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the cached column fields by name when the schema already exists, after
        ''' cloning or deserialization. A name that finds no column gives Nothing, so a column
        ''' renamed in InitClass must be renamed here too. Names with spaces, such as "Order No",
        ''' must match exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemKey = MyBase.Columns("ItemKey")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnType = MyBase.Columns("Type")
            Me.columnOrder_No = MyBase.Columns("Order No")
            Me.columnQtyOnOrder = MyBase.Columns("QtyOnOrder")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnRcv_Whse = MyBase.Columns("Rcv Whse")
            Me.columnShip_Whse = MyBase.Columns("Ship Whse")
        End Sub
        
        ''' <summary>
        ''' InitClass builds the schema with nine columns added in a fixed order. That order is the
        ''' positional layout of each row's ItemArray. Every column is then made ReadOnly and the
        ''' string columns get length caps.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemKey = New Global.System.Data.DataColumn("ItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemKey)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            ' These extended properties travel with the schema. They record the property and field
            ' names used for the Date column and its user-facing name.
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnOrder_No = New Global.System.Data.DataColumn("Order No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder_No)
            Me.columnQtyOnOrder = New Global.System.Data.DataColumn("QtyOnOrder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOnOrder)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnRcv_Whse = New Global.System.Data.DataColumn("Rcv Whse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcv_Whse)
            Me.columnShip_Whse = New Global.System.Data.DataColumn("Ship Whse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShip_Whse)
            ' A ReadOnly column can be set while a row is still detached. Once the row is in the
            ' table, assigning to that column throws a ReadOnlyException.
            Me.columnItemKey.ReadOnly = true
            Me.columnItemID.ReadOnly = true
            ' MaxLength rejects longer strings with an ArgumentException, so a 31-character ItemID
            ' fails. The other caps are Type, Company and Ship Whse at 3, Order No at 15 and Rcv
            ' Whse at 6.
            Me.columnItemID.MaxLength = 30
            Me.columnDate.ReadOnly = true
            Me.columnType.ReadOnly = true
            Me.columnType.MaxLength = 3
            Me.columnOrder_No.ReadOnly = true
            Me.columnOrder_No.MaxLength = 15
            Me.columnQtyOnOrder.ReadOnly = true
            Me.columnCompany.ReadOnly = true
            Me.columnCompany.MaxLength = 3
            Me.columnRcv_Whse.ReadOnly = true
            Me.columnRcv_Whse.MaxLength = 6
            Me.columnShip_Whse.ReadOnly = true
            Me.columnShip_Whse.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast is valid. The returned row is
        ''' detached and joins Rows only when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSOnOrderRow() As spwcWSOnOrderRow
            Return CType(Me.NewRow,spwcWSOnOrderRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this hook to construct rows, so every row this table creates is a
        ''' spwcWSOnOrderRow. The casts in the row-event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSOnOrderRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable so the rows it handles are typed as
        ''' spwcWSOnOrderRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSOnOrderRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the untyped RowChanged event first, so untyped handlers run before
        ''' typed ones. Checking the backing delegate for Nothing avoids building event arguments
        ''' when no typed handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSOnOrderRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSOnOrderRowChanged(Me, New spwcWSOnOrderRowChangeEvent(CType(e.Row,spwcWSOnOrderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, for the notice raised before a row change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSOnOrderRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSOnOrderRowChanging(Me, New spwcWSOnOrderRowChangeEvent(CType(e.Row,spwcWSOnOrderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, for the notice raised after a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSOnOrderRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSOnOrderRowDeleted(Me, New spwcWSOnOrderRowChangeEvent(CType(e.Row,spwcWSOnOrderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, for the notice raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSOnOrderRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSOnOrderRowDeleting(Me, New spwcWSOnOrderRowChangeEvent(CType(e.Row,spwcWSOnOrderRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table altogether, unlike Delete, which only marks
        ''' it Deleted. A removed row is detached, so a later update will not send it as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSOnOrderRow(ByVal row As spwcWSOnOrderRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table as open content. The sequence
        ''' allows any number of XML Schema elements followed by one DiffGram element, and fixed
        ''' attributes carry the dataset namespace and the table type name. It also makes sure the
        ''' dataset's own schema is present in xs, without adding a copy that is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway MASDataSet is created only to read its Namespace and serializable
            ' schema, so every call pays for building a whole dataset.
            Dim ds As MASDataSet = New MASDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional and
            ' unbounded. Lax processing validates them only where a declaration is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means any instance must carry exactly the dataset's namespace in this
            ' attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spwcWSOnOrderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this namespace, each one is serialized and
            ' compared byte for byte with the dataset schema. Finding an identical one returns
            ' early without adding a duplicate. A schema with the same namespace but different
            ' bytes does not count as a match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first. Otherwise
                        ' leftover bytes from the previous candidate would distort its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte loop is
                        ' skipped. For example, 1200 bytes against 1180 bytes moves straight to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test and stop at the first
                            ' mismatch. Because the lengths are equal, s2 cannot run out before
                            ' s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only if every byte matched. A mismatch
                            ' leaves Position just past the first differing byte, short of Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent or no identical schema was found.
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
    Public Class spwcWSLeadTimeKitDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSLeadTimeKitRow)
        
        ''' <summary>
        ''' The column fields below are cached references filled by InitClass for a new table or by
        ''' InitVars for a clone or deserialized copy. The typed accessors read them.
        ''' </summary>
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnLeadTime As Global.System.Data.DataColumn
        
        Private columnKitCount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before the schema is built. BeginInit and EndInit bracket InitClass so
        ''' the table finishes initializing only after all columns and settings are in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSLeadTimeKit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but no columns or rows, and does not
        ''' call InitClass. CaseSensitive, Locale and Namespace are copied only where they differ
        ''' from the owning DataSet, so inherited values stay inherited. The source table must
        ''' belong to a DataSet, or reading table.DataSet throws a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores schema and data from the serialized stream, so only the
        ''' cached column fields need rebinding here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, which stays Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeadTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeadTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KitCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitCount
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, table(i) returns a typed row. An index out of range throws from
        ''' Rows, and the cast holds because NewRowFromBuilder only creates this row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSLeadTimeKitRow
            Get
                Return CType(Me.Rows(index),spwcWSLeadTimeKitRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events below are raised by the OnRow overrides after the matching untyped
        ''' DataTable events.
        ''' </summary>
        Public Event spwcWSLeadTimeKitRowChanging As spwcWSLeadTimeKitRowChangeEventHandler
        
        Public Event spwcWSLeadTimeKitRowChanged As spwcWSLeadTimeKitRowChangeEventHandler
        
        Public Event spwcWSLeadTimeKitRowDeleting As spwcWSLeadTimeKitRowChangeEventHandler
        
        Public Event spwcWSLeadTimeKitRowDeleted As spwcWSLeadTimeKitRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and belong to this table, as one from NewspwcWSLeadTimeKitRow
        ''' does. Rows.Add throws an ArgumentException for a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSLeadTimeKitRow(ByVal row As spwcWSLeadTimeKitRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position, matching InitClass's column order: ItemID, LeadTime,
        ''' KitCount. The read-only columns accept values here because the row is still detached
        ''' when ItemArray is set. A null ItemID or one longer than 30 characters is rejected,
        ''' because that column disallows DBNull and has a MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcWSLeadTimeKitRow(ByVal ItemID As String, ByVal LeadTime As Short, ByVal KitCount As Integer) As spwcWSLeadTimeKitRow
            Dim rowspwcWSLeadTimeKitRow As spwcWSLeadTimeKitRow = CType(Me.NewRow,spwcWSLeadTimeKitRow)
            Dim columnValuesArray() As Object = New Object() {ItemID, LeadTime, KitCount}
            rowspwcWSLeadTimeKitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcWSLeadTimeKitRow)
            Return rowspwcWSLeadTimeKitRow
        End Function
        
        ''' <summary>
        ''' As with the other table, the copy's column fields are rebound to the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spwcWSLeadTimeKitDataTable = CType(MyBase.Clone,spwcWSLeadTimeKitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class to make empty copies of this typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSLeadTimeKitDataTable()
        End Function
        
        ''' <summary>
        ''' Lookups are by exact column name, so they must stay in step with InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnLeadTime = MyBase.Columns("LeadTime")
            Me.columnKitCount = MyBase.Columns("KitCount")
        End Sub
        
        ''' <summary>
        ''' Unlike the other columns, ItemID is required and is not ReadOnly, so it stays editable
        ''' after its row is added. LeadTime and KitCount are fixed once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            ' LeadTime is a Short, limited to -32768 through 32767. The typed Add overload takes a
            ' Short, so larger numbers fail at the caller's conversion.
            Me.columnLeadTime = New Global.System.Data.DataColumn("LeadTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeadTime)
            Me.columnKitCount = New Global.System.Data.DataColumn("KitCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitCount)
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.MaxLength = 30
            Me.columnLeadTime.ReadOnly = true
            Me.columnKitCount.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder, so the cast is valid. The row is detached until
        ''' it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcWSLeadTimeKitRow() As spwcWSLeadTimeKitRow
            Return CType(Me.NewRow,spwcWSLeadTimeKitRow)
        End Function
        
        ''' <summary>
        ''' Makes every row this table creates a spwcWSLeadTimeKitRow, which the casts in Item and
        ''' the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSLeadTimeKitRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSLeadTimeKitRow)
        End Function
        
        ''' <summary>
        ''' The untyped event fires first, and the typed event follows only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spwcWSLeadTimeKitRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeKitRowChanged(Me, New spwcWSLeadTimeKitRowChangeEvent(CType(e.Row,spwcWSLeadTimeKitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, for the notice raised before a change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcWSLeadTimeKitRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeKitRowChanging(Me, New spwcWSLeadTimeKitRowChangeEvent(CType(e.Row,spwcWSLeadTimeKitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, after a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcWSLeadTimeKitRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeKitRowDeleted(Me, New spwcWSLeadTimeKitRowChangeEvent(CType(e.Row,spwcWSLeadTimeKitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, before a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcWSLeadTimeKitRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcWSLeadTimeKitRowDeleting(Me, New spwcWSLeadTimeKitRowChangeEvent(CType(e.Row,spwcWSLeadTimeKitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no deletion is recorded for a
        ''' later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcWSLeadTimeKitRow(ByVal row As spwcWSLeadTimeKitRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProviderAttribute on the class names this method. It works like the other
        ''' table's version, differing only in the fixed tableTypeName value.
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
            attribute2.FixedValue = "spwcWSLeadTimeKitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only if no byte-identical schema for its namespace is
            ' already in xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The buffer is cleared so each candidate is serialized and measured on
                        ' its own.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first byte that differs, or when s1 is
                            ' exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match leaves Position equal to Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early or falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The dataset schema is added when no identical copy was found.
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
    Partial Public Class spwcWSLeadTimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSLeadTimeRow)
        
        ''' <summary>
        ''' Filled by InitClass or InitVars. LeadTimeColumn returns it.
        ''' </summary>
        Private columnLeadTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is fixed as "spwcWSLeadTime". The schema is built between BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSLeadTime"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from the given table, and keeps dataset-inherited
        ''' values inherited. It requires table.DataSet to be set.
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
        
        ''' <summary>
        ''' Deserialization restores the schema, so only the cached column field is rebound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Stays Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeadTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeadTime
            End Get
        End Property
        
        ''' <summary>
        ''' The same value as Rows.Count, hidden from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on this table creating only spwcWSLeadTimeRow rows. An out-of-range
        ''' index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSLeadTimeRow
            Get
                Return CType(Me.Rows(index),spwcWSLeadTimeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the DataTable row events for spwcWSLeadTimeRow rows.
        ''' </summary>
        Public Event spwcWSLeadTimeRowChanging As spwcWSLeadTimeRowChangeEventHandler
        
        Public Event spwcWSLeadTimeRowChanged As spwcWSLeadTimeRowChangeEventHandler
        
        Public Event spwcWSLeadTimeRowDeleting As spwcWSLeadTimeRowChangeEventHandler
        
        Public Event spwcWSLeadTimeRowDeleted As spwcWSLeadTimeRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row that already belongs to a table throws an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcWSLeadTimeRow(ByVal row As spwcWSLeadTimeRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
