' Declares the wire message types for a remote service that manages discount links to menu items
' and price groups, printer links, discount sets, section and category sets, tender types,
' reports, favorite reports, RevCenter lookup and user activity. Each Request class holds the
' arguments of one service operation, and each Response class holds what that operation returns,
' or nothing at all. Every class is a wrapped message contract. Its public fields are written as
' child elements inside one wrapper element named by WrapperName, in the sequence given by each
' field's Order value. None of the classes shares state with another, so each instance is filled
' through its constructor or its fields and then handed over whole.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports lanvaVex.VC


Namespace VC

    ''' <summary>
    ''' IsWrapped set to true puts the single discount ID inside an element named
    ''' UnlinkAllItemsFromDiscount. The wrapper name and namespace must stay as written for the
    ''' receiving side to find the field inside the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromDiscountRequest
        
        '''<summary>
        '''أي معرف جدول الخصومات مع عنصر القائمة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        ''' <summary>
        ''' Leaves iDiscountID at the Integer default of 0, so a message built this way sends 0
        ''' unless the field is set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member in one step, so the message is ready to send without further
        ''' assignments.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply wrapper is empty and the caller learns only that the
    ''' operation completed, not how many links were removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromDiscountResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The body layout is the same as UnlinkAllItemsFromDiscountRequest, one Integer at Order 0.
    ''' Only the wrapper element name tells the two operations apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPriceGroupsFromDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllPriceGroupsFromDiscountRequest
        
        '''<summary>
        '''أي معرف جدول الخصومات مع المجموعات السعرية
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the discount ID unchanged. No range check runs here, so zero or negative IDs are
        ''' sent as given.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllPriceGroupsFromDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllPriceGroupsFromDiscountResponse
        
        ''' <summary>
        ''' Like the other empty responses, this gives no result value to inspect, only the
        ''' completion of the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' A two-member body. The discount ID is written first and the menu item ID second, following
    ''' their Order values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToDiscountRequest
        
        '''<summary>
        '''أي معرف جدول الخصومات مع عنصر القائمة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        ''' <summary>
        ''' Order 1 places this element after iDiscountID inside the LinkItemToDiscount wrapper.
        ''' Changing either Order value changes the element sequence the receiver reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iMenuItemID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values. For example, New
        ''' LinkItemToDiscountRequest(5, 12) sends iDiscountID 5 followed by iMenuItemID 12. Both
        ''' are Integer, so swapped arguments compile without any warning.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer, ByVal iMenuItemID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
            Me.iMenuItemID = iMenuItemID
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as LinkItemToDiscountRequest, except that the second element is named
    ''' iPriceGroupID. Element names come from the field names, so renaming a field changes the wire
    ''' format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkPriceGroupToDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkPriceGroupToDiscountRequest
        
        '''<summary>
        '''أي معرف جدول الخصومات مع المجموعات السعرية
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        '''<summary>
        '''حجز معرف المجموعة السعرية
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iPriceGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so passing the price group ID first compiles without error
        ''' and silently links the wrong records. Keep the discount ID as the first argument.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer, ByVal iPriceGroupID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
            Me.iPriceGroupID = iPriceGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the result of GetItemsForDiscount as one array element, GetItemsForDiscountResult.
    ''' The array may hold any number of MenuItem entries, including none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemsForDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemsForDiscountResponse
        
        '''<summary>
        '''بعض العناصر في قائمة الطعام
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetItemsForDiscountResult() As lanvaVex.VC.MenuItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference and does not copy it, so later changes to that
        ''' array's elements are visible through this response object.
        ''' </summary>
        Public Sub New(ByVal GetItemsForDiscountResult() As lanvaVex.VC.MenuItem)
            MyBase.New
            Me.GetItemsForDiscountResult = GetItemsForDiscountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single discount ID inside the GetPGForDiscount wrapper. The field uses the same
    ''' name as the discount-link requests, but it belongs to a different operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPGForDiscount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPGForDiscountRequest
        
        '''<summary>
        '''حجز معرف الخصم لاسترجاع المجموعات المسعرة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the discount ID as passed. The default constructor would leave it at 0 instead.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the ItemGroup entries for a discount in the GetPGForDiscountResult element. The
    ''' field stays Nothing if no array is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPGForDiscountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPGForDiscountResponse
        
        '''<summary>
        '''بعض المجموعات المسعرة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetPGForDiscountResult() As lanvaVex.VC.ItemGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference as given, and no null check is made, so Nothing is accepted
        ''' and stored.
        ''' </summary>
        Public Sub New(ByVal GetPGForDiscountResult() As lanvaVex.VC.ItemGroup)
            MyBase.New
            Me.GetPGForDiscountResult = GetPGForDiscountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One of three printer requests that share a single Integer body member named iPrinterID at
    ''' Order 0. Only the wrapper name selects choices, items or jobs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoicesFromPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoicesFromPrinterRequest
        
        '''<summary>
        '''أي معرف الطابعة في جدول الطابعات
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the printer ID unchanged for the UnlinkAllChoicesFromPrinter body.
        ''' </summary>
        Public Sub New(ByVal iPrinterID As Integer)
            MyBase.New
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the caller receives no count of the choices that were unlinked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoicesFromPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoicesFromPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical in layout to UnlinkAllChoicesFromPrinterRequest. Only its wrapper element name,
    ''' UnlinkAllItemsFromPrinter, differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromPrinterRequest
        
        '''<summary>
        '''أي معرف الطابعة في جدول الطابعات
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets iPrinterID. With the parameterless constructor, the printer ID would be sent as 0.
        ''' </summary>
        Public Sub New(ByVal iPrinterID As Integer)
            MyBase.New
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    ''' <summary>
    ''' The third printer-unlink request. Its body holds one printer ID, and its wrapper is named
    ''' UnlinkAllJobsFromPrinter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllJobsFromPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllJobsFromPrinterRequest
        
        '''<summary>
        '''أي معرف الطابعة في جدول الطابعات
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iPrinterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the printer ID that goes into the UnlinkAllJobsFromPrinter body.
        ''' </summary>
        Public Sub New(ByVal iPrinterID As Integer)
            MyBase.New
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members. The call's completion is the only signal the caller gets back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllJobsFromPrinterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllJobsFromPrinterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a discount set ID at Order 0 and its name at Order 1 inside the EditDiscountSet
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditDiscountSetRequest
        
        '''<summary>
        '''أي معرف مجموعة الخصم في جدول مجموعات الخصم
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountSetID As Integer
        
        '''<summary>
        '''أي مجموعة الخصم اسم
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sDiscountSetName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name is stored exactly as passed. No trimming, length check, or check for Nothing or
        ''' an empty string happens here.
        ''' </summary>
        Public Sub New(ByVal iDiscountSetID As Integer, ByVal sDiscountSetName As String)
            MyBase.New
            Me.iDiscountSetID = iDiscountSetID
            Me.sDiscountSetName = sDiscountSetName
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns SimpleScreenCategorySet entries in the GetAllLookUpResult element. There is no
    ''' matching request in this file, so the call takes no arguments carried here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllLookUpResponse
        
        '''<summary>
        '''بعض مجموعة شاشة الفئة البسيطة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllLookUpResult() As lanvaVex.VC.SimpleScreenCategorySet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference without copying it or checking it for Nothing.
        ''' </summary>
        Public Sub New(ByVal GetAllLookUpResult() As lanvaVex.VC.SimpleScreenCategorySet)
            MyBase.New
            Me.GetAllLookUpResult = GetAllLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines a TenderType object with an action string, so a single operation can serve more
    ''' than one action, as the existing field comments list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTenderType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTenderTypeRequest
        
        '''<summary>
        '''حجز بيانات نوع المنادي
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTenderType As lanvaVex.VC.TenderType
        
        '''<summary>
        '''حجز فعل اضغط "add_new" / "تحرير"
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sActionType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' sActionType is stored unchanged. Any text, including a misspelled action or Nothing, is
        ''' sent as is, because nothing here validates it.
        ''' </summary>
        Public Sub New(ByVal oTenderType As lanvaVex.VC.TenderType, ByVal sActionType As String)
            MyBase.New
            Me.oTenderType = oTenderType
            Me.sActionType = sActionType
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a report name at Order 0 and an array of ParameterValue entries at Order 1 inside the
    ''' GetDSForReport wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDSForReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDSForReportRequest
        
        '''<summary>
        '''اسم التقرير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        '''<summary>
        '''بعض المعلمة قيمة
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public parameterValues() As lanvaVex.VC.ParameterValue
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's parameterValues array by reference, so elements changed after
        ''' construction but before sending are the ones transmitted.
        ''' </summary>
        Public Sub New(ByVal sReportName As String, ByVal parameterValues() As lanvaVex.VC.ParameterValue)
            MyBase.New
            Me.sReportName = sReportName
            Me.parameterValues = parameterValues
        End Sub
    End Class
    
    ''' <summary>
    ''' The result comes back as one String element, GetDSForReportResult. Any parsing of its
    ''' content happens outside this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDSForReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDSForReportResponse
        
        '''<summary>
        '''اختياري إخراج نوع تقرير الرسم البياني لفتحه في نافذة رسم بياني
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetDSForReportResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text unchanged. The default constructor leaves it as Nothing.
        ''' </summary>
        Public Sub New(ByVal GetDSForReportResult As String)
            MyBase.New
            Me.GetDSForReportResult = GetDSForReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name starts with a lower-case a. XML element names are case-sensitive, so
    ''' changing the case to match the other operations would change the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addFavoriteReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addFavoriteReportRequest
        
        '''<summary>
        '''المفضل المرجعية
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FavRpt As lanvaVex.VC.FavoriteReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the FavoriteReport reference itself, not a copy.
        ''' </summary>
        Public Sub New(ByVal FavRpt As lanvaVex.VC.FavoriteReport)
            MyBase.New
            Me.FavRpt = FavRpt
        End Sub
    End Class
    
    ''' <summary>
    ''' The result is a single Integer element. A reply built with the default constructor holds 0,
    ''' which is the same value the existing comment's row count gives when nothing was affected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addFavoriteReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addFavoriteReportResponse
        
        '''<summary>
        '''Affected rows
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addFavoriteReportResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the returned count in one step.
        ''' </summary>
        Public Sub New(ByVal addFavoriteReportResult As Integer)
            MyBase.New
            Me.addFavoriteReportResult = addFavoriteReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The field is spelled iDiscountSetId with a lower-case d, while EditDiscountSetRequest uses
    ''' iDiscountSetID. Element names follow field names, so the two must not be made uniform
    ''' without changing the service as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteDiscountSetRequest
        
        '''<summary>
        '''أي مجموعة خصم المعرف
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountSetId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the discount set ID that the DeleteDiscountSet body carries.
        ''' </summary>
        Public Sub New(ByVal iDiscountSetId As Integer)
            MyBase.New
            Me.iDiscountSetId = iDiscountSetId
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single section ID inside the DeleteSectionSet wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSectionSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteSectionSetRequest
        
        ''' <summary>
        ''' Order 0 makes iSectionId the first and only element of the body. The element name keeps
        ''' the lower-case d of the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iSectionId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the section ID unchanged. A zero or negative value is sent without any check.
        ''' </summary>
        Public Sub New(ByVal iSectionId As Integer)
            MyBase.New
            Me.iSectionId = iSectionId
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply, so the caller gets no indication of whether a section set was actually found
    ''' and removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSectionSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteSectionSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one category ID inside the DeleteCategorySet wrapper. Like the section request, its
    ''' field name ends in a lower-case d.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCategorySet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCategorySetRequest
        
        '''<summary>
        '''الفئة المعرف
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCategoryId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the category ID. With the parameterless constructor, the message would send 0.
        ''' </summary>
        Public Sub New(ByVal iCategoryId As Integer)
            MyBase.New
            Me.iCategoryId = iCategoryId
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies the favorite report to remove by user, report name and report type, not by a
    ''' single key. The three elements are written in Order 0, 1 and 2, and the wrapper name starts
    ''' with a lower-case d.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteFavoriteReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class deleteFavoriteReportRequest
        
        '''<summary>
        '''حجز المستخدم ID
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userID As Integer
        
        '''<summary>
        '''حجز اسم التقرير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public reportName As String
        
        '''<summary>
        '''حجز نوع تقرير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public reportType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the element order. For example, New
        ''' deleteFavoriteReportRequest(7, "Sales", "Chart") sends userID 7, reportName Sales and
        ''' reportType Chart, in that sequence.
        ''' </summary>
        Public Sub New(ByVal userID As Integer, ByVal reportName As String, ByVal reportType As String)
            MyBase.New
            Me.userID = userID
            Me.reportName = reportName
            Me.reportType = reportType
        End Sub
    End Class
    
    ''' <summary>
    ''' Like addFavoriteReportResponse, this returns one Integer that the existing comment describes
    ''' as affected rows, so 0 can be told apart from a positive count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteFavoriteReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class deleteFavoriteReportResponse
        
        '''<summary>
        '''Affected rows
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public deleteFavoriteReportResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the returned count directly.
        ''' </summary>
        Public Sub New(ByVal deleteFavoriteReportResult As Integer)
            MyBase.New
            Me.deleteFavoriteReportResult = deleteFavoriteReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends two Integers, the section ID at Order 0 and the job ID at Order 1. The existing
    ''' comment says the pair is used to find the RevCenter code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRevCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRevCenterRequest
        
        '''<summary>
        '''بارامابيتين للعثور على معرف رمز المركز revcenter
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iSectionID As Integer
        
        ''' <summary>
        ''' Order 1 places iJobID after iSectionID in the GetRevCenter body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so the compiler does not catch a swapped section ID and job
        ''' ID. The section ID must come first.
        ''' </summary>
        Public Sub New(ByVal iSectionID As Integer, ByVal iJobID As Integer)
            MyBase.New
            Me.iSectionID = iSectionID
            Me.iJobID = iJobID
        End Sub
    End Class
    
    ''' <summary>
    ''' The RevCenter code comes back as a plain Integer. A response built by the parameterless
    ''' constructor holds 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRevCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRevCenterResponse
        
        '''<summary>
        '''Getting the revcenter Code
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetRevCenterResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned code unchanged.
        ''' </summary>
        Public Sub New(ByVal GetRevCenterResult As Integer)
            MyBase.New
            Me.GetRevCenterResult = GetRevCenterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike GetDailyReportRequest, the start and end here are typed as String, so the date text
    ''' is sent exactly as the caller formats it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveUsers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveUsersRequest
        
        '''<summary>
        '''ستارت تاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtStart As String
        
        '''<summary>
        '''نهاية تاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public dtEnd As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No parsing or format conversion happens here. Whatever string format the caller chooses
        ''' is the text that reaches the service, and Nothing is stored as well.
        ''' </summary>
        Public Sub New(ByVal dtStart As String, ByVal dtEnd As String)
            MyBase.New
            Me.dtStart = dtStart
            Me.dtEnd = dtEnd
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the active users as an array of User in the GetActiveUsersResult element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveUsersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveUsersResponse
        
        '''<summary>
        '''بعض النشطة المستخدمين
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetActiveUsersResult() As lanvaVex.VC.User
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference as given, without copying it or checking it for Nothing.
        ''' </summary>
        Public Sub New(ByVal GetActiveUsersResult() As lanvaVex.VC.User)
            MyBase.New
            Me.GetActiveUsersResult = GetActiveUsersResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends typed Date values along with two Integers: the start, the end, the printer width and a
    ''' RevCenter ID, at Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDailyReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDailyReportRequest
        
        '''<summary>
        '''حجز بداية التاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtStart As Date
        
        '''<summary>
        '''حجز النهاية التاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public dtEnd As Date
        
        '''<summary>
        '''حجز عرض التقارير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iPrinterWidth As Integer
        
        '''<summary>
        '''RevCenter معرف
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public revCenterId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters map to Order 0 through 3. For example, New
        ''' GetDailyReportRequest(startDate, endDate, 40, 3) sends iPrinterWidth 40 and revCenterId
        ''' 3 after the two dates. Neither the date range nor the width is checked here.
        ''' </summary>
        Public Sub New(ByVal dtStart As Date, ByVal dtEnd As Date, ByVal iPrinterWidth As Integer, ByVal revCenterId As Integer)
            MyBase.New
            Me.dtStart = dtStart
            Me.dtEnd = dtEnd
            Me.iPrinterWidth = iPrinterWidth
            Me.revCenterId = revCenterId
        End Sub
    End Class
    
    ''' <summary>
    ''' The report comes back as a single String element. Its layout is decided by the service,
    ''' using the printer width that was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDailyReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDailyReportResponse
        
        '''<summary>
        '''طلب إعداد للتقارير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetDailyReportResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the report text as returned.
        ''' </summary>
        Public Sub New(ByVal GetDailyReportResult As String)
            MyBase.New
            Me.GetDailyReportResult = GetDailyReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same types as GetDailyReportRequest, but its fields are named original_st_date,
    ''' original_end_date, printerWidth and userId, so its element names differ. The fourth value is
    ''' a user ID, not a RevCenter ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsersDailyReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUsersDailyReportRequest
        
        '''<summary>
        '''حجز بداية التاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public original_st_date As Date
        
        '''<summary>
        '''حجز النهاية التاريخ
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public original_end_date As Date
        
        '''<summary>
        '''حجز عرض التقارير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public printerWidth As Integer
        
        '''<summary>
        '''حجز المستخدم ID للحصول على التقارير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public userId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four fields in Order sequence. The default constructor would leave both
        ''' dates at Date.MinValue and both Integers at 0.
        ''' </summary>
        Public Sub New(ByVal original_st_date As Date, ByVal original_end_date As Date, ByVal printerWidth As Integer, ByVal userId As Integer)
            MyBase.New
            Me.original_st_date = original_st_date
            Me.original_end_date = original_end_date
            Me.printerWidth = printerWidth
            Me.userId = userId
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the user's daily report as one String element. It is shaped like
    ''' GetDailyReportResponse, but its element is named GetUsersDailyReportResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUsersDailyReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUsersDailyReportResponse
        
        '''<summary>
        '''طلب إعداد للتقارير
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUsersDailyReportResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned report text without any change.
        ''' </summary>
        Public Sub New(ByVal GetUsersDailyReportResult As String)
            MyBase.New
            Me.GetUsersDailyReportResult = GetUsersDailyReportResult
        End Sub
    End Class
End Namespace
