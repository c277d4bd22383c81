Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports Xunit
Imports ZenmeVo.MAS500wcf.Stubs

''' <summary>Hosts the MAS 500 service stand-in on a free loopback port for the client tests.</summary>
Public Class StandInFixture
    Implements IDisposable

    Public ReadOnly Address As String
    Private ReadOnly host As ServiceHost

    Public Sub New()
        ' Listening on port 0 lets the operating system choose a free loopback port; the probe is
        ' stopped so the service host can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Address = "http://localhost:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/Mas500Service"
        probe.Stop()
        ' The data file is read from the test output directory, and the host stays open until
        ' xUnit disposes the fixture.
        host = Mas500Service.Open(New Uri(Address), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mas500Data.xml"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Close()
    End Sub
End Class

''' <summary>
''' xUnit shares one StandInFixture across all tests in this class but builds a new ServiceTests for
''' each test, so every test gets its own client against the same host and data.
''' </summary>
Public Class ServiceTests
    Implements IClassFixture(Of StandInFixture)

    Private ReadOnly client As Mas500ServiceClient
    Private ReadOnly fixture As StandInFixture

    Public Sub New(ByVal fixture As StandInFixture)
        Me.fixture = fixture
        ' Binding and address are set in code, so these tests need no client endpoint in the
        ' config.
        client = New Mas500ServiceClient(New BasicHttpBinding(), New EndpointAddress(fixture.Address))
    End Sub

    <Fact>
    Public Sub GetItemPriceReturnsTheCompanysPriceRow()
        ' Single requires exactly one match, showing that price rows are filtered by company as
        ' well as item.
        Dim row = client.GetItemPrice("ZV2", "BOLT-10").spwcWSItemPrice.Single()
        Assert.Equal(201, row.ItemKey)
        Assert.Equal(0.3D, row.StdPrice)
        Assert.Equal(0.45D, row.ListPrice)
    End Sub

    <Fact>
    Public Sub GetItemInfoScalesTheBillOfMaterials()
        Dim info = client.GetItemInfo("ZV1", "KIT-FASTEN", 2, 3)
        Assert.Equal(2.5D, info.spwcWSItemPrice.Single().StdPrice)
        Dim bolts = info.spwcWSItemBOM.Single(Function(r) r.BOMItem = "BOLT-10")
        ' The stub multiplies the stored per-kit quantity by the requested quantity, so 12 is 4
        ' per kit times 3; QTYHAND 40 is BOLT-10's stock in warehouse 2, the same figure checked
        ' for that warehouse below.
        Assert.Equal(12D, bolts.BOMQTYREQ)
        Assert.Equal(40D, bolts.QTYHAND)
        Assert.Equal(3, info.spwcWSItemBOM.Count)
        Assert.Equal(21S, info.spwcWSLeadTimeKit.Single().LeadTime)
    End Sub

    <Fact>
    Public Sub GetInventoryLevelforItemReturnsStockAndOpenOrders()
        Dim levels = client.GetInventoryLevelforItem("ZV1", "BOLT-10", 2, 1)
        Assert.Equal("EAST", levels.spwcWSOnHand.Single().WhseID)
        Assert.Equal(40D, levels.spwcWSOnHand(0).QtyOnHand)
        ' Open orders come back in the order they appear in the data file.
        Assert.Equal(New String() {"PO-1001", "SO-2001"}, levels.spwcWSOnOrder.Select(Function(r) r.Order_No).ToArray())
        Assert.Equal(New Date(2027, 1, 11), levels.spwcWSOnOrder(0)._Date)
    End Sub

    <Fact>
    Public Sub GetInventoryLevelforMultipleItemsReadsEveryRequestedRow()
        Dim items As New DataSet("Items")
        Dim table = items.Tables.Add("Item")
        table.Columns.Add("CompanyID", GetType(String))
        table.Columns.Add("ItemID", GetType(String))
        table.Columns.Add("WarehouseID", GetType(Integer))
        table.Rows.Add("ZV1", "NUT-10", 1)
        table.Rows.Add("ZV2", "BRACKET-A", 3)
        Dim levels = client.GetInventoryLevelforMultipleItems(items)
        ' One result row is appended per matching stock row, in request order: 300 for ZV1 NUT-10
        ' in warehouse 1, then 12 for ZV2 BRACKET-A in warehouse 3.
        Assert.Equal(New Decimal() {300D, 12D}, levels.spwcWSOnHand.Select(Function(r) r.QtyOnHand).ToArray())
    End Sub

    <Fact>
    Public Sub GetLeadDateIsTodayWhenInStockElseAfterTheLeadTime()
        ' BOLT-10 stock in warehouse 1 totals exactly 500, so asking for 500 gives today while 501
        ' adds the kit's 14-day lead time.
        Assert.Equal(Date.Today, client.GetLeadDate("ZV1", "BOLT-10", 1, 500))
        Assert.Equal(Date.Today.AddDays(14), client.GetLeadDate("ZV1", "BOLT-10", 1, 501))
    End Sub

    <Fact>
    Public Sub ReturnJEItemPricingCalcsCopiesReturnValueBack()
        Dim returnValue = 7
        ' The last argument is passed by reference and overwritten with the service's second
        ' result value, 1 when the item belongs to the company; the 6 compares the doubles to six
        ' decimal places.
        Assert.Equal(2.5R, client.ReturnJEItemPricingCalcs(1, 101, 5001, 1, 10.0R, "ZV1", Date.Today, returnValue), 6)
        Assert.Equal(1, returnValue)
        ' The same item key under another company gives a price of 0 and sets the value to 0.
        Assert.Equal(0R, client.ReturnJEItemPricingCalcs(1, 101, 5001, 1, 10.0R, "ZV2", Date.Today, returnValue))
        Assert.Equal(0, returnValue)
    End Sub

    <Fact>
    Public Sub GetCustomerKeyByIDLooksTheCustomerUp()
        Assert.Equal(5002, client.GetCustomerKeyByID("GLOBEX"))
    End Sub

    <Fact>
    Public Sub UnknownItemGivesEmptyTablesKeyZeroAndAFault()
        Assert.Equal(0, client.GetItemPrice("ZV2", "NUT-10").spwcWSItemPrice.Count)
        Dim info = client.GetItemInfo("ZV9", "BOLT-10", 1, 1)
        ' An unknown company yields empty tables rather than a fault, unlike GetLeadDate below,
        ' which faults when the item has no lead-time row.
        Assert.Equal(0, info.spwcWSItemPrice.Count + info.spwcWSItemBOM.Count + info.spwcWSLeadTimeKit.Count)
        Assert.Equal(0, client.GetCustomerKeyByID("NOBODY"))
        Assert.Throws(Of FaultException)(Function() client.GetLeadDate("ZV1", "NO-SUCH", 1, 1))
    End Sub

    <Fact>
    Public Sub ClientBuiltFromANamedEndpointWithTheAddressPassedIn()
        ' The endpoint name must exist in the test project's config; the address passed in
        ' replaces the configured one.
        Dim named As New Mas500ServiceClient("Mas500Named", fixture.Address)
        Assert.Equal(5001, named.GetCustomerKeyByID("ACME"))
        named.Close()
    End Sub
End Class
