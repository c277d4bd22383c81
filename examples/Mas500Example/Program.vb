' Prints an item's prices, stock and lead date through Mas500ServiceClient, built from App.config.
Module Program
    ''' <summary>
    ''' Returns 2 when the argument count is wrong and 0 once all three service calls finish; the
    ''' arguments are taken positionally as company, item, warehouse and quantity.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        If args.Length <> 4 Then
            Console.WriteLine("usage: Mas500Example <company> <item> <warehouse> <qty>")
            Return 2
        End If
        ' CInt throws on a non-numeric warehouse or quantity, so bad input stops the program
        ' before any service call is made.
        Dim company = args(0), item = args(1), warehouse = CInt(args(2)), qty = CInt(args(3))
        Dim client As New Mas500ServiceClient()
        For Each price In client.GetItemPrice(company, item).spwcWSItemPrice
            ' Reading ListPrice while it is null throws StrongTypingException, so it is tested
            ' first and printed as "none".
            Console.WriteLine("{0} {1}: standard price {2}, list price {3}", price.ItemID, price.ShortDesc, price.StdPrice, If(price.IsListPriceNull(), "none", CStr(price.ListPrice)))
        Next
        For Each stock In client.GetInventoryLevelforItem(company, item, warehouse, qty).spwcWSOnHand
            Console.WriteLine("on hand in warehouse {0}: {1}", stock.WhseID, stock.QtyOnHand)
        Next
        Console.WriteLine("lead date for {0}: {1:yyyy-MM-dd}", qty, client.GetLeadDate(company, item, warehouse, qty))
        client.Close()
        Return 0
    End Function
End Module
