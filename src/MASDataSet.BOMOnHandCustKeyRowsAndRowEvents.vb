Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSItemPriceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull in the ParentPart cell. Afterwards IsNull on that column reports True. The
        ''' write goes through the row indexer, so the owning table's ColumnChanging and
        ''' ColumnChanged events fire. It throws NoNullAllowedException if the column disallows
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentPartNull()
            Me(Me.tablespwcWSItemPrice.ParentPartColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Replaces for DBNull. Run this check before converting the cell's value to a typed
        ''' value, because a VB conversion of DBNull to String, Decimal or Integer throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReplacesNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.ReplacesColumn)
        End Function
        
        ''' <summary>
        ''' Clears Replaces by writing DBNull. After this, IsReplacesNull returns True until a
        ''' non-null value is assigned to that column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReplacesNull()
            Me(Me.tablespwcWSItemPrice.ReplacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this as the guard before using SpecPartNum. It returns True both for a database NULL
        ''' loaded into the row and for a new row whose column default was left as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecPartNumNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.SpecPartNumColumn)
        End Function
        
        ''' <summary>
        ''' Setting SpecPartNum to DBNull changes only this cell. The other columns of the row keep
        ''' their values, and the row's RowState moves to Modified only if it was Unchanged before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecPartNumNull()
            Me(Me.tablespwcWSItemPrice.SpecPartNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ListPrice holds DBNull. A price of 0 is a real value and returns False;
        ''' only a missing value returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListPriceNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.ListPriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears ListPrice so that it reads as "no price", which a zero would not express. The
        ''' next IsListPriceNull call returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListPriceNull()
            Me(Me.tablespwcWSItemPrice.ListPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four sheet prices, Sheet1 to Sheet4, are independent columns, each with its own null
        ''' test. Sheet1Price being DBNull says nothing about Sheet2Price, Sheet3Price or
        ''' Sheet4Price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSheet1PriceNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.Sheet1PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears only Sheet1Price. Clearing one sheet price leaves the other three sheet prices
        ''' and ListPrice untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSheet1PriceNull()
            Me(Me.tablespwcWSItemPrice.Sheet1PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Sheet2Price. It follows the same DBNull comparison as the other
        ''' sheet-price checks, through DataRow.IsNull on the column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSheet2PriceNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.Sheet2PriceColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to Sheet2Price. This raises the table's column-change events just like an
        ''' ordinary value assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSheet2PriceNull()
            Me(Me.tablespwcWSItemPrice.Sheet2PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Sheet3Price, kept separate so that each sheet price can be missing on its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSheet3PriceNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.Sheet3PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Sheet3Price. Sheet3Price then reads as DBNull while the neighbouring sheet prices
        ''' keep whatever they held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSheet3PriceNull()
            Me(Me.tablespwcWSItemPrice.Sheet3PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Sheet4Price, the last of the four sheet-price columns on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSheet4PriceNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.Sheet4PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Sheet4Price by storing DBNull, which is the same value Convert.DBNull and
        ''' DBNull.Value refer to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSheet4PriceNull()
            Me(Me.tablespwcWSItemPrice.Sheet4PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether EffectiveDate is DBNull. A date column cannot hold VB's Nothing date as
        ''' "missing", so DBNull is the only way this row marks an absent effective date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.EffectiveDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears EffectiveDate. Afterwards IsEffectiveDateNull is True, and any conversion of the
        ''' cell to Date would fail until a date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffectiveDateNull()
            Me(Me.tablespwcWSItemPrice.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SalesUnitMeasKey. Check it before treating the key as a number, since a
        ''' DBNull key cannot be converted to an integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesUnitMeasKeyNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.SalesUnitMeasKeyColumn)
        End Function
        
        ''' <summary>
        ''' Clears SalesUnitMeasKey. This is the last of this row's null pairs, each of which writes
        ''' DBNull through the same indexer that ordinary setters use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesUnitMeasKeyNull()
            Me(Me.tablespwcWSItemPrice.SalesUnitMeasKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemBOMCompRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table cast to its typed class. It is set once in the constructor so
        ''' that every accessor can reach columns such as ItemIDColumn and QTYHANDColumn without
        ''' recasting Me.Table on each call.
        ''' </summary>
        Private tablespwcWSItemBOMComp As spwcWSItemBOMCompDataTable
        
        ''' <summary>
        ''' Friend, so rows cannot be constructed outside this assembly. The DataRowBuilder links
        ''' the new row to the table that asked for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast must come after MyBase.New, because Me.Table is only available once the
            ' base constructor has consumed the builder. If the row's table is not a
            ' spwcWSItemBOMCompDataTable, the cast throws InvalidCastException and no row results.
            Me.tablespwcWSItemBOMComp = CType(Me.Table,spwcWSItemBOMCompDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the ItemID cell converted to String. There is no DBNull guard and no
        ''' IsItemIDNull in this class, so a DBNull cell surfaces as a plain InvalidCastException
        ''' from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tablespwcWSItemBOMComp.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemBOMComp.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BOMItem is read like ItemID: a straight CType to String with no null check. The cell
        ''' must be filled before this getter is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOMItem() As String
            Get
                Return CType(Me(Me.tablespwcWSItemBOMComp.BOMItemColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemBOMComp.BOMItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the required quantity as Decimal. For example, a stored 2.5 comes back as 2.5D.
        ''' A DBNull cell throws InvalidCastException, because this column has no guard or null-test
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOMQTYREQ() As Decimal
            Get
                Return CType(Me(Me.tablespwcWSItemBOMComp.BOMQTYREQColumn),Decimal)
            End Get
            Set
                Me(Me.tablespwcWSItemBOMComp.BOMQTYREQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter is wrapped so that reading a DBNull quantity reports which column and table
        ''' were empty. Call IsQTYHANDNull first when an empty quantity is possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTYHAND() As Decimal
            Get
                Try 
                    ' With a stored on-hand quantity of 12, this returns 12D. With DBNull, CType
                    ' raises InvalidCastException, which the Catch below converts.
                    Return CType(Me(Me.tablespwcWSItemBOMComp.QTYHANDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException. The original InvalidCastException is kept
                    ' as InnerException, so the stack of the failed conversion is still available.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTYHAND' in table 'spwcWSItemBOMComp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemBOMComp.QTYHANDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when QTYHAND holds DBNull. For example, a component loaded with no on-hand
        ''' figure returns True here, and reading QTYHAND would then throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYHANDNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemBOMComp.QTYHANDColumn)
        End Function
        
        ''' <summary>
        ''' Sets QTYHAND to DBNull. After this, IsQTYHANDNull is True and the QTYHAND getter throws
        ''' until a Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYHANDNull()
            Me(Me.tablespwcWSItemBOMComp.QTYHANDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemBOMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for this row. It has the same role as in the component row: cached
        ''' so each accessor can reach the spwcWSItemBOMDataTable columns directly.
        ''' </summary>
        Private tablespwcWSItemBOM As spwcWSItemBOMDataTable
        
        ''' <summary>
        ''' Friend constructor taking the builder from the owning table. Outside code cannot create
        ''' these rows on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the builder's table is not a
            ' spwcWSItemBOMDataTable, so a row of this class is tied to that table type.
            Me.tablespwcWSItemBOM = CType(Me.Table,spwcWSItemBOMDataTable)
        End Sub
        
        ''' <summary>
        ''' This class has the same four columns as spwcWSItemBOMCompRow. ItemID is read with no
        ''' DBNull guard, so an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tablespwcWSItemBOM.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemBOM.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read of BOMItem. The value must be present, because this class offers
        ''' no null test for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOMItem() As String
            Get
                Return CType(Me(Me.tablespwcWSItemBOM.BOMItemColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemBOM.BOMItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read of BOMQTYREQ. For example, a quantity of 4 per parent returns 4D,
        ''' while DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOMQTYREQ() As Decimal
            Get
                Return CType(Me(Me.tablespwcWSItemBOM.BOMQTYREQColumn),Decimal)
            End Get
            Set
                Me(Me.tablespwcWSItemBOM.BOMQTYREQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only guarded column in this row. A DBNull quantity is reported as
        ''' StrongTypingException naming 'QTYHAND' and 'spwcWSItemBOM'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTYHAND() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemBOM.QTYHANDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure while keeping it as the inner exception. The message
                    ' text differs from the component row only in the table name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTYHAND' in table 'spwcWSItemBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemBOM.QTYHANDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test paired with the guarded QTYHAND getter. It is the check to make before reading
        ''' the quantity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYHANDNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemBOM.QTYHANDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in QTYHAND. This goes through the indexer, so the same change events fire
        ''' as for a normal assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYHANDNull()
            Me(Me.tablespwcWSItemBOM.QTYHANDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSOnHandRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed reference to the owning spwcWSOnHandDataTable. Every property and null
        ''' method below reads its column objects from this field.
        ''' </summary>
        Private tablespwcWSOnHand As spwcWSOnHandDataTable
        
        ''' <summary>
        ''' Friend constructor. The row exists only as part of the table whose builder is passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts after the base constructor so that Me.Table is already set. A mismatched table
            ' type throws InvalidCastException here.
            Me.tablespwcWSOnHand = CType(Me.Table,spwcWSOnHandDataTable)
        End Sub
        
        ''' <summary>
        ''' ItemKey is guarded. An integer such as 105 is returned as is, and DBNull becomes a
        ''' StrongTypingException naming the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnHand.ItemKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemKey' in table 'spwcWSOnHand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnHand.ItemKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemID is guarded here, unlike in the BOM rows. A DBNull ID produces
        ''' StrongTypingException instead of a bare cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnHand.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'spwcWSOnHand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnHand.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WhseKey has no guard. Only ItemKey, ItemID, QtyOnHand, QOHwB and QtyOnHandBulk have
        ''' Is/Set null pairs in this class, so WhseKey, WhseID and SortOrder must hold values when
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WhseKey() As Integer
            Get
                Return CType(Me(Me.tablespwcWSOnHand.WhseKeyColumn),Integer)
            End Get
            Set
                Me(Me.tablespwcWSOnHand.WhseKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read of WhseID. A DBNull cell throws InvalidCastException straight from
        ''' CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WhseID() As String
            Get
                Return CType(Me(Me.tablespwcWSOnHand.WhseIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSOnHand.WhseIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read. For example, a stored 37.25 returns 37.25D, and DBNull is reported
        ''' as StrongTypingException for 'QtyOnHand'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyOnHand() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnHand.QtyOnHandColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyOnHand' in table 'spwcWSOnHand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnHand.QtyOnHandColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' QOHwB is a separate Decimal column with its own guard and null pair. Its value does not
        ''' depend on QtyOnHand in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QOHwB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnHand.QOHwBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QOHwB' in table 'spwcWSOnHand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnHand.QOHwBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read of QtyOnHandBulk, another independent quantity column with its own
        ''' DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyOnHandBulk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnHand.QtyOnHandBulkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyOnHandBulk' in table 'spwcWSOnHand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnHand.QtyOnHandBulkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns SortOrder as Short, so the value lies between -32768 and 32767. For example, 3
        ''' returns 3S. There is no guard, so DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortOrder() As Short
            Get
                Return CType(Me(Me.tablespwcWSOnHand.SortOrderColumn),Short)
            End Get
            Set
                Me(Me.tablespwcWSOnHand.SortOrderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading ItemKey when the key may be missing. It avoids the
        ''' StrongTypingException the getter raises on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemKeyNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnHand.ItemKeyColumn)
        End Function
        
        ''' <summary>
        ''' Clears ItemKey. IsItemKeyNull then returns True, and the ItemKey getter throws until a
        ''' key is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemKeyNull()
            Me(Me.tablespwcWSOnHand.ItemKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ItemID, matching the guarded ItemID getter above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnHand.ItemIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to ItemID. The write raises the column-change events and throws if the
        ''' column forbids nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tablespwcWSOnHand.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for QtyOnHand. A zero quantity returns False; only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnHand.QtyOnHandColumn)
        End Function
        
        ''' <summary>
        ''' Clears QtyOnHand. This differs from setting it to 0, which IsQtyOnHandNull would report
        ''' as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyOnHandNull()
            Me(Me.tablespwcWSOnHand.QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for QOHwB, checked on its own column independently of QtyOnHand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQOHwBNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnHand.QOHwBColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in QOHwB, leaving the other quantity columns as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQOHwBNull()
            Me(Me.tablespwcWSOnHand.QOHwBColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for QtyOnHandBulk, the last of the five columns in this class that have null
        ''' pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyOnHandBulkNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnHand.QtyOnHandBulkColumn)
        End Function
        
        ''' <summary>
        ''' Clears QtyOnHandBulk. Afterwards its getter throws StrongTypingException until a Decimal
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyOnHandBulkNull()
            Me(Me.tablespwcWSOnHand.QtyOnHandBulkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spimIMSItemGetItemPriceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cached at construction. This class declares no
        ''' typed column properties, so its values are read through the base DataRow indexer.
        ''' </summary>
        Private tablespimIMSItemGetItemPrice As spimIMSItemGetItemPriceDataTable
        
        ''' <summary>
        ''' Friend constructor taking the table's row builder, as for the other row classes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a
            ' spimIMSItemGetItemPriceDataTable.
            Me.tablespimIMSItemGetItemPrice = CType(Me.Table,spimIMSItemGetItemPriceDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcGetCustKeyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning spwcGetCustKeyDataTable, used to reach CustomerKeyColumn.
        ''' </summary>
        Private tablespwcGetCustKey As spwcGetCustKeyDataTable
        
        ''' <summary>
        ''' Friend constructor. Only the table's builder creates these single-column rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespwcGetCustKey = CType(Me.Table,spwcGetCustKeyDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the customer key as Integer. For example, a stored 1042 returns 1042, while
        ''' DBNull, such as when no key was found, throws StrongTypingException naming
        ''' 'CustomerKey'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespwcGetCustKey.CustomerKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerKey' in table 'spwcGetCustKey' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcGetCustKey.CustomerKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading CustomerKey. It returns True when the cell holds DBNull, so
        ''' callers can handle a missing key without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerKeyNull() As Boolean
            Return Me.IsNull(Me.tablespwcGetCustKey.CustomerKeyColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CustomerKey, after which IsCustomerKeyNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerKeyNull()
            Me(Me.tablespwcGetCustKey.CustomerKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSOnOrderRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event refers to. It is a reference to the live row, so later edits to that row
        ''' are visible through this argument.
        ''' </summary>
        Private eventRow As spwcWSOnOrderRow
        
        ''' <summary>
        ''' Kind of change reported, as a DataRowAction value such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and the action once; neither can be changed afterwards, since both
        ''' properties below are read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSOnOrderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. If Action is Delete, reading current column values from it
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSOnOrderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSLeadTimeKitRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Affected row for a spwcWSLeadTimeKit change notification.
        ''' </summary>
        Private eventRow As spwcWSLeadTimeKitRow
        
        ''' <summary>
        ''' Action for this lead-time-kit row event, fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments unchanged; no check rejects a Nothing row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSLeadTimeKitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only access to the changed lead-time-kit row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSLeadTimeKitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only access to the DataRowAction of this event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSLeadTimeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Affected spwcWSLeadTimeRow, held by reference.
        ''' </summary>
        Private eventRow As spwcWSLeadTimeRow
        
        ''' <summary>
        ''' DataRowAction describing what happened to the lead-time row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the row and action for handlers of the lead-time row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSLeadTimeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the lead-time row captured by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSLeadTimeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action captured by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemPriceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Price row affected by the change, typed so handlers can call its null tests such as
        ''' IsListPriceNull directly.
        ''' </summary>
        Private eventRow As spwcWSItemPriceRow
        
        ''' <summary>
        ''' Kind of change to the price row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the price row and the action. The argument object keeps both for the life of the
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSItemPriceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed price row, so handlers need no cast from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSItemPriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction for the price row change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemBOMCompRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' BOM component row affected by the change.
        ''' </summary>
        Private eventRow As spwcWSItemBOMCompRow
        
        ''' <summary>
        ''' Action applied to the BOM component row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the component row and the action; no argument is validated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSItemBOMCompRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the component row, typed so that QTYHAND and IsQTYHANDNull are available to
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSItemBOMCompRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSItemBOMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' BOM row affected by the change.
        ''' </summary>
        Private eventRow As spwcWSItemBOMRow
        
        ''' <summary>
        ''' Action applied to the BOM row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records the BOM row and its action for event handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSItemBOMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed BOM row returned to handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSItemBOMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Stored action for the BOM row event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSOnHandRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' On-hand row affected by the change.
        ''' </summary>
        Private eventRow As spwcWSOnHandRow
        
        ''' <summary>
        ''' Action applied to the on-hand row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the on-hand row and action as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcWSOnHandRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed on-hand row, exposing its quantity getters and null tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcWSOnHandRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction of the on-hand row event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spimIMSItemGetItemPriceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Item-price lookup row affected by the change. Its values are reached through the DataRow
        ''' indexer.
        ''' </summary>
        Private eventRow As spimIMSItemGetItemPriceRow
        
        ''' <summary>
        ''' Action applied to the item-price lookup row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the item-price lookup row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spimIMSItemGetItemPriceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the item-price lookup row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spimIMSItemGetItemPriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcGetCustKeyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Customer-key row affected by the change.
        ''' </summary>
        Private eventRow As spwcGetCustKeyRow
        
        ''' <summary>
        ''' Action applied to the customer-key row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the customer-key row and action for handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As spwcGetCustKeyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed customer-key row, so handlers can call IsCustomerKeyNull before reading
        ''' CustomerKey.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As spwcGetCustKeyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction for the customer-key row change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature that pairs spwcWSOnOrderRowChangeEvent with the raising object passed as
    ''' sender.
    ''' </summary>
    Public Delegate Sub spwcWSOnOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSOnOrderRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for lead-time-kit row changes.
    ''' </summary>
    Public Delegate Sub spwcWSLeadTimeKitRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSLeadTimeKitRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for lead-time row changes.
    ''' </summary>
    Public Delegate Sub spwcWSLeadTimeRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSLeadTimeRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for price row changes. The argument carries the typed spwcWSItemPriceRow.
    ''' </summary>
    Public Delegate Sub spwcWSItemPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSItemPriceRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for BOM component row changes.
    ''' </summary>
    Public Delegate Sub spwcWSItemBOMCompRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSItemBOMCompRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for BOM row changes.
    ''' </summary>
    Public Delegate Sub spwcWSItemBOMRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSItemBOMRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for on-hand row changes.
    ''' </summary>
    Public Delegate Sub spwcWSOnHandRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcWSOnHandRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for item-price lookup row changes.
    ''' </summary>
    Public Delegate Sub spimIMSItemGetItemPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As spimIMSItemGetItemPriceRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for customer-key row changes. There are nine delegates, one for each
    ''' event-argument class above.
    ''' </summary>
    Public Delegate Sub spwcGetCustKeyRowChangeEventHandler(ByVal sender As Object, ByVal e As spwcGetCustKeyRowChangeEvent)
    
End Class
