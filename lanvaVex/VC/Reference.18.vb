' Defines wrapped SOAP message contracts for a WCF endpoint: each Request class carries the
' parameters of one operation, and each Response class carries what comes back. WCF writes an
' instance as a wrapper element named by the class's WrapperName, with one child element per
' MessageBodyMember field. Each child is named after its field, ordered by its Order value, and
' all share the same XML namespace. The classes share no state and run no logic beyond storing
' constructor arguments. Callers either set fields one by one after the parameterless constructor
' or pass every value to the full constructor.
Option Strict On
Option Explicit On


Namespace VC
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssociateCustomerTickets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssociateCustomerTicketsRequest
        
        ''' <summary>
        ''' On the wire, the AssociateCustomerTickets wrapper holds userid (Order 0), then ticketIDs
        ''' (Order 1), then CustomerID (Order 2). Element names come from the field names exactly as
        ''' spelled. Renaming a field, or only changing its case, say userid to userId, changes the
        ''' XML the other endpoint must match, even though VB itself treats identifiers as
        ''' case-insensitive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        ''' <summary>
        ''' An array body member, so it can hold Nothing, an empty array or a filled one. Nothing
        ''' and an empty array are different values and are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketIDs() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Leaves userid and CustomerID at 0 and ticketIDs at Nothing. Nothing here checks the
        ''' fields before sending, so a caller using this constructor must set every field it needs.
        ''' DebuggerStepThrough on the class makes the debugger step over these constructors rather
        ''' than into them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores each argument as given. ticketIDs keeps the caller's array reference rather than
        ''' a copy, so changing that array's elements before the message is sent changes what gets
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketIDs() As Integer, ByVal CustomerID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketIDs = ticketIDs
            Me.CustomerID = CustomerID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssociateCustomerTicketsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssociateCustomerTicketsResponse
        
        ''' <summary>
        ''' The one result element sits at Order 0 inside the AssociateCustomerTicketsResponse
        ''' wrapper. After the parameterless constructor it is False, so it becomes True only when
        ''' deserialized or set explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AssociateCustomerTicketsResult As Boolean
        
        ''' <summary>
        ''' Partial lets another file add members to this class without editing these declarations,
        ''' as long as it does not change the attributed fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AssociateCustomerTicketsResult As Boolean)
            MyBase.New
            Me.AssociateCustomerTicketsResult = AssociateCustomerTicketsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VoidTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VoidTicketRequest
        
        ''' <summary>
        ''' Three Integer members in the order userid, ticketid, reasonid. All three share one type,
        ''' so swapping arguments in the three-argument constructor compiles without error; call
        ''' sites must keep this order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public reasonid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New VoidTicketRequest(5, 120, 3) sets userid 5, ticketid 120 and reasonid
        ''' 3, and they are written in that same order.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketid As Integer, ByVal reasonid As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketid = ticketid
            Me.reasonid = reasonid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VoidTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VoidTicketResponse
        
        ''' <summary>
        ''' Boolean result at Order 0 inside the VoidTicketResponse wrapper; False until
        ''' deserialized or set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VoidTicketResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VoidTicketResult As Boolean)
            MyBase.New
            Me.VoidTicketResult = VoidTicketResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRecentTicketsForCustomer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRecentTicketsForCustomerRequest
        
        ''' <summary>
        ''' customerID here differs in case from CustomerID in AssociateCustomerTicketsRequest. Each
        ''' contract's element names are independent, so copy the exact spelling from the matching
        ''' contract when adding or renaming members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public customerID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer, ByVal customerID As Integer)
            MyBase.New
            Me.userid = userid
            Me.customerID = customerID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRecentTicketsForCustomerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRecentTicketsForCustomerResponse
        
        ''' <summary>
        ''' An array of wsTrialTicket, whose own element layout is defined by that type rather than
        ''' here. The field can be Nothing or an empty array, so test for both before indexing or
        ''' looping over it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetRecentTicketsForCustomerResult() As wsTrialTicket
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRecentTicketsForCustomerResult() As wsTrialTicket)
            MyBase.New
            Me.GetRecentTicketsForCustomerResult = GetRecentTicketsForCustomerResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTicketMenuItems", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTicketMenuItemsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        ''' <summary>
        ''' Spelled ticketID, unlike ticketid in VoidTicketRequest and ticketId in
        ''' GetVoidedTicketItemsRequest, so each request writes a different element name for what it
        ''' calls a ticket.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTicketMenuItemsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTicketMenuItemsResponse
        
        ''' <summary>
        ''' An array of wsMenuItem returned at Order 0; like the other array results it may arrive
        ''' as Nothing as well as empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetTicketMenuItemsResult() As wsMenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTicketMenuItemsResult() As wsMenuItem)
            MyBase.New
            Me.GetTicketMenuItemsResult = GetTicketMenuItemsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketHeaders", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketHeadersRequest
        
        ''' <summary>
        ''' The range bounds travel as plain strings, so the type enforces no date format. Whatever
        ''' text is assigned is sent as is, and an unparseable value can only be rejected, if at
        ''' all, by the receiving side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtStart As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public dtEnd As String
        
        ''' <summary>
        ''' Integer at Order 2, after the two strings. The prefix is part of the element name, so it
        ''' must stay lUserID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public lUserID As Integer
        
        ''' <summary>
        ''' The two Booleans at Order 3 and Order 4 are adjacent and of the same type, so the
        ''' constructor accepts them swapped without complaint.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public bRealHours As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public bAllUsers As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values 0 to 4. For example, New
        ''' getTicketHeadersRequest(a, b, 7, True, False) sets lUserID 7, bRealHours True and
        ''' bAllUsers False.
        ''' </summary>
        Public Sub New(ByVal dtStart As String, ByVal dtEnd As String, ByVal lUserID As Integer, ByVal bRealHours As Boolean, ByVal bAllUsers As Boolean)
            MyBase.New
            Me.dtStart = dtStart
            Me.dtEnd = dtEnd
            Me.lUserID = lUserID
            Me.bRealHours = bRealHours
            Me.bAllUsers = bAllUsers
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketHeadersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketHeadersResponse
        
        ''' <summary>
        ''' A single TicketCollection object rather than an array; its contents are defined by that
        ''' type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTicketHeadersResult As TicketCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTicketHeadersResult As TicketCollection)
            MyBase.New
            Me.getTicketHeadersResult = getTicketHeadersResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketContents", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketContentsRequest
        
        ''' <summary>
        ''' lTicketID at Order 0 and uncached at Order 1. As in every constructor in this file, the
        ''' constructor's parameter order matches the Order values of the fields it sets.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public lTicketID As Integer
        
        ''' <summary>
        ''' Defaults to False after the parameterless constructor, so a caller wanting True must set
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public uncached As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lTicketID As Integer, ByVal uncached As Boolean)
            MyBase.New
            Me.lTicketID = lTicketID
            Me.uncached = uncached
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketContentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketContentsResponse
        
        ''' <summary>
        ''' Holds a TicketList, a different type from the TicketCollection returned in
        ''' getTicketHeadersResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTicketContentsResult As TicketList
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTicketContentsResult As TicketList)
            MyBase.New
            Me.getTicketContentsResult = getTicketContentsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="doPostalLookupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class doPostalLookupResponse
        
        ''' <summary>
        ''' The outer class and the postalLookupResponse type are separate types. The payload is
        ''' reached through doPostalLookupResult, not through this object itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public doPostalLookupResult As postalLookupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doPostalLookupResult As postalLookupResponse)
            MyBase.New
            Me.doPostalLookupResult = doPostalLookupResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProviderSettings", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProviderSettingsRequest
        
        ''' <summary>
        ''' One String body member at Order 0, left Nothing by the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public settingsName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal settingsName As String)
            MyBase.New
            Me.settingsName = settingsName
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllScreenCatSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllScreenCatSetsRequest
        
        ''' <summary>
        ''' No body members, so the request body is only the empty GetAllScreenCatSets wrapper
        ''' element. Both constructors of the other request classes reduce to this one when there is
        ''' nothing to pass.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllScreenCatSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllScreenCatSetsResponse
        
        ''' <summary>
        ''' Result is one CategorySetCollection object at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllScreenCatSetsResult As CategorySetCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllScreenCatSetsResult As CategorySetCollection)
            MyBase.New
            Me.GetAllScreenCatSetsResult = GetAllScreenCatSetsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVoidedTicketItems", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVoidedTicketItemsRequest
        
        ''' <summary>
        ''' Spelled ticketId, which is the element name this contract writes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ticketId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ticketId As Integer)
            MyBase.New
            Me.ticketId = ticketId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVoidedTicketItemsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVoidedTicketItemsResponse
        
        ''' <summary>
        ''' An array of wsTicketItemVoid. An empty array and Nothing are distinct results, and
        ''' callers should handle both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetVoidedTicketItemsResult() As wsTicketItemVoid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVoidedTicketItemsResult() As wsTicketItemVoid)
            MyBase.New
            Me.GetVoidedTicketItemsResult = GetVoidedTicketItemsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DisableServicebusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DisableServicebusResponse
        
        ''' <summary>
        ''' Boolean result at Order 0 in the DisableServicebusResponse wrapper; False until
        ''' deserialized or set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DisableServicebusResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DisableServicebusResult As Boolean)
            MyBase.New
            Me.DisableServicebusResult = DisableServicebusResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FinalizeTipCard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class FinalizeTipCardRequest
        
        ''' <summary>
        ''' Integer at Order 0, followed by two Decimal amounts. Decimal keeps base-ten values such
        ''' as 12.30 exact, where a binary Double could round them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public preAuthTransactionId As Integer
        
        ''' <summary>
        ''' The base amount and the tip travel as separate elements at Order 1 and Order 2, and
        ''' nothing here adds them. For 12.30 plus 2.00, the message carries 12.30 and 2.00, not
        ''' 14.30.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public transactionAmountWithoutTip As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public tipAmount As Decimal
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Decimal parameters are adjacent, so passing the tip first still compiles; keep
        ''' the declared order of base amount, then tip.
        ''' </summary>
        Public Sub New(ByVal preAuthTransactionId As Integer, ByVal transactionAmountWithoutTip As Decimal, ByVal tipAmount As Decimal)
            MyBase.New
            Me.preAuthTransactionId = preAuthTransactionId
            Me.transactionAmountWithoutTip = transactionAmountWithoutTip
            Me.tipAmount = tipAmount
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FinalizeTipCardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class FinalizeTipCardResponse
        
        ''' <summary>
        ''' Uses the same wsCardTransactionResult type as AddCardTransactionResponse, so code
        ''' reading either result can share handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FinalizeTipCardResult As wsCardTransactionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FinalizeTipCardResult As wsCardTransactionResult)
            MyBase.New
            Me.FinalizeTipCardResult = FinalizeTipCardResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCardTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCardTransactionRequest
        
        ''' <summary>
        ''' ticketID at Order 0 comes before userID at Order 1. That is the reverse of
        ''' VoidTicketRequest, where the user comes first, because order is set per contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ticketID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userID As Integer
        
        ''' <summary>
        ''' The constructor stores the caller's wsCardTransaction reference, not a copy, so later
        ''' changes to that object before sending are serialized too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public theCardTransaction As wsCardTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ticketID As Integer, ByVal userID As Integer, ByVal theCardTransaction As wsCardTransaction)
            MyBase.New
            Me.ticketID = ticketID
            Me.userID = userID
            Me.theCardTransaction = theCardTransaction
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCardTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCardTransactionResponse
        
        ''' <summary>
        ''' Two body members come back: the result at Order 0 and a wsCardTransaction at Order 1.
        ''' The transaction uses the same element name, theCardTransaction, as in the request, but
        ''' it is read from the reply message, so it is a different object from the one placed in
        ''' the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddCardTransactionResult As wsCardTransactionResult
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public theCardTransaction As wsCardTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0 then Order 1: result first, transaction second.
        ''' </summary>
        Public Sub New(ByVal AddCardTransactionResult As wsCardTransactionResult, ByVal theCardTransaction As wsCardTransaction)
            MyBase.New
            Me.AddCardTransactionResult = AddCardTransactionResult
            Me.theCardTransaction = theCardTransaction
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Login", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoginRequest
        
        ''' <summary>
        ''' userId with a capital I, unlike userid in several other requests; deviceType at Order 1
        ''' is free text of any value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public deviceType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userId As Integer, ByVal deviceType As String)
            MyBase.New
            Me.userId = userId
            Me.deviceType = deviceType
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoginResponse
        
        ''' <summary>
        ''' The result is a String, so its content and meaning are up to the responding side; it is
        ''' Nothing until set or deserialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginResult As String)
            MyBase.New
            Me.LoginResult = LoginResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Logout", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LogoutRequest
        
        ''' <summary>
        ''' A single Integer member at Order 0, spelled userId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userId As Integer)
            MyBase.New
            Me.userId = userId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LogoutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LogoutResponse
        
        ''' <summary>
        ''' String result at Order 0, Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LogoutResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LogoutResult As String)
            MyBase.New
            Me.LogoutResult = LogoutResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicenseIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLicenseIDResponse
        
        ''' <summary>
        ''' String result at Order 0 inside the GetLicenseIDResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetLicenseIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLicenseIDResult As String)
            MyBase.New
            Me.GetLicenseIDResult = GetLicenseIDResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicense", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLicenseRequest
        
        ''' <summary>
        ''' Like GetAllScreenCatSetsRequest, this has no body members, so only the empty GetLicense
        ''' wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicenseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLicenseResponse
        
        ''' <summary>
        ''' Returns one wsLicense object, whose fields are defined by that type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetLicenseResult As wsLicense
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLicenseResult As wsLicense)
            MyBase.New
            Me.GetLicenseResult = GetLicenseResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLocalBrainDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLocalBrainDetailsResponse
        
        ''' <summary>
        ''' A generic Dictionary cannot hold duplicate keys. Reading an absent key through its
        ''' indexer throws KeyNotFoundException, so use TryGetValue or ContainsKey when a key may be
        ''' missing. The field itself may also be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetLocalBrainDetailsResult As System.Collections.Generic.Dictionary(Of String, String)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLocalBrainDetailsResult As System.Collections.Generic.Dictionary(Of String, String))
            MyBase.New
            Me.GetLocalBrainDetailsResult = GetLocalBrainDetailsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Clockout", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ClockoutRequest
        
        ''' <summary>
        ''' Two Integer members at Order 0 and 1. Being the same type, they can be swapped in the
        ''' constructor without a compile error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public clockedOutByUser As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userId As Integer, ByVal clockedOutByUser As Integer)
            MyBase.New
            Me.userId = userId
            Me.clockedOutByUser = clockedOutByUser
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Clockin", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ClockinRequest
        
        ''' <summary>
        ''' Spelled userid here, while ClockoutRequest uses userId. The two contracts write
        ''' different element names for their first member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public jobid As Integer
        
        ''' <summary>
        ''' String at Order 2 after two Integers; the type places no limits on its text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public cashDrawer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userid As Integer, ByVal jobid As Integer, ByVal cashDrawer As String)
            MyBase.New
            Me.userid = userid
            Me.jobid = jobid
            Me.cashDrawer = cashDrawer
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClockinResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ClockinResponse
        
        ''' <summary>
        ''' Boolean result at Order 0 inside the ClockinResponse wrapper; False until deserialized
        ''' or set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ClockinResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ClockinResult As Boolean)
            MyBase.New
            Me.ClockinResult = ClockinResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LicenseHasFeatureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LicenseHasFeatureResponse
        
        ''' <summary>
        ''' Boolean result at Order 0 inside the LicenseHasFeatureResponse wrapper. Like the other
        ''' Boolean results, it reads False after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LicenseHasFeatureResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LicenseHasFeatureResult As Boolean)
            MyBase.New
            Me.LicenseHasFeatureResult = LicenseHasFeatureResult
        End Sub
    End Class
End Namespace
