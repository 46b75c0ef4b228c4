' Defines the request and reply message shapes that a WCF client exchanges with one remote
' service. The operations cover an end-of-day lookup, financial exports over a date span, storing,
' reading and deleting extended data keyed by application and object GUIDs, and querying loggable
' events. Each class is a wrapped message contract. Its public fields become child elements, in
' their stated Order, inside one wrapper element whose name and namespace must match what the
' service expects. A request instance is sent, and the paired response class, whose wrapper name
' ends in "Response", carries back at most one result field. Option Strict and Option Explicit
' force declared variables and explicit narrowing conversions throughout.
Option Strict On
Option Explicit On


Namespace VC
    
    ''' <summary>
    ''' Wrapped request for the end-of-day call. The wrapper name, the wrapper namespace and each
    ''' member's Order together fix the XML the service receives. Renaming the class or its fields
    ''' in code does not change the message, but editing these attribute values does.
    ''' DebuggerStepThrough makes the debugger step over the constructors instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EndOfDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EndOfDayRequest
        
        ''' <summary>
        ''' First body element. Order 0 places it before IgnoreTimeofDay inside the wrapper,
        ''' whatever order the fields are declared in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public targetDate As Date
        
        ''' <summary>
        ''' Boolean sent as the second element. This class only carries the flag; how it affects the
        ''' result is decided by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IgnoreTimeofDay As Boolean
        
        ''' <summary>
        ''' Leaves targetDate at Date.MinValue and IgnoreTimeofDay at False. A request sent without
        ''' assigning the fields therefore carries those defaults rather than failing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because the parameters share the field names. Without it, each
        ''' assignment would write a parameter to itself and leave the field at its default.
        ''' </summary>
        Public Sub New(ByVal targetDate As Date, ByVal IgnoreTimeofDay As Boolean)
            MyBase.New
            Me.targetDate = targetDate
            Me.IgnoreTimeofDay = IgnoreTimeofDay
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the end-of-day call. It is matched to the request by its wrapper name, which is the
    ''' request's wrapper name with "Response" appended.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EndOfDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EndOfDayResponse
        
        ''' <summary>
        ''' The only body element, holding the Date that the service returns. On an instance built
        ''' with the parameterless constructor it reads Date.MinValue until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EndOfDayResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given Date as the result, so the reply is complete without a separate field
        ''' assignment.
        ''' </summary>
        Public Sub New(ByVal EndOfDayResult As Date)
            MyBase.New
            Me.EndOfDayResult = EndOfDayResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for gross-sales export rows over a span. The taxes, discounts, auto-gratuities and
    ''' transactions requests below have the same shape, with start at Order 0 and finish at Order
    ''' 1. They stay separate classes because each needs its own wrapper name for its operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialGrossSales", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialGrossSalesRequest
        
        ''' <summary>
        ''' Beginning of the span, sent first. Whether the bound is inclusive is settled by the
        ''' service, not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public start As Date
        
        ''' <summary>
        ''' End of the span, sent second. Nothing here checks that finish is not earlier than start,
        ''' so a reversed range goes out exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public finish As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are positional and both are Date. Passing the end value first silently
        ''' swaps the span, and the compiler cannot catch it.
        ''' </summary>
        Public Sub New(ByVal start As Date, ByVal finish As Date)
            MyBase.New
            Me.start = start
            Me.finish = finish
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the gross-sales rows as an array of the export result type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialGrossSalesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialGrossSalesResponse
        
        ''' <summary>
        ''' Array body element. On an instance built with the parameterless constructor it is
        ''' Nothing, so check for Nothing before looping over it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialGrossSalesResult() As dw_export_financial_gross_salesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy. Later changes to that array's
        ''' elements are visible through this field.
        ''' </summary>
        Public Sub New(ByVal GetFinancialGrossSalesResult() As dw_export_financial_gross_salesResult)
            MyBase.New
            Me.GetFinancialGrossSalesResult = GetFinancialGrossSalesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Taxes counterpart of the gross-sales request. The body shape is identical; only the wrapper
    ''' name, and therefore the operation addressed, differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTaxes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTaxesRequest
        
        ''' <summary>
        ''' Start of the span, serialized first because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public start As Date
        
        ''' <summary>
        ''' End of the span. No ordering check against start is made here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public finish As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keep the argument order start, finish. Swapping two Date arguments compiles cleanly but
        ''' reverses the requested span.
        ''' </summary>
        Public Sub New(ByVal start As Date, ByVal finish As Date)
            MyBase.New
            Me.start = start
            Me.finish = finish
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding the tax export rows for the requested span.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTaxesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTaxesResponse
        
        ''' <summary>
        ''' Array result. It is Nothing until assigned when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialTaxesResult() As dw_export_financial_taxesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so the caller and this message share the same
        ''' elements.
        ''' </summary>
        Public Sub New(ByVal GetFinancialTaxesResult() As dw_export_financial_taxesResult)
            MyBase.New
            Me.GetFinancialTaxesResult = GetFinancialTaxesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Discounts counterpart of the span requests. It has the same two Date members in the same
    ''' order under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialDiscounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialDiscountsRequest
        
        ''' <summary>
        ''' Start of the span, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public start As Date
        
        ''' <summary>
        ''' End of the span, Order 1. A finish earlier than start is not rejected here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public finish As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional Date arguments. The first becomes start and the second becomes finish.
        ''' </summary>
        Public Sub New(ByVal start As Date, ByVal finish As Date)
            MyBase.New
            Me.start = start
            Me.finish = finish
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding discount export rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialDiscountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialDiscountsResponse
        
        ''' <summary>
        ''' Array result. Guard against Nothing before reading it, because the default constructor
        ''' leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialDiscountsResult() As dw_export_financial_discountsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array by reference. No defensive copy is made.
        ''' </summary>
        Public Sub New(ByVal GetFinancialDiscountsResult() As dw_export_financial_discountsResult)
            MyBase.New
            Me.GetFinancialDiscountsResult = GetFinancialDiscountsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Auto-gratuities counterpart of the span requests, with the same start and finish layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialAutoGratuities", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialAutoGratuitiesRequest
        
        ''' <summary>
        ''' Start of the span, sent first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public start As Date
        
        ''' <summary>
        ''' End of the span, sent second. No range validation occurs in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public finish As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Date, so only their position distinguishes start from finish.
        ''' </summary>
        Public Sub New(ByVal start As Date, ByVal finish As Date)
            MyBase.New
            Me.start = start
            Me.finish = finish
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose rows use the auto-gratuities export result type, not a financial-prefixed name
    ''' like the other span replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialAutoGratuitiesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialAutoGratuitiesResponse
        
        ''' <summary>
        ''' Array result. It is Nothing on a default-constructed instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialAutoGratuitiesResult() As dw_export_auto_gratuitiesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shares the caller's array rather than copying it.
        ''' </summary>
        Public Sub New(ByVal GetFinancialAutoGratuitiesResult() As dw_export_auto_gratuitiesResult)
            MyBase.New
            Me.GetFinancialAutoGratuitiesResult = GetFinancialAutoGratuitiesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Transactions counterpart of the span requests. Its wrapper name is what routes it to the
    ''' transactions operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTransactions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTransactionsRequest
        
        ''' <summary>
        ''' Start of the span, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public start As Date
        
        ''' <summary>
        ''' End of the span, Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public finish As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same positional rule as the other span requests: start first, then finish.
        ''' </summary>
        Public Sub New(ByVal start As Date, ByVal finish As Date)
            MyBase.New
            Me.start = start
            Me.finish = finish
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding transaction export rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTransactionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTransactionsResponse
        
        ''' <summary>
        ''' Array result. Check for Nothing before iterating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialTransactionsResult() As dw_export_financial_transactionsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so later edits to its elements show through this
        ''' field.
        ''' </summary>
        Public Sub New(ByVal GetFinancialTransactionsResult() As dw_export_financial_transactionsResult)
            MyBase.New
            Me.GetFinancialTransactionsResult = GetFinancialTransactionsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request to delete extended data for one object within an application. Both keys are GUIDs,
    ''' sent app key first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforObject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforObjectRequest
        
        ''' <summary>
        ''' Application key, Order 0. Guid is a value type, so it is never Nothing; unassigned, it
        ''' holds Guid's default value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, Order 1. Like appKey, it holds the Guid default value if never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two Guid arguments of the same type. Swapping them compiles but addresses a different
        ''' key pair.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no body members. The message is just the empty wrapper element, so receiving it
    ''' without a fault is the only confirmation the caller gets.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforObjectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforObjectResponse
        
        ''' <summary>
        ''' The only constructor, since there are no fields to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Narrower delete that adds a string sub-key to the app and object keys, sent as the third
    ''' body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforObjectwithSubkey", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforObjectwithSubkeyRequest
        
        ''' <summary>
        ''' Application key, first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        ''' <summary>
        ''' Sub-key, third element. Unlike the GUIDs, a String can be Nothing, and this class does
        ''' not prevent sending it that way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public subKey As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three keys in their wire order: app key, object key, sub-key.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid, ByVal subKey As String)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
            Me.subKey = subKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to the sub-key delete. Its wrapper element alone signals completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforObjectwithSubkeyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforObjectwithSubkeyResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Broadest delete, scoped only by the application key, with a single body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforApp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforAppRequest
        
        ''' <summary>
        ''' The application key, and the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the sole field.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid)
            MyBase.New
            Me.appKey = appKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to the app-wide delete. It carries no count or status.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteExtendedDataforAppResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteExtendedDataforAppResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for all extended data belonging to one application.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforApp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforAppRequest
        
        ''' <summary>
        ''' The application key whose data is requested.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the sole field.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid)
            MyBase.New
            Me.appKey = appKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the app-wide read, returning an array of ExtendedData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforAppResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforAppResponse
        
        ''' <summary>
        ''' Array result. It is Nothing until filled, so guard before iterating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExtendedDataforAppResult() As ExtendedData
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal GetExtendedDataforAppResult() As ExtendedData)
            MyBase.New
            Me.GetExtendedDataforAppResult = GetExtendedDataforAppResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the extended data of one object. Its keys come in the same order as the matching
    ''' delete request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforObject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforObjectRequest
        
        ''' <summary>
        ''' Application key, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' App key first, object key second. Both are Guid, so the compiler cannot flag a swap.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply returning an array of ExtendedData for the object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforObjectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforObjectResponse
        
        ''' <summary>
        ''' Array result. It is Nothing on a default-constructed instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExtendedDataforObjectResult() As ExtendedData
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal GetExtendedDataforObjectResult() As ExtendedData)
            MyBase.New
            Me.GetExtendedDataforObjectResult = GetExtendedDataforObjectResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for one object's data under a specific sub-key. It uses the same three-key layout as
    ''' the sub-key delete.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforObjectwithSubkey", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforObjectwithSubkeyRequest
        
        ''' <summary>
        ''' Application key, first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        ''' <summary>
        ''' Sub-key string, third element. It may be Nothing, since no check is made here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public subKey As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the three keys in wire order.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid, ByVal subKey As String)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
            Me.subKey = subKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose result is a single ExtendedData rather than an array, unlike the app-wide and
    ''' per-object reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtendedDataforObjectwithSubkeyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtendedDataforObjectwithSubkeyResponse
        
        ''' <summary>
        ''' Single result. It is Nothing until assigned, so check before dereferencing it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExtendedDataforObjectwithSubkeyResult As ExtendedData
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given object reference directly.
        ''' </summary>
        Public Sub New(ByVal GetExtendedDataforObjectwithSubkeyResult As ExtendedData)
            MyBase.New
            Me.GetExtendedDataforObjectwithSubkeyResult = GetExtendedDataforObjectwithSubkeyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Store request that sends a whole ExtendedData object with the app key. No separate objectKey
    ''' or subKey member is sent, unlike the Bytes, String and XML variants below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataRequest
        
        ''' <summary>
        ''' Application key, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' The data object, Order 1. It is held by reference, so changes made to it before the send
        ''' are reflected in what is serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public data As ExtendedData
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the key and the data reference in wire order.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal data As ExtendedData)
            MyBase.New
            Me.appKey = appKey
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to StoreExtendedData. Only the wrapper element comes back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Store variant that addresses the data by app key, object key and sub-key, and sends raw
    ''' bytes as the fourth element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataBytes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataBytesRequest
        
        ''' <summary>
        ''' Application key, first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        ''' <summary>
        ''' Sub-key, third element. It may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public subKey As String
        
        ''' <summary>
        ''' Byte payload, fourth element. The array is referenced, not copied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public data() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all four members in wire order. The data array is shared with the caller, so
        ''' mutating it before the send changes the payload.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid, ByVal subKey As String, ByVal data() As Byte)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
            Me.subKey = subKey
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to the byte store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataBytesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataBytesResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Store variant identical in keys to the byte form but carrying a String payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataStringRequest
        
        ''' <summary>
        ''' Application key, first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        ''' <summary>
        ''' Sub-key, third element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public subKey As String
        
        ''' <summary>
        ''' String payload, fourth element. This class does not distinguish Nothing from text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public data As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two adjacent String parameters, subKey then data. Swapping them compiles but stores the
        ''' wrong value under the wrong sub-key.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid, ByVal subKey As String, ByVal data As String)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
            Me.subKey = subKey
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to the string store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataStringResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Store variant whose payload is an XML element instead of bytes or text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataXMLRequest
        
        ''' <summary>
        ''' Application key, first element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public appKey As System.Guid
        
        ''' <summary>
        ''' Object key, second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public objectKey As System.Guid
        
        ''' <summary>
        ''' Sub-key, third element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public subKey As String
        
        ''' <summary>
        ''' XElement payload, fourth element. It is a reference, so edits to the element before the
        ''' send alter the serialized content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public data As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the keys and the element reference in wire order.
        ''' </summary>
        Public Sub New(ByVal appKey As System.Guid, ByVal objectKey As System.Guid, ByVal subKey As String, ByVal data As System.Xml.Linq.XElement)
            MyBase.New
            Me.appKey = appKey
            Me.objectKey = objectKey
            Me.subKey = subKey
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to the XML store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StoreExtendedDataXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StoreExtendedDataXMLResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with no body members. The call is identified by its wrapper element alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEvents", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsRequest
        
        ''' <summary>
        ''' The only constructor; there is nothing to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the full set of loggable events as one collection object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsResponse
        
        ''' <summary>
        ''' Collection result. It is Nothing on a default-constructed instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the collection reference directly.
        ''' </summary>
        Public Sub New(ByVal getLoggableEventsResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsResult = getLoggableEventsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request filtering loggable events by a type string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeRequest
        
        ''' <summary>
        ''' The type filter. It may be Nothing, because the String field is not checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the type filter.
        ''' </summary>
        Public Sub New(ByVal eventType As String)
            MyBase.New
            Me.eventType = eventType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply returning the events that matched the type filter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeResponse
        
        ''' <summary>
        ''' Collection result. Guard against Nothing before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the collection reference.
        ''' </summary>
        Public Sub New(ByVal getLoggableEventsByTypeResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeResult = getLoggableEventsByTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request filtering loggable events by an Integer user ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByIDRequest
        
        ''' <summary>
        ''' User ID filter. Integer defaults to 0, so an unassigned request sends 0 rather than
        ''' omitting the filter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the user ID.
        ''' </summary>
        Public Sub New(ByVal userID As Integer)
            MyBase.New
            Me.userID = userID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply returning the events for the given user ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByIDResponse
        
        ''' <summary>
        ''' Collection result. It is Nothing until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByIDResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the collection reference.
        ''' </summary>
        Public Sub New(ByVal getLoggableEventsByIDResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByIDResult = getLoggableEventsByIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request combining both filters, with the event type sent first and the user ID second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndIDRequest
        
        ''' <summary>
        ''' Type filter, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        ''' <summary>
        ''' User ID filter, Order 1. It is 0 if never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter types differ, so the compiler rejects swapped arguments here, unlike in
        ''' the Date and Guid pairs above.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal userID As Integer)
            MyBase.New
            Me.eventType = eventType
            Me.userID = userID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the combined filter query.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndIDResponse
        
        ''' <summary>
        ''' Collection result. Check for Nothing before reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeAndIDResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the collection reference.
        ''' </summary>
        Public Sub New(ByVal getLoggableEventsByTypeAndIDResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeAndIDResult = getLoggableEventsByTypeAndIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request filtering loggable events by a date span, sending startDate then endDate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByDateRequest
        
        ''' <summary>
        ''' Start of the span, Order 0. It is Date.MinValue when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public startDate As Date
        
        ''' <summary>
        ''' End of the span, Order 1. No check here ensures that it follows startDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public endDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional Date arguments. Reversing them compiles cleanly but reverses the span sent to
        ''' the service.
        ''' </summary>
        Public Sub New(ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
End Namespace
