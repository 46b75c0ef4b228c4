' Defines the wrapped SOAP message bodies exchanged with a service that handles menu items, choice
' categories, choices, printers, taxes, item groups and revenue classes. There is one class per
' request or reply. Each class has a MessageContractAttribute. Its WrapperName becomes the outer
' XML element, and its WrapperNamespace matches the Namespace on every body member. Each public
' field marked MessageBodyMemberAttribute becomes a child element named after the field and
' written in ascending Order. A caller fills a request through its parameterized constructor, or
' sets fields after calling the parameterless one. It then reads the outcome from the single
' result field of the matching Response class. The classes share no state and call nothing; they
' only carry values to and from the wire.
Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' On the wire the two fields appear as children of a LinkItemToChoiceCategory element, so the
    ''' wrapper name, not the class name, must match what the service expects.
    ''' DebuggerStepThroughAttribute makes the debugger step over this class's constructors rather
    ''' than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToChoiceCategoryRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. The element takes the field's name,
        ''' so renaming the field changes the XML the service receives even though the Visual Basic
        ''' code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iMenuItemID As Integer
        
        ''' <summary>
        ''' Order 1 places this element after iMenuItemID. Swapping the two Order values would swap
        ''' the element sequence on the wire, and a service that reads the body in sequence would
        ''' then pair the values wrongly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCCatID As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves both Integer fields at 0 until they are assigned,
        ''' so a request sent without setting them carries zeros; nothing in this class rejects
        ''' that.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same order as the Order values of the fields. For example, New(12,
        ''' 3) sends iMenuItemID 12 first and iCCatID 3 second.
        ''' </summary>
        Public Sub New(ByVal iMenuItemID As Integer, ByVal iCCatID As Integer)
            MyBase.New
            ' The parameters have the same names as the fields, so the Me qualifier is what
            ' targets the field. Without it the line would assign the parameter to itself, and the
            ' field would stay 0.
            Me.iMenuItemID = iMenuItemID
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    ''' <summary>
    ''' Only one body member, so Order 0 is the whole body. Any member added later needs a higher
    ''' Order if this one must stay first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClearChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClearChoiceCategoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCCatID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single field; this is equivalent to calling the parameterless constructor and
        ''' then assigning iCCatID.
        ''' </summary>
        Public Sub New(ByVal iCCatID As Integer)
            MyBase.New
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a whole ChoiceCategory object instead of separate values. Its own members are
    ''' serialized by whatever contract ChoiceCategory declares, nested inside the oChoiceCategory
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditChoiceCategoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oChoiceCategory As ChoiceCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oChoiceCategory As ChoiceCategory)
            MyBase.New
            Me.oChoiceCategory = oChoiceCategory
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no body members, so the reply is an empty EditChoiceCategoryResponse wrapper. A
    ''' caller learns only that the call returned, not any value from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditChoiceCategoryResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The body carries two values, in order: a full ChoiceCategory object at Order 0, then a
    ''' separate integer at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetChoiceCategoryDefault", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetChoiceCategoryDefaultRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oChoiceCategory As ChoiceCategory
        
        ''' <summary>
        ''' Spelled iCCatId with a lowercase d, unlike the iCCatID fields of the other requests. The
        ''' element name follows the field spelling exactly and XML names are case-sensitive, so
        ''' keep this spelling unless the service side changes to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCCatId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments match the Order values: the object first, then the integer. For example,
        ''' New(cat, 7) writes the oChoiceCategory element and then iCCatId 7.
        ''' </summary>
        Public Sub New(ByVal oChoiceCategory As ChoiceCategory, ByVal iCCatId As Integer)
            MyBase.New
            Me.oChoiceCategory = oChoiceCategory
            Me.iCCatId = iCCatId
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one ChoiceCategory object as the entire body under a GetChoiceCategoryDefault wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoiceCategoryDefault", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoiceCategoryDefaultRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oChoiceCategory As ChoiceCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oChoiceCategory As ChoiceCategory)
            MyBase.New
            Me.oChoiceCategory = oChoiceCategory
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no body members, so the reply body is only this empty wrapper and a caller receives
    ''' no values through this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoiceCategoryDefaultResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoiceCategoryDefaultResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one MenuItem object; the outcome comes back in EditMenuItemResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditMenuItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oMenuItem As MenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oMenuItem As MenuItem)
            MyBase.New
            Me.oMenuItem = oMenuItem
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditMenuItemResponse
        
        ''' <summary>
        ''' Holds the Integer the service returns in the EditMenuItemResult element. The service
        ''' decides what its values mean, and a fresh instance holds 0 until one is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditMenuItemResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditMenuItemResult As Integer)
            MyBase.New
            Me.EditMenuItemResult = EditMenuItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper names that start lowercase, such as getCategoriesForItem, must be kept exactly as
    ''' written, because the wrapper element is matched by its case-sensitive XML name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCategoriesForItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCategoriesForItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iItemID As Integer)
            MyBase.New
            Me.iItemID = iItemID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCategoriesForItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCategoriesForItemResponse
        
        ''' <summary>
        ''' The result arrives as a CategoryCollection rather than an array, unlike several other
        ''' replies in this namespace, so callers walk it through that type's own members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getCategoriesForItemResult As CategoryCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getCategoriesForItemResult As CategoryCollection)
            MyBase.New
            Me.getCategoriesForItemResult = getCategoriesForItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-iItemID shape as getCategoriesForItemRequest; only the wrapper name tells the
    ''' two operations apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getChoiceSetsForItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getChoiceSetsForItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iItemID As Integer)
            MyBase.New
            Me.iItemID = iItemID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getChoiceSetsForItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getChoiceSetsForItemResponse
        
        ''' <summary>
        ''' Returns the choice sets as a ChoiceCategoryCollection, the same type that
        ''' GetAllActiveChoiceSetsResponse carries, so both results can be handled by the same code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getChoiceSetsForItemResult As ChoiceCategoryCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getChoiceSetsForItemResult As ChoiceCategoryCollection)
            MyBase.New
            Me.getChoiceSetsForItemResult = getChoiceSetsForItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Another request that sends only iItemID at Order 0; the wrapper name getPrintersForItem
    ''' selects the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPrintersForItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getPrintersForItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iItemID As Integer)
            MyBase.New
            Me.iItemID = iItemID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPrintersForItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getPrintersForItemResponse
        
        ''' <summary>
        ''' The parentheses after the name make this a one-dimensional PrintQueueSettings array,
        ''' whose elements are serialized in sequence inside this element. GetAllPrintersResponse
        ''' uses PrintQueueSettingsCollection instead, so results from the two calls are not
        ''' interchangeable without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getPrintersForItemResult() As PrintQueueSettings
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. Arrays are reference types, so later changes to the
        ''' caller's array elements are visible through this field.
        ''' </summary>
        Public Sub New(ByVal getPrintersForItemResult() As PrintQueueSettings)
            MyBase.New
            Me.getPrintersForItemResult = getPrintersForItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The only item lookup in this namespace that sends two values: iItemID at Order 0 and
    ''' iRevClassID at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHiddenTaxesForItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getHiddenTaxesForItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iRevClassID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order values. For example, New(5, 2) sends iItemID 5 and then
        ''' iRevClassID 2.
        ''' </summary>
        Public Sub New(ByVal iItemID As Integer, ByVal iRevClassID As Integer)
            MyBase.New
            Me.iItemID = iItemID
            Me.iRevClassID = iRevClassID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHiddenTaxesForItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getHiddenTaxesForItemResponse
        
        ''' <summary>
        ''' Taxes come back as a TaxCollection, the same type that GetAllTaxesResponse carries, so
        ''' code written for one list also accepts the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getHiddenTaxesForItemResult As TaxCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getHiddenTaxesForItemResult As TaxCollection)
            MyBase.New
            Me.getHiddenTaxesForItemResult = getHiddenTaxesForItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests one item by iItemID. The paired reply holds a single MenuItem, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleMenuItemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iItemID As Integer)
            MyBase.New
            Me.iItemID = iItemID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleMenuItemResponse
        
        ''' <summary>
        ''' Holds the one MenuItem read from the GetSingleMenuItemResult element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetSingleMenuItemResult As MenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSingleMenuItemResult As MenuItem)
            MyBase.New
            Me.GetSingleMenuItemResult = GetSingleMenuItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' No body members: the request is just the empty GetAllItemGroups wrapper, so there is nothing
    ''' to set before sending it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllItemGroups", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllItemGroupsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllItemGroupsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllItemGroupsResponse
        
        ''' <summary>
        ''' An ItemGroup array. On a fresh instance it is Nothing until assigned, so check it before
        ''' reading Length or indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllItemGroupsResult() As ItemGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllItemGroupsResult() As ItemGroup)
            MyBase.New
            Me.GetAllItemGroupsResult = GetAllItemGroupsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Only a reply class is declared for this operation here. Its single field carries the revenue
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRevenueClassesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllRevenueClassesResponse
        
        ''' <summary>
        ''' Revenue classes arrive as a RevenueClassCollection rather than an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllRevenueClassesResult As RevenueClassCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllRevenueClassesResult As RevenueClassCollection)
            MyBase.New
            Me.GetAllRevenueClassesResult = GetAllRevenueClassesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCategoriesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllCategoriesResponse
        
        ''' <summary>
        ''' Uses CategoryCollection, the same type as getCategoriesForItemResult, so the full list
        ''' and the per-item list share one shape.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllCategoriesResult As CategoryCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllCategoriesResult As CategoryCollection)
            MyBase.New
            Me.GetAllCategoriesResult = GetAllCategoriesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTaxesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllTaxesResponse
        
        ''' <summary>
        ''' TaxCollection, matching getHiddenTaxesForItemResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllTaxesResult As TaxCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllTaxesResult As TaxCollection)
            MyBase.New
            Me.GetAllTaxesResult = GetAllTaxesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Active choice sets come back as a ChoiceCategoryCollection, while GetAllChoiceSetsResponse
    ''' uses a plain ChoiceCategory array, so the two results need different handling even though
    ''' their elements are the same kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllActiveChoiceSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllActiveChoiceSetsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllActiveChoiceSetsResult As ChoiceCategoryCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllActiveChoiceSetsResult As ChoiceCategoryCollection)
            MyBase.New
            Me.GetAllActiveChoiceSetsResult = GetAllActiveChoiceSetsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllChoiceSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllChoiceSetsResponse
        
        ''' <summary>
        ''' Array form of the choice sets. A fresh instance holds Nothing here until the field is
        ''' assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllChoiceSetsResult() As ChoiceCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllChoiceSetsResult() As ChoiceCategory)
            MyBase.New
            Me.GetAllChoiceSetsResult = GetAllChoiceSetsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrintersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrintersResponse
        
        ''' <summary>
        ''' Uses PrintQueueSettingsCollection, not the PrintQueueSettings array that
        ''' getPrintersForItemResponse carries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllPrintersResult As PrintQueueSettingsCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllPrintersResult As PrintQueueSettingsCollection)
            MyBase.New
            Me.GetAllPrintersResult = GetAllPrintersResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllChoices", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllChoicesRequest
        
        ''' <summary>
        ''' The string is passed through unchanged. Its accepted values are decided by the service,
        ''' and no checking happens in this class, so whatever string is set is what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sSortOrder As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sSortOrder As String)
            MyBase.New
            Me.sSortOrder = sSortOrder
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllChoicesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllChoicesResponse
        
        ''' <summary>
        ''' Choices come back as a ChoiceCollection, while GetChoicesForCatRSResponse returns a
        ''' plain Choice array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllChoicesResult As ChoiceCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllChoicesResult As ChoiceCollection)
            MyBase.New
            Me.GetAllChoicesResult = GetAllChoicesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForCategoryResponse
        
        ''' <summary>
        ''' A MenuItem array with the same element type as GetItemsForChoiceCategoryResult, so one
        ''' routine can process either result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetItemsForCategoryResult() As MenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetItemsForCategoryResult() As MenuItem)
            MyBase.New
            Me.GetItemsForCategoryResult = GetItemsForCategoryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The category name is the only input, and the outcome is an Integer in
    ''' AddScreenCategoryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddScreenCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddScreenCategoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sCatName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sCatName As String)
            MyBase.New
            Me.sCatName = sCatName
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddScreenCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddScreenCategoryResponse
        
        ''' <summary>
        ''' The Integer outcome of the add. The service decides what its values mean, and a fresh
        ''' instance holds 0 until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddScreenCategoryResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddScreenCategoryResult As Integer)
            MyBase.New
            Me.AddScreenCategoryResult = AddScreenCategoryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends iCCatID under the GetChoicesForCatRS wrapper. The reply is a plain Choice array rather
    ''' than a collection type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoicesForCatRS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoicesForCatRSRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCCatID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCCatID As Integer)
            MyBase.New
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChoicesForCatRSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChoicesForCatRSResponse
        
        ''' <summary>
        ''' A Choice array, which holds Nothing on a fresh instance until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetChoicesForCatRSResult() As Choice
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetChoicesForCatRSResult() As Choice)
            MyBase.New
            Me.GetChoicesForCatRSResult = GetChoicesForCatRSResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same single iCCatID input as GetChoicesForCatRSRequest, but its reply lists
    ''' MenuItem objects instead of Choice objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForChoiceCategoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCCatID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCCatID As Integer)
            MyBase.New
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForChoiceCategoryResponse
        
        ''' <summary>
        ''' A MenuItem array, matching the element type of GetItemsForCategoryResult. Like the other
        ''' array fields, it holds Nothing until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetItemsForChoiceCategoryResult() As MenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetItemsForChoiceCategoryResult() As MenuItem)
            MyBase.New
            Me.GetItemsForChoiceCategoryResult = GetItemsForChoiceCategoryResult
        End Sub
    End Class
End Namespace
