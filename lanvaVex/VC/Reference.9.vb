' Declares the wrapped SOAP message bodies that a client proxy sends and receives for one service,
' with one class per request or reply message. For each class, the MessageContract wrapper name
' becomes the single outer body element, and each MessageBodyMember field becomes a child element
' written in ascending Order. A caller fills a request through its field-setting constructor and
' the proxy serializes it. The reply is read back into the Response class whose wrapper name ends
' in "Response", and the caller then reads its result field. The classes share no state, and every
' field is public and assigned without any checks.
Option Strict On
Option Explicit On


Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace VC
    
    ''' <summary>
    ''' Request body for getCustomAttrOfPreferenceCollection. IsWrapped=true nests sTypeName and
    ''' subCategory inside one element with that wrapper name instead of sending them as separate
    ''' body parts, so renaming WrapperName changes the element the service must recognise.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfPreferenceCollection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfPreferenceCollectionRequest
        
        ''' <summary>
        ''' Order 0 makes sTypeName the first child of the wrapper. A Nothing value is stored as
        ''' given because no constructor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sTypeName As String
        
        ''' <summary>
        ''' Order 1 places subCategory after sTypeName. If only the parameterless constructor is
        ''' used and the field is never set, it keeps the enum's underlying value 0, and that value
        ''' is what goes out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public subCategory As DwPropertySubcategoryEnum
        
        ''' <summary>
        ''' Creates an empty instance whose fields are filled one by one afterward. Reference fields
        ''' stay Nothing and value fields stay at their defaults until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter names match the field names, so the Me. prefix is what makes each line target
        ''' the field. Without it, the parameter would be assigned to itself and the field would
        ''' keep its default.
        ''' </summary>
        Public Sub New(ByVal sTypeName As String, ByVal subCategory As DwPropertySubcategoryEnum)
            MyBase.New
            Me.sTypeName = sTypeName
            Me.subCategory = subCategory
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the same operation. Its name is the request wrapper name with "Response"
    ''' appended, which is how the reply body is matched to this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfPreferenceCollectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfPreferenceCollectionResponse
        
        ''' <summary>
        ''' Declared with () after the name, so this is an array field. It is Nothing after the
        ''' parameterless constructor, and callers must test for Nothing before reading Length or
        ''' indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getCustomAttrOfPreferenceCollectionResult() As wsDwProperty
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference that is passed in, not a copy. Changes the caller later makes
        ''' to that array are visible through this field.
        ''' </summary>
        Public Sub New(ByVal getCustomAttrOfPreferenceCollectionResult() As wsDwProperty)
            MyBase.New
            Me.getCustomAttrOfPreferenceCollectionResult = getCustomAttrOfPreferenceCollectionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no MessageBodyMember fields, so the request body is just an empty GetAllPrefsSubcategory
    ''' wrapper element, and the operation receives no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrefsSubcategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrefsSubcategoryRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrefsSubcategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrefsSubcategoryResponse
        
        ''' <summary>
        ''' Array result, so the Nothing-versus-empty handling described for the first response
        ''' applies here too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllPrefsSubcategoryResult() As wsDwPropertySubcategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, the same as the other array-returning responses in
        ''' this namespace.
        ''' </summary>
        Public Sub New(ByVal GetAllPrefsSubcategoryResult() As wsDwPropertySubcategory)
            MyBase.New
            Me.GetAllPrefsSubcategoryResult = GetAllPrefsSubcategoryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper getwsPrefsResponse, which carries one wsPrefs object rather than an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getwsPrefsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getwsPrefsResponse
        
        ''' <summary>
        ''' A single object reference that is Nothing until set, so readers should test it before
        ''' using its members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getwsPrefsResult As wsPrefs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getwsPrefsResult As wsPrefs)
            MyBase.New
            Me.getwsPrefsResult = getwsPrefsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the preference-collection request, but with only sTypeName and no subcategory
    ''' member. Only this wrapper name tells the two operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObjectCollection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjectCollectionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sTypeName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sTypeName As String)
            MyBase.New
            Me.sTypeName = sTypeName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObjectCollectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjectCollectionResponse
        
        ''' <summary>
        ''' Unlike the array results elsewhere in this namespace, this result is typed as a
        ''' collection class, so its contents are read through that type's own members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getCustomAttrOfDalbelioObjectCollectionResult As DwPropertyBaseCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getCustomAttrOfDalbelioObjectCollectionResult As DwPropertyBaseCollection)
            MyBase.New
            Me.getCustomAttrOfDalbelioObjectCollectionResult = getCustomAttrOfDalbelioObjectCollectionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying two Integer IDs. After the parameterless constructor both IDs are 0, and 0
    ''' is sent as is if they are not assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceToPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceToPrinterRequest
        
        ''' <summary>
        ''' Order 0 puts the choice ID ahead of the printer ID inside the LinkChoiceToPrinter
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so passing them in swapped order still compiles and sends
        ''' the IDs into the wrong elements. Callers must keep choice first and printer second.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer, ByVal iPrinterID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-Integer layout as LinkChoiceToPrinterRequest, with a job ID in place of the choice
    ''' ID and its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToPrinterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iJobID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same risk of swapped arguments applies here: iJobID must come first and iPrinterID
        ''' second, and nothing detects a reversal.
        ''' </summary>
        Public Sub New(ByVal iJobID As Integer, ByVal iPrinterID As Integer)
            MyBase.New
            Me.iJobID = iJobID
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-ID request. One Integer member at Order 0 is the whole body inside the
    ''' GetChoicesForPrinter wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoicesForPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoicesForPrinterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iPrinterID As Integer)
            MyBase.New
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoicesForPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoicesForPrinterResponse
        
        ''' <summary>
        ''' Collection-typed result, which is Nothing until a reply fills it or the constructor sets
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetChoicesForPrinterResult As ChoiceCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetChoicesForPrinterResult As ChoiceCollection)
            MyBase.New
            Me.GetChoicesForPrinterResult = GetChoicesForPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper GetItemsForPrinterResponse, whose single member is a MenuItemCollection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForPrinterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetItemsForPrinterResult As MenuItemCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetItemsForPrinterResult As MenuItemCollection)
            MyBase.New
            Me.GetItemsForPrinterResult = GetItemsForPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-Integer body shape as GetChoicesForPrinterRequest. Only the wrapper name
    ''' GetJobsForPrinter sends it to a different operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForPrinterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iPrinterID As Integer)
            MyBase.New
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForPrinterResponse
        
        ''' <summary>
        ''' Array of Job rather than a collection class, so callers index it directly after testing
        ''' it for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetJobsForPrinterResult() As Job
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetJobsForPrinterResult() As Job)
            MyBase.New
            Me.GetJobsForPrinterResult = GetJobsForPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a printer name at Order 0 and an active flag at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddPrinterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sPrinterName As String
        
        ''' <summary>
        ''' Defaults to False when the parameterless constructor is used and the field is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public bActive As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sPrinterName As String, ByVal bActive As Boolean)
            MyBase.New
            Me.sPrinterName = sPrinterName
            Me.bActive = bActive
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddPrinterResponse
        
        ''' <summary>
        ''' Integer result that reads 0 until assigned, so a caller holding an unfilled instance
        ''' sees 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddPrinterResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddPrinterResult As Integer)
            MyBase.New
            Me.AddPrinterResult = AddPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends the whole PrintQueueSettings object as one body member. The child elements inside it
    ''' follow that type's own serialization, not Order values in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditPrinterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oPrintQueueSettings As PrintQueueSettings
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oPrintQueueSettings As PrintQueueSettings)
            MyBase.New
            Me.oPrintQueueSettings = oPrintQueueSettings
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a start Date at Order 0 and a user ID at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkShifts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkShiftsRequest
        
        ''' <summary>
        ''' A Date left unset holds Date.MinValue, which would be sent unchanged if the caller
        ''' forgets to assign it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dt_start As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public userId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given. No range or validity check is made on dt_start or
        ''' userId.
        ''' </summary>
        Public Sub New(ByVal dt_start As Date, ByVal userId As Integer)
            MyBase.New
            Me.dt_start = dt_start
            Me.userId = userId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkShiftsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkShiftsResponse
        
        ''' <summary>
        ''' ShiftCollection result, which is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetWorkShiftsResult As ShiftCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetWorkShiftsResult As ShiftCollection)
            MyBase.New
            Me.GetWorkShiftsResult = GetWorkShiftsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with shift ID first and user ID second. Both are Integer, so a swapped call compiles
    ''' without complaint.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteWorkShift", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteWorkShiftRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public shiftId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public lUserID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal shiftId As Integer, ByVal lUserID As Integer)
            MyBase.New
            Me.shiftId = shiftId
            Me.lUserID = lUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' EditWorkShift and AddWorkShift have identical bodies, one Shift at Order 0, so choosing the
    ''' class is the only thing that selects which operation runs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditWorkShift", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditWorkShiftRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oShift As Shift
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oShift As Shift)
            MyBase.New
            Me.oShift = oShift
        End Sub
    End Class
    
    ''' <summary>
    ''' Same Shift-only body as EditWorkShiftRequest, sent under the AddWorkShift wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddWorkShift", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddWorkShiftRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oShift As Shift
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oShift As Shift)
            MyBase.New
            Me.oShift = oShift
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddWorkShiftResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddWorkShiftResponse
        
        ''' <summary>
        ''' Integer result of AddWorkShift, which reads 0 until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddWorkShiftResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddWorkShiftResult As Integer)
            MyBase.New
            Me.AddWorkShiftResult = AddWorkShiftResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with two Dates, dt_start at Order 0 and dt_end at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMessages", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllMessagesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dt_start As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dt_end As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Does not compare the two dates. An end earlier than the start, or either value left at
        ''' Date.MinValue, is sent unchanged.
        ''' </summary>
        Public Sub New(ByVal dt_start As Date, ByVal dt_end As Date)
            MyBase.New
            Me.dt_start = dt_start
            Me.dt_end = dt_end
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMessagesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllMessagesResponse
        
        ''' <summary>
        ''' MessageCollection result, which is Nothing until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllMessagesResult As MessageCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllMessagesResult As MessageCollection)
            MyBase.New
            Me.GetAllMessagesResult = GetAllMessagesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One Integer message ID inside the MessageRead wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageRead", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageReadRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iMsgID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iMsgID As Integer)
            MyBase.New
            Me.iMsgID = iMsgID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply carries only an empty wrapper element and no data for the
    ''' caller to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageReadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageReadResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' MessageUnreadForAll, MessageDeleteForAll, ReadMsgAndKeep and DeleteMessage all share this
    ''' one-Integer body. The class chosen decides which operation receives the ID, so picking the
    ''' wrong one acts on the message through a different operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageUnreadForAll", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageUnreadForAllRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iMsgID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iMsgID As Integer)
            MyBase.New
            Me.iMsgID = iMsgID
        End Sub
    End Class
    
    ''' <summary>
    ''' Same iMsgID-only body, sent under the MessageDeleteForAll wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageDeleteForAll", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageDeleteForAllRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iMsgID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iMsgID As Integer)
            MyBase.New
            Me.iMsgID = iMsgID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper, so nothing is returned in the body for the caller to inspect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageDeleteForAllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageDeleteForAllResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-ID body, sent under the ReadMsgAndKeep wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReadMsgAndKeep", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReadMsgAndKeepRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iMsgID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iMsgID As Integer)
            MyBase.New
            Me.iMsgID = iMsgID
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-ID body, sent under the DeleteMessage wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteMessageRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iMsgID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iMsgID As Integer)
            MyBase.New
            Me.iMsgID = iMsgID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request holding one String at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPreference", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getPreferenceRequest
        
        ''' <summary>
        ''' Sent as given, including Nothing, because the constructor does not check it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sPreName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sPreName As String)
            MyBase.New
            Me.sPreName = sPreName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPreferenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getPreferenceResponse
        
        ''' <summary>
        ''' String result that is Nothing until a reply or the constructor sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getPreferenceResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getPreferenceResult As String)
            MyBase.New
            Me.getPreferenceResult = getPreferenceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a whole Message object as the only body member. That object's own serialization
    ''' decides its inner elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMessageRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public oMsg As Message
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oMsg As Message)
            MyBase.New
            Me.oMsg = oMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a preference name at Order 0 and its value at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditDWPreference", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditDWPreferenceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sPrefName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sPrefValue As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String, so swapping name and value compiles and sends each into the
        ''' other's element. Keep the name first and the value second.
        ''' </summary>
        Public Sub New(ByVal sPrefName As String, ByVal sPrefValue As String)
            MyBase.New
            Me.sPrefName = sPrefName
            Me.sPrefValue = sPrefValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with one Integer at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChangePinLength", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ChangePinLengthRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iLength As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores iLength unchecked. Zero, negative or very large values reach the body exactly as
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal iLength As Integer)
            MyBase.New
            Me.iLength = iLength
        End Sub
    End Class
End Namespace
