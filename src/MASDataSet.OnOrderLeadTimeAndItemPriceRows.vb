Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSOnOrderRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. Every accessor below reads its DataColumn objects
        ''' from it, so it must point at the row's table before any property or null helper runs.
        ''' </summary>
        Private tablespwcWSOnOrder As spwcWSOnOrderDataTable
        
        ''' <summary>
        ''' Reads and writes QtyOnOrder as Decimal. The attribute on this member and the others
        ''' makes the debugger step over them, so a break on a bad value stops in the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyOnOrder() As Decimal
            Get
                ' The Try is needed because a DBNull stored in the column cannot be cast to
                ' Decimal. The cast raises InvalidCastException, which the Catch turns into a
                ' StrongTypingException that names the column and table.
                Try 
                    ' Indexing by the DataColumn object skips a lookup by name and reads the
                    ' current value. For example, after QtyOnOrder = 12.5D the getter returns
                    ' 12.5D, and after SetQtyOnOrderNull it throws.
                    Return CType(Me(Me.tablespwcWSOnOrder.QtyOnOrderColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is kept as the inner exception. Any InvalidCastException
                    ' from the cast ends up here, so callers that may meet null data should test
                    ' IsQtyOnOrderNull first rather than catch this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyOnOrder' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer runs DataRow's column checks and change events.
                ' A value the column cannot hold is rejected there, not in this setter.
                Me(Me.tablespwcWSOnOrder.QtyOnOrderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Company is a String. Even so, a stored DBNull does not come back as Nothing: the cast
        ''' fails and the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    ' In Visual Basic, CType from DBNull to String raises InvalidCastException.
                    ' That is why the string getters are wrapped in a Try as well.
                    Return CType(Me(Me.tablespwcWSOnOrder.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.CompanyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The message names the column 'Rcv Whse' with a space, while the property and the column
        ''' member use an underscore. Search for both spellings when tracing an error back to the
        ''' schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rcv_Whse() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnOrder.Rcv_WhseColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Check IsRcv_WhseNull before reading to avoid reaching this throw.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rcv Whse' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.Rcv_WhseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ship_Whse follows the Rcv_Whse pattern: its message spells the column 'Ship Whse', and a
        ''' DBNull value throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ship_Whse() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSOnOrder.Ship_WhseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ship Whse' in table 'spwcWSOnOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSOnOrder.Ship_WhseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair lets callers test for and store a database null
        ''' without using a typed property. A typed getter throws on DBNull, and a typed setter only
        ''' accepts a non-null value of its type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemKeyNull() As Boolean
            ' Only DBNull counts as null here. An empty string or a zero in the column returns
            ' False.
            Return Me.IsNull(Me.tablespwcWSOnOrder.ItemKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemKeyNull()
            ' Convert.DBNull is the same value as DBNull.Value. Storing it marks the column null,
            ' after which IsItemKeyNull returns True. If the column disallows nulls, the DataRow
            ' rejects the write.
            Me(Me.tablespwcWSOnOrder.ItemKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ItemID, built the same way as the ItemKey pair above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tablespwcWSOnOrder.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' These two names carry an underscore, Is_DateNull and Set_DateNull, unlike the other
        ''' pairs. Callers must use this exact spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            ' Once this runs, Is_DateNull returns True until a non-null value is written to the
            ' column.
            Me(Me.tablespwcWSOnOrder.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Type column, read from the current value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tablespwcWSOnOrder.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Order_No. As with the others, only DBNull yields True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrder_NoNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.Order_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrder_NoNull()
            Me(Me.tablespwcWSOnOrder.Order_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Testing here first is the only way in this class to read QtyOnOrder without risking the
        ''' StrongTypingException its getter raises on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyOnOrderNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.QtyOnOrderColumn)
        End Function
        
        ''' <summary>
        ''' After this call, the QtyOnOrder getter throws until a Decimal is assigned again through
        ''' the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyOnOrderNull()
            Me(Me.tablespwcWSOnOrder.QtyOnOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Company, whose getter throws when the value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNull()
            Me(Me.tablespwcWSOnOrder.CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Rcv_Whse. The column member here is Rcv_WhseColumn, the same
        ''' one the property uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRcv_WhseNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.Rcv_WhseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRcv_WhseNull()
            Me(Me.tablespwcWSOnOrder.Rcv_WhseColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Ship_Whse. True means the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShip_WhseNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSOnOrder.Ship_WhseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShip_WhseNull()
            ' Writes DBNull into Ship_WhseColumn. A later read through Ship_Whse raises
            ' StrongTypingException.
            Me(Me.tablespwcWSOnOrder.Ship_WhseColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSLeadTimeKitRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table, cached by the constructor, so that accessors reach their columns without
        ''' casting Me.Table on every call.
        ''' </summary>
        Private tablespwcWSLeadTimeKit As spwcWSLeadTimeKitDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so rows are created when the table
        ''' builds a new row, not by callers using New directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It binds the row to its table, and only after
            ' that does Me.Table hold a value to cast.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not a
            ' spwcWSLeadTimeKitDataTable. This row type therefore only works inside that table.
            Me.tablespwcWSLeadTimeKit = CType(Me.Table,spwcWSLeadTimeKitDataTable)
        End Sub
        
        ''' <summary>
        ''' ItemID has no Try around its cast and no null helpers in this class. A DBNull here
        ''' surfaces as a plain InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tablespwcWSLeadTimeKit.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSLeadTimeKit.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeadTime is a Short, so it ranges from -32768 to 32767. A DBNull value is reported as a
        ''' StrongTypingException and can be tested first with IsLeadTimeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeadTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSLeadTimeKit.LeadTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeadTime' in table 'spwcWSLeadTimeKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSLeadTimeKit.LeadTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KitCount is read as Integer, with the same DBNull wrapping as LeadTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KitCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSLeadTimeKit.KitCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitCount' in table 'spwcWSLeadTimeKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSLeadTimeKit.KitCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when LeadTime holds DBNull. In that case the LeadTime getter would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeadTimeNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSLeadTimeKit.LeadTimeColumn)
        End Function
        
        ''' <summary>
        ''' Clears LeadTime to DBNull. This is the only way to null it, because the setter takes a
        ''' Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeadTimeNull()
            Me(Me.tablespwcWSLeadTimeKit.LeadTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading KitCount, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKitCountNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSLeadTimeKit.KitCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKitCountNull()
            ' Stores DBNull in KitCountColumn. IsKitCountNull then returns True.
            Me(Me.tablespwcWSLeadTimeKit.KitCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spwcWSLeadTimeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table used by this class's single accessor, LeadTime.
        ''' </summary>
        Private tablespwcWSLeadTime As spwcWSLeadTimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The same rule as in the kit row applies: the cast fails unless the table is a
            ' spwcWSLeadTimeDataTable.
            Me.tablespwcWSLeadTime = CType(Me.Table,spwcWSLeadTimeDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike spwcWSLeadTimeKitRow.LeadTime, this getter has no Try and no null helpers. A
        ''' DBNull value raises InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeadTime() As Short
            Get
                Return CType(Me(Me.tablespwcWSLeadTime.LeadTimeColumn),Short)
            End Get
            Set
                Me(Me.tablespwcWSLeadTime.LeadTimeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spwcWSItemPriceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table shared by every ItemPrice accessor and null helper in this class.
        ''' </summary>
        Private tablespwcWSItemPrice As spwcWSItemPriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New has already bound the row, so Me.Table can be cast here. The cast throws
            ' if the table is of another type.
            Me.tablespwcWSItemPrice = CType(Me.Table,spwcWSItemPriceDataTable)
        End Sub
        
        ''' <summary>
        ''' ItemKey is read without a Try. So are ItemID, MinSaleQty, Status, ItemType, BuildType,
        ''' ShortDesc, LongDesc, StdPrice and SalesProdLineID. For all of these, a DBNull raises
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemKey() As Integer
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.ItemKeyColumn),Integer)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ConfiguratorNo is wrapped. Its IsConfiguratorNoNull and SetConfiguratorNoNull pair
        ''' appears further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfiguratorNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ConfiguratorNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfiguratorNo' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ConfiguratorNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinSaleQty is a Decimal with no null check of its own. Reading it from a row where it is
        ''' DBNull fails with an unwrapped cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinSaleQty() As Decimal
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.MinSaleQtyColumn),Decimal)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.MinSaleQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status holds a Short code, and StatusDesc holds a separate text column. Neither getter
        ''' derives its value from the other, so both must be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Short
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.StatusColumn),Short)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.StatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDesc' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.StatusDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemType and ItemTypeDesc work like Status and StatusDesc: a Short and a string stored
        ''' independently. Only the description has null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As Short
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.ItemTypeColumn),Short)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ItemTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTypeDesc' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ItemTypeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BuildType is a String with no Try, so a DBNull value throws InvalidCastException instead
        ''' of a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BuildType() As String
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.BuildTypeColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.BuildTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockStatus is wrapped and has a null test. Use IsStockStatusNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.StockStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockStatus' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.StockStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReplacedBy and Replaces below are two separate string columns. Setting one does not
        ''' update the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReplacedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ReplacedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReplacedBy' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ReplacedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CalmeroGramWt is stored and returned as a String, so this getter does no numeric
        ''' conversion. Callers must convert it themselves and check IsCalmeroGramWtNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalmeroGramWt() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.CalmeroGramWtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalmeroGramWt' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.CalmeroGramWtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParentPart is wrapped like the other optional strings. Its null test, IsParentPartNull,
        ''' closes the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentPart() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ParentPartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentPart' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ParentPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Replaces() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ReplacesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Replaces' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ReplacesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SpecPartNum is wrapped, so reading it when DBNull raises StrongTypingException with the
        ''' column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecPartNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.SpecPartNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecPartNum' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.SpecPartNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShortDesc and LongDesc are read without a Try. A DBNull in either raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortDesc() As String
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.ShortDescColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ShortDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LongDesc() As String
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.LongDescColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.LongDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StdPrice is read without a Try, while ListPrice and the sheet prices below are wrapped.
        ''' Only StdPrice gives a raw cast error on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StdPrice() As Decimal
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.StdPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.StdPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ListPrice is a Decimal. A DBNull read raises StrongTypingException, so guard reads that
        ''' may meet missing prices.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.ListPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListPrice' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.ListPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sheet1Price through Sheet4Price are four independent Decimal columns, each wrapped on
        ''' its own. One can be DBNull while the others hold values, so check each separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sheet1Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.Sheet1PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sheet1Price' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.Sheet1PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sheet2Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.Sheet2PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sheet2Price' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.Sheet2PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sheet3Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.Sheet3PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sheet3Price' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.Sheet3PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sheet4Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.Sheet4PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sheet4Price' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.Sheet4PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EffectiveDate is cast to Date. A DBNull yields StrongTypingException, not a default
        ''' date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'spwcWSItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.EffectiveDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SalesProdLineID is a String with no Try. DBNull fails with a raw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesProdLineID() As String
            Get
                Return CType(Me(Me.tablespwcWSItemPrice.SalesProdLineIDColumn),String)
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.SalesProdLineIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SalesUnitMeasKey is an Integer. Unlike ItemKey, its getter is wrapped, so DBNull is
        ''' reported with the column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesUnitMeasKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespwcWSItemPrice.SalesUnitMeasKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesUnitMeasKey' in table 'spwcWSItemPrice' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablespwcWSItemPrice.SalesUnitMeasKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when ConfiguratorNo is DBNull. The property getter would throw in that
        ''' case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfiguratorNoNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.ConfiguratorNoColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsConfiguratorNoNull returns True and the ConfiguratorNo getter throws
        ''' until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfiguratorNoNull()
            Me(Me.tablespwcWSItemPrice.ConfiguratorNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading StatusDesc. The Status code column has no such helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusDescNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.StatusDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusDescNull()
            Me(Me.tablespwcWSItemPrice.StatusDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading ItemTypeDesc, which is stored independently of ItemType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeDescNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.ItemTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeDescNull()
            Me(Me.tablespwcWSItemPrice.ItemTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means reading StockStatus would raise StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockStatusNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.StockStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockStatusNull()
            Me(Me.tablespwcWSItemPrice.StockStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ReplacedBy. It is separate from any check on Replaces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReplacedByNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.ReplacedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReplacedByNull()
            Me(Me.tablespwcWSItemPrice.ReplacedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading CalmeroGramWt, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalmeroGramWtNull() As Boolean
            Return Me.IsNull(Me.tablespwcWSItemPrice.CalmeroGramWtColumn)
        End Function
        
        ''' <summary>
        ''' Clears CalmeroGramWt to DBNull. This is the only way to store a null there, because its
        ''' setter takes a String value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalmeroGramWtNull()
            Me(Me.tablespwcWSItemPrice.CalmeroGramWtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentPartNull() As Boolean
            ' Only DBNull gives True. An empty ParentPart string returns False, and the getter
            ' returns it normally.
            Return Me.IsNull(Me.tablespwcWSItemPrice.ParentPartColumn)
        End Function
        
    End Class
    
End Class
