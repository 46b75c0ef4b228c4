' Declares the wrapped SOAP message shapes that a WCF endpoint exchanges with a service for
' choice, tax, revenue class, item, job and screen category set operations. Each request class
' carries its operation's arguments as public fields. Each response class either carries one
' result field or is an empty wrapper that only confirms the call returned. The classes hold no
' logic and share no state. WCF reads their attributes to write and read the XML body, so the
' wrapper names, field names and Order values together form the wire format the service must
' match.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' IsWrapped true makes WCF place every body member inside one outer element named by
    ''' WrapperName in WrapperNamespace. The service therefore sees UnlinkAllPrintersFromChoice as
    ''' the outer element and matches its operation by that name and namespace. Changing either
    ''' value stops the two sides from matching.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPrintersFromChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllPrintersFromChoiceRequest
        
        ''' <summary>
        ''' Order sets where this member sits inside the wrapper. With a single member, 0 only
        ''' starts to matter once more members are added. The element name is taken from the field
        ''' name, so renaming iChoiceID changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        ''' <summary>
        ''' The parameterless constructor lets the message be created empty and filled field by
        ''' field. If iChoiceID is never assigned it keeps the Integer default of 0, and 0 is what
        ''' gets sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the only body member in one step. New(12) produces a
        ''' message whose iChoiceID element holds 12.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply body is just an empty wrapper element. Receiving it only
    ''' tells the caller that the operation came back normally; it carries no data to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPrintersFromChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllPrintersFromChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPrinterToChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkPrinterToChoiceRequest
        
        ''' <summary>
        ''' Order 0 puts iChoiceID first in the wrapper, ahead of iPrinterID at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        ''' <summary>
        ''' For choice 5 and printer 2, the body holds iChoiceID=5 followed by iPrinterID=2.
        ''' Swapping the Order values reverses the element order, which a service expecting a fixed
        ''' sequence may not accept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the field Order, so New(5, 2) yields iChoiceID 5 and iPrinterID 2. Both
        ''' parameters are Integer, so Option Strict cannot catch them being passed in reverse; the
        ''' call still compiles and sends the IDs swapped.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer, ByVal iPrinterID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkSubChoiceCategoryToChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkSubChoiceCategoryToChoiceRequest
        
        ''' <summary>
        ''' The choice ID comes first, as in the printer link request, so both link messages share a
        ''' leading iChoiceID element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        ''' <summary>
        ''' The second member is named iPrinterID in this class as well. Whatever ID the caller
        ''' supplies here travels under that element name, and the service must read the same name
        ''' for the value to arrive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(8, 3) sends iChoiceID 8 and iPrinterID 3 inside a LinkSubChoiceCategoryToChoice
        ''' wrapper.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer, ByVal iPrinterID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllSubChoiceCategoryFromChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllSubChoiceCategoryFromChoiceRequest
        
        ''' <summary>
        ''' The only argument is the choice ID. The wrapper name, not the field set, tells this
        ''' message apart from the other choice-only requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the choice whose links the named operation acts on; New(0) is accepted here and
        ''' sends 0 unchanged.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoiceCategoryFromChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoiceCategoryFromChoiceRequest
        
        ''' <summary>
        ''' Shares the single iChoiceID member with UnlinkAllSubChoiceCategoryFromChoiceRequest.
        ''' Only WrapperName UnlinkAllChoiceCategoryFromChoice routes it to a different operation,
        ''' so copying a class and forgetting to change the wrapper name sends the call to the wrong
        ''' place.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iChoiceID As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceCategoryToChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceCategoryToChoiceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        ''' <summary>
        ''' As in the sub-category link, the second element is named iPrinterID. It is written
        ''' between iChoiceID and iOrdinal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        ''' <summary>
        ''' Order 2 makes iOrdinal the last element in the wrapper. No range is checked on this
        ''' side, so negative or duplicate ordinals reach the service as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(7, 3, 1) fills the fields in Order sequence: iChoiceID 7, iPrinterID 3, iOrdinal 1.
        ''' </summary>
        Public Sub New(ByVal iChoiceID As Integer, ByVal iPrinterID As Integer, ByVal iOrdinal As Integer)
            MyBase.New
            Me.iChoiceID = iChoiceID
            Me.iPrinterID = iPrinterID
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for LinkChoiceCategoryToChoice, so no ordinal or ID is echoed back to
    ''' the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceCategoryToChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceCategoryToChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditItemGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditItemGroupRequest
        
        ''' <summary>
        ''' Carries a whole ItemGroup object rather than IDs. Its inner XML therefore depends on how
        ''' the ItemGroup type itself is serialized. The field is Nothing until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oItemGroup As ItemGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference, because ItemGroup is a class. Changes made to that object
        ''' after construction but before the send are what get serialized.
        ''' </summary>
        Public Sub New(ByVal oItemGroup As ItemGroup)
            MyBase.New
            Me.oItemGroup = oItemGroup
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditItemGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditItemGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditChoice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditChoiceRequest
        
        ''' <summary>
        ''' Carries a full Choice object as the single body element, named oChoice.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oChoice As Choice
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed Choice by reference, the same way EditItemGroupRequest keeps its
        ''' ItemGroup.
        ''' </summary>
        Public Sub New(ByVal oChoice As Choice)
            MyBase.New
            Me.oChoice = oChoice
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty wrapper, so the caller gets no updated Choice back. Any values the service changes
    ''' while editing have to be fetched some other way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditChoiceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditChoiceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllTaxesFromRevClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllTaxesFromRevClassRequest
        
        ''' <summary>
        ''' The only argument is the revenue class ID. This differs from the tax-linking requests
        ''' below, which lead with iTaxID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iRevClassID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iRevClassID As Integer)
            MyBase.New
            Me.iRevClassID = iRevClassID
        End Sub
    End Class
    
    ''' <summary>
    ''' Links one tax to one revenue class per call. Linking several taxes takes one message per
    ''' pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTaxToRevClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkTaxToRevClassRequest
        
        ''' <summary>
        ''' iTaxID comes first at Order 0. This is the reverse of the wording in
        ''' UnlinkAllTaxesFromRevClass, so check the argument order when building both messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTaxID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iRevClassID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(4, 9) sends tax 4 and revenue class 9; the positions follow the declared Order.
        ''' </summary>
        Public Sub New(ByVal iTaxID As Integer, ByVal iRevClassID As Integer)
            MyBase.New
            Me.iTaxID = iTaxID
            Me.iRevClassID = iRevClassID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkMenuItemsFromTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkMenuItemsFromTaxRequest
        
        ''' <summary>
        ''' Targets every menu item linked to one tax, so only the tax ID is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTaxID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iTaxID As Integer)
            MyBase.New
            Me.iTaxID = iTaxID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllRevClassFromTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllRevClassFromTaxRequest
        
        ''' <summary>
        ''' Has the same single iTaxID shape as UnlinkMenuItemsFromTaxRequest. The wrapper name
        ''' alone decides which set of links the service clears.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTaxID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iTaxID As Integer)
            MyBase.New
            Me.iTaxID = iTaxID
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty confirmation wrapper; how many links were removed is not reported back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllRevClassFromTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllRevClassFromTaxResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTaxToMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkTaxToMenuItemRequest
        
        ''' <summary>
        ''' Tax ID first, then iItemID at Order 1, so the tax leads the body as it does in the
        ''' revenue class link.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTaxID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(4, 150) sends iTaxID 4 and iItemID 150.
        ''' </summary>
        Public Sub New(ByVal iTaxID As Integer, ByVal iItemID As Integer)
            MyBase.New
            Me.iTaxID = iTaxID
            Me.iItemID = iItemID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply; the caller only learns that the link call returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTaxToMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkTaxToMenuItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditRevenueClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditRevenueClassRequest
        
        ''' <summary>
        ''' Sends a complete RevenueClass object, which is serialized through that type's own
        ''' contract under the element name oRevenueClass.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oRevenueClass As RevenueClass
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oRevenueClass As RevenueClass)
            MyBase.New
            Me.oRevenueClass = oRevenueClass
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditTaxRequest
        
        ''' <summary>
        ''' Sends a complete Tax object under the element name oTax. Leaving it Nothing still
        ''' produces a request, with no Tax data in it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTax As Tax
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oTax As Tax)
            MyBase.New
            Me.oTax = oTax
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkPrintersFromItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkPrintersFromItemRequest
        
        ''' <summary>
        ''' Identifies the item by its ID alone. Unlike the choice operations, the wrapper name here
        ''' has no "All".
        ''' </summary>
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
    
    ''' <summary>
    ''' The WrapperName starts with a lowercase g, and XML names are case-sensitive, so the casing
    ''' has to match the service exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getScreenCatSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getScreenCatSetsResponse
        
        ''' <summary>
        ''' An array of SimpleScreenCategorySet. A Nothing array and a zero-length array are
        ''' different values, so code reading this field should test for Nothing before looping over
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getScreenCatSetsResult() As SimpleScreenCategorySet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's array reference directly. Later changes to that array's elements
        ''' show through this field.
        ''' </summary>
        Public Sub New(ByVal getScreenCatSetsResult() As SimpleScreenCategorySet)
            MyBase.New
            Me.getScreenCatSetsResult = getScreenCatSetsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes no arguments, so the request body is an empty GetAllJobs wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllJobs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllJobsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllJobsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllJobsResponse
        
        ''' <summary>
        ''' The result arrives as one JobCollection under the element name GetAllJobsResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllJobsResult As JobCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllJobsResult As JobCollection)
            MyBase.New
            Me.GetAllJobsResult = GetAllJobsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllJobsInCatSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllJobsInCatSetRequest
        
        ''' <summary>
        ''' The element is named exactly SCID, so renaming or re-casing the field changes what the
        ''' service receives. The value selects which category set's jobs are returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SCID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SCID As Integer)
            MyBase.New
            Me.SCID = SCID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllJobsInCatSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllJobsInCatSetResponse
        
        ''' <summary>
        ''' Holds the same JobCollection type as GetAllJobsResponse, under the name
        ''' GetAllJobsInCatSetResult, so both replies can be handled by the same collection code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllJobsInCatSetResult As JobCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllJobsInCatSetResult As JobCollection)
            MyBase.New
            Me.GetAllJobsInCatSetResult = GetAllJobsInCatSetResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddScreenCatSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddScreenCatSetRequest
        
        ''' <summary>
        ''' The name is the only value sent; no ID is passed in. sCatName stays Nothing unless it is
        ''' assigned, and no length or emptiness check happens here.
        ''' </summary>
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditScreenCatSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditScreenCatSetRequest
        
        ''' <summary>
        ''' The set ID comes first at Order 0, followed by the new name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iScreenCatSetID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sCatName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3, "Lunch") sends iScreenCatSetID 3 followed by sCatName "Lunch".
        ''' </summary>
        Public Sub New(ByVal iScreenCatSetID As Integer, ByVal sCatName As String)
            MyBase.New
            Me.iScreenCatSetID = iScreenCatSetID
            Me.sCatName = sCatName
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ClearScreenCatSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ClearScreenCatSetRequest
        
        ''' <summary>
        ''' Only the set ID is sent. The wrapper name ClearScreenCatSet selects the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iScreenCatSetID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iScreenCatSetID As Integer)
            MyBase.New
            Me.iScreenCatSetID = iScreenCatSetID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCategoryToCategorySet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCategoryToCategorySetRequest
        
        ''' <summary>
        ''' Order 0 puts the set first, then the category at Order 1, then the position at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iScreenCatSetID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCategoryID As Integer
        
        ''' <summary>
        ''' No range is checked on the ordinal before sending; the value travels as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(4, 12, 0) adds category 12 to set 4 at ordinal 0. The two IDs share a type, so
        ''' swapping them still compiles.
        ''' </summary>
        Public Sub New(ByVal iScreenCatSetID As Integer, ByVal iCategoryID As Integer, ByVal iOrdinal As Integer)
            MyBase.New
            Me.iScreenCatSetID = iScreenCatSetID
            Me.iCategoryID = iCategoryID
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply, so the caller has no returned position or ID to check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCategoryToCategorySetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCategoryToCategorySetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnmapJobsForCategorySet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnmapJobsForCategorySetRequest
        
        ''' <summary>
        ''' Takes only the set ID and acts on whatever jobs are mapped to that set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iScreenCatSetID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iScreenCatSetID As Integer)
            MyBase.New
            Me.iScreenCatSetID = iScreenCatSetID
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty confirmation wrapper for UnmapJobsForCategorySet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnmapJobsForCategorySetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnmapJobsForCategorySetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddJobToCategorySet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddJobToCategorySetRequest
        
        ''' <summary>
        ''' Set ID first, job ID second. This matches AddCategoryToCategorySetRequest but has no
        ''' ordinal member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iScreenCatSetID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(4, 20) sends iScreenCatSetID 4 and iJobID 20 in that order.
        ''' </summary>
        Public Sub New(ByVal iScreenCatSetID As Integer, ByVal iJobID As Integer)
            MyBase.New
            Me.iScreenCatSetID = iScreenCatSetID
            Me.iJobID = iJobID
        End Sub
    End Class
End Namespace
