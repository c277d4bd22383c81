Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class MASDataSetTests

    ''' <summary>
    ''' Gives the typed Add method a value for each of its arguments so the row meets the table's
    ''' non-null rules; only the key and ItemID vary, so every row has StdPrice 9.5, ListPrice 12.25
    ''' and a last sheet price of 9.75.
    ''' </summary>
    Private Shared Function AddPrice(ByVal ds As MASDataSet, ByVal key As Integer, ByVal id As String) As MASDataSet.spwcWSItemPriceRow
        Return ds.spwcWSItemPrice.AddspwcWSItemPriceRow(key, id, "C1", 1D, 1S, "Active", 1S, "Finished", "BLD", "IS", "", "12", "", "", "", "Widget", "A widget", 9.5D, 12.25D, 11D, 10.5D, 10D, 9.75D, New Date(2026, 1, 1), "PL1", 3)
    End Function

    ''' <summary>
    ''' Builds price rows for keys 1 and 2, one on-order row and one BOM row, then commits them with
    ''' AcceptChanges so the copies being compared start from unchanged rows.
    ''' </summary>
    Private Shared Function Filled() As MASDataSet
        Dim ds As New MASDataSet()
        AddPrice(ds, 1, "W-100")
        AddPrice(ds, 2, "W-200")
        ds.spwcWSOnOrder.AddspwcWSOnOrderRow(1, "W-100", New Date(2026, 3, 4), "PO", "PO-77", 5D, "ZV1", "MAIN", "MN")
        ds.spwcWSItemBOM.AddspwcWSItemBOMRow("KIT-1", "W-100", 2D, 7D)
        ds.AcceptChanges()
        Return ds
    End Function

    ''' <summary>
    ''' Checks only values that Filled sets, one per table, so each round trip proves the rows, the
    ''' typed properties and the key lookup all survive.
    ''' </summary>
    Private Shared Sub AssertSame(ByVal ds As MASDataSet)
        Assert.Equal(2, ds.spwcWSItemPrice.Count)
        Assert.Equal(12.25D, ds.spwcWSItemPrice.FindByItemKey(1).ListPrice)
        Assert.Equal("W-200", ds.spwcWSItemPrice.FindByItemKey(2).ItemID)
        Assert.Equal("PO-77", ds.spwcWSOnOrder(0).Order_No)
        Assert.Equal(New Date(2026, 3, 4), ds.spwcWSOnOrder(0)._Date)
        Assert.Equal(7D, ds.spwcWSItemBOM(0).QTYHAND)
    End Sub

    <Fact>
    Public Sub TypedRowsAddFindRemoveAndRaiseTypedEvents()
        Dim ds As New MASDataSet()
        Dim seen As New List(Of String)
        ' Records ItemID and action for each change on the price table only, so the on-order row
        ' added next adds nothing to the list.
        AddHandler ds.spwcWSItemPrice.spwcWSItemPriceRowChanged, Sub(s, e) seen.Add(e.Row.ItemID & ":" & e.Action.ToString())

        Dim order = ds.spwcWSOnOrder.AddspwcWSOnOrderRow(5, "W-100", New Date(2026, 2, 1), "SO", "SO-1", 3D, "ZV1", "MAIN", "MN")
        Assert.Equal(New Date(2026, 2, 1), order._Date)
        Assert.Equal("SO-1", order.Order_No)
        Assert.Equal(3D, ds.spwcWSOnOrder(0).QtyOnOrder)

        AddPrice(ds, 1, "W-100")
        ' Adding this row succeeds with only these columns set, so the remaining price columns
        ' accept null or take a default.
        Dim row = ds.spwcWSItemPrice.NewspwcWSItemPriceRow()
        row.ItemKey = 2 : row.ItemID = "W-200" : row.MinSaleQty = 1D : row.Status = 1S : row.ItemType = 1S
        row.BuildType = "BLD" : row.ShortDesc = "Gadget" : row.LongDesc = "A gadget" : row.StdPrice = 4.1D : row.SalesProdLineID = "PL2"
        ds.spwcWSItemPrice.AddspwcWSItemPriceRow(row)

        Assert.Equal(9.5D, ds.spwcWSItemPrice.FindByItemKey(1).StdPrice)
        Assert.Equal(9.75D, ds.spwcWSItemPrice.FindByItemKey(1).Sheet4Price)
        ' ItemKey is the primary key, so the lookup returns the very row instance that was added.
        Assert.Same(row, ds.spwcWSItemPrice.FindByItemKey(2))
        Assert.Equal(New String() {"W-100:Add", "W-200:Add"}, seen.ToArray())

        ds.spwcWSItemPrice.RemovespwcWSItemPriceRow(row)
        Assert.Null(ds.spwcWSItemPrice.FindByItemKey(2))
        Assert.Equal(1, ds.spwcWSItemPrice.Count)
    End Sub

    <Fact>
    Public Sub TableRulesAreEnforced()
        Dim ds As New MASDataSet()
        AddPrice(ds, 1, "W-100")
        ' A second row with ItemKey 1 breaks the primary key even though its ItemID differs.
        Assert.Throws(Of ConstraintException)(Sub() AddPrice(ds, 1, "W-101"))

        Dim missing = ds.spwcWSItemPrice.NewspwcWSItemPriceRow()
        missing.ItemKey = 9
        ' Only ItemKey is set here, so a required column is left null and the add is refused.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.spwcWSItemPrice.AddspwcWSItemPriceRow(missing))

        ' A 31-character ItemID is rejected, so the column's maximum length is below 31.
        Assert.Throws(Of ArgumentException)(Sub() AddPrice(ds, 3, New String("X"c, 31)))

        Dim bom = ds.spwcWSItemBOM.AddspwcWSItemBOMRow("KIT-1", "W-100", 2D, 7D)
        ' QTYHAND is read-only once the row is in the table.
        Assert.Throws(Of ReadOnlyException)(Sub() bom.QTYHAND = 8D)

        Dim price = ds.spwcWSItemPrice.FindByItemKey(1)
        Assert.False(price.IsListPriceNull())
        price.SetListPriceNull()
        Assert.True(price.IsListPriceNull())
        ' A null typed column throws on read instead of returning a default, which is why callers
        ' check the Is...Null method first.
        Assert.Throws(Of StrongTypingException)(Function() price.ListPrice)
        Dim order = ds.spwcWSOnOrder.NewspwcWSOnOrderRow()
        Assert.True(order.Is_DateNull())
        Assert.Throws(Of StrongTypingException)(Function() order._Date)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripUsesTheSchemaProviders()
        Dim serializer As New XmlSerializer(GetType(MASDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), MASDataSet)
        AssertSame(back)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlWithSchema()
        Dim stream As New MemoryStream()
        ' WriteSchema puts the schema into the stream so a plain ReadXml into an empty dataset
        ' restores the same columns and values; Position must go back to 0 because writing leaves
        ' it at the end.
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim back As New MASDataSet()
        back.ReadXml(stream)
        AssertSame(back)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTrip(ByVal mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes are checked: IncludeSchema carries the schema in the stream, while
        ' ExcludeSchema relies on the typed class to rebuild its tables.
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), MASDataSet)
        AssertSame(back)
        ' Shows that the primary key is rebuilt on deserialization and not only the row data.
        Assert.Throws(Of ConstraintException)(Sub() AddPrice(back, 1, "W-101"))
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepWorkingTypedColumns()
        Dim ds = Filled()
        ' Copy keeps the rows, while Clone keeps only the structure, so the clone starts empty but
        ' still has typed columns and a working key lookup.
        AssertSame(CType(ds.Copy(), MASDataSet))
        Dim clone = CType(ds.Clone(), MASDataSet)
        Assert.Equal(0, clone.spwcWSItemPrice.Count)
        AddPrice(clone, 4, "W-400")
        Assert.Equal("W-400", clone.spwcWSItemPrice.FindByItemKey(4).ItemID)
        Dim table = CType(ds.spwcWSItemPrice.Copy(), MASDataSet.spwcWSItemPriceDataTable)
        ' Copying a single typed table must rebind its typed column properties to the new table's
        ' own columns.
        Assert.Same(table.Columns("StdPrice"), table.StdPriceColumn)
        ' Key 2 also has StdPrice 9.5 because AddPrice sets the same prices for every key.
        Assert.Equal(9.5D, table.FindByItemKey(2).StdPrice)
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        ' All three provider calls share one schema set; exactly one schema under the dataset
        ' namespace afterwards shows the dataset schema is added only when it is missing.
        MASDataSet.GetTypedDataSetSchema(xs)
        MASDataSet.spwcWSItemPriceDataTable.GetTypedTableSchema(xs)
        Dim type = MASDataSet.spwcWSOnOrderDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Schemas(New MASDataSet().Namespace).Count)
        ' The second attribute of the returned complex type fixes the table's type name.
        Assert.Equal("spwcWSOnOrderDataTable", CType(type.Attributes(1), XmlSchemaAttribute).FixedValue)
    End Sub
End Class
