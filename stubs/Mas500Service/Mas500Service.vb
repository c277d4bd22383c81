' Stand-in for the MAS 500 web service, which cannot be had here. It implements the library's own
' IMas500Service with the library's message classes and answers from the data file Mas500Data.xml.
Imports System.ServiceModel

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class Mas500Service
    Implements IMas500Service

    Private ReadOnly data As New MASDataSet()

    Public Sub New(ByVal dataFile As String)
        ' The typed tables have no company column and there is no customer table: add them first.
        For Each table As DataTable In New DataTable() {data.spwcWSItemPrice, data.spwcWSOnHand, data.spwcWSLeadTimeKit, data.spwcWSItemBOM}
            table.Columns.Add("CompanyID", GetType(String))
        Next
        Dim customer = data.Tables.Add("Customer")
        customer.Columns.Add("CustomerID", GetType(String))
        customer.Columns.Add("CustomerKey", GetType(Integer))
        data.ReadXml(dataFile, XmlReadMode.IgnoreSchema)
    End Sub

    ''' <summary>Hosts a stand-in on basicHttpBinding at address, open.</summary>
    Public Shared Function Open(ByVal address As Uri, ByVal dataFile As String) As ServiceHost
        Dim host As New ServiceHost(New Mas500Service(dataFile), address)
        host.AddServiceEndpoint(GetType(IMas500Service), New BasicHttpBinding(), "")
        host.Open()
        Return host
    End Function

    Private Shared Function Rows(Of T As DataRow)(ByVal table As IEnumerable(Of T), ByVal companyColumn As String, ByVal companyId As String, ByVal itemId As String) As IEnumerable(Of T)
        Return table.Where(Function(r) Object.Equals(r(companyColumn), companyId) AndAlso Object.Equals(r("ItemID"), itemId))
    End Function

    Private Function OnHand(ByVal companyId As String, ByVal itemId As String, ByVal whseKey As Integer) As IEnumerable(Of MASDataSet.spwcWSOnHandRow)
        Return Rows(data.spwcWSOnHand, "CompanyID", companyId, itemId).Where(Function(r) r.WhseKey = whseKey)
    End Function

    Private Shared Sub Copy(ByVal source As IEnumerable(Of DataRow), ByVal target As DataTable)
        For Each row In source
            target.ImportRow(row)
        Next
    End Sub

    Public Function GetItemPrice(ByVal request As GetItemPriceRequest) As GetItemPriceResponse Implements IMas500Service.GetItemPrice
        Dim result As New MASDataSet()
        Copy(Rows(data.spwcWSItemPrice, "CompanyID", request.CompanyID, request.ItemID), result.spwcWSItemPrice)
        Return New GetItemPriceResponse(result)
    End Function

    Public Function GetLeadDate(ByVal request As GetLeadDateRequest) As GetLeadDateResponse Implements IMas500Service.GetLeadDate
        Dim kit = Rows(data.spwcWSLeadTimeKit, "CompanyID", request.CompanyID, request.Itemid).FirstOrDefault()
        If kit Is Nothing Then
            Throw New FaultException(String.Format("Item {0} is not known in company {1}.", request.Itemid, request.CompanyID))
        End If
        Dim stock = OnHand(request.CompanyID, request.Itemid, request.WarehouseID).Sum(Function(r) r.QtyOnHand)
        Return New GetLeadDateResponse(If(stock >= request.Oty, Date.Today, Date.Today.AddDays(kit.LeadTime)))
    End Function

    Public Function GetItemInfo(ByVal request As GetItemInfoRequest) As GetItemInfoResponse Implements IMas500Service.GetItemInfo
        Dim result As New MASDataSet()
        Copy(Rows(data.spwcWSItemPrice, "CompanyID", request.CompanyID, request.Itemid), result.spwcWSItemPrice)
        For Each line In Rows(data.spwcWSItemBOM, "CompanyID", request.CompanyID, request.Itemid)
            Dim stock = OnHand(request.CompanyID, line.BOMItem, request.WarehouseID).Sum(Function(r) r.QtyOnHand)
            result.spwcWSItemBOM.AddspwcWSItemBOMRow(line.ItemID, line.BOMItem, line.BOMQTYREQ * request.Qty, stock)
        Next
        Copy(Rows(data.spwcWSLeadTimeKit, "CompanyID", request.CompanyID, request.Itemid), result.spwcWSLeadTimeKit)
        Return New GetItemInfoResponse(result)
    End Function

    Public Function GetInventoryLevelforItem(ByVal request As GetInventoryLevelforItemRequest) As GetInventoryLevelforItemResponse Implements IMas500Service.GetInventoryLevelforItem
        Dim result As New MASDataSet()
        Copy(OnHand(request.CompanyID, request.Itemid, request.WarehouseID), result.spwcWSOnHand)
        Copy(Rows(data.spwcWSOnOrder, "Company", request.CompanyID, request.Itemid), result.spwcWSOnOrder)
        Return New GetInventoryLevelforItemResponse(result)
    End Function

    Public Function GetInventoryLevelforMultipleItems(ByVal request As GetInventoryLevelforMultipleItemsRequest) As GetInventoryLevelforMultipleItemsResponse Implements IMas500Service.GetInventoryLevelforMultipleItems
        Dim result As New MASDataSet()
        For Each item As DataRow In request.Items.Tables(0).Rows
            Copy(OnHand(CStr(item("CompanyID")), CStr(item("ItemID")), CInt(item("WarehouseID"))), result.spwcWSOnHand)
        Next
        Return New GetInventoryLevelforMultipleItemsResponse(result)
    End Function

    Public Function ReturnJEItemPricingCalcs(ByVal request As ReturnJEItemPricingCalcsRequest) As ReturnJEItemPricingCalcsResponse Implements IMas500Service.ReturnJEItemPricingCalcs
        Dim item = data.spwcWSItemPrice.FindByItemKey(request.ItemKey)
        If item Is Nothing OrElse Not Object.Equals(item("CompanyID"), request.CompanyID) Then
            Return New ReturnJEItemPricingCalcsResponse(0, 0)
        End If
        Return New ReturnJEItemPricingCalcsResponse(item.StdPrice * request.Quantity, 1)
    End Function

    Public Function GetCustomerKeyByID(ByVal request As GetCustomerKeyByIDRequest) As GetCustomerKeyByIDResponse Implements IMas500Service.GetCustomerKeyByID
        Dim customer = data.Tables("Customer").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Object.Equals(r("CustomerID"), request.CustomerID))
        Return New GetCustomerKeyByIDResponse(If(customer Is Nothing, 0, CInt(customer("CustomerKey"))))
    End Function
End Class
