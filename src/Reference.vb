
' Defines the client side of a SOAP service: a request and a response message class for each
' operation, the operation contract interface, and a client proxy that implements that interface
' over a WCF channel. Each request class's public fields become child elements of a wrapper
' element named after the operation, in the sequence fixed by each field's Order, and each
' response class carries its result the same way. The proxy offers every operation in two forms.
' The message-level form hands a request object straight to the base class channel; the plain form
' fills a new request from arguments, calls the message-level member through the interface and
' unwraps the result field. All serialization goes through XmlSerializer, so the field names,
' namespaces and orders here must stay in step with what the service expects.
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemPrice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetItemPriceRequest
    
    ''' <summary>
    ''' IsNullable makes XmlSerializer write a Nothing string as an explicit nil element rather than
    ''' leaving it out, so this wrapper always carries both elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CompanyID As String
    
    ''' <summary>
    ''' Order 1 places this element after CompanyID, and the field name itself is the element name,
    ''' so renaming the field changes the message the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ItemID As String
    
    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to build the message; the fields stay
    ''' Nothing until they are set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both body fields at once; the proxy's plain overload sets the same fields one by one
    ''' instead, with the same result.
    ''' </summary>
    Public Sub New(ByVal CompanyID As String, ByVal ItemID As String)
        MyBase.New
        Me.CompanyID = CompanyID
        Me.ItemID = ItemID
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemPriceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetItemPriceResponse
    
    ''' <summary>
    ''' Holds the whole reply body. The plain GetItemPrice overload returns only this field, so a
    ''' nil element in the reply reaches its caller as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetItemPriceResult As MASDataSet
    
    ''' <summary>
    ''' The parameterless form is the one used when a reply is read back into this type.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetItemPriceResult As MASDataSet)
        MyBase.New
        Me.GetItemPriceResult = GetItemPriceResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLeadDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetLeadDateRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CompanyID As String
    
    ''' <summary>
    ''' Spelled Itemid here, unlike ItemID in the price request. XML element names are
    ''' case-sensitive, so each request keeps the casing of its own field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Itemid As String
    
    ''' <summary>
    ''' Integer fields have no IsNullable because value types are always written; an unset
    ''' WarehouseID goes out as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public WarehouseID As Integer
    
    ''' <summary>
    ''' The element is sent as Oty, the field name as it stands; renaming the field would change the
    ''' element the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
    Public Oty As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the element Order values 0 to 3, so positional calls line up with
    ''' the wire sequence.
    ''' </summary>
    Public Sub New(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Oty As Integer)
        MyBase.New
        Me.CompanyID = CompanyID
        Me.Itemid = Itemid
        Me.WarehouseID = WarehouseID
        Me.Oty = Oty
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLeadDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetLeadDateResponse
    
    ''' <summary>
    ''' A Date reply field cannot be Nothing. If the reply omits the element, the field keeps the
    ''' default Date value, midnight on January 1 of year 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetLeadDateResult As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetLeadDateResult As Date)
        MyBase.New
        Me.GetLeadDateResult = GetLeadDateResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetItemInfoRequest
    
    ''' <summary>
    ''' Same four-argument shape as the lead-date request, but the last field is Qty rather than
    ''' Oty, so the two request types are not interchangeable on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CompanyID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Itemid As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public WarehouseID As Integer
    
    ''' <summary>
    ''' Sent as 0 when left unset, like the other Integer fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
    Public Qty As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Qty As Integer)
        MyBase.New
        Me.CompanyID = CompanyID
        Me.Itemid = Itemid
        Me.WarehouseID = WarehouseID
        Me.Qty = Qty
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetItemInfoResponse
    
    ''' <summary>
    ''' Set from the reply's result element. The plain GetItemInfo overload returns it as is, with
    ''' no check for Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetItemInfoResult As MASDataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetItemInfoResult As MASDataSet)
        MyBase.New
        Me.GetItemInfoResult = GetItemInfoResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetInventoryLevelforItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetInventoryLevelforItemRequest
    
    ''' <summary>
    ''' Repeats the item-info arguments field for field, yet travels under its own wrapper name, so
    ''' the service tells the two operations apart by wrapper and action rather than by content.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CompanyID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Itemid As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public WarehouseID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
    Public Qty As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Qty As Integer)
        MyBase.New
        Me.CompanyID = CompanyID
        Me.Itemid = Itemid
        Me.WarehouseID = WarehouseID
        Me.Qty = Qty
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetInventoryLevelforItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetInventoryLevelforItemResponse
    
    ''' <summary>
    ''' The only body member of this reply; the plain overload hands it back to the caller
    ''' unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetInventoryLevelforItemResult As MASDataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInventoryLevelforItemResult As MASDataSet)
        MyBase.New
        Me.GetInventoryLevelforItemResult = GetInventoryLevelforItemResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetInventoryLevelforMultipleItems", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetInventoryLevelforMultipleItemsRequest
    
    ''' <summary>
    ''' One untyped DataSet carries every item in a single call. Its tables and columns are not
    ''' checked on this side, so a layout the service does not read only shows up in the reply or as
    ''' a fault.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Items As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's DataSet reference as is; later changes to that DataSet before sending
    ''' still show up in the message.
    ''' </summary>
    Public Sub New(ByVal Items As System.Data.DataSet)
        MyBase.New
        Me.Items = Items
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetInventoryLevelforMultipleItemsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetInventoryLevelforMultipleItemsResponse
    
    ''' <summary>
    ''' Result of the multi-item lookup, returned in the same data set type as the single-item
    ''' calls.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetInventoryLevelforMultipleItemsResult As MASDataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInventoryLevelforMultipleItemsResult As MASDataSet)
        MyBase.New
        Me.GetInventoryLevelforMultipleItemsResult = GetInventoryLevelforMultipleItemsResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnJEItemPricingCalcs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class ReturnJEItemPricingCalcsRequest
    
    ''' <summary>
    ''' These keys are integers, unlike the string IDs in the other requests. GetCustomerKeyByID
    ''' returns an Integer of the same type, which can be passed as CustKey.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public WhseKey As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public ItemKey As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public CustKey As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
    Public ReqUOMKey As Integer
    
    ''' <summary>
    ''' Quantity is a Double here, unlike the Integer quantities elsewhere, so fractional amounts
    ''' can be sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
    Public Quantity As Double
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CompanyID As String
    
    ''' <summary>
    ''' Always sent; a caller that leaves it unset sends the default Date value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
    Public PricingDate As Date
    
    ''' <summary>
    ''' ReturnValue appears in both the request and the response under the same name, making it an
    ''' in-out value: the caller's number is sent, and the service's number comes back in the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
    Public ReturnValue As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order matches element Order 0 to 7, so positional arguments line up with the body
    ''' sequence.
    ''' </summary>
    Public Sub New(ByVal WhseKey As Integer, ByVal ItemKey As Integer, ByVal CustKey As Integer, ByVal ReqUOMKey As Integer, ByVal Quantity As Double, ByVal CompanyID As String, ByVal PricingDate As Date, ByVal ReturnValue As Integer)
        MyBase.New
        Me.WhseKey = WhseKey
        Me.ItemKey = ItemKey
        Me.CustKey = CustKey
        Me.ReqUOMKey = ReqUOMKey
        Me.Quantity = Quantity
        Me.CompanyID = CompanyID
        Me.PricingDate = PricingDate
        Me.ReturnValue = ReturnValue
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnJEItemPricingCalcsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class ReturnJEItemPricingCalcsResponse
    
    ''' <summary>
    ''' Order 0 is the priced result as a Double. The plain overload returns it as the function
    ''' value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public ReturnJEItemPricingCalcsResult As Double
    
    ''' <summary>
    ''' Order 1 holds the returned status number, which the plain overload copies back into the
    ''' caller's ByRef argument.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public ReturnValue As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReturnJEItemPricingCalcsResult As Double, ByVal ReturnValue As Integer)
        MyBase.New
        Me.ReturnJEItemPricingCalcsResult = ReturnJEItemPricingCalcsResult
        Me.ReturnValue = ReturnValue
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerKeyByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetCustomerKeyByIDRequest
    
    ''' <summary>
    ''' A Nothing ID is still sent as a nil element because of IsNullable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CustomerID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerID As String)
        MyBase.New
        Me.CustomerID = CustomerID
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerKeyByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetCustomerKeyByIDResponse
    
    ''' <summary>
    ''' An Integer result: if the reply omits the element, the field stays 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetCustomerKeyByIDResult As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetCustomerKeyByIDResult As Integer)
        MyBase.New
        Me.GetCustomerKeyByIDResult = GetCustomerKeyByIDResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class Mas500ServiceClient
    Inherits System.ServiceModel.ClientBase(Of ZenmeVo.MAS500wcf.IMas500Service)
    Implements ZenmeVo.MAS500wcf.IMas500Service
    
    ''' <summary>
    ''' Uses the one client endpoint in configuration whose contract matches the interface's
    ''' ConfigurationName; ClientBase throws if there is none, or more than one, to choose from.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the endpoint element with this name from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Reads the named endpoint from configuration but replaces its address with the given URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as above, with the address given as an EndpointAddress object rather than a string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from the given binding and address, without reading
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Message-level form: the request object goes out as is through the base class Channel, which
    ''' ClientBase opens on first use. Once that channel faults, later calls on this instance fail.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemPrice(ByVal request As ZenmeVo.MAS500wcf.GetItemPriceRequest) As ZenmeVo.MAS500wcf.GetItemPriceResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetItemPrice
        Return MyBase.Channel.GetItemPrice(request)
    End Function
    
    ''' <summary>
    ''' Plain form: copies the arguments into a new request, calls the message-level member through
    ''' the interface and returns only the result field, hiding the wrapper types from callers.
    ''' </summary>
    Public Function GetItemPrice(ByVal CompanyID As String, ByVal ItemID As String) As ZenmeVo.MAS500wcf.MASDataSet
        Dim inValue As ZenmeVo.MAS500wcf.GetItemPriceRequest = New ZenmeVo.MAS500wcf.GetItemPriceRequest()
        inValue.CompanyID = CompanyID
        inValue.ItemID = ItemID
        ' Calling through the interface reaches whichever method implements the operation,
        ' whatever its name; the two prefixed implementations further down depend on this.
        Dim retVal As ZenmeVo.MAS500wcf.GetItemPriceResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetItemPrice(inValue)
        Return retVal.GetItemPriceResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLeadDate(ByVal request As ZenmeVo.MAS500wcf.GetLeadDateRequest) As ZenmeVo.MAS500wcf.GetLeadDateResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetLeadDate
        Return MyBase.Channel.GetLeadDate(request)
    End Function
    
    ''' <summary>
    ''' Returns the Date directly. The fourth argument fills the Oty element.
    ''' </summary>
    Public Function GetLeadDate(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Oty As Integer) As Date
        Dim inValue As ZenmeVo.MAS500wcf.GetLeadDateRequest = New ZenmeVo.MAS500wcf.GetLeadDateRequest()
        inValue.CompanyID = CompanyID
        inValue.Itemid = Itemid
        inValue.WarehouseID = WarehouseID
        inValue.Oty = Oty
        Dim retVal As ZenmeVo.MAS500wcf.GetLeadDateResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetLeadDate(inValue)
        Return retVal.GetLeadDateResult
    End Function
    
    ''' <summary>
    ''' Message-level form of the lead-date's neighbour operation; EditorBrowsable Advanced keeps it
    ''' out of everyday IntelliSense lists, which points callers to the plain overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemInfo(ByVal request As ZenmeVo.MAS500wcf.GetItemInfoRequest) As ZenmeVo.MAS500wcf.GetItemInfoResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetItemInfo
        Return MyBase.Channel.GetItemInfo(request)
    End Function
    
    ''' <summary>
    ''' Packs the four arguments into the request in element order and returns the reply's data set.
    ''' </summary>
    Public Function GetItemInfo(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Qty As Integer) As ZenmeVo.MAS500wcf.MASDataSet
        Dim inValue As ZenmeVo.MAS500wcf.GetItemInfoRequest = New ZenmeVo.MAS500wcf.GetItemInfoRequest()
        inValue.CompanyID = CompanyID
        inValue.Itemid = Itemid
        inValue.WarehouseID = WarehouseID
        inValue.Qty = Qty
        Dim retVal As ZenmeVo.MAS500wcf.GetItemInfoResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetItemInfo(inValue)
        Return retVal.GetItemInfoResult
    End Function
    
    ''' <summary>
    ''' Passes the inventory-level request unchanged to the shared channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetInventoryLevelforItem(ByVal request As ZenmeVo.MAS500wcf.GetInventoryLevelforItemRequest) As ZenmeVo.MAS500wcf.GetInventoryLevelforItemResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetInventoryLevelforItem
        Return MyBase.Channel.GetInventoryLevelforItem(request)
    End Function
    
    ''' <summary>
    ''' Same argument set as GetItemInfo, but a different request type and wrapper, so the service
    ''' runs a different operation.
    ''' </summary>
    Public Function GetInventoryLevelforItem(ByVal CompanyID As String, ByVal Itemid As String, ByVal WarehouseID As Integer, ByVal Qty As Integer) As ZenmeVo.MAS500wcf.MASDataSet
        Dim inValue As ZenmeVo.MAS500wcf.GetInventoryLevelforItemRequest = New ZenmeVo.MAS500wcf.GetInventoryLevelforItemRequest()
        inValue.CompanyID = CompanyID
        inValue.Itemid = Itemid
        inValue.WarehouseID = WarehouseID
        inValue.Qty = Qty
        Dim retVal As ZenmeVo.MAS500wcf.GetInventoryLevelforItemResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetInventoryLevelforItem(inValue)
        Return retVal.GetInventoryLevelforItemResult
    End Function
    
    ''' <summary>
    ''' Implements the multi-item operation under a prefixed name, which leaves the plain name for
    ''' the DataSet overload below; outside code reaches this member mainly through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MAS500wcf_IMas500Service_GetInventoryLevelforMultipleItems(ByVal request As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsRequest) As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetInventoryLevelforMultipleItems
        Return MyBase.Channel.GetInventoryLevelforMultipleItems(request)
    End Function
    
    ''' <summary>
    ''' Puts the caller's DataSet into the request without copying it, then returns the reply's data
    ''' set.
    ''' </summary>
    Public Function GetInventoryLevelforMultipleItems(ByVal Items As System.Data.DataSet) As ZenmeVo.MAS500wcf.MASDataSet
        Dim inValue As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsRequest = New ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsRequest()
        inValue.Items = Items
        Dim retVal As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetInventoryLevelforMultipleItems(inValue)
        Return retVal.GetInventoryLevelforMultipleItemsResult
    End Function
    
    ''' <summary>
    ''' Sends the pricing request as is; the response carries both the price and the status number.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ReturnJEItemPricingCalcs(ByVal request As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsRequest) As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsResponse Implements ZenmeVo.MAS500wcf.IMas500Service.ReturnJEItemPricingCalcs
        Return MyBase.Channel.ReturnJEItemPricingCalcs(request)
    End Function
    
    ''' <summary>
    ''' Returns the price and also updates ReturnValue. For example, if the variable holds 0 before
    ''' the call and the reply carries 12.5 and 3, the function returns 12.5 and the caller's
    ''' variable becomes 3.
    ''' </summary>
    Public Function ReturnJEItemPricingCalcs(ByVal WhseKey As Integer, ByVal ItemKey As Integer, ByVal CustKey As Integer, ByVal ReqUOMKey As Integer, ByVal Quantity As Double, ByVal CompanyID As String, ByVal PricingDate As Date, ByRef ReturnValue As Integer) As Double
        Dim inValue As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsRequest = New ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsRequest()
        inValue.WhseKey = WhseKey
        inValue.ItemKey = ItemKey
        inValue.CustKey = CustKey
        inValue.ReqUOMKey = ReqUOMKey
        inValue.Quantity = Quantity
        inValue.CompanyID = CompanyID
        inValue.PricingDate = PricingDate
        ' The caller's current value is sent, so whatever the variable held before the call
        ' reaches the service.
        inValue.ReturnValue = ReturnValue
        Dim retVal As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).ReturnJEItemPricingCalcs(inValue)
        ' Assigned only after a reply arrives; if the call throws, the caller's variable keeps its
        ' old value.
        ReturnValue = retVal.ReturnValue
        Return retVal.ReturnJEItemPricingCalcsResult
    End Function
    
    ''' <summary>
    ''' Prefixed like the multi-item method, so the plain name GetCustomerKeyByID is left for the
    ''' string overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MAS500wcf_IMas500Service_GetCustomerKeyByID(ByVal request As ZenmeVo.MAS500wcf.GetCustomerKeyByIDRequest) As ZenmeVo.MAS500wcf.GetCustomerKeyByIDResponse Implements ZenmeVo.MAS500wcf.IMas500Service.GetCustomerKeyByID
        Return MyBase.Channel.GetCustomerKeyByID(request)
    End Function
    
    ''' <summary>
    ''' Turns a customer ID string into the Integer key returned by the service, going through the
    ''' interface to the prefixed implementation.
    ''' </summary>
    Public Function GetCustomerKeyByID(ByVal CustomerID As String) As Integer
        Dim inValue As ZenmeVo.MAS500wcf.GetCustomerKeyByIDRequest = New ZenmeVo.MAS500wcf.GetCustomerKeyByIDRequest()
        inValue.CustomerID = CustomerID
        Dim retVal As ZenmeVo.MAS500wcf.GetCustomerKeyByIDResponse = CType(Me,ZenmeVo.MAS500wcf.IMas500Service).GetCustomerKeyByID(inValue)
        Return retVal.GetCustomerKeyByIDResult
    End Function
End Class

''' <summary>
''' ConfigurationName is the contract name that a client endpoint in configuration must give for the
''' parameterless and name-taking constructors to bind to it.
''' </summary>
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MAS500wcf.IMas500Service"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Interface IMas500Service
    
    ''' <summary>
    ''' Action and ReplyAction are the SOAP action values sent with the request and expected on the
    ''' reply. XmlSerializerFormat makes this operation use XmlSerializer, which is why the message
    ''' fields carry XmlElement attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetItemPrice", ReplyAction:="http://tempuri.org/IMas500Service/GetItemPriceResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetItemPrice(ByVal request As ZenmeVo.MAS500wcf.GetItemPriceRequest) As ZenmeVo.MAS500wcf.GetItemPriceResponse
    
    ''' <summary>
    ''' Every operation here is request-reply: each returns its response type, and the call blocks
    ''' until a reply or a failure arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetLeadDate", ReplyAction:="http://tempuri.org/IMas500Service/GetLeadDateResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetLeadDate(ByVal request As ZenmeVo.MAS500wcf.GetLeadDateRequest) As ZenmeVo.MAS500wcf.GetLeadDateResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetItemInfo", ReplyAction:="http://tempuri.org/IMas500Service/GetItemInfoResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetItemInfo(ByVal request As ZenmeVo.MAS500wcf.GetItemInfoRequest) As ZenmeVo.MAS500wcf.GetItemInfoResponse
    
    ''' <summary>
    ''' The inventory-level action differs from the item-info action, though both requests carry the
    ''' same fields.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetInventoryLevelforItem", ReplyAction:="http://tempuri.org/IMas500Service/GetInventoryLevelforItemResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetInventoryLevelforItem(ByVal request As ZenmeVo.MAS500wcf.GetInventoryLevelforItemRequest) As ZenmeVo.MAS500wcf.GetInventoryLevelforItemResponse
    
    ''' <summary>
    ''' The interface member keeps the plain name even though the proxy implements it under a
    ''' prefixed one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetInventoryLevelforMultipleItems", ReplyAction:="http://tempuri.org/IMas500Service/GetInventoryLevelforMultipleItemsResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetInventoryLevelforMultipleItems(ByVal request As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsRequest) As ZenmeVo.MAS500wcf.GetInventoryLevelforMultipleItemsResponse
    
    ''' <summary>
    ''' The reply action names the response wrapper, matching the response class's WrapperName.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/ReturnJEItemPricingCalcs", ReplyAction:="http://tempuri.org/IMas500Service/ReturnJEItemPricingCalcsResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function ReturnJEItemPricingCalcs(ByVal request As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsRequest) As ZenmeVo.MAS500wcf.ReturnJEItemPricingCalcsResponse
    
    ''' <summary>
    ''' The service matches incoming calls on these Action values, so an Action string here must
    ''' change only together with the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMas500Service/GetCustomerKeyByID", ReplyAction:="http://tempuri.org/IMas500Service/GetCustomerKeyByIDResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute()>  _
    Function GetCustomerKeyByID(ByVal request As ZenmeVo.MAS500wcf.GetCustomerKeyByIDRequest) As ZenmeVo.MAS500wcf.GetCustomerKeyByIDResponse
End Interface
