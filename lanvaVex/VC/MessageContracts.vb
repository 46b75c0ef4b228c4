Option Strict On
Option Explicit On


Namespace VC
    
    ''' <summary>
    ''' Request body for AddChoiceCategory; IsWrapped puts the whole body inside one
    ''' AddChoiceCategory element, and because the class declares no body members that element is
    ''' sent with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddChoiceCategoryRequest
        
        ''' <summary>
        ''' MyBase.New only runs Object's constructor, so a new instance holds no state at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for AddChoiceCategory; it has no body members, so any result the operation has is not
    ''' carried by this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddChoiceCategoryResponse
        
        ''' <summary>
        ''' Nothing to initialise: the wrapper has no body members that could be given values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named AddChoiceToChoiceCategoryResponse; element names are case-sensitive, so
    ''' this spelling must match the service exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoiceToChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddChoiceToChoiceCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddCustomer request; the wrapper name drops the Request suffix of the class name, so the
    ''' element on the wire is AddCustomer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCustomer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCustomerRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddCustomerResponse wrapper with no body member, so no customer data comes back through this
    ''' contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCustomerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCustomerResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for AddDiscountSet; only the wrapper element is read, with no values inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddItemToScreenCategory reply; the wrapper namespace is shared by every message contract
    ''' here, so only the wrapper name tells the operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddItemToScreenCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddItemToScreenCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddJobToAreaSet reply carrying only the empty wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddJobToAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddJobToAreaSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddJobToCategorySet reply; the class keeps no fields, so constructing it allocates nothing
    ''' beyond the object itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddJobToCategorySetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddJobToCategorySetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddMenuItem request, sent as an empty AddMenuItem element because no MessageBodyMember
    ''' fields are declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddMenuItemRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddMenuItemResponse with no body members; the caller receives no value from this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddMenuItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for AddScreenCatSet with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddScreenCatSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddScreenCatSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddTax reply; no fields are declared, so it returns no value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTaxResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddTenderType reply without body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTenderTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTenderTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AddVoidReason request; the wrapper element is still written even though it has no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddVoidReason", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddVoidReasonRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' CancelTransaction request; nothing identifying a transaction is carried in this contract's
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CancelTransactionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for ClearChoiceCategory, read and discarded with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClearChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClearChoiceCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ClearFreshSheet reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClearFreshSheetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClearFreshSheetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ClearScreenCatSet reply; it has no members, so two instances are indistinguishable on the
    ''' wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClearScreenCatSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClearScreenCatSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Clockout reply whose body wrapper is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClockoutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClockoutResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' CompareTime request, sent as an empty CompareTime element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CompareTime", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CompareTimeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' CompareTime reply; no comparison result field is declared, so none is read from the
    ''' response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CompareTimeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CompareTimeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DOLOGetMenu request; its wrapper uses the same namespace as the other operations, not the
    ''' versioned namespace of the DOLO data contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DOLOGetMenu", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DOLOGetMenuRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteCategorySet reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCategorySetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCategorySetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteDiscountSet reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteMessage reply with no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteMessageResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteWorkShift reply with no members, so nothing tells the caller from the body whether a
    ''' shift was removed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteWorkShiftResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteWorkShiftResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DisableServicebus request; the lower-case b in the wrapper name must be kept, as element
    ''' matching is case-sensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DisableServicebus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DisableServicebusRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditCourseGroup reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditCourseGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditCourse reply; like the other Edit replies it has no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditCourseResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditDWPreference reply; the upper-case DW here differs from the Dw spelling of the data
    ''' contracts, and each spelling must stay as it is to keep matching.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditDWPreferenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditDWPreferenceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditDiscount reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditDiscountResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditDiscountSet reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditJob reply carrying no values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditJobResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditPrinter reply carrying no values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditRevenueCenter reply; no body members are declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditRevenueCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditRevenueCenterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditRevenueClass reply; no body members are declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditRevenueClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditRevenueClassResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditScreenCatSet reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditScreenCatSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditScreenCatSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditScreenCategory reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditScreenCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditScreenCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditSectionSet reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditSectionSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditSectionSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditTax reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditTaxResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EditWorkShift reply; the caller learns nothing from the body beyond the wrapper arriving.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditWorkShiftResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditWorkShiftResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EnrollMembership request sent as an empty EnrollMembership element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EnrollMembership", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EnrollMembershipRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EnrollMembership reply; no enrolment details are declared, so none are read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EnrollMembershipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EnrollMembershipResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' EnsureUniqueOrdinalForCategorySet request; the long wrapper name must match the operation
    ''' name character for character.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EnsureUniqueOrdinalForCategorySet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EnsureUniqueOrdinalForCategorySetRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Paired reply for EnsureUniqueOrdinalForCategorySet, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EnsureUniqueOrdinalForCategorySetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EnsureUniqueOrdinalForCategorySetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' FindCustomersByAny request; no search fields are declared, so the body carries no search
    ''' terms.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FindCustomersByAny", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class FindCustomersByAnyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' FindCustomersByAny reply; no result field is declared, so matches are not delivered through
    ''' this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FindCustomersByAnyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class FindCustomersByAnyResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetActiveChoices request, an empty wrapper with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveChoices", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveChoicesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllActiveCategories request with no arguments in its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllActiveCategories", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllActiveCategoriesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllActiveChoiceSets request with no arguments in its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllActiveChoiceSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllActiveChoiceSetsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllAreaSets request; it sends nothing beyond the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllAreaSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllAreaSetsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllCategories request; it sends nothing beyond the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCategories", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllCategoriesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllChoiceSets request, an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllChoiceSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllChoiceSetsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllCourses request, an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCourses", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllCoursesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllDiscountList request; the wrapper name ends in List, unlike the neighbouring GetAll
    ''' names, and must be kept as is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllDiscountList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllDiscountListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllDiscountSets request with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllDiscountSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllDiscountSetsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllLookUp request; the capital U in LookUp is part of the required wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllLookUpRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllMembershipProviders request, sent with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMembershipProviders", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllMembershipProvidersRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllMembershipProviders reply; no provider list field is declared, so the body carries no
    ''' providers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMembershipProvidersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllMembershipProvidersResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllPrintJobs request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrintJobs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrintJobsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllPrinters request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrinters", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrintersRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllReasons request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllReasons", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllReasonsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllRevenueClasses request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRevenueClasses", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllRevenueClassesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAllTaxes request with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTaxes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllTaxesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAvailableJobsforAllQueues request; the lower-case for in the wrapper name is significant
    ''' and must be kept.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAvailableJobsforAllQueues", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAvailableJobsforAllQueuesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCurrentCustomers request carrying no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentCustomers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCurrentCustomersRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomerFavorites request; no customer identifier is declared in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerFavorites", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerFavoritesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomerFavorites reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerFavoritesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerFavoritesResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomerMemberships request with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerMemberships", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerMembershipsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomerMemberships reply; no membership list is carried by this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerMembershipsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerMembershipsResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomer request, whose wrapper element is GetCustomer with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetCustomer reply, with no customer field declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCustomerResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named GetDataResponse, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetDatabaseConnectionInfo request; it sends no arguments, and its reply is not declared
    ''' among these contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDatabaseConnectionInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDatabaseConnectionInfoRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetEmployeesClockedIn request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeesClockedIn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEmployeesClockedInRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetFinancialOverview request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialOverview", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialOverviewRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetGuestCheck request; no ticket or check identifier is declared in its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGuestCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGuestCheckRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetGuestCheck reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGuestCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGuestCheckResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetItemsForCategory request; no category field is declared, so the body names none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForCategoryRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetItemsForDiscount request with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForDiscountRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetItemsForPrinter request with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForPrinterRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetJobIDForUser request; unlike most contracts here it has one body member, so the wrapper
    ''' element holds a single iUserID child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobIDForUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobIDForUserRequest
        
        ''' <summary>
        ''' Written as the iUserID element in the wrapper's namespace; Order 0 puts it first, which
        ''' matters only if more members are ever added.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer
        
        ''' <summary>
        ''' Parameterless form leaves iUserID at 0, so a request built this way asks about user 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor; for example New GetJobIDForUserRequest(7) sends a
        ''' GetJobIDForUser wrapper whose iUserID element holds 7.
        ''' </summary>
        Public Sub New(ByVal iUserID As Integer)
            MyBase.New
            ' Me is required because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself and the field would stay 0.
            Me.iUserID = iUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetJobIDForUser reply, carrying a single Integer result element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobIDForUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobIDForUserResponse
        
        ''' <summary>
        ''' The job number returned to the caller, read from the GetJobIDForUserResult element; if
        ''' the element is absent the field keeps its default of 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetJobIDForUserResult As Integer
        
        ''' <summary>
        ''' Used when the reply is built empty; GetJobIDForUserResult stays 0 until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with the result already set, e.g. passing 3 yields a
        ''' GetJobIDForUserResult element holding 3.
        ''' </summary>
        Public Sub New(ByVal GetJobIDForUserResult As Integer)
            MyBase.New
            ' Me. distinguishes the field from the parameter of the same name.
            Me.GetJobIDForUserResult = GetJobIDForUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetLicenseFeature request, sent with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicenseFeature", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLicenseFeatureRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetLicenseID request, sent with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicenseID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLicenseIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetLocalBrainDetails request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLocalBrainDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLocalBrainDetailsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetMembershipsForCanonicalId request; no identifier is declared in its body despite the
    ''' operation name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMembershipsForCanonicalId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMembershipsForCanonicalIdRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetMembershipsForCanonicalId reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMembershipsForCanonicalIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMembershipsForCanonicalIdResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetNewCustomers request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNewCustomers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNewCustomersRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named GetProviderSettingsResponse, with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProviderSettingsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProviderSettingsResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPublicKey request; it sends no arguments, and its reply below carries the string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPublicKey", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPublicKeyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPublicKey reply, one of the few here with a body member: a single string element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPublicKeyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPublicKeyResponse
        
        ''' <summary>
        ''' The key text as received; a reply built with the parameterless constructor leaves this
        ''' field as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetPublicKeyResult As String
        
        ''' <summary>
        ''' Leaves GetPublicKeyResult as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with the string result already in place; the value is stored as given,
        ''' with no trimming or checking.
        ''' </summary>
        Public Sub New(ByVal GetPublicKeyResult As String)
            MyBase.New
            ' Me. is needed because the parameter shadows the field of the same name.
            Me.GetPublicKeyResult = GetPublicKeyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named GetReportHtmlResponse, with no body members, so no report text is
    ''' carried by this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHtmlResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportHtmlResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetRestaurantName request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRestaurantName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRestaurantNameRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetRestaurantName reply; no name field is declared, so the body carries no name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRestaurantNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRestaurantNameResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetRevClassesForTax request; no tax identifier is declared in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRevClassesForTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRevClassesForTaxRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetSchema request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchema", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSchemaRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTime request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTime", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTimeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTime reply; no time field is declared, so no time value is read from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTimeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTimeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTransactionReceipt request with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionReceipt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransactionReceiptRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTransactionReceipt reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionReceiptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransactionReceiptResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUsersForJob request; no job field is declared in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsersForJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUsersForJobRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LicenseHasFeature request, sent with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LicenseHasFeature", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LicenseHasFeatureRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkCategoryToRCandItemGp reply; the mixed-case wrapper name must be reproduced exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCategoryToRCandItemGpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCategoryToRCandItemGpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkChoiceSetToItem reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceSetToItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceSetToItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkChoiceToPrinter reply, distinct on the wire from LinkPrinterToChoice below only by its
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceToPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceToPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkItemGroupToCourseGroup reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemGroupToCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemGroupToCourseGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkItemGroupToCourse reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemGroupToCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemGroupToCourseResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkItemToChoiceCategory reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToChoiceCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkItemToDiscount reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToDiscountResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkItemToPrinter reply carrying nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkJobToPrinter reply carrying nothing; the reverse-named LinkPrinterToJob reply is a
    ''' separate contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkJobToRevCenter reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToRevCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToRevCenterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkJobToUser reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToUserResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkPriceGroupToDiscount reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPriceGroupToDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkPriceGroupToDiscountResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkPrinterToChoice reply; a separate contract from LinkChoiceToPrinter even though both are
    ''' empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPrinterToChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkPrinterToChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkPrinterToJob reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPrinterToJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkPrinterToJobResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkScreenCatToItem reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkScreenCatToItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkScreenCatToItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkSecSettingToUser reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkSecSettingToUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkSecSettingToUserResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkSubChoiceCategoryToChoice reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkSubChoiceCategoryToChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkSubChoiceCategoryToChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' LinkTaxToRevClass reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTaxToRevClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkTaxToRevClassResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' MakeGuestCheckForPrinter request with two body members, written inside the
    ''' MakeGuestCheckForPrinter wrapper in the order given by their Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeGuestCheckForPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeGuestCheckForPrinterRequest
        
        ''' <summary>
        ''' Order 0, so ticketId is always the first child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ticketId As Integer
        
        ''' <summary>
        ''' Order 1 places printerId after ticketId; swapping the Order values would swap the
        ''' element order on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public printerId As Integer
        
        ''' <summary>
        ''' Parameterless form leaves both ids at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example New MakeGuestCheckForPrinterRequest(42, 3) sends ticketId 42 followed by
        ''' printerId 3.
        ''' </summary>
        Public Sub New(ByVal ticketId As Integer, ByVal printerId As Integer)
            MyBase.New
            ' Me. is required on both assignments because each parameter shares its field's name.
            Me.ticketId = ticketId
            Me.printerId = printerId
        End Sub
    End Class
    
    ''' <summary>
    ''' MakeGuestCheckForPrinter reply with a single Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeGuestCheckForPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeGuestCheckForPrinterResponse
        
        ''' <summary>
        ''' The Boolean outcome read from the reply; False both when the service sends False and
        ''' when the object is built with the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public MakeGuestCheckForPrinterResult As Boolean
        
        ''' <summary>
        ''' Leaves the result at its default of False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply carrying the given result.
        ''' </summary>
        Public Sub New(ByVal MakeGuestCheckForPrinterResult As Boolean)
            MyBase.New
            ' Me. separates the field from the parameter of the same name.
            Me.MakeGuestCheckForPrinterResult = MakeGuestCheckForPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' MakePrintJobForSlipPrinter request; unlike its neighbours it declares no ids, so it sends an
    ''' empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakePrintJobForSlipPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakePrintJobForSlipPrinterRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' MakePrintJobForSlipPrinter reply, with no result field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakePrintJobForSlipPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakePrintJobForSlipPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' MakeTransactionReceiptForPrinter request, shaped like the guest-check request but with
    ''' transactionId first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeTransactionReceiptForPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeTransactionReceiptForPrinterRequest
        
        ''' <summary>
        ''' Order 0: transactionId is written first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public transactionId As Integer
        
        ''' <summary>
        ''' Order 1: printerId follows transactionId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public printerId As Integer
        
        ''' <summary>
        ''' Parameterless form leaves transactionId and printerId at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example passing (15, 2) sends transactionId 15 and then printerId 2.
        ''' </summary>
        Public Sub New(ByVal transactionId As Integer, ByVal printerId As Integer)
            MyBase.New
            ' Me. is required because transactionId is also the parameter's name.
            Me.transactionId = transactionId
            ' Same shadowing as above, for printerId.
            Me.printerId = printerId
        End Sub
    End Class
    
    ''' <summary>
    ''' MakeTransactionReceiptForPrinter reply with one Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeTransactionReceiptForPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeTransactionReceiptForPrinterResponse
        
        ''' <summary>
        ''' Read from the MakeTransactionReceiptForPrinterResult element; False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public MakeTransactionReceiptForPrinterResult As Boolean
        
        ''' <summary>
        ''' Leaves the result False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with the result already set.
        ''' </summary>
        Public Sub New(ByVal MakeTransactionReceiptForPrinterResult As Boolean)
            MyBase.New
            ' Me. is needed because the parameter shadows the field.
            Me.MakeTransactionReceiptForPrinterResult = MakeTransactionReceiptForPrinterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' MessageUnreadForAll reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageUnreadForAllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MessageUnreadForAllResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' NotifyPrintJobHandled reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NotifyPrintJobHandledResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class NotifyPrintJobHandledResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ReadMsgAndKeep reply; the wrapper name keeps the Msg spelling, which must match exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReadMsgAndKeepResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReadMsgAndKeepResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoveAllScreenCatFromItem request; no item field is declared, so the body names no item.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllScreenCatFromItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveAllScreenCatFromItemRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoveAllScreenCatFromItem reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllScreenCatFromItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveAllScreenCatFromItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoveCustomerFromTicket request, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveCustomerFromTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveCustomerFromTicketRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoveCustomerFromTicket reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveCustomerFromTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveCustomerFromTicketResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' RemoveDefaultSectionFromJob reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveDefaultSectionFromJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveDefaultSectionFromJobResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ReopenClosedTicket request, with no ticket field declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReopenClosedTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReopenClosedTicketRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ReopenClosedTicket reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReopenClosedTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReopenClosedTicketResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ReorderJob reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReorderJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReorderJobResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' SendMessage reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMessageResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' SetChoiceCategoryDefault reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetChoiceCategoryDefaultResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetChoiceCategoryDefaultResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the operation whose wrapper is named Test; the class name adds Request but the
    ''' element is just Test.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Test", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TestRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnMapJobsFromAreaSet reply; the capital M in UnMap is part of the wrapper name, unlike the
    ''' Unlink names below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnMapJobsFromAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnMapJobsFromAreaSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkAllChoiceCategoryFromChoice reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoiceCategoryFromChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoiceCategoryFromChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkAllChoicesFromCategory reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoicesFromCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoicesFromCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkAllItemsFromPrinter reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkAllSubChoiceCategoryFromChoice reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllSubChoiceCategoryFromChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllSubChoiceCategoryFromChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkAllTaxesFromRevClass reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllTaxesFromRevClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllTaxesFromRevClassResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkChoiceSetFromItem request; the only Unlink operation here with its request declared as
    ''' a message contract, and it too is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkChoiceSetFromItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkChoiceSetFromItemRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkChoiceSetFromItem reply, no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkChoiceSetFromItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkChoiceSetFromItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkCourseGroupFromCourse reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkCourseGroupFromCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkCourseGroupFromCourseResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkItemGroupFromCourseGroup reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemGroupFromCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkItemGroupFromCourseGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkItemGroupFromCourse reply; it differs from the previous one only by its wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemGroupFromCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkItemGroupFromCourseResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkJobsFromDiscountSet reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkJobsFromDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkJobsFromTenderType reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromTenderTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkJobsFromTenderTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkMenuItemsFromTax reply, carrying nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkMenuItemsFromTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkMenuItemsFromTaxResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkPrintersFromItem reply, carrying nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkPrintersFromItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkPrintersFromItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UnlinkSectionsFromAreaSet reply with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkSectionsFromAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkSectionsFromAreaSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateCustomer reply; no updated customer is returned through this contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCustomerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCustomerResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' canReopenTicket request; the wrapper starts with a lower-case c and must be sent that way,
    ''' since element names are case-sensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="canReopenTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class canReopenTicketRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' canReopenTicket reply; no Boolean answer is declared, so the body carries none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="canReopenTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class canReopenTicketResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' clearDiscountSet reply; lower-case c here, unlike the ClearChoiceCategory and
    ''' ClearScreenCatSet replies above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clearDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class clearDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' doPostalLookup request, an empty wrapper in lower-camel case.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="doPostalLookup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class doPostalLookupRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getFastpayTemplates request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFastpayTemplates", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getFastpayTemplatesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getLoggableEventDefinitions request with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventDefinitions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventDefinitionsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getOpenTickets request, sent as an empty getOpenTickets element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getOpenTickets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getOpenTicketsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getPinApplicableFunctions request, sent as an empty element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPinApplicableFunctions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getPinApplicableFunctionsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getScreenCatSets request, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getScreenCatSets", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getScreenCatSetsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getTransForTicket request; no ticket field is declared in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTransForTicket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTransForTicketRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getTransForTicket reply with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTransForTicketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTransForTicketResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' getwsPrefs request; the lower-case ws inside the name must be kept exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getwsPrefs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getwsPrefsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' reorderChoiceCats reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderChoiceCatsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderChoiceCatsResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' reorderItemGroups reply with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderItemGroupsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderItemGroupsResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' reorderScreenCategory reply, an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderScreenCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderScreenCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' setFreshItemQty reply, an empty wrapper; its constructor, like the others, only calls
    ''' MyBase.New.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setFreshItemQtyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class setFreshItemQtyResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
