' Defines typed ADO.NET pieces inside MASDataSet: a table with no columns, a table with one
' read-only Integer column named CustomerKey, and a typed row whose properties read and write five
' columns of its owning table. Each table's public constructor runs InitClass between BeginInit
' and EndInit to build its columns. Clone and the serialization constructor instead call InitVars,
' which rebinds the cached column fields to columns that already exist. Rows come from NewRow,
' which the base class routes to NewRowFromBuilder, so those rows are the typed class and the
' casts in the indexers and factory methods hold. Base row events are re-raised as typed events,
' and GetTypedTableSchema describes each table for XML serialization, adding the dataset schema to
' a schema set unless a byte comparison finds it already there.
Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spimIMSItemGetItemPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of spimIMSItemGetItemPriceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit put the table in initialization mode while InitClass builds
            ' its schema. For this table InitClass adds nothing, so the table starts with zero
            ' columns.
            MyBase.New
            Me.TableName = "spimIMSItemGetItemPrice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when the source table overrides its DataSet's value. A
            ' table that inherited the DataSet setting therefore keeps inheriting it instead of
            ' pinning a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spimIMSItemGetItemPriceRow
            Get
                ' The cast cannot fail for rows made by NewRow, because NewRowFromBuilder creates
                ' each such row as a spimIMSItemGetItemPriceRow. An index outside 0 to Count - 1
                ' throws from Rows.
                Return CType(Me.Rows(index),spimIMSItemGetItemPriceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. They are raised from the On* overrides below and carry the row already cast to
        ''' its typed class.
        ''' </summary>
        Public Event spimIMSItemGetItemPriceRowChanging As spimIMSItemGetItemPriceRowChangeEventHandler
        
        Public Event spimIMSItemGetItemPriceRowChanged As spimIMSItemGetItemPriceRowChangeEventHandler
        
        Public Event spimIMSItemGetItemPriceRowDeleting As spimIMSItemGetItemPriceRowChangeEventHandler
        
        Public Event spimIMSItemGetItemPriceRowDeleted As spimIMSItemGetItemPriceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspimIMSItemGetItemPriceRow(ByVal row As spimIMSItemGetItemPriceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspimIMSItemGetItemPriceRow() As spimIMSItemGetItemPriceRow
            Dim rowspimIMSItemGetItemPriceRow As spimIMSItemGetItemPriceRow = CType(Me.NewRow,spimIMSItemGetItemPriceRow)
            ' New Object(-1) {} is a zero-length array, which matches the table's zero columns.
            ' Assigning it as ItemArray therefore sets no values before the row is added.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspimIMSItemGetItemPriceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspimIMSItemGetItemPriceRow)
            Return rowspimIMSItemGetItemPriceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema. InitVars
            ' then points the copy's column fields at its own columns.
            Dim cln As spimIMSItemGetItemPriceDataTable = CType(MyBase.Clone,spimIMSItemGetItemPriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this type rather than a plain DataTable is what lets Clone cast the base
            ' copy back to spimIMSItemGetItemPriceDataTable.
            Return New spimIMSItemGetItemPriceDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because the table declares no columns, so there is no column field to rebind after
        ''' cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspimIMSItemGetItemPriceRow() As spimIMSItemGetItemPriceRow
            Return CType(Me.NewRow,spimIMSItemGetItemPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spimIMSItemGetItemPriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spimIMSItemGetItemPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped event fires before the typed one.
            MyBase.OnRowChanged(e)
            ' spimIMSItemGetItemPriceRowChangedEvent is the backing delegate field that Visual
            ' Basic creates for the event. It is Nothing while no handler is attached, and then no
            ' typed event object is allocated.
            If (Not (Me.spimIMSItemGetItemPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent spimIMSItemGetItemPriceRowChanged(Me, New spimIMSItemGetItemPriceRowChangeEvent(CType(e.Row,spimIMSItemGetItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before a proposed change takes effect. e.Action, which tells whether
            ' the change is an add, a change, a commit and so on, is passed through unchanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.spimIMSItemGetItemPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent spimIMSItemGetItemPriceRowChanging(Me, New spimIMSItemGetItemPriceRowChangeEvent(CType(e.Row,spimIMSItemGetItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The deleted row is passed on as its typed class. Its current values can no longer be
            ' read, only its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spimIMSItemGetItemPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent spimIMSItemGetItemPriceRowDeleted(Me, New spimIMSItemGetItemPriceRowChangeEvent(CType(e.Row,spimIMSItemGetItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spimIMSItemGetItemPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent spimIMSItemGetItemPriceRowDeleting(Me, New spimIMSItemGetItemPriceRowChangeEvent(CType(e.Row,spimIMSItemGetItemPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespimIMSItemGetItemPriceRow(ByVal row As spimIMSItemGetItemPriceRow)
            ' Rows.Remove detaches the row at once. This differs from calling Delete on the row,
            ' which only marks it until AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML serialization calls this through the XmlSchemaProvider attribute on the class. It
        ''' returns a complex type describing the table's XML shape and, as a side effect, makes
        ''' sure the MASDataSet schema is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new MASDataSet is created only to read its namespace and serializable schema; it
            ' holds no rows.
            Dim ds As MASDataSet = New MASDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' leaves room for an inline schema. Decimal.MaxValue serves as an unbounded MaxOccurs.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one diffgram element, the form a DataSet uses
            ' to write rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both fixed attributes, the dataset namespace and the typed table class name, let a
            ' reader tie the XML back to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spimIMSItemGetItemPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace, the comparison is skipped and
            ' dsSchema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each schema in xs with the same
                    ' target namespace is then written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2, so bytes from the previous candidate cannot
                        ' leak into this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test. A 1,180-byte candidate against a
                        ' 1,200-byte s1 is skipped without reading either stream.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because the Write calls left their
                            ' positions at the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, advancing both together.
                            ' The loop stops at the first pair that differs or when s1 runs out.
                            ' With a difference at byte 10 of 1,200, it stops with Position at 11,
                            ' so the check below fails and the search moves on.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without adding dsSchema, so xs does not receive the schema a second
                            ' time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. xs now holds the
            ' dataset schema whose namespace the returned type names.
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
    Public Class spwcGetCustKeyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcGetCustKeyRow)
        
        ''' <summary>
        ''' Cached column object, set by InitClass when the table is built and by InitVars after
        ''' Clone or deserialization. CustomerKeyColumn returns it without searching Columns by
        ''' name.
        ''' </summary>
        Private columnCustomerKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' InitClass adds the CustomerKey column while initialization mode is on.
            Me.TableName = "spwcGetCustKey"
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
            ' The base constructor restores the columns from info, so InitVars must run afterwards
            ' to set columnCustomerKey. Without it, CustomerKeyColumn would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerKey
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcGetCustKeyRow
            Get
                Return CType(Me.Rows(index),spwcGetCustKeyRow)
            End Get
        End Property
        
        Public Event spwcGetCustKeyRowChanging As spwcGetCustKeyRowChangeEventHandler
        
        Public Event spwcGetCustKeyRowChanged As spwcGetCustKeyRowChangeEventHandler
        
        Public Event spwcGetCustKeyRowDeleting As spwcGetCustKeyRowChangeEventHandler
        
        Public Event spwcGetCustKeyRowDeleted As spwcGetCustKeyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspwcGetCustKeyRow(ByVal row As spwcGetCustKeyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspwcGetCustKeyRow(ByVal CustomerKey As Integer) As spwcGetCustKeyRow
            Dim rowspwcGetCustKeyRow As spwcGetCustKeyRow = CType(Me.NewRow,spwcGetCustKeyRow)
            Dim columnValuesArray() As Object = New Object() {CustomerKey}
            rowspwcGetCustKeyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspwcGetCustKeyRow)
            Return rowspwcGetCustKeyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars re-reads CustomerKey from the clone's Columns, so the cached field matches
            ' the column the clone actually holds.
            Dim cln As spwcGetCustKeyDataTable = CType(MyBase.Clone,spwcGetCustKeyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcGetCustKeyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks the column up by name. If no column is named CustomerKey, the indexer returns
            ' Nothing, and so will CustomerKeyColumn.
            Me.columnCustomerKey = MyBase.Columns("CustomerKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' CustomerKey is an Integer column with no namespace, written as an XML element when
            ' the table is serialized.
            Me.columnCustomerKey = New Global.System.Data.DataColumn("CustomerKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerKey)
            ' Marks the column read-only, so the CustomerKey of a stored row cannot be changed
            ' through that row.
            Me.columnCustomerKey.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspwcGetCustKeyRow() As spwcGetCustKeyRow
            Return CType(Me.NewRow,spwcGetCustKeyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Each row made through NewRow is created here as a spwcGetCustKeyRow, the type that
            ' the Item indexer and NewspwcGetCustKeyRow cast to.
            Return New spwcGetCustKeyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcGetCustKeyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Raised after the base event and only when a handler is attached. It wraps the row in
            ' a spwcGetCustKeyRowChangeEvent together with the unchanged e.Action.
            If (Not (Me.spwcGetCustKeyRowChangedEvent) Is Nothing) Then
                RaiseEvent spwcGetCustKeyRowChanged(Me, New spwcGetCustKeyRowChangeEvent(CType(e.Row,spwcGetCustKeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spwcGetCustKeyRowChangingEvent) Is Nothing) Then
                RaiseEvent spwcGetCustKeyRowChanging(Me, New spwcGetCustKeyRowChangeEvent(CType(e.Row,spwcGetCustKeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spwcGetCustKeyRowDeletedEvent) Is Nothing) Then
                RaiseEvent spwcGetCustKeyRowDeleted(Me, New spwcGetCustKeyRowChangeEvent(CType(e.Row,spwcGetCustKeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spwcGetCustKeyRowDeletingEvent) Is Nothing) Then
                RaiseEvent spwcGetCustKeyRowDeleting(Me, New spwcGetCustKeyRowChangeEvent(CType(e.Row,spwcGetCustKeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespwcGetCustKeyRow(ByVal row As spwcGetCustKeyRow)
            ' The row leaves Rows immediately instead of being marked deleted, so no Deleted row
            ' remains behind for a later update.
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "spwcGetCustKeyDataTable"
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
                            
                            ' Both streams advance one byte per test until a pair differs or s1 is
                            ' exhausted.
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spwcWSOnOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespwcWSOnOrder = CType(Me.Table,spwcWSOnOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemKey() As Integer
            Get
                Try 
                    ' CType of DBNull.Value to Integer throws InvalidCastException, which is
                    ' rewrapped as a StrongTypingException naming the column. Reading ItemKey on a
                    ' row whose ItemKey is null therefore fails instead of returning 0.
                    Return CType(Me(Me.tablespwcWSOnOrder.ItemKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemKey' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer parameter means this setter cannot store DBNull. Clearing the column
                ' needs the row indexer with DBNull.Value.
                Me(Me.tablespwcWSOnOrder.ItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    ' Visual Basic's CType also rejects DBNull when the target is String, so a
                    ' null ItemID throws instead of returning Nothing.
                    Return CType(Me(Me.tablespwcWSOnOrder.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    ' A null Date column throws StrongTypingException here instead of returning a
                    ' default date.
                    Return CType(Me(Me.tablespwcWSOnOrder.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnOrder.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Order_No() As String
            Get
                ' The column behind Order_No is named 'Order No', with a space, as the error text
                ' shows. The property name is its identifier form.
                Try 
                    Return CType(Me(Me.tablespwcWSOnOrder.Order_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Order No' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.Order_NoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
