' Defines the request and response messages for calls to a SOAP service through
' System.ServiceModel, where each class either carries one operation's parameters or its result.
' Every class is wrapped, so its public fields are written as child elements of a single element
' named by WrapperName in one shared namespace, in the sequence given by each field's Order value.
' A field's element name is the field name itself, because no Name is given in MessageBodyMember,
' so renaming a field or changing a WrapperName changes what goes over the wire. Each class has a
' parameterless constructor, and each class with fields also has a constructor that assigns every
' field in declaration order. The classes hold no logic and no shared state.
Imports System.ServiceModel
Namespace VC
''' <summary>
''' An empty response message for ChangePinLength
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ChangePinLengthResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class ChangePinLengthResponse
    
    ''' <summary>
    ''' Has no body members, so the serialized reply is only an empty ChangePinLengthResponse
    ''' wrapper element. The constructor does nothing beyond the base Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class


''' <summary>
''' The request message to priGet
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="priGet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class priGetRequest
    
    '''<summary>
    '''The theString parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public theString As String
    
    '''<summary>
    '''The bFlush parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public bFlush As Boolean
    
    ''' <summary>
    ''' Leaves theString as Nothing and bFlush as False. This lets a caller create an empty message
    ''' and set the public fields one at a time afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me is required because the parameters shadow the fields of the same name. For example,
    ''' New("abc", True) is written inside the priGet wrapper with theString first and bFlush
    ''' second, following their Order values of 0 and 1.
    ''' </summary>
    Public Sub New(ByVal theString As String, ByVal bFlush As Boolean)
        MyBase.New
        Me.theString = theString
        Me.bFlush = bFlush
    End Sub
End Class

''' <summary>
''' The response message to priGet
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="priGetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class priGetResponse
    
    '''<summary>
    '''The priGetResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public priGetResult As String
    
    ''' <summary>
    ''' priGetResult stays Nothing until it is assigned, so code that reads a response built this
    ''' way must allow for a missing string.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the string exactly as passed, with no trimming or null check, so Nothing is passed
    ''' through unchanged.
    ''' </summary>
    Public Sub New(ByVal priGetResult As String)
        MyBase.New
        Me.priGetResult = priGetResult
    End Sub
End Class


''' <summary>
''' The request message to getSettingsFromAddIns
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="getSettingsFromAddIns", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getSettingsFromAddInsRequest
    
    '''<summary>
    '''The sSetValue parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public sSetValue As String
    
    ''' <summary>
    ''' sSetValue starts as Nothing. Because it is the only body member, an unset request produces a
    ''' getSettingsFromAddIns wrapper with no usable value in it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the single parameter, which becomes the only child element of the
    ''' getSettingsFromAddIns wrapper.
    ''' </summary>
    Public Sub New(ByVal sSetValue As String)
        MyBase.New
        Me.sSetValue = sSetValue
    End Sub
End Class

''' <summary>
''' The response message to getSettingsFromAddIns
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getSettingsFromAddInsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class getSettingsFromAddInsResponse
    
    '''<summary>
    '''The getSettingsFromAddInsResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public getSettingsFromAddInsResult As Boolean
    
    ''' <summary>
    ''' getSettingsFromAddInsResult defaults to False, so a response built with this constructor
    ''' looks the same as one that explicitly reports False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Boolean result into the body member that is sent at Order 0.
    ''' </summary>
    Public Sub New(ByVal getSettingsFromAddInsResult As Boolean)
        MyBase.New
        Me.getSettingsFromAddInsResult = getSettingsFromAddInsResult
    End Sub
End Class


''' <summary>
''' The request message to getFastpayAmounts
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="getFastpayAmounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getFastpayAmountsRequest
    
    '''<summary>
    '''The nTemplateId parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public nTemplateId As String
    
    ''' <summary>
    ''' nTemplateId is declared as String, so the identifier travels as text and is Nothing until it
    ''' is assigned, despite its prefix.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the template identifier string as given. No parsing or validation happens here.
    ''' </summary>
    Public Sub New(ByVal nTemplateId As String)
        MyBase.New
        Me.nTemplateId = nTemplateId
    End Sub
End Class

''' <summary>
''' The response message to getFastpayAmounts
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getFastpayAmountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getFastpayAmountsResponse
    
    '''<summary>
    '''The getFastpayAmountsResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public getFastpayAmountsResult As KeyPairCollection
    
    ''' <summary>
    ''' getFastpayAmountsResult starts as Nothing, not as an empty collection, so readers must check
    ''' for Nothing before they enumerate it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the same KeyPairCollection reference the caller passed in. The object is not copied,
    ''' so later changes the caller makes to it show through this response.
    ''' </summary>
    Public Sub New(ByVal getFastpayAmountsResult As KeyPairCollection)
        MyBase.New
        Me.getFastpayAmountsResult = getFastpayAmountsResult
    End Sub
End Class


''' <summary>
''' Reply to getFastpayTemplates that has the same body type as getFastpayAmountsResponse. Only the
''' wrapper name and the member name tell the two apart on the wire, so neither name can be changed
''' on its own.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="getFastpayTemplatesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class getFastpayTemplatesResponse
    
    '''<summary>
    '''The getFastpayTemplatesResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public getFastpayTemplatesResult As KeyPairCollection
    
    ''' <summary>
    ''' Leaves getFastpayTemplatesResult as Nothing until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the collection reference directly, in the same way as the fastpay amounts response.
    ''' </summary>
    Public Sub New(ByVal getFastpayTemplatesResult As KeyPairCollection)
        MyBase.New
        Me.getFastpayTemplatesResult = getFastpayTemplatesResult
    End Sub
End Class

''' <summary>
''' The response message to getLoggableEventDefinitions
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventDefinitionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class getLoggableEventDefinitionsResponse
    
    '''<summary>
    '''The getLoggableEventDefinitionsResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public getLoggableEventDefinitionsResult As LoggableEventDefinitionCollection
    
    ''' <summary>
    ''' The single body member starts as Nothing, so an empty reply has no definitions collection at
    ''' all.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's LoggableEventDefinitionCollection reference as is, without copying it.
    ''' </summary>
    Public Sub New(ByVal getLoggableEventDefinitionsResult As LoggableEventDefinitionCollection)
        MyBase.New
        Me.getLoggableEventDefinitionsResult = getLoggableEventDefinitionsResult
    End Sub
End Class


''' <summary>
''' The request message to editLoggableEventDefinition
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="editLoggableEventDefinition", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class editLoggableEventDefinitionRequest
    
    '''<summary>
    '''The oLoggableEventDefinition parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public oLoggableEventDefinition As LoggableEventDefinition
    
    ''' <summary>
    ''' oLoggableEventDefinition starts as Nothing and must be assigned before the message is sent
    ''' if the operation expects a definition.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the definition object reference that is sent at Order 0 inside the
    ''' editLoggableEventDefinition wrapper.
    ''' </summary>
    Public Sub New(ByVal oLoggableEventDefinition As LoggableEventDefinition)
        MyBase.New
        Me.oLoggableEventDefinition = oLoggableEventDefinition
    End Sub
End Class

''' <summary>
''' Reply to editLoggableEventDefinition that has no body members. The caller gets back only the
''' reply itself and no value to inspect.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="editLoggableEventDefinitionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class editLoggableEventDefinitionResponse
    
    ''' <summary>
    ''' Nothing to initialise, because the class declares no fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The request message to incrementLoggableEventSchema
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="incrementLoggableEventSchema", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class incrementLoggableEventSchemaRequest
    
    ''' <summary>
    ''' Request with no parameters, so the incrementLoggableEventSchema wrapper element is sent
    ''' empty.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The response message to incrementLoggableEventSchema
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="incrementLoggableEventSchemaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class incrementLoggableEventSchemaResponse
    
    ''' <summary>
    ''' The matching response is also empty, so no value comes back from the schema increment.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The request message to addUser
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="AddUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AddUserRequest
    
    '''<summary>
    '''The oUser parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public oUser As User
    
    ''' <summary>
    ''' The WrapperName here is the capitalised "AddUser", and that value, not the summary's
    ''' spelling, is what the service has to match. oUser stays Nothing until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the User reference passed in, which becomes the only body element.
    ''' </summary>
    Public Sub New(ByVal oUser As User)
        MyBase.New
        Me.oUser = oUser
    End Sub
End Class

''' <summary>
''' The response message to addUser
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="AddUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AddUserResponse
    
    '''<summary>
    '''The AddUserResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AddUserResult As Integer
    
    ''' <summary>
    ''' AddUserResult defaults to 0 until it is assigned, so a caller cannot tell an unset result
    ''' from a returned 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Integer result into the body member that is sent at Order 0.
    ''' </summary>
    Public Sub New(ByVal AddUserResult As Integer)
        MyBase.New
        Me.AddUserResult = AddUserResult
    End Sub
End Class

''' <summary>
''' The response message to GetAllDiscountList
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllDiscountListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAllDiscountListResponse
    
    '''<summary>
    '''The getAllDiscountListResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetAllDiscountListResult() As lanvaVex.VC.Discount
    
    ''' <summary>
    ''' The trailing () makes GetAllDiscountListResult an array of Discount. It starts as Nothing,
    ''' not as a zero-length array, so callers should check it before reading Length.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the caller's array reference. Arrays are reference types in VB, so the same array
    ''' object is shared, not copied.
    ''' </summary>
    Public Sub New(ByVal GetAllDiscountListResult() As lanvaVex.VC.Discount)
        MyBase.New
        Me.GetAllDiscountListResult = GetAllDiscountListResult
    End Sub
End Class


''' <summary>
''' The request message to getDiscountSetContents
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetDiscountSetContents", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDiscountSetContentsRequest
    
    '''<summary>
    '''The iDiscountSetID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iDiscountSetID As Integer
    
    ''' <summary>
    ''' Has the same shape as clearDiscountSetRequest, one Integer at Order 0. Only the
    ''' GetDiscountSetContents wrapper name sets the two requests apart on the wire.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the discount set id. A value of 0 is also what the parameterless constructor leaves
    ''' in the field.
    ''' </summary>
    Public Sub New(ByVal iDiscountSetID As Integer)
        MyBase.New
        Me.iDiscountSetID = iDiscountSetID
    End Sub
End Class

''' <summary>
''' The response message to getDiscountSetContents
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDiscountSetContentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetDiscountSetContentsResponse
    
    '''<summary>
    '''The getDiscountSetContentsResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetDiscountSetContentsResult() As lanvaVex.VC.Discount
    
    ''' <summary>
    ''' The result array starts as Nothing until it is filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the Discount array passed in by reference, without copying it.
    ''' </summary>
    Public Sub New(ByVal GetDiscountSetContentsResult() As lanvaVex.VC.Discount)
        MyBase.New
        Me.GetDiscountSetContentsResult = GetDiscountSetContentsResult
    End Sub
End Class


''' <summary>
''' The request message to clearDiscountSet
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="clearDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class clearDiscountSetRequest
    
    '''<summary>
    '''The iDiscountSetID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iDiscountSetID As Integer
    
    ''' <summary>
    ''' iDiscountSetID defaults to 0 when this constructor is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the id that is sent inside the clearDiscountSet wrapper. The file declares no
    ''' response type for this operation.
    ''' </summary>
    Public Sub New(ByVal iDiscountSetID As Integer)
        MyBase.New
        Me.iDiscountSetID = iDiscountSetID
    End Sub
End Class


''' <summary>
''' The request message to addDiscountToDiscountSet
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class addDiscountToDiscountSetRequest
    
    '''<summary>
    '''The lSetID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public lSetID As Integer
    
    '''<summary>
    '''The lDiscountID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public lDiscountID As Integer
    
    '''<summary>
    '''The lOrd parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public lOrd As Integer
    
    ''' <summary>
    ''' All three Integer members start at 0 here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three Integers in the sequence they are serialized. For example, New(3, 7, 2)
    ''' writes lSetID=3, lDiscountID=7 and lOrd=2 in that order inside addDiscountToDiscountSet. All
    ''' three are Integer, so passing them in the wrong order still compiles.
    ''' </summary>
    Public Sub New(ByVal lSetID As Integer, ByVal lDiscountID As Integer, ByVal lOrd As Integer)
        MyBase.New
        Me.lSetID = lSetID
        Me.lDiscountID = lDiscountID
        Me.lOrd = lOrd
    End Sub
End Class

''' <summary>
''' The response message to addDiscountToDiscountSet
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="addDiscountToDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class addDiscountToDiscountSetResponse
    
    ''' <summary>
    ''' Empty reply, so nothing is returned from adding a discount to a set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The request message to ReorderJob
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReorderJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class ReorderJobRequest
    
    '''<summary>
    '''The iJobID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iJobID As Integer
    
    '''<summary>
    '''The iOrdinal parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public iOrdinal As Integer
    
    ''' <summary>
    ''' iJobID and iOrdinal both default to 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' New(5, 1) sends iJobID=5 at Order 0 and iOrdinal=1 at Order 1. Both are Integer, so swapping
    ''' the arguments compiles without complaint and silently changes the request.
    ''' </summary>
    Public Sub New(ByVal iJobID As Integer, ByVal iOrdinal As Integer)
        MyBase.New
        Me.iJobID = iJobID
        Me.iOrdinal = iOrdinal
    End Sub
End Class


''' <summary>
''' The request message to UnlinkAllPrintersFromJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPrintersFromJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class UnlinkAllPrintersFromJobRequest
    
    '''<summary>
    '''The iJobID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iJobID As Integer
    
    ''' <summary>
    ''' iJobID starts at 0 until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the job id, which is the only element inside the UnlinkAllPrintersFromJob wrapper.
    ''' </summary>
    Public Sub New(ByVal iJobID As Integer)
        MyBase.New
        Me.iJobID = iJobID
    End Sub
End Class

''' <summary>
''' The response message to UnlinkAllPrintersFromJob
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPrintersFromJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class UnlinkAllPrintersFromJobResponse
    
    ''' <summary>
    ''' Empty reply, so unlinking printers returns no value to the caller.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class


''' <summary>
''' The request message to LinkPrinterToJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPrinterToJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class LinkPrinterToJobRequest
    
    '''<summary>
    '''The iJobID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iJobID As Integer
    
    '''<summary>
    '''The iPrinterID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public iPrinterID As Integer
    
    ''' <summary>
    ''' Both ids default to 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the job id first and the printer id second, matching Order 0 and 1. Since both are
    ''' Integer, the compiler will not catch arguments passed in the wrong order.
    ''' </summary>
    Public Sub New(ByVal iJobID As Integer, ByVal iPrinterID As Integer)
        MyBase.New
        Me.iJobID = iJobID
        Me.iPrinterID = iPrinterID
    End Sub
End Class

''' <summary>
''' The request message to GetPrintersForJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPrintersForJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetPrintersForJobRequest
    
    '''<summary>
    '''The iJobID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iJobID As Integer
    
    ''' <summary>
    ''' iJobID defaults to 0 here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the job id to look up, sent at Order 0 inside the GetPrintersForJob wrapper.
    ''' </summary>
    Public Sub New(ByVal iJobID As Integer)
        MyBase.New
        Me.iJobID = iJobID
    End Sub
End Class

''' <summary>
''' The response message to GetPrintersForJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPrintersForJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetPrintersForJobResponse
    
    '''<summary>
    '''The GetPrintersForJobResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetPrintersForJobResult() As lanvaVex.VC.PrintQueueSettings
    
    ''' <summary>
    ''' GetPrintersForJobResult is an array that starts as Nothing, not as an empty array.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's PrintQueueSettings array by reference.
    ''' </summary>
    Public Sub New(ByVal GetPrintersForJobResult() As lanvaVex.VC.PrintQueueSettings)
        MyBase.New
        Me.GetPrintersForJobResult = GetPrintersForJobResult
    End Sub
End Class

''' <summary>
''' The Response Message to GetAllReasons
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllReasonsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetAllReasonsResponse
    
    '''<summary>
    '''The GetAllReasonsResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetAllReasonsResult() As lanvaVex.VC.VoidReason
    
    ''' <summary>
    ''' The VoidReason array starts as Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the array reference as given. Later changes to the caller's array show through this
    ''' response.
    ''' </summary>
    Public Sub New(ByVal GetAllReasonsResult() As lanvaVex.VC.VoidReason)
        MyBase.New
        Me.GetAllReasonsResult = GetAllReasonsResult
    End Sub
End Class

''' <summary>
''' The Response Message to AddVoidReason
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="AddVoidReasonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AddVoidReasonResponse
    
    '''<summary>
    '''The AddVoidReasonResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AddVoidReasonResult As Integer
    
    ''' <summary>
    ''' AddVoidReasonResult defaults to 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Integer result into the body member at Order 0.
    ''' </summary>
    Public Sub New(ByVal AddVoidReasonResult As Integer)
        MyBase.New
        Me.AddVoidReasonResult = AddVoidReasonResult
    End Sub
End Class

''' <summary>
''' The request message to EditVoidReason
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EditVoidReason", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class EditVoidReasonRequest
    
    '''<summary>
    '''The oVoidReason parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public oVoidReason As lanvaVex.VC.VoidReason
    
    ''' <summary>
    ''' oVoidReason stays Nothing until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the VoidReason object that is sent inside the EditVoidReason wrapper.
    ''' </summary>
    Public Sub New(ByVal oVoidReason As lanvaVex.VC.VoidReason)
        MyBase.New
        Me.oVoidReason = oVoidReason
    End Sub
End Class

''' <summary>
''' The response message to EditVoidReason
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EditVoidReasonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class EditVoidReasonResponse
    
    '''<summary>
    '''The EditVoidReasonResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public EditVoidReasonResult As Integer
    
    ''' <summary>
    ''' EditVoidReasonResult defaults to 0, the same as an explicit 0 result.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Integer that the edit call returns.
    ''' </summary>
    Public Sub New(ByVal EditVoidReasonResult As Integer)
        MyBase.New
        Me.EditVoidReasonResult = EditVoidReasonResult
    End Sub
End Class


''' <summary>
''' The request message to AddJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AddJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AddJobRequest
    
    '''<summary>
    '''The sJobName parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public sJobName As String
    
    ''' <summary>
    ''' sJobName starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the job name string as passed, with no checks for empty or Nothing.
    ''' </summary>
    Public Sub New(ByVal sJobName As String)
        MyBase.New
        Me.sJobName = sJobName
    End Sub
End Class

''' <summary>
''' The response message to addJob
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AddJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class AddJobResponse
    
    '''<summary>
    '''The addJobResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AddJobResult As Integer
    
    ''' <summary>
    ''' AddJobResult defaults to 0. The summary spells the operation "addJob", while the wrapper
    ''' uses "AddJobResponse".
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Integer result into the body member at Order 0.
    ''' </summary>
    Public Sub New(ByVal AddJobResult As Integer)
        MyBase.New
        Me.AddJobResult = AddJobResult
    End Sub
End Class

''' <summary>
''' The request message to editJob
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EditJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class EditJobRequest
    
    '''<summary>
    '''The oJob parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public oJob As lanvaVex.VC.Job
    
    ''' <summary>
    ''' oJob stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the Job reference, which is sent as the single element inside the EditJob wrapper.
    ''' </summary>
    Public Sub New(ByVal oJob As lanvaVex.VC.Job)
        MyBase.New
        Me.oJob = oJob
    End Sub
End Class

''' <summary>
''' Request for GetFreshSheet that carries a single Boolean, bValue, sent at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreshSheet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetFreshSheetRequest
    
    '''<summary>
    '''The bValue parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public bValue As Boolean
    
    ''' <summary>
    ''' bValue defaults to False, so an unset request is the same as one that explicitly sends
    ''' False.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Boolean into the only body member.
    ''' </summary>
    Public Sub New(ByVal bValue As Boolean)
        MyBase.New
        Me.bValue = bValue
    End Sub
End Class

''' <summary>
''' The Response Message to GetFreshSheet
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreshSheetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetFreshSheetResponse
    
    '''<summary>
    '''The GetFreshSheetResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GetFreshSheetResult() As lanvaVex.VC.MenuItem
    
    ''' <summary>
    ''' The MenuItem array starts as Nothing until it is filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the MenuItem array passed in by reference, without copying it.
    ''' </summary>
    Public Sub New(ByVal GetFreshSheetResult() As lanvaVex.VC.MenuItem)
        MyBase.New
        Me.GetFreshSheetResult = GetFreshSheetResult
    End Sub
End Class


''' <summary>
''' The request message to clearFreshSheet
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ClearFreshSheet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class ClearFreshSheetRequest
    
    ''' <summary>
    ''' Request with no fields, so the ClearFreshSheet wrapper is sent empty. The file declares no
    ''' response type for this operation.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' The request message to setFreshItemQty
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setFreshItemQty", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class setFreshItemQtyRequest
    
    '''<summary>
    '''The iMenuItemID parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public iMenuItemID As Integer
    
    '''<summary>
    '''The dQty parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public dQty As Double
    
    '''<summary>
    '''The iThreshold parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
    Public iThreshold As Integer
    
    ''' <summary>
    ''' iMenuItemID and iThreshold default to 0, and dQty defaults to 0.0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' dQty is a Double, so it can hold a fractional amount, while the threshold is a whole number.
    ''' For example, New(12, 2.5, 3) sends iMenuItemID=12, dQty=2.5 and iThreshold=3 in that order.
    ''' </summary>
    Public Sub New(ByVal iMenuItemID As Integer, ByVal dQty As Double, ByVal iThreshold As Integer)
        MyBase.New
        Me.iMenuItemID = iMenuItemID
        Me.dQty = dQty
        Me.iThreshold = iThreshold
    End Sub
End Class


''' <summary>
''' The request message to AddDiscount
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AddDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class AddDiscountRequest
    
    '''<summary>
    '''The sDiscountName parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public sDiscountName As String
    
    ''' <summary>
    ''' sDiscountName starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the discount name exactly as passed, which is sent inside the AddDiscount wrapper.
    ''' </summary>
    Public Sub New(ByVal sDiscountName As String)
        MyBase.New
        Me.sDiscountName = sDiscountName
    End Sub
End Class

''' <summary>
''' The response message to AddDiscount
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="AddDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AddDiscountResponse
    
    '''<summary>
    '''The AddDiscountResult parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AddDiscountResult As Integer
    
    ''' <summary>
    ''' AddDiscountResult defaults to 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the Integer result into the body member at Order 0.
    ''' </summary>
    Public Sub New(ByVal AddDiscountResult As Integer)
        MyBase.New
        Me.AddDiscountResult = AddDiscountResult
    End Sub
End Class

''' <summary>
''' The request message to EditDiscount
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EditDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class EditDiscountRequest
    
    '''<summary>
    '''The oDiscount parameter.
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public oDiscount As lanvaVex.VC.Discount
    
    ''' <summary>
    ''' oDiscount stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the Discount reference that is sent at Order 0 inside the EditDiscount wrapper.
    ''' </summary>
    Public Sub New(ByVal oDiscount As lanvaVex.VC.Discount)
        MyBase.New
        Me.oDiscount = oDiscount
    End Sub
End Class

End Namespace
