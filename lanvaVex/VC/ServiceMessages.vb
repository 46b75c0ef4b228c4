' Defines the typed WCF message contracts a service client exchanges, one class per wrapped SOAP
' body: a request for an operation or the response it returns. WCF reads the MessageContract and
' MessageBodyMember attributes, writes each public body field as a child element inside the
' element named by WrapperName, and reads replies back the same way into the response's Result
' field. In the paired classes, the request's WrapperName is the operation name and the response's
' is that name with Response appended, all in the same namespace. The classes share no state and
' hold no logic: each is a holder of fields plus a parameterless constructor and one that sets
' every body member.
Imports System.xml
Imports System.xml.serialization
Imports System.data
Imports lanvaVex.VC

Namespace VC
    ''' <summary>
    ''' IsWrapped means WCF puts the body members inside a getSubChoiceSetsForChoice element. XML
    ''' names are case-sensitive, so the lower-case first letter here is part of the name on the
    ''' wire and must not be changed to match the other classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSubChoiceSetsForChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getSubChoiceSetsForChoiceRequest

        ''' <summary>
        ''' No Name is given on MessageBodyMemberAttribute, so the field name itself becomes the XML
        ''' element name; renaming iChoiceID in code renames the element that is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iChoiceID As Integer

        ''' <summary>
        ''' Leaves iChoiceID at its Integer default of 0, so a request built this way and sent
        ''' without setting the field asks about ID 0.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameter has the same name as the field, so Me. is needed on the left of the
        ''' assignment to reach the field rather than the parameter.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New()
            Me.iChoiceID = iChoiceID
        End Sub
    End Class

    ''' <summary>
    ''' Reply side of getSubChoiceSetsForChoice; its wrapper name is the request's WrapperName with
    ''' Response appended, as in the other request and response pairs here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSubChoiceSetsForChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getSubChoiceSetsForChoiceResponse

        ''' <summary>
        ''' The element name is the operation name plus Result, and a deserialized reply puts the
        ''' returned ChoiceCategoryCollection here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public getSubChoiceSetsForChoiceResult As VC.ChoiceCategoryCollection

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores whatever is passed, Nothing included; no check is made on the collection.
        ''' </summary>
        Public Sub New(ByVal getSubChoiceSetsForChoiceResult As VC.ChoiceCategoryCollection)
            MyBase.New()
            Me.getSubChoiceSetsForChoiceResult = getSubChoiceSetsForChoiceResult
        End Sub
    End Class

    ''' <summary>
    ''' Differs from getSubChoiceSetsForChoice only by the missing Sub in its wrapper name. Both
    ''' take one iChoiceID and return a ChoiceCategoryCollection, so the wrapper name alone decides
    ''' which operation a message is for.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getChoiceSetsForChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getChoiceSetsForChoiceRequest

        ''' <summary>
        ''' Same element name and namespace as the field in getSubChoiceSetsForChoiceRequest. Only
        ''' the surrounding wrapper element tells the two messages apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iChoiceID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New()
            Me.iChoiceID = iChoiceID
        End Sub
    End Class

    ''' <summary>
    ''' Response for getChoiceSetsForChoice, again with a lower-case first letter that must match
    ''' its request's casing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getChoiceSetsForChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getChoiceSetsForChoiceResponse

        ''' <summary>
        ''' With one body member, Order 0 has no visible effect. A member added later needs its own
        ''' Order value to fix where it sits among the wrapper's children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public getChoiceSetsForChoiceResult As VC.ChoiceCategoryCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal getChoiceSetsForChoiceResult As VC.ChoiceCategoryCollection)
            MyBase.New()
            Me.getChoiceSetsForChoiceResult = getChoiceSetsForChoiceResult
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the two choice-set operations above, this wrapper name starts with a capital G. Each
    ''' WrapperName keeps its casing exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPrintersForChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetPrintersForChoiceRequest

        ''' <summary>
        ''' Third request here whose only body member is iChoiceID, so a given choice ID can be sent
        ''' to any of these operations with the same field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iChoiceID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New()
            Me.iChoiceID = iChoiceID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPrintersForChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetPrintersForChoiceResponse

        ''' <summary>
        ''' The reply is a PrintQueueSettingsCollection, not a choice-category type, though the
        ''' request has the same shape as the two choice-set requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetPrintersForChoiceResult As VC.PrintQueueSettingsCollection

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the collection to the field unchanged; the response is only a carrier for what
        ''' the caller or the deserializer supplies.
        ''' </summary>
        Public Sub New(ByVal GetPrintersForChoiceResult As VC.PrintQueueSettingsCollection)
            MyBase.New()
            Me.GetPrintersForChoiceResult = GetPrintersForChoiceResult
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped request for AddItemGroup. Its one body member is a string instead of an ID, unlike
    ''' the lookup requests above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddItemGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddItemGroupRequest

        ''' <summary>
        ''' No trimming, length or empty check is made here. Whatever string is set, or Nothing,
        ''' goes to the serializer as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public sDescription As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal sDescription As String)
            MyBase.New()
            Me.sDescription = sDescription
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddItemGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddItemGroupResponse

        ''' <summary>
        ''' The reply carries a single Integer; what the number means is left to the service. Being
        ''' a value type it is never Nothing, and a response built with New() reads 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public AddItemGroupResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal AddItemGroupResult As Integer)
            MyBase.New()
            Me.AddItemGroupResult = AddItemGroupResult
        End Sub
    End Class

    ''' <summary>
    ''' GetAllMenuItems takes a sort string rather than an ID, which makes it one of the few
    ''' requests whose only body member is text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMenuItems", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllMenuItemsRequest

        ''' <summary>
        ''' sSortOrder is passed through as free text. Which values are accepted is not decided in
        ''' this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public sSortOrder As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal sSortOrder As String)
            MyBase.New()
            Me.sSortOrder = sSortOrder
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMenuItemsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllMenuItemsResponse

        ''' <summary>
        ''' The result is a plain array of MenuItem rather than a collection class. Until set it is
        ''' Nothing, which is not the same as an empty array, so code reading it has to handle both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetAllMenuItemsResult() As VC.MenuItem

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arrays are reference types, so this keeps the caller's array reference; later changes to
        ''' that array's elements show through this field.
        ''' </summary>
        Public Sub New(ByVal GetAllMenuItemsResult() As VC.MenuItem)
            MyBase.New()
            Me.GetAllMenuItemsResult = GetAllMenuItemsResult
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for GetAllActiveCategories; its result element holds a CategoryCollection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllActiveCategoriesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllActiveCategoriesResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetAllActiveCategoriesResult As VC.CategoryCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetAllActiveCategoriesResult As VC.CategoryCollection)
            MyBase.New()
            Me.GetAllActiveCategoriesResult = GetAllActiveCategoriesResult
        End Sub
    End Class

    ''' <summary>
    ''' AddChoice has the same shape as AddItemGroup: one string in and, in its response, one
    ''' Integer out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddChoiceRequest

        ''' <summary>
        ''' The choice name is sent unvalidated; Nothing and an empty string are both accepted by
        ''' this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public sChoiceName As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal sChoiceName As String)
            MyBase.New()
            Me.sChoiceName = sChoiceName
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddChoiceResponse

        ''' <summary>
        ''' Integer result with default 0, like AddItemGroupResult; this class gives the number no
        ''' further meaning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public AddChoiceResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal AddChoiceResult As Integer)
            MyBase.New()
            Me.AddChoiceResult = AddChoiceResult
        End Sub
    End Class

    ''' <summary>
    ''' GetTaxesForRevClass sends one Integer ID named iRevClassID inside its wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxesForRevClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTaxesForRevClassRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iRevClassID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iRevClassID As Integer)
            MyBase.New()
            Me.iRevClassID = iRevClassID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxesForRevClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTaxesForRevClassResponse

        ''' <summary>
        ''' Array of Tax. As with the other array results, a response created through New() leaves
        ''' it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetTaxesForRevClassResult() As VC.Tax

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetTaxesForRevClassResult() As VC.Tax)
            MyBase.New()
            Me.GetTaxesForRevClassResult = GetTaxesForRevClassResult
        End Sub
    End Class

    ''' <summary>
    ''' Looks up by the tax ID sent in iTaxID, the reverse direction of GetTaxesForRevClass, which
    ''' returns Tax values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetItemsForTaxRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iTaxID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iTaxID As Integer)
            MyBase.New()
            Me.iTaxID = iTaxID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetItemsForTaxResponse

        ''' <summary>
        ''' Holds the same element type as GetAllMenuItemsResult, MenuItem, so the same handling can
        ''' read both replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetItemsForTaxResult() As VC.MenuItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetItemsForTaxResult() As VC.MenuItem)
            MyBase.New()
            Me.GetItemsForTaxResult = GetItemsForTaxResult
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for GetUsersForJob. Its result is a UserCollection, while GetUsersResponse
    ''' below returns an array of wsUser, so the two user lists have different types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsersForJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetUsersForJobResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetUsersForJobResult As VC.UserCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetUsersForJobResult As VC.UserCollection)
            MyBase.New()
            Me.GetUsersForJobResult = GetUsersForJobResult
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTenderTypes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTenderTypesRequest

        ''' <summary>
        ''' lJobID is declared Integer. The same element name, lJobID, appears in
        ''' GetTableAreasRequest, and both are sent with Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public lJobID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal lJobID As Integer)
            MyBase.New()
            Me.lJobID = lJobID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTenderTypesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTenderTypesResponse

        ''' <summary>
        ''' The result is a TenderTypeCollection; the constructor below stores it without inspecting
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetTenderTypesResult As VC.TenderTypeCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetTenderTypesResult As VC.TenderTypeCollection)
            MyBase.New()
            Me.GetTenderTypesResult = GetTenderTypesResult
        End Sub
    End Class

    ''' <summary>
    ''' This request has no body members, so WCF sends an empty GetUsers wrapper element. Only the
    ''' parameterless constructor exists because there is nothing to set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetUsersRequest

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetUsersResponse

        ''' <summary>
        ''' Array of wsUser, a different element type from the UserCollection returned by
        ''' GetUsersForJob.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetUsersResult() As VC.wsUser

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetUsersResult() As VC.wsUser)
            MyBase.New()
            Me.GetUsersResult = GetUsersResult
        End Sub
    End Class

    ''' <summary>
    ''' The only request here with three body members. Their Order values fix the sequence of the
    ''' child elements inside the GetAllCustomers wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCustomers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllCustomersRequest

        ''' <summary>
        ''' Order 0, so noOfRecords is the first child element. No range check is made, so 0 or a
        ''' negative number is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public noOfRecords As Integer

        ''' <summary>
        ''' Order 1 places pageNumber second. Its default, when only New() is used, is 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public pageNumber As Integer

        ''' <summary>
        ''' Order 2 places sortBy last. It is free text and is Nothing unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public sortBy As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Parameters come in the same sequence as the Order values. For example, New(25, 2,
        ''' "Name") yields a wrapper whose children are noOfRecords 25, pageNumber 2 and sortBy
        ''' "Name", in that order.
        ''' </summary>
        Public Sub New(ByVal noOfRecords As Integer, ByVal pageNumber As Integer, ByVal sortBy As String)
            MyBase.New()
            Me.noOfRecords = noOfRecords
            Me.pageNumber = pageNumber
            Me.sortBy = sortBy
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCustomersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllCustomersResponse

        ''' <summary>
        ''' Array of wsCustomerResult. Its length is whatever the reply contains and is not checked
        ''' against noOfRecords here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetAllCustomersResult() As VC.wsCustomerResult

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetAllCustomersResult() As VC.wsCustomerResult)
            MyBase.New()
            Me.GetAllCustomersResult = GetAllCustomersResult
        End Sub
    End Class

    ''' <summary>
    ''' GetTables filters on one Boolean flag instead of an ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTables", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTablesRequest

        ''' <summary>
        ''' A Boolean defaults to False, so a request built with New() sends activeOnly False unless
        ''' the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public activeOnly As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal activeOnly As Boolean)
            MyBase.New()
            Me.activeOnly = activeOnly
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTablesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTablesResponse

        ''' <summary>
        ''' The result type, TableCollection, is also used by getTablesByArea, so replies from both
        ''' operations can be handled the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetTablesResult As VC.TableCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetTablesResult As VC.TableCollection)
            MyBase.New()
            Me.GetTablesResult = GetTablesResult
        End Sub
    End Class

    ''' <summary>
    ''' Wrapper name begins with a lower-case g, unlike GetTables and GetTableAreas; it is sent
    ''' exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTablesByArea", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getTablesByAreaRequest

        ''' <summary>
        ''' The area ID sent with Order 0; 0 is sent if the field is never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public iAreaID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iAreaID As Integer)
            MyBase.New()
            Me.iAreaID = iAreaID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTablesByAreaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class getTablesByAreaResponse

        ''' <summary>
        ''' Element name getTablesByAreaResult keeps the lower-case g of the operation name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public getTablesByAreaResult As VC.TableCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal getTablesByAreaResult As VC.TableCollection)
            MyBase.New()
            Me.getTablesByAreaResult = getTablesByAreaResult
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTableAreas", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTableAreasRequest

        ''' <summary>
        ''' Same field name and type as in GetTenderTypesRequest, so one job ID value can fill
        ''' either request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public lJobID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal lJobID As Integer)
            MyBase.New()
            Me.lJobID = lJobID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTableAreasResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetTableAreasResponse

        ''' <summary>
        ''' The result is a TableAreaCollection, which is a different type from the TableCollection
        ''' returned by the two table lookups.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetTableAreasResult As VC.TableAreaCollection

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetTableAreasResult As VC.TableAreaCollection)
            MyBase.New()
            Me.GetTableAreasResult = GetTableAreasResult
        End Sub
    End Class

    ''' <summary>
    ''' The wrapper name keeps the lower-case f in GetAllMenuforScreenCate. Correcting the spelling
    ''' would change the operation name on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMenuforScreenCate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllMenuforScreenCateRequest

        ''' <summary>
        ''' The field name ScreenCatSetID starts with a capital, and the element is sent with that
        ''' same casing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public ScreenCatSetID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal ScreenCatSetID As Integer)
            MyBase.New()
            Me.ScreenCatSetID = ScreenCatSetID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllMenuforScreenCateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetAllMenuforScreenCateResponse

        ''' <summary>
        ''' The reply is a single FullMenu object rather than a collection or an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetAllMenuforScreenCateResult As VC.FullMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetAllMenuforScreenCateResult As VC.FullMenu)
            MyBase.New()
            Me.GetAllMenuforScreenCateResult = GetAllMenuforScreenCateResult
        End Sub
    End Class

    ''' <summary>
    ''' Another empty request: only the GetMenu wrapper element is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenu", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetMenuRequest

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetMenuResponse

        ''' <summary>
        ''' Result type wsMenu, distinct from the FullMenu returned by GetAllMenuforScreenCate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetMenuResult As VC.wsMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetMenuResult As VC.wsMenu)
            MyBase.New()
            Me.GetMenuResult = GetMenuResult
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for DOLOGetMenu.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DOLOGetMenuResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class DOLOGetMenuResponse

        ''' <summary>
        ''' The field and its type share the name DOLOGetMenuResult; the type is written qualified
        ''' as VC.DOLOGetMenuResult both here and in the constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public DOLOGetMenuResult As VC.DOLOGetMenuResult

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal DOLOGetMenuResult As VC.DOLOGetMenuResult)
            MyBase.New()
            Me.DOLOGetMenuResult = DOLOGetMenuResult
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetMenuItemRequest

        ''' <summary>
        ''' itemId uses camel case, unlike the prefixed ID fields in the other requests; the element
        ''' name follows the field exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public itemId As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal itemId As Integer)
            MyBase.New()
            Me.itemId = itemId
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetMenuItemResponse

        ''' <summary>
        ''' A single wsMenuItem, not an array of MenuItem as in GetAllMenuItems and GetItemsForTax.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetMenuItemResult As VC.wsMenuItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetMenuItemResult As VC.wsMenuItem)
            MyBase.New()
            Me.GetMenuItemResult = GetMenuItemResult
        End Sub
    End Class

    ''' <summary>
    ''' No body members, so the GetRestaurantInfo wrapper element is sent with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRestaurantInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetRestaurantInfoRequest

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRestaurantInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetRestaurantInfoResponse

        ''' <summary>
        ''' Holds one RestaurantInfo object taken from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetRestaurantInfoResult As VC.RestaurantInfo

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetRestaurantInfoResult As VC.RestaurantInfo)
            MyBase.New()
            Me.GetRestaurantInfoResult = GetRestaurantInfoResult
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper whose one element carries a wsDatabaseConnectionInfo value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDatabaseConnectionInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetDatabaseConnectionInfoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public GetDatabaseConnectionInfoResult As VC.wsDatabaseConnectionInfo

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetDatabaseConnectionInfoResult As VC.wsDatabaseConnectionInfo)
            MyBase.New()
            Me.GetDatabaseConnectionInfoResult = GetDatabaseConnectionInfoResult
        End Sub
    End Class

    ''' <summary>
    ''' Two body members, the customer's ID and the address. Their Order values put the ID first and
    ''' the address second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCustomerAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddCustomerAddressRequest

        ''' <summary>
        ''' Spelled userid in lower case, while UpdateCustomerRequest uses userID. Element names are
        ''' case-sensitive, so each field keeps its own casing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public userid As Integer

        ''' <summary>
        ''' The Address object goes in as the second child; the request does no checks on its
        ''' contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public address As VC.Address

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Parameter order matches the Order values: userid, then address.
        ''' </summary>
        Public Sub New(ByVal userid As Integer, ByVal address As VC.Address)
            MyBase.New()
            Me.userid = userid
            Me.address = address
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCustomerAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AddCustomerAddressResponse

        ''' <summary>
        ''' The response returns its own Address in AddCustomerAddressResult. It is a separate
        ''' field from the address member of the request message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public AddCustomerAddressResult As VC.Address

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets only the result field; the request's address object is not touched here.
        ''' </summary>
        Public Sub New(ByVal AddCustomerAddressResult As VC.Address)
            MyBase.New()
            Me.AddCustomerAddressResult = AddCustomerAddressResult
        End Sub
    End Class

    ''' <summary>
    ''' UpdateCustomer sends two members inside its wrapper element: the ID with Order 0 and then
    ''' the customer data with Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCustomer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateCustomerRequest

        ''' <summary>
        ''' Spelled userID with a capital ID. The element name is case-sensitive and differs from
        ''' the userid element in AddCustomerAddressRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public userID As Integer

        ''' <summary>
        ''' The customer data is a Person, not a wsCustomerResult as in the GetAllCustomers reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public customer As VC.Person

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Parameter order follows the Order values, so New(7, p) sends userID 7 first and then the
        ''' Person p.
        ''' </summary>
        Public Sub New(ByVal userID As Integer, ByVal customer As VC.Person)
            MyBase.New()
            Me.userID = userID
            Me.customer = customer
        End Sub
    End Class

End Namespace
