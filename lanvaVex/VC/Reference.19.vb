' Defines the SOAP message shapes for a set of WCF service operations: each request class carries
' an operation's inputs and each response class carries its single result. On a call, WCF
' serializes a request instance into a body wrapped in an element named by WrapperName in the
' tempuri.org namespace. It then deserializes the reply's wrapper into the matching response class
' and fills its result field. The classes share no state and call nothing, so data moves from the
' caller's constructor arguments, across the wire, into a public field the caller reads.
Option Strict On
Option Explicit On


Namespace VC
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLicenseFeatureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLicenseFeatureResponse
        
        ''' <summary>
        ''' The only body member of this response. Order 0 places it first inside the
        ''' GetLicenseFeatureResponse wrapper, so any member added later needs a higher Order to
        ''' leave this element's position on the wire unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLicenseFeatureResult As wsLicenseFeature
        
        ''' <summary>
        ''' WCF builds the message through this parameterless constructor and then assigns the
        ''' public fields while deserializing, so it must stay even though it only calls the base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the result in one step. The argument is stored as given, so passing Nothing yields
        ''' a response whose result is Nothing.
        ''' </summary>
        Public Sub New(ByVal GetLicenseFeatureResult As wsLicenseFeature)
            MyBase.New
            Me.GetLicenseFeatureResult = GetLicenseFeatureResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuCategories", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMenuCategoriesRequest
        
        ''' <summary>
        ''' With no body members, this request serializes as an empty GetMenuCategories wrapper
        ''' element, so the operation takes no inputs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuCategoriesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMenuCategoriesResponse
        
        ''' <summary>
        ''' Arrays are reference types, and this field starts as Nothing until it is assigned. Code
        ''' that loops over it should handle Nothing as well as a zero-length array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetMenuCategoriesResult() As wsCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is stored by reference, not copied. Changes the caller makes to that array
        ''' after construction are therefore visible in this message.
        ''' </summary>
        Public Sub New(ByVal GetMenuCategoriesResult() As wsCategory)
            MyBase.New
            Me.GetMenuCategoriesResult = GetMenuCategoriesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDiscounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDiscountsRequest
        
        ''' <summary>
        ''' Like the GetMenuCategories request, this serializes as an empty GetDiscounts wrapper, so
        ''' the parameterless constructor is all it needs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDiscountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDiscountsResponse
        
        ''' <summary>
        ''' Holds the discounts from the reply. It stays Nothing unless deserialization or the
        ''' second constructor assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDiscountsResult() As wsDiscount
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDiscountsResult() As wsDiscount)
            MyBase.New
            Me.GetDiscountsResult = GetDiscountsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuItemsForCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMenuItemsForCategoryRequest
        
        ''' <summary>
        ''' The element name on the wire is taken from the field name, catId. Renaming the field
        ''' changes what the service receives unless a Name is set on the attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public catId As Integer
        
        ''' <summary>
        ''' Leaves catId at the Integer default of 0. A request sent without setting it asks for
        ''' category 0 instead of failing locally.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal catId As Integer)
            MyBase.New
            Me.catId = catId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuItemsForCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMenuItemsForCategoryResponse
        
        ''' <summary>
        ''' An array result, so the Nothing and shared-reference rules described for
        ''' GetMenuCategoriesResult apply here too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetMenuItemsForCategoryResult() As wsMenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMenuItemsForCategoryResult() As wsMenuItem)
            MyBase.New
            Me.GetMenuItemsForCategoryResult = GetMenuItemsForCategoryResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataProviderList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataProviderListRequest
        
        ''' <summary>
        ''' An empty GetDataProviderList wrapper; the operation takes no inputs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataProviderListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataProviderListResponse
        
        ''' <summary>
        ''' Unlike the array results above, this is a single collection object. It is still Nothing
        ''' until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDataProviderListResult As DataProviderDescriptionCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDataProviderListResult As DataProviderDescriptionCollection)
            MyBase.New
            Me.GetDataProviderListResult = GetDataProviderListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataRequest
        
        ''' <summary>
        ''' The body element is named value, after the field. XML names are case sensitive, so
        ''' changing the field's case alters the element the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public value As DataRequest
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataRequest reference directly. Later changes to that object before the call
        ''' is sent are included in the message.
        ''' </summary>
        Public Sub New(ByVal value As DataRequest)
            MyBase.New
            Me.value = value
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeesClockedInResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEmployeesClockedInResponse
        
        ''' <summary>
        ''' Holds the UserCollection from the reply. It remains Nothing if nothing is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetEmployeesClockedInResult As UserCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmployeesClockedInResult As UserCollection)
            MyBase.New
            Me.GetEmployeesClockedInResult = GetEmployeesClockedInResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessages", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMessagesRequest
        
        ''' <summary>
        ''' An Integer defaulting to 0. Building this request with the parameterless constructor and
        ''' not setting userId sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public userId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the user whose messages are requested; this is the usual way to build the request.
        ''' </summary>
        Public Sub New(ByVal userId As Integer)
            MyBase.New
            Me.userId = userId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessagesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMessagesResponse
        
        ''' <summary>
        ''' Holds the MessageCollection from the reply. It is Nothing until deserialization sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetMessagesResult As MessageCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMessagesResult As MessageCollection)
            MyBase.New
            Me.GetMessagesResult = GetMessagesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomersByEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCustomersByEmailRequest
        
        ''' <summary>
        ''' A String that defaults to Nothing, so a request built without an address carries no
        ''' Email value. The element name matches the field's exact casing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Email As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String)
            MyBase.New
            Me.Email = Email
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomersByEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCustomersByEmailResponse
        
        ''' <summary>
        ''' An array of Person from the reply. As with the other array results, it may be Nothing
        ''' and is held by reference.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCustomersByEmailResult() As Person
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCustomersByEmailResult() As Person)
            MyBase.New
            Me.GetCustomersByEmailResult = GetCustomersByEmailResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNewCustomersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNewCustomersResponse
        
        ''' <summary>
        ''' Shares the Person element type with the other customer responses, so a change to Person
        ''' affects how all three replies are read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetNewCustomersResult() As Person
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNewCustomersResult() As Person)
            MyBase.New
            Me.GetNewCustomersResult = GetNewCustomersResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentCustomersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrentCustomersResponse
        
        ''' <summary>
        ''' Same array handling as GetNewCustomersResult: check it for Nothing before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCurrentCustomersResult() As Person
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCurrentCustomersResult() As Person)
            MyBase.New
            Me.GetCurrentCustomersResult = GetCurrentCustomersResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVersion", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVersionRequest
        
        ''' <summary>
        ''' An empty GetVersion wrapper; the call takes no inputs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVersionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVersionResponse
        
        ''' <summary>
        ''' A plain String result. It stays Nothing unless the reply or the second constructor
        ''' assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetVersionResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the version text as given, so an empty string and Nothing remain distinct values.
        ''' </summary>
        Public Sub New(ByVal GetVersionResult As String)
            MyBase.New
            Me.GetVersionResult = GetVersionResult
        End Sub
    End Class
    
End Namespace
