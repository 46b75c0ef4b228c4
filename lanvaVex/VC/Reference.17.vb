' Defines the wrapped SOAP message bodies that a WCF client sends and receives, one request class
' and one response class per service operation, covering user and schema lookups, cash and receipt
' reports, choice lists, customer addresses and ticket operations. Request classes hold the
' operation's arguments as public fields, and most response classes hold the returned value plus
' any extra values the reply carries back. WCF builds each XML body from these classes: the
' wrapper element comes from WrapperName, each child element is named after its field, and the
' order of children comes from Order. No class shares state with another or calls another; a
' caller fills a request, the channel serializes it, and the reply is read into the matching
' response class. Option Strict rejects implicit narrowing conversions, so a Long or Object
' assigned to one of these Integer fields needs an explicit conversion.
Option Strict On
Option Explicit On


Namespace VC
    
    ''' <summary>
    ''' Because IsWrapped is true, lUserID travels as a child of a GetUserName element in the
    ''' namespace given here, and the service matches the operation by that wrapper name, so
    ''' WrapperName and WrapperNamespace must stay exactly as the service declares them.
    ''' DebuggerStepThrough makes the debugger pass over these constructors when stepping.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserNameRequest
        
        ''' <summary>
        ''' With no Name given, the child element is named after the field, exactly as cased, so
        ''' renaming lUserID changes the XML and the service would no longer match the argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public lUserID As Integer
        
        ''' <summary>
        ''' Leaves lUserID at 0. An Integer has no empty state, so 0 is sent like any other ID if
        ''' the caller forgets to set it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lUserID As Integer)
            MyBase.New
            ' Me. is required because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself and the field would stay 0.
            Me.lUserID = lUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply's single value is read from inside a GetUserNameResponse element, following the
    ''' pattern of the operation name plus Response that every response class here uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserNameResponse
        
        ''' <summary>
        ''' A String field is Nothing when the reply carries no value for it, so callers should test
        ''' for Nothing before using GetUserNameResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUserNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserNameResult As String)
            MyBase.New
            Me.GetUserNameResult = GetUserNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The result is an Integer. If the element is missing from the reply it stays at 0, which a
    ''' caller cannot tell apart from a real 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchemaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSchemaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetSchemaResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSchemaResult As Integer)
            MyBase.New
            Me.GetSchemaResult = GetSchemaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a single String rather than a structured type, so any structure inside it is left to
    ''' the caller to interpret.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialOverviewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialOverviewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialOverviewResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinancialOverviewResult As String)
            MyBase.New
            Me.GetFinancialOverviewResult = GetFinancialOverviewResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the message is only an empty GetCashReconciliation wrapper. The
    ''' wrapper name alone tells the service which operation to run.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashReconciliation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCashReconciliationRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashReconciliationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCashReconciliationResponse
        
        ''' <summary>
        ''' The result is a CashReconciliation object, Nothing if the reply has no such element, so
        ''' check it before reading its members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCashReconciliationResult As CashReconciliation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCashReconciliationResult As CashReconciliation)
            MyBase.New
            Me.GetCashReconciliationResult = GetCashReconciliationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the cash request, this sends only an empty GetReceipts wrapper with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReceipts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReceiptsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReceiptsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReceiptsResponse
        
        ''' <summary>
        ''' The result is one ReceiptsInfo object rather than an array, and it is Nothing until the
        ''' reply fills it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetReceiptsResult As ReceiptsInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReceiptsResult As ReceiptsInfo)
            MyBase.New
            Me.GetReceiptsResult = GetReceiptsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveChoicesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveChoicesResponse
        
        ''' <summary>
        ''' The result is an array of wsChoice. It can be Nothing as well as empty, so callers that
        ''' loop over it should check for Nothing first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetActiveChoicesResult() As wsChoice
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored as given and not copied, so the response and the caller
        ''' share one array.
        ''' </summary>
        Public Sub New(ByVal GetActiveChoicesResult() As wsChoice)
            MyBase.New
            Me.GetActiveChoicesResult = GetActiveChoicesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Two Integer arguments are sent in Order: userid first, then customerID, both inside a
    ''' GetRecentMenuItemsForCustomer element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRecentMenuItemsForCustomer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRecentMenuItemsForCustomerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        ''' <summary>
        ''' Order 1 puts customerID after userid in the XML. Swapping the Order values changes the
        ''' element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public customerID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so swapped arguments still compile. New(5, 12) sends userid
        ''' 5 and customerID 12, while New(12, 5) silently sends the IDs the other way round.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal customerID As Integer)
            MyBase.New
            Me.userid = userid
            Me.customerID = customerID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRecentMenuItemsForCustomerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRecentMenuItemsForCustomerResponse
        
        ''' <summary>
        ''' An array of wsMenuItem. As with the other array results, Nothing and an empty array both
        ''' need handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetRecentMenuItemsForCustomerResult() As wsMenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRecentMenuItemsForCustomerResult() As wsMenuItem)
            MyBase.New
            Me.GetRecentMenuItemsForCustomerResult = GetRecentMenuItemsForCustomerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The address goes out as a Address object at Order 1, after the user ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCustomerAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCustomerAddressRequest
        
        ''' <summary>
        ''' Order 0 makes userid the first child. It is spelled in lowercase, which differs from
        ''' lUserID and user_id in other requests, and each spelling is a separate element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public address As Address
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Address object is stored by reference, so changes made to it after construction but
        ''' before sending are included in the message.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal address As Address)
            MyBase.New
            Me.userid = userid
            Me.address = address
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries two Address values, the result at Order 0 and an address element at Order
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCustomerAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCustomerAddressResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdateCustomerAddressResult As Address
        
        ''' <summary>
        ''' A separate field from UpdateCustomerAddressResult. The reply fills each one
        ''' independently, so they can refer to different objects and either can be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public address As Address
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateCustomerAddressResult As Address, ByVal address As Address)
            MyBase.New
            Me.UpdateCustomerAddressResult = UpdateCustomerAddressResult
            Me.address = address
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as UpdateCustomerAddressRequest, with userid at Order 0 and address at Order 1.
    ''' Only the wrapper name tells the service to deactivate rather than update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeactivateCustomerAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeactivateCustomerAddressRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public address As Address
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer, ByVal address As Address)
            MyBase.New
            Me.userid = userid
            Me.address = address
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so a reply only shows that the call returned; no address data comes
    ''' back to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeactivateCustomerAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeactivateCustomerAddressResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Another argument-free request made of an empty GetActiveChoiceCategories wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveChoiceCategories", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveChoiceCategoriesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveChoiceCategoriesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveChoiceCategoriesResponse
        
        ''' <summary>
        ''' An array of wsChoiceCategory, which is a different element type from the wsChoice array
        ''' returned for active choices.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetActiveChoiceCategoriesResult() As wsChoiceCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetActiveChoiceCategoriesResult() As wsChoiceCategory)
            MyBase.New
            Me.GetActiveChoiceCategoriesResult = GetActiveChoiceCategoriesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketsSince", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTicketsSinceRequest
        
        ''' <summary>
        ''' A Date cannot be Nothing. The empty constructor leaves sinceWhen at Date's minimum
        ''' value, which is still sent, so it should be set before the call. The value's Kind
        ''' (local, UTC or unspecified) affects how the time is written in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sinceWhen As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sinceWhen As Date)
            MyBase.New
            Me.sinceWhen = sinceWhen
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketsSinceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTicketsSinceResponse
        
        ''' <summary>
        ''' An array of wsTicket, the same element type returned by the open-ticket queries, so code
        ''' that handles one list can handle the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTicketsSinceResult() As wsTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTicketsSinceResult() As wsTicket)
            MyBase.New
            Me.getTicketsSinceResult = getTicketsSinceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single sinceWhen argument as getTicketsSinceRequest. The different wrapper name selects
    ''' the variant that includes voided tickets.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketsSinceWithVoided", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTicketsSinceWithVoidedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sinceWhen As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sinceWhen As Date)
            MyBase.New
            Me.sinceWhen = sinceWhen
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketsSinceWithVoidedResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTicketsSinceWithVoidedResponse
        
        ''' <summary>
        ''' Also a wsTicket array, but it is read from a getTicketsSinceWithVoidedResponse wrapper,
        ''' so it cannot be swapped with the plain getTicketsSince reply class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTicketsSinceWithVoidedResult() As wsTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTicketsSinceWithVoidedResult() As wsTicket)
            MyBase.New
            Me.getTicketsSinceWithVoidedResult = getTicketsSinceWithVoidedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The result is the open-ticket list as a wsTicket array, and it may be Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTicketsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getOpenTicketsResult() As wsTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getOpenTicketsResult() As wsTicket)
            MyBase.New
            Me.getOpenTicketsResult = getOpenTicketsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTicketsByUserId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsByUserIdRequest
        
        ''' <summary>
        ''' The user ID element here is lowercase userid, the same spelling the menu-item and
        ''' address requests use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer)
            MyBase.New
            Me.userid = userid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTicketsByUserIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsByUserIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getOpenTicketsByUserIdResult() As wsTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getOpenTicketsByUserIdResult() As wsTicket)
            MyBase.New
            Me.getOpenTicketsByUserIdResult = getOpenTicketsByUserIdResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTicketsByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsByNameRequest
        
        ''' <summary>
        ''' A free-text String argument. It stays Nothing under the empty constructor, and a Nothing
        ''' string is sent without a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public input As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal input As String)
            MyBase.New
            Me.input = input
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTicketsByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsByNameResponse
        
        ''' <summary>
        ''' Returns wsTicket elements like the other open-ticket queries, so results can be merged
        ''' with theirs without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getOpenTicketsByNameResult() As wsTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getOpenTicketsByNameResult() As wsTicket)
            MyBase.New
            Me.getOpenTicketsByNameResult = getOpenTicketsByNameResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="splitTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class splitTicketRequest
        
        ''' <summary>
        ''' The ticket to split is sent first at Order 0, before the list of covers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ticketID As Integer
        
        ''' <summary>
        ''' An Integer array at Order 1, stored by reference by the constructor below, so the caller
        ''' should not modify it until the call finishes. Nothing and an empty array are both
        ''' possible values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public coverIdsToSplit() As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ticketID As Integer, ByVal coverIdsToSplit() As Integer)
            MyBase.New
            Me.ticketID = ticketID
            Me.coverIdsToSplit = coverIdsToSplit
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="splitTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class splitTicketResponse
        
        ''' <summary>
        ''' The element type is Ticket, not the wsTicket used by the listing replies, so split
        ''' results cannot be handled by wsTicket code without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public splitTicketResult() As Ticket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal splitTicketResult() As Ticket)
            MyBase.New
            Me.splitTicketResult = splitTicketResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelPendingTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CancelPendingTicketRequest
        
        ''' <summary>
        ''' Identifies the pending ticket by an Integer ID spelled pendingID, with a capital D.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public pendingID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pendingID As Integer)
            MyBase.New
            Me.pendingID = pendingID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelPendingTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CancelPendingTicketResponse
        
        ''' <summary>
        ''' A Boolean result. If the element is absent it stays False, the same as an explicit False
        ''' from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CancelPendingTicketResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CancelPendingTicketResult As Boolean)
            MyBase.New
            Me.CancelPendingTicketResult = CancelPendingTicketResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketRequest
        
        ''' <summary>
        ''' The pending ID goes first at Order 0, followed by the wsTransaction object at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public pendingID As Integer
        
        ''' <summary>
        ''' Stored by reference. A Nothing value is still a legal assignment here, and whether the
        ''' service accepts a commit without it depends on the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public theTransaction As wsTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pendingID As Integer, ByVal theTransaction As wsTransaction)
            MyBase.New
            Me.pendingID = pendingID
            Me.theTransaction = theTransaction
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketResponse
        
        ''' <summary>
        ''' An Integer result that defaults to 0 if the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CommitPendingTicketResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CommitPendingTicketResult As Integer)
            MyBase.New
            Me.CommitPendingTicketResult = CommitPendingTicketResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicketWithCard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketWithCardRequest
        
        ''' <summary>
        ''' Spelled pendingId with a lowercase d. XML element names are case-sensitive, so this
        ''' differs from pendingID in the other pending-ticket requests and must keep this spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public pendingId As Integer
        
        ''' <summary>
        ''' At Order 1 the card payment is sent as a wsCardTransaction, instead of the wsTransaction
        ''' used by CommitPendingTicketRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public theCardTransaction As wsCardTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pendingId As Integer, ByVal theCardTransaction As wsCardTransaction)
            MyBase.New
            Me.pendingId = pendingId
            Me.theCardTransaction = theCardTransaction
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicketWithCardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketWithCardResponse
        
        ''' <summary>
        ''' A structured wsCommitPendingTicketWithCardResult, not the Integer returned by the other
        ''' commit operations, so callers of the two commit styles read different types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CommitPendingTicketWithCardResult As wsCommitPendingTicketWithCardResult
        
        ''' <summary>
        ''' The reply also returns pendingId at Order 1, after the result. It is read independently
        ''' of the value sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public pendingId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CommitPendingTicketWithCardResult As wsCommitPendingTicketWithCardResult, ByVal pendingId As Integer)
            MyBase.New
            Me.CommitPendingTicketWithCardResult = CommitPendingTicketWithCardResult
            Me.pendingId = pendingId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CloseTicketRequest
        
        ''' <summary>
        ''' The only request here that spells the user ID as user_id. It goes first at Order 0,
        ''' before ticketId at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public user_id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so New(3, 40) sends user_id 3 and ticketId 40, and reversed
        ''' arguments compile without warning.
        ''' </summary>
        Public Sub New(ByVal user_id As Integer, ByVal ticketId As Integer)
            MyBase.New
            Me.user_id = user_id
            Me.ticketId = ticketId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CloseTicketResponse
        
        ''' <summary>
        ''' The reply has no body members, so closing a ticket gives the caller nothing back to
        ''' inspect beyond the call returning.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPendingTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPendingTicketRequest
        
        ''' <summary>
        ''' Uses the same pendingID spelling as CancelPendingTicketRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public pendingID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pendingID As Integer)
            MyBase.New
            Me.pendingID = pendingID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPendingTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPendingTicketResponse
        
        ''' <summary>
        ''' A single Ticket, the same type used in the split-ticket reply rather than wsTicket, and
        ''' Nothing when the reply carries none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetPendingTicketResult As Ticket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPendingTicketResult As Ticket)
            MyBase.New
            Me.GetPendingTicketResult = GetPendingTicketResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicketWithNoTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketWithNoTransactionRequest
        
        ''' <summary>
        ''' Only the pending ID is sent. Unlike the other two commit requests, there is no
        ''' transaction object at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public pendingID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pendingID As Integer)
            MyBase.New
            Me.pendingID = pendingID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CommitPendingTicketWithNoTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CommitPendingTicketWithNoTransactionResponse
        
        ''' <summary>
        ''' An Integer result like CommitPendingTicketResult. An absent element leaves 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CommitPendingTicketWithNoTransactionResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CommitPendingTicketWithNoTransactionResult As Integer)
            MyBase.New
            Me.CommitPendingTicketWithNoTransactionResult = CommitPendingTicketWithNoTransactionResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrialCommit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TrialCommitRequest
        
        ''' <summary>
        ''' The user ID is sent first, followed by the wsTrialTicket at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public theTrial As wsTrialTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer, ByVal theTrial As wsTrialTicket)
            MyBase.New
            Me.userid = userid
            ' The trial ticket is stored by reference, so later changes to it before the call is
            ' sent are included in the message.
            Me.theTrial = theTrial
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrialCommitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TrialCommitResponse
        
        ''' <summary>
        ''' A TrialResponse object rather than a ticket ID, so the reply is read as a structure that
        ''' is Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public TrialCommitResult As TrialResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TrialCommitResult As TrialResponse)
            MyBase.New
            Me.TrialCommitResult = TrialCommitResult
        End Sub
    End Class
End Namespace
