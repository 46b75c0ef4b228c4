' Describes the SOAP message bodies for a set of ticket operations as WCF message contracts, one
' request class and one response class per operation. Each request carries the caller's integer
' identifiers and any extra arguments as public fields, and each response carries a single result
' field. Every class is a wrapped contract, so its XML body is one element named after the
' operation (the response adds "Response"), and the fields sit inside it as child elements in
' ascending Order. A caller fills a request through its positional constructor, or sets the fields
' after the empty one, sends it, and then reads the one result field of the matching response.
Namespace VC

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CancelTransactionResponse

        ''' <summary>
        ''' As the only body member, this field is the single child of the CancelTransactionResponse
        ''' wrapper. The attribute gives no Name, so the element name is the field name itself, and
        ''' renaming the field changes the XML it is matched against.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CancelTransactionResult As lanvaVex.VC.wsTicketChangeResult

        ''' <summary>
        ''' The empty constructor leaves the result field Nothing, so code that reads a response
        ''' built this way must check for Nothing before using it. Because the class is marked
        ''' DebuggerStepThrough, step-into in the debugger skips this constructor and the next one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given result in the field and does nothing else, so a response can be built
        ''' in one expression, for instance as a canned reply in a test.
        ''' </summary>
        Public Sub New(ByVal CancelTransactionResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.CancelTransactionResult = CancelTransactionResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReleaseHeldItems", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReleaseHeldItemsRequest

        ''' <summary>
        ''' Order sets each child's position inside the ReleaseHeldItems element: userId is 0,
        ''' ticketId 1 and the id array 2. Swapping the numbers reorders the XML that is sent, even
        ''' though the field declarations stay in the same order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        ''' <summary>
        ''' An array of ticket item ids, so one request can release several items. Arrays are
        ''' reference types, so the full constructor keeps the caller's array itself, and changing
        ''' its elements before the message is sent changes what the message carries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ticketItemIdsToRelease() As Integer

        ''' <summary>
        ''' After this constructor both ids are 0 and the array is Nothing, and a request built this
        ''' way carries those values unless each field is set before it is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters follow the Order values. New(5, 12, ids) sets userId to 5, ticketId to
        ''' 12, and ticketItemIdsToRelease to the same array object as ids.
        ''' </summary>
        Public Sub New(ByVal userId As Integer, ByVal ticketId As Integer, ByVal ticketItemIdsToRelease() As Integer)
            MyBase.New
            Me.userId = userId
            Me.ticketId = ticketId
            Me.ticketItemIdsToRelease = ticketItemIdsToRelease
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReleaseHeldItemsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReleaseHeldItemsResponse

        ''' <summary>
        ''' The reply to ReleaseHeldItems. Its result uses the same wsTicketChangeResult type as
        ''' most of the other ticket edits here, so one handler can read all of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReleaseHeldItemsResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ReleaseHeldItemsResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.ReleaseHeldItemsResult = ReleaseHeldItemsResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReleaseHeldItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReleaseHeldItemRequest

        ''' <summary>
        ''' This single-item form keeps the same first two members and their order as
        ''' ReleaseHeldItemsRequest. Only the third member differs, and the wrapper name
        ''' ReleaseHeldItem is what tells the two requests apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        ''' <summary>
        ''' A single Integer instead of an array, so this request names exactly one item and cannot
        ''' carry an empty list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ticketItemId As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(5, 12, 33) sets userId to 5, ticketId to 12 and ticketItemId to 33, in the same
        ''' order as the elements.
        ''' </summary>
        Public Sub New(ByVal userId As Integer, ByVal ticketId As Integer, ByVal ticketItemId As Integer)
            MyBase.New
            Me.userId = userId
            Me.ticketId = ticketId
            Me.ticketItemId = ticketItemId
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReleaseHeldItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReleaseHeldItemResponse

        ''' <summary>
        ''' Matched to ReleaseHeldItemRequest only by the wrapper name ReleaseHeldItemResponse,
        ''' which differs from the plural form by one letter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReleaseHeldItemResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ReleaseHeldItemResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.ReleaseHeldItemResult = ReleaseHeldItemResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addTransactionToTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addTransactionToTicketRequest

        ''' <summary>
        ''' The field is spelled userid here, unlike userId in the release and move messages. Since
        ''' each element name comes from its field name, each spelling has to stay exactly as
        ''' written to keep the XML the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        ''' <summary>
        ''' The transaction goes as one nested element at position 2. Its inner fields are laid out
        ''' by the wsTransaction type's own contract, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public transaction As lanvaVex.VC.wsTransaction

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(1, 20, tx) sets userid to 1, ticketID to 20, and transaction to the tx object as the
        ''' third child.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer, ByVal transaction As lanvaVex.VC.wsTransaction)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
            Me.transaction = transaction
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addTransactionToTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addTransactionToTicketResponse

        ''' <summary>
        ''' The result field is named after the operation plus "Result", the same pattern every
        ''' response in this namespace follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addTransactionToTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addTransactionToTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.addTransactionToTicketResult = addTransactionToTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveTaxFromTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RemoveTaxFromTicketRequest

        ''' <summary>
        ''' The tax removal names the ticket and the tax rate by integer id, and the last member
        ''' adds a free-text reason.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public taxRateId As Integer

        ''' <summary>
        ''' This is the only String member of the request, at Order 3. After the empty constructor
        ''' it stays Nothing unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public reason As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(3, 40, 2, "exempt") sets userid to 3, ticketId to 40, taxRateId to 2 and reason to
        ''' "exempt", in element order.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketId As Integer, ByVal taxRateId As Integer, ByVal reason As String)
            MyBase.New
            Me.userid = userid
            Me.ticketId = ticketId
            Me.taxRateId = taxRateId
            Me.reason = reason
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveTaxFromTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RemoveTaxFromTicketResponse

        ''' <summary>
        ''' The reply for tax removal is the common ticket-change result, not a tax-specific type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RemoveTaxFromTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RemoveTaxFromTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.RemoveTaxFromTicketResult = RemoveTaxFromTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTaxToTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddTaxToTicketRequest

        ''' <summary>
        ''' This request has the same first three members and order as RemoveTaxFromTicketRequest
        ''' but no reason, so adding a tax sends only three integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public taxRateId As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(3, 40, 2) is the add-tax counterpart of the removal example, with no fourth
        ''' argument.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketId As Integer, ByVal taxRateId As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketId = ticketId
            Me.taxRateId = taxRateId
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTaxToTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddTaxToTicketResponse

        ''' <summary>
        ''' Shares the wsTicketChangeResult type with the removal reply, so both tax replies can go
        ''' through the same result handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddTaxToTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal AddTaxToTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.AddTaxToTicketResult = AddTaxToTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGratuity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGratuityRequest

        ''' <summary>
        ''' Only the user and ticket ids are sent. No amount or rate member exists, so this request
        ''' cannot state what gratuity to apply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(1, 20) fills both members. With the empty constructor both stay 0.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGratuityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGratuityResponse

        ''' <summary>
        ''' The gratuity reply is the common ticket-change result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddGratuityResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal AddGratuityResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.AddGratuityResult = AddGratuityResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveGratuity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RemoveGratuityRequest

        ''' <summary>
        ''' The members and their order match AddGratuityRequest exactly. On the wire, only the
        ''' wrapper name RemoveGratuity separates a removal from an addition.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes the same arguments as the add-gratuity constructor, so a swapped class name
        ''' compiles without error and sends the opposite operation.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveGratuityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RemoveGratuityResponse

        ''' <summary>
        ''' The reply to RemoveGratuity uses the same result type as the reply to AddGratuity.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RemoveGratuityResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RemoveGratuityResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.RemoveGratuityResult = RemoveGratuityResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addDiscountToTicketRequest

        ''' <summary>
        ''' The ticket-level discount sends the discount type and amount, but no item id, unlike
        ''' addDiscountToItemRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public discountTypeId As Integer

        ''' <summary>
        ''' Decimal holds the amount in base ten, so a value such as 2.50 is stored exactly, without
        ''' the binary rounding a Double could add.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public discountAmount As Decimal

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(7, 101, 4, 2.5D) sets userid to 7, ticketID to 101, discountTypeId to 4 and
        ''' discountAmount to 2.5, and the D suffix keeps the literal a Decimal.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer, ByVal discountTypeId As Integer, ByVal discountAmount As Decimal)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
            Me.discountTypeId = discountTypeId
            Me.discountAmount = discountAmount
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addDiscountToTicketResponse

        ''' <summary>
        ''' Adding a discount returns wsDiscountAddResult instead of wsTicketChangeResult, so
        ''' callers read a different type here than for most other ticket edits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addDiscountToTicketResult As lanvaVex.VC.wsDiscountAddResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addDiscountToTicketResult As lanvaVex.VC.wsDiscountAddResult)
            MyBase.New
            Me.addDiscountToTicketResult = addDiscountToTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addDiscountToItemRequest

        ''' <summary>
        ''' This item-level discount has the same members as the ticket-level request, with
        ''' ticketItemId inserted after the ticket id.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        ''' <summary>
        ''' Inserting ticketItemId at Order 2 moves discountTypeId and discountAmount to 3 and 4,
        ''' one place later than in addDiscountToTicketRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ticketItemId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public discountTypeId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public discountAmount As Decimal

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(7, 101, 55, 4, 2.5D) sets the item id to 55, and the other values land in the same
        ''' members as in the ticket-level example.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer, ByVal ticketItemId As Integer, ByVal discountTypeId As Integer, ByVal discountAmount As Decimal)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
            Me.ticketItemId = ticketItemId
            Me.discountTypeId = discountTypeId
            Me.discountAmount = discountAmount
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addDiscountToItemResponse

        ''' <summary>
        ''' Item and ticket discounts both return wsDiscountAddResult, so the same code can read
        ''' either reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addDiscountToItemResult As lanvaVex.VC.wsDiscountAddResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addDiscountToItemResult As lanvaVex.VC.wsDiscountAddResult)
            MyBase.New
            Me.addDiscountToItemResult = addDiscountToItemResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="removeDiscountFromTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class removeDiscountFromTicketRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        ''' <summary>
        ''' A discount is removed by the id of its instance, not by the type id and amount used to
        ''' add it, so the caller needs that id beforehand.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public discountInstanceID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(7, 101, 9) sets userid to 7, ticketID to 101 and discountInstanceID to 9.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer, ByVal discountInstanceID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
            Me.discountInstanceID = discountInstanceID
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="removeDiscountFromTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class removeDiscountFromTicketResponse

        ''' <summary>
        ''' Removal returns wsDiscountRemoveResult, a third result type, separate from the add and
        ''' ticket-change results.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public removeDiscountFromTicketResult As lanvaVex.VC.wsDiscountRemoveResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal removeDiscountFromTicketResult As lanvaVex.VC.wsDiscountRemoveResult)
            MyBase.New
            Me.removeDiscountFromTicketResult = removeDiscountFromTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="removeDiscountFromItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class removeDiscountFromItemRequest

        ''' <summary>
        ''' This item-level removal has the same members as the ticket-level one, plus ticketItemId
        ''' at Order 2, which moves discountInstanceID to 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ticketItemId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public discountInstanceID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(7, 101, 55, 9) removes discount instance 9 from item 55 of ticket 101 for user 7.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal ticketID As Integer, ByVal ticketItemId As Integer, ByVal discountInstanceID As Integer)
            MyBase.New
            Me.userid = userid
            Me.ticketID = ticketID
            Me.ticketItemId = ticketItemId
            Me.discountInstanceID = discountInstanceID
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="removeDiscountFromItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class removeDiscountFromItemResponse

        ''' <summary>
        ''' Shares wsDiscountRemoveResult with the ticket-level removal reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public removeDiscountFromItemResult As lanvaVex.VC.wsDiscountRemoveResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal removeDiscountFromItemResult As lanvaVex.VC.wsDiscountRemoveResult)
            MyBase.New
            Me.removeDiscountFromItemResult = removeDiscountFromItemResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItemToCover", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MoveItemToCoverRequest

        ''' <summary>
        ''' The move request names the user, the ticket, the item, and the target cover in that
        ''' order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ticketItemId As Integer

        ''' <summary>
        ''' The cover number is sent exactly as given. Nothing in this class checks its range or
        ''' sign, so 0 or a negative value goes through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public coverIndex As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(2, 30, 55, 1) sets userId to 2, ticketId to 30, ticketItemId to 55 and coverIndex to
        ''' 1.
        ''' </summary>
        Public Sub New(ByVal userId As Integer, ByVal ticketId As Integer, ByVal ticketItemId As Integer, ByVal coverIndex As Integer)
            MyBase.New
            Me.userId = userId
            Me.ticketId = ticketId
            Me.ticketItemId = ticketItemId
            Me.coverIndex = coverIndex
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItemToCoverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MoveItemToCoverResponse

        ''' <summary>
        ''' Moving an item returns the common ticket-change result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public MoveItemToCoverResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal MoveItemToCoverResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.MoveItemToCoverResult = MoveItemToCoverResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addItemToTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addItemToTicketRequest

        ''' <summary>
        ''' Here coverIndex comes before the item, at Order 2, while in MoveItemToCoverRequest it is
        ''' the last member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public coverIndex As Integer

        ''' <summary>
        ''' The menu item goes as one nested wsTrialMenuItem element after coverIndex. After the
        ''' empty constructor it is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public trm As lanvaVex.VC.wsTrialMenuItem

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(2, 30, 1, item) adds item to cover 1 of ticket 30 for user 2.
        ''' </summary>
        Public Sub New(ByVal userId As Integer, ByVal ticketId As Integer, ByVal coverIndex As Integer, ByVal trm As lanvaVex.VC.wsTrialMenuItem)
            MyBase.New
            Me.userId = userId
            Me.ticketId = ticketId
            Me.coverIndex = coverIndex
            Me.trm = trm
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addItemToTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addItemToTicketResponse

        ''' <summary>
        ''' Adding one item returns the same result type as adding several, moving items, and the
        ''' tax and gratuity edits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addItemToTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addItemToTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.addItemToTicketResult = addItemToTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addMultipleToTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addMultipleToTicketRequest

        ''' <summary>
        ''' Unlike addItemToTicketRequest, this request has no cover index, so any per-cover
        ''' placement can only come from inside the changes object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ticketId As Integer

        ''' <summary>
        ''' All requested additions travel as one nested wsTrialTicket element instead of one call
        ''' per item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public changes As lanvaVex.VC.wsTrialTicket

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(2, 30, batch) sends the whole batch object as the third child.
        ''' </summary>
        Public Sub New(ByVal userId As Integer, ByVal ticketId As Integer, ByVal changes As lanvaVex.VC.wsTrialTicket)
            MyBase.New
            Me.userId = userId
            Me.ticketId = ticketId
            Me.changes = changes
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addMultipleToTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class addMultipleToTicketResponse

        ''' <summary>
        ''' One result comes back for the whole batch, not one per item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addMultipleToTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addMultipleToTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.addMultipleToTicketResult = addMultipleToTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketRequest

        ''' <summary>
        ''' getTicket sends only this id, with no user id, unlike the change requests above it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(30) asks for ticket 30, and the empty constructor would leave the id at 0.
        ''' </summary>
        Public Sub New(ByVal id As Integer)
            MyBase.New
            Me.id = id
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getTicketResponse

        ''' <summary>
        ''' This reply carries a full wsTicket rather than a change result, which makes it the one
        ''' shown way to fetch a ticket's contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTicketResult As lanvaVex.VC.wsTicket

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getTicketResult As lanvaVex.VC.wsTicket)
            MyBase.New
            Me.getTicketResult = getTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RenameTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RenameTicketRequest

        ''' <summary>
        ''' Rename names the ticket by id, again without a user id, and puts the new name second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer

        ''' <summary>
        ''' The new name is a String and stays Nothing after the empty constructor, and no check on
        ''' length or emptiness is made in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public name As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(30, "Table 4") sets id to 30 and name to "Table 4".
        ''' </summary>
        Public Sub New(ByVal id As Integer, ByVal name As String)
            MyBase.New
            Me.id = id
            Me.name = name
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RenameTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RenameTicketResponse

        ''' <summary>
        ''' Renaming returns the common ticket-change result, even though its request has no user
        ''' id.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RenameTicketResult As lanvaVex.VC.wsTicketChangeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RenameTicketResult As lanvaVex.VC.wsTicketChangeResult)
            MyBase.New
            Me.RenameTicketResult = RenameTicketResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserTicketListForDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserTicketListForDayRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userid As Integer

        ''' <summary>
        ''' The field is a full DateTime, so any time of day the caller includes is kept along with
        ''' the date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public day As Date

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(2, day) pairs user 2 with the given Date value, which is stored as passed.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal day As Date)
            MyBase.New
            Me.userid = userid
            Me.day = day
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserTicketListForDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserTicketListForDayResponse

        ''' <summary>
        ''' The list of tickets comes back as a single TicketList element, not as an array member of
        ''' this response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUserTicketListForDayResult As lanvaVex.VC.TicketList

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetUserTicketListForDayResult As lanvaVex.VC.TicketList)
            MyBase.New
            Me.GetUserTicketListForDayResult = GetUserTicketListForDayResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserJobName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserJobNameRequest

        ''' <summary>
        ''' The user id field is named lUserID here, a third spelling after userid and userId, and
        ''' it becomes the element name as written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public lUserID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(2) sets lUserID to 2, and the empty constructor leaves it 0.
        ''' </summary>
        Public Sub New(ByVal lUserID As Integer)
            MyBase.New
            Me.lUserID = lUserID
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserJobNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserJobNameResponse

        ''' <summary>
        ''' The only response whose result is a plain String. It stays Nothing after the empty
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUserJobNameResult As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given job name text in the result field.
        ''' </summary>
        Public Sub New(ByVal GetUserJobNameResult As String)
            MyBase.New
            Me.GetUserJobNameResult = GetUserJobNameResult
        End Sub
    End Class

End Namespace
