' Defines wrapped WCF message contract classes, each holding the body of one request or one reply
' exchanged with a service under the tempuri.org namespace. A caller builds a request either with
' the constructor that takes every field or with the empty constructor followed by field
' assignments. The service-model runtime then writes each field as a child element of a wrapper
' element named by WrapperName, in the sequence set by each member's Order. Reply classes expose
' the service's result through a public field, and reply classes with no body members carry only
' the empty wrapper element. No class shares state with another or checks its input; every
' constructor only stores what it receives.
Option Strict On
Option Explicit On


Namespace VC
    
    ''' <summary>
    ''' Because MessageBodyMember gives no Name, the field name iCourseID becomes the element name
    ''' inside the GetCourseGroupsForCourse wrapper, so renaming the field or changing WrapperName
    ''' or WrapperNamespace changes what the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCourseGroupsForCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCourseGroupsForCourseRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' The empty constructor leaves iCourseID at the Integer default of 0, so a caller
            ' using it must assign the field before sending, or the service receives 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iCourseID As Integer)
            ' Each constructor in this file chains to MyBase.New, which is Object's constructor,
            ' before it assigns any fields.
            MyBase.New
            ' The parameter has the same name as the field, so Me. is needed here; a bare
            ' iCourseID = iCourseID would assign the parameter to itself and leave the field at 0.
            Me.iCourseID = iCourseID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCourseGroupsForCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCourseGroupsForCourseResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCourseGroupsForCourseResult() As lanvaVex.VC.CourseGroup
        
        '''<remarks/>
        Public Sub New()
            ' A reply built this way holds Nothing in the result array, not a zero-length array,
            ' so code that indexes or loops over it needs a Nothing check first.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCourseGroupsForCourseResult() As lanvaVex.VC.CourseGroup)
            ' This overload lets a reply be assembled by hand, for example in a test, with the
            ' result array already filled.
            MyBase.New
            ' Array assignment copies the reference, not the elements, so later changes the caller
            ' makes to the array's items also appear in this reply.
            Me.GetCourseGroupsForCourseResult = GetCourseGroupsForCourseResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRevClassesForTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRevClassesForTaxResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetRevClassesForTaxResult As lanvaVex.VC.RevenueClassCollection
        
        '''<remarks/>
        Public Sub New()
            ' GetRevClassesForTaxResult stays Nothing until it is assigned, and that is also its
            ' value if the result is never filled.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetRevClassesForTaxResult As lanvaVex.VC.RevenueClassCollection)
            ' The body has one part at Order 0, so this single field is the entire payload inside
            ' the GetRevClassesForTaxResponse wrapper.
            MyBase.New
            Me.GetRevClassesForTaxResult = GetRevClassesForTaxResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddRevenueClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddRevenueClassRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oRevenueClass As lanvaVex.VC.RevenueClass
        
        '''<remarks/>
        Public Sub New()
            ' oRevenueClass starts as Nothing, so the sender must set it before the request has an
            ' object to carry.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal oRevenueClass As lanvaVex.VC.RevenueClass)
            MyBase.New
            ' The whole object becomes one body part, and its contents are serialized under the
            ' element named oRevenueClass.
            Me.oRevenueClass = oRevenueClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddRevenueClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddRevenueClassResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddRevenueClassResult As Integer
        
        '''<remarks/>
        Public Sub New()
            ' AddRevenueClassResult defaults to 0, so a reply built with this constructor cannot
            ' be told apart from one whose result really was 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal AddRevenueClassResult As Integer)
            MyBase.New
            ' The Integer result is copied by value, so changing the caller's variable afterwards
            ' has no effect on this reply.
            Me.AddRevenueClassResult = AddRevenueClassResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTaxRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sRateName As String
        
        '''<remarks/>
        Public Sub New()
            ' sRateName is Nothing after this constructor, which is different from an empty string
            ' "" once it is serialized or compared.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal sRateName As String)
            MyBase.New
            ' .NET strings are immutable, so the stored value stays the same even if the caller
            ' later reassigns its own variable.
            Me.sRateName = sRateName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCategoriesForCatSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCategoriesForCatSetRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SCSetID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' SCSetID defaults to 0 when this constructor is used.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal SCSetID As Integer)
            MyBase.New
            ' The Integer argument is copied in, so later changes to the caller's variable have no
            ' effect on the request.
            Me.SCSetID = SCSetID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCategoriesForCatSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCategoriesForCatSetResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCategoriesForCatSetResult As lanvaVex.VC.CategoryCollection
        
        '''<remarks/>
        Public Sub New()
            ' GetCategoriesForCatSetResult starts as Nothing until a result is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetCategoriesForCatSetResult As lanvaVex.VC.CategoryCollection)
            MyBase.New
            ' This stores the collection exactly as passed, with no filtering or checks.
            Me.GetCategoriesForCatSetResult = GetCategoriesForCatSetResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkScreenCatFromItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkScreenCatFromItemRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sCatName As String
        
        '''<remarks/>
        Public Sub New()
            ' The two body members have Order 0 and 1, so iItemID is written before sCatName on
            ' the wire whatever order the fields are set in.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iItemID As Integer, ByVal sCatName As String)
            MyBase.New
            ' With Option Strict On, a Long item id needs an explicit CInt here, and CInt throws
            ' OverflowException for values above Integer.MaxValue, such as 2147483648.
            Me.iItemID = iItemID
            ' sCatName travels as a string, and this request never checks whether it is empty or
            ' Nothing.
            Me.sCatName = sCatName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkScreenCatFromItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkScreenCatFromItemResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply has no body members, so only the empty UnlinkScreenCatFromItemResponse
            ' wrapper is exchanged, and a returned instance carries no data.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkScreenCatToItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkScreenCatToItemRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sCatID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        '''<remarks/>
        Public Sub New()
            ' The three members are ordered iItemID (0), sCatID (1) and iOrdinal (2); reordering
            ' the Order values changes the element sequence the service expects.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iItemID As Integer, ByVal sCatID As String, ByVal iOrdinal As Integer)
            ' Here the category id is a String, unlike the Integer ids elsewhere in this file, so
            ' a numeric id has to be converted to text before it is passed.
            MyBase.New
            ' The item id is copied by value.
            Me.iItemID = iItemID
            ' sCatID is stored as given, with no trimming or format check.
            Me.sCatID = sCatID
            ' iOrdinal is passed through as an Integer, and nothing here rejects negative values
            ' or duplicates.
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDefaultSectionToJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDefaultSectionToJobRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public lJobId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public lAreaId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        '''<remarks/>
        Public Sub New()
            ' All three Integer fields start at 0 after this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal lJobId As Integer, ByVal lAreaId As Integer, ByVal iOrdinal As Integer)
            ' Both ids are Integer, so with Option Strict On a Long argument needs an explicit
            ' conversion, and CInt(3000000000L) throws OverflowException.
            MyBase.New
            ' lJobId goes out first because it has Order 0.
            Me.lJobId = lJobId
            ' lAreaId follows at Order 1.
            Me.lAreaId = lAreaId
            ' iOrdinal comes last at Order 2, and its value is sent without any range check.
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDefaultSectionToJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDefaultSectionToJobResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply has no body members, so receiving it carries no data beyond the wrapper
            ' element.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveDefaultSectionFromJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveDefaultSectionFromJobRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public lJobId As Integer
        
        '''<remarks/>
        Public Sub New()
            ' lJobId is 0 unless it is set after this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal lJobId As Integer)
            MyBase.New
            ' The job id is the only body part of the RemoveDefaultSectionFromJob wrapper.
            Me.lJobId = lJobId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkChoiceSetToItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkChoiceSetToItemRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iChoiceID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Both ids default to 0 when this constructor is used.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iItemID As Integer, ByVal iChoiceID As Integer)
            ' The two parameters share the same type, so passing them in swapped order compiles
            ' without warning and sends the ids reversed.
            MyBase.New
            ' iItemID has Order 0 and is written first.
            Me.iItemID = iItemID
            ' iChoiceID has Order 1 and is written second.
            Me.iChoiceID = iChoiceID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemToPrinter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkItemToPrinterRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iPrinterID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' iItemID and iPrinterID stay 0 until they are assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iItemID As Integer, ByVal iPrinterID As Integer)
            ' Both arguments are Integer, so swapping them is not caught at compile time, and the
            ' Order values then place each id in the wrong element.
            MyBase.New
            Me.iItemID = iItemID
            ' iPrinterID has Order 1 and follows iItemID in the body.
            Me.iPrinterID = iPrinterID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderChoiceCats", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderChoiceCatsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orderlist() As String
        
        '''<remarks/>
        Public Sub New()
            ' orderlist is Nothing after this constructor, not an empty array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal orderlist() As String)
            ' The array's own element order is the order that is sent, and this request neither
            ' sorts nor removes duplicates.
            MyBase.New
            ' Only the array reference is stored, so editing the caller's array before the send
            ' changes what the service receives.
            Me.orderlist = orderlist
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderItemGroups", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderItemGroupsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orderlist() As String
        
        '''<remarks/>
        Public Sub New()
            ' orderlist starts as Nothing here.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal orderlist() As String)
            ' This request takes the same String array shape as reorderChoiceCatsRequest; only the
            ' wrapper name reorderItemGroups tells the service which list it receives.
            MyBase.New
            ' The reference is shared with the caller, not copied.
            Me.orderlist = orderlist
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemsFromCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkItemsFromCatRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCatID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' iCatID defaults to 0 when this constructor is used.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iCatID As Integer)
            MyBase.New
            ' The category id is the only body part of the UnlinkItemsFromCat wrapper.
            Me.iCatID = iCatID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemsFromCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkItemsFromCatResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply has no members, so its arrival carries only the empty wrapper.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddItemToScreenCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddItemToScreenCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iMenuItemID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCategoryID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        '''<remarks/>
        Public Sub New()
            ' All three Integer fields are 0 until they are set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iMenuItemID As Integer, ByVal iCategoryID As Integer, ByVal iOrdinal As Integer)
            ' iMenuItemID, iCategoryID and iOrdinal are all Integer, so a mix-up in argument order
            ' is not caught at compile time.
            MyBase.New
            ' iMenuItemID has Order 0.
            Me.iMenuItemID = iMenuItemID
            ' iCategoryID has Order 1.
            Me.iCategoryID = iCategoryID
            ' iOrdinal has Order 2, and it is not compared with any existing ordinals here.
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditScreenCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditScreenCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public editedCategory As lanvaVex.VC.Category
        
        '''<remarks/>
        Public Sub New()
            ' editedCategory is Nothing until it is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal editedCategory As lanvaVex.VC.Category)
            ' The service receives the whole Category object as one body part, so every serialized
            ' member of that object goes out with it.
            MyBase.New
            ' The object is stored as given, with no checks on its contents.
            Me.editedCategory = editedCategory
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reorderScreenCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class reorderScreenCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orderlist As System.Collections.Generic.Dictionary(Of String, String)
        
        '''<remarks/>
        Public Sub New()
            ' orderlist starts as Nothing, not as an empty Dictionary.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal orderlist As System.Collections.Generic.Dictionary(Of String, String))
            ' Keys are unique under Dictionary rules, so a second Add with the same key throws
            ' ArgumentException before this constructor is reached, while assigning through the
            ' indexer overwrites the earlier value.
            MyBase.New
            ' Only the reference is stored, so entries the caller adds or removes before the send
            ' are included in the request.
            Me.orderlist = orderlist
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCategoryToRCandItemGp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCategoryToRCandItemGpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sCatID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ListRC() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ListItemGp() As String
        
        '''<remarks/>
        Public Sub New()
            ' sCatID is Nothing and both arrays are Nothing after this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal sCatID As String, ByVal ListRC() As String, ByVal ListItemGp() As String)
            ' Nothing here checks that ListRC and ListItemGp have the same length or any relation
            ' to each other.
            MyBase.New
            ' The category id is a String here, as it is in LinkScreenCatToItemRequest.
            Me.sCatID = sCatID
            ' ListRC is written at Order 1, after sCatID.
            Me.ListRC = ListRC
            ' ListItemGp is written last at Order 2, and its reference is shared with the caller.
            Me.ListItemGp = ListItemGp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCategoryToRCandItemGpandMenuItem", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCategoryToRCandItemGpandMenuItemRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sCatID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ListRC() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ListItemGp() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ListMenuItem() As String
        
        '''<remarks/>
        Public Sub New()
            ' All four fields stay Nothing until they are assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal sCatID As String, ByVal ListRC() As String, ByVal ListItemGp() As String, ByVal ListMenuItem() As String)
            ' This request extends LinkCategoryToRCandItemGpRequest with a fourth array,
            ' ListMenuItem, at Order 3.
            MyBase.New
            Me.sCatID = sCatID
            ' Array references are stored without copying.
            Me.ListRC = ListRC
            Me.ListItemGp = ListItemGp
            ' ListMenuItem comes last in the body, and a zero-length array and Nothing remain two
            ' different values.
            Me.ListMenuItem = ListMenuItem
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCategoryToRCandItemGpandMenuItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCategoryToRCandItemGpandMenuItemResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply has no body members, so only the wrapper element is exchanged.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllChoicesFromCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllChoicesFromCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCCatID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' iCCatID defaults to 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iCCatID As Integer)
            MyBase.New
            ' The id is the single body part of the UnlinkAllChoicesFromCategory wrapper.
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddChoiceToChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddChoiceToChoiceCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iChoiceID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCChoiceID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer
        
        '''<remarks/>
        Public Sub New()
            ' iChoiceID, iCChoiceID and iOrdinal all start at 0 with this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iChoiceID As Integer, ByVal iCChoiceID As Integer, ByVal iOrdinal As Integer)
            ' The first two parameters have names that differ by one letter and share a type, so
            ' swapping them compiles silently and sends the ids in the wrong elements.
            MyBase.New
            ' iChoiceID has Order 0.
            Me.iChoiceID = iChoiceID
            ' iCChoiceID has Order 1.
            Me.iCChoiceID = iCChoiceID
            ' iOrdinal has Order 2 and is sent without a range check.
            Me.iOrdinal = iOrdinal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromChoiceCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromChoiceCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCCatID As Integer
        
        '''<remarks/>
        Public Sub New()
            ' iCCatID defaults to 0 when this constructor is used.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal iCCatID As Integer)
            ' This has the same one-integer shape as UnlinkAllChoicesFromCategoryRequest; only the
            ' wrapper name UnlinkAllItemsFromChoiceCategory tells the two operations apart.
            MyBase.New
            ' The id is copied by value into the only body member.
            Me.iCCatID = iCCatID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkAllItemsFromChoiceCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkAllItemsFromChoiceCategoryResponse
        
        '''<remarks/>
        Public Sub New()
            ' The reply has no members, so an instance carries nothing beyond the empty wrapper
            ' element.
            MyBase.New
        End Sub
    End Class
    
End Namespace
