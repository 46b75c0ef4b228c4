' Defines the request and reply message types a client uses to call a remote service about
' courses, course groups, item groups, revenue centers, area sets and table areas. Each class is a
' wrapped message contract. The service stack writes the class's public fields, in ascending Order
' value, as child elements inside one wrapper element whose name and namespace come from the class
' attribute. A call fills a request object, the stack serializes it, and the reply is read into
' the matching response object, whose single field (if any) holds the result. No state is shared
' between classes, and each instance only carries values.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace VC
    
    ''' <summary>
    ''' Wraps a course ID and an item group ID in a "LinkItemGroupToCourse" element. The wire name
    ''' comes from WrapperName, not from the class name, so renaming the class leaves the message
    ''' unchanged, while editing WrapperName changes what the service receives. DebuggerStepThrough
    ''' makes the debugger step over these constructors.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemGroupToCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LinkItemGroupToCourseRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. The element takes its name from the
        ''' field, so renaming iCourseID renames the XML element the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        ''' <summary>
        ''' Order 1 places the item group ID after the course ID. Swapping the Order values reorders
        ''' the XML body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iItemGroupID As Integer
        
        ''' <summary>
        ''' Leaves both IDs at 0 until they are set, so an object built this way and sent unchanged
        ''' carries zeros.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the body order, course first, so New(5, 9) sends iCourseID 5 and then
        ''' iItemGroupID 9.
        ''' </summary>
        Public Sub New(ByVal iCourseID As Integer, ByVal iItemGroupID As Integer)
            MyBase.New
            Me.iCourseID = iCourseID
            Me.iItemGroupID = iItemGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for adding a course, carrying only its name inside an "AddCourse" wrapper.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddCourseRequest
        
        ''' <summary>
        ''' No checking is done here on empty or Nothing names; whatever string is stored is what
        ''' gets serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sCourseName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sCourseName As String)
            MyBase.New
            Me.sCourseName = sCourseName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AddCourse; its one body element holds the integer the service returns.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddCourseResponse
        
        ''' <summary>
        ''' The value is whatever the service wrote into the reply; its meaning is set on the
        ''' service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddCourseResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddCourseResult As Integer)
            MyBase.New
            Me.AddCourseResult = AddCourseResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for updating a course; the whole Course object travels in one element named oCourse.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditCourseRequest
        
        ''' <summary>
        ''' The element is named oCourse after the field, and the Course object's own members are
        ''' nested inside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oCourse As Course
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oCourse As Course)
            MyBase.New
            Me.oCourse = oCourse
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for creating a course group by name. It has the same shape as AddCourseRequest, with
    ''' a different wrapper and field name.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddCourseGroupRequest
        
        ''' <summary>
        ''' The field name sCourseGroupName is the element name the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sCourseGroupName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sCourseGroupName As String)
            MyBase.New
            Me.sCourseGroupName = sCourseGroupName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AddCourseGroup, holding the service's integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddCourseGroupResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddCourseGroupResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddCourseGroupResult As Integer)
            MyBase.New
            Me.AddCourseGroupResult = AddCourseGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for updating a course group from a full CourseGroup object.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditCourseGroupRequest
        
        ''' <summary>
        ''' Holds a CourseGroup even though the field is named oCourse. The wire element is oCourse,
        ''' so that name has to stay as it is, whatever the type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oCourse As CourseGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oCourse As CourseGroup)
            MyBase.New
            Me.oCourse = oCourse
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty request: the body is just the GetAllCourseGroups wrapper with no children, because the
    ''' call takes no input.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCourseGroups", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllCourseGroupsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the course groups the service returns, as an array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCourseGroupsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllCourseGroupsResponse
        
        ''' <summary>
        ''' This array is Nothing on a freshly built object and may also hold zero items, so callers
        ''' should check both cases before looping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllCourseGroupsResult() As CourseGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference without copying it, so later edits to the caller's array show
        ''' up in this field.
        ''' </summary>
        Public Sub New(ByVal GetAllCourseGroupsResult() As CourseGroup)
            MyBase.New
            Me.GetAllCourseGroupsResult = GetAllCourseGroupsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the courses in one course group, chosen by ID.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCoursesInCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCoursesInCourseGroupRequest
        
        ''' <summary>
        ''' The only input is this ID; what an unknown ID yields is decided by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetCoursesInCourseGroup, holding the courses as an array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCoursesInCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCoursesInCourseGroupResponse
        
        ''' <summary>
        ''' The same Nothing and empty cases apply as for the course group array above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCoursesInCourseGroupResult() As Course
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal GetCoursesInCourseGroupResult() As Course)
            MyBase.New
            Me.GetCoursesInCourseGroupResult = GetCoursesInCourseGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the item groups tied to a course group.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemGroupsForCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetItemGroupsForCourseGroupRequest
        
        ''' <summary>
        ''' The element name iCourseGroupID is shared with other course group requests; each wrapper
        ''' element keeps them apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply listing the item groups for the course group.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemGroupsForCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetItemGroupsForCourseGroupResponse
        
        ''' <summary>
        ''' An array of ItemGroup; it can be Nothing or empty, so check before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetItemGroupsForCourseGroupResult() As ItemGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetItemGroupsForCourseGroupResult() As ItemGroup)
            MyBase.New
            Me.GetItemGroupsForCourseGroupResult = GetItemGroupsForCourseGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for removing the course links of a course group. Only the group ID is sent, with no
    ''' course IDs.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkCoursesFromCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnlinkCoursesFromCourseGroupRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with an empty body. The caller learns only that the call returned, and a service error
    ''' arrives as a fault rather than as a value.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkCoursesFromCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnlinkCoursesFromCourseGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for unlinking item groups from a course group. It carries only the course group ID,
    ''' with no item group ID.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemGroupFromCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnlinkItemGroupFromCourseGroupRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for linking an item group to a course group.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LinkItemGroupToCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LinkItemGroupToCourseGroupRequest
        
        ''' <summary>
        ''' Here the item group ID comes first (Order 0) and the course group ID second. This is the
        ''' reverse of LinkItemGroupToCourse, where the course ID leads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iItemGroupID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows body order, so New(4, 7) sends iItemGroupID 4 and iCourseGroupID
        ''' 7. Passing the course group ID first would put each ID in the other's element.
        ''' </summary>
        Public Sub New(ByVal iItemGroupID As Integer, ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iItemGroupID = iItemGroupID
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty request for fetching all revenue centers.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRevenueCenters", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllRevenueCentersRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding the revenue centers as a RevenueCenterCollection instead of a plain array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRevenueCentersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllRevenueCentersResponse
        
        ''' <summary>
        ''' Unlike the array replies, the result type is a collection class, so its element layout
        ''' is set by that class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllRevenueCentersResult As RevenueCenterCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllRevenueCentersResult As RevenueCenterCollection)
            MyBase.New
            Me.GetAllRevenueCentersResult = GetAllRevenueCentersResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the area set listing; the result is an AreaSetCollection in an element named
    ''' GetAllAreaSetsResult.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllAreaSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllAreaSetsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllAreaSetsResult As AreaSetCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllAreaSetsResult As AreaSetCollection)
            MyBase.New
            Me.GetAllAreaSetsResult = GetAllAreaSetsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the contents of one area set, chosen by its ID.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAreaSetContents", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAreaSetContentsRequest
        
        ''' <summary>
        ''' The element is named iSetID after the field; the service reads the ID from it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iSetID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iSetID As Integer)
            MyBase.New
            Me.iSetID = iSetID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with the area set's contents as an array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAreaSetContentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAreaSetContentsResponse
        
        ''' <summary>
        ''' Each item is a TableAreaList. The array may be Nothing or empty, so check it before
        ''' looping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAreaSetContentsResult() As lanvaVex.VC.TableAreaList
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAreaSetContentsResult() As lanvaVex.VC.TableAreaList)
            MyBase.New
            Me.GetAreaSetContentsResult = GetAreaSetContentsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for adding a revenue center, sent whole as one object.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddRevenueCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddRevenueCenterRequest
        
        ''' <summary>
        ''' The field name oRevenueCenter is the element name. EditRevenueCenterRequest reuses the
        ''' same name under a different wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oRevenueCenter As RevenueCenter
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oRevenueCenter As RevenueCenter)
            MyBase.New
            Me.oRevenueCenter = oRevenueCenter
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AddRevenueCenter, holding the service's integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="AddRevenueCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddRevenueCenterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddRevenueCenterResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddRevenueCenterResult As Integer)
            MyBase.New
            Me.AddRevenueCenterResult = AddRevenueCenterResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for updating a revenue center. Its body has the same shape as the add request; only
    ''' the wrapper name differs.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditRevenueCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditRevenueCenterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oRevenueCenter As RevenueCenter
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oRevenueCenter As RevenueCenter)
            MyBase.New
            Me.oRevenueCenter = oRevenueCenter
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for updating a table area from a full TableArea object.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableArea", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTableArea As TableArea
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oTableArea As TableArea)
            MyBase.New
            Me.oTableArea = oTableArea
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply; success shows only as a normal return.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for replacing a table area's layout with a string.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaLayout", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaLayoutRequest
        
        ''' <summary>
        ''' Spelled tableAreaID with a capital D here, while the background requests use
        ''' tableAreaId. XML names are case sensitive, so each field must keep its own spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public tableAreaID As Integer
        
        ''' <summary>
        ''' The layout string is sent unchanged; its format is not checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LayoutData As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID comes first and the layout second, matching the Order values.
        ''' </summary>
        Public Sub New(ByVal tableAreaID As Integer, ByVal LayoutData As String)
            MyBase.New
            Me.tableAreaID = tableAreaID
            Me.LayoutData = LayoutData
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the layout edit.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaLayoutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaLayoutResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for setting a table area's background from a URL string.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaBackgroundByURL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaBackgroundByURLRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public tableAreaId As Integer
        
        ''' <summary>
        ''' The URL is sent as plain text, and nothing here validates it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public url As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tableAreaId As Integer, ByVal url As String)
            MyBase.New
            Me.tableAreaId = tableAreaId
            Me.url = url
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying a wsEditResponse object. The Base64 variant and ValidateResponse use the same
    ''' result type.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaBackgroundByURLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaBackgroundByURLResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditTableAreaBackgroundByURLResult As wsEditResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditTableAreaBackgroundByURLResult As wsEditResponse)
            MyBase.New
            Me.EditTableAreaBackgroundByURLResult = EditTableAreaBackgroundByURLResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for setting a table area's background from a Base64 string.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaBackgroundByBase64String", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaBackgroundByBase64StringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public tableAreaId As Integer
        
        ''' <summary>
        ''' The string is carried as text and is neither decoded nor checked here, so its size is
        ''' bounded only by the binding's message quotas and by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public base64String As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tableAreaId As Integer, ByVal base64String As String)
            MyBase.New
            Me.tableAreaId = tableAreaId
            Me.base64String = base64String
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the Base64 background edit, again holding a wsEditResponse.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="EditTableAreaBackgroundByBase64StringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditTableAreaBackgroundByBase64StringResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditTableAreaBackgroundByBase64StringResult As wsEditResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditTableAreaBackgroundByBase64StringResult As wsEditResponse)
            MyBase.New
            Me.EditTableAreaBackgroundByBase64StringResult = EditTableAreaBackgroundByBase64StringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name addTableArea starts in lowercase, unlike the other operations. It must
    ''' match the service exactly, so keep the casing as it is.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="addTableArea", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class addTableAreaRequest
        
        ''' <summary>
        ''' Same field name and type as EditTableAreaRequest; only the wrapper name tells the two
        ''' messages apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTableArea As TableArea
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oTableArea As TableArea)
            MyBase.New
            Me.oTableArea = oTableArea
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to addTableArea, holding the service's integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="addTableAreaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class addTableAreaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addTableAreaResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal addTableAreaResult As Integer)
            MyBase.New
            Me.addTableAreaResult = addTableAreaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for unlinking table areas from a revenue center; only the revenue center ID is sent.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkTableAreaFromRevCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnlinkTableAreaFromRevCenterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iRevCenterID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iRevCenterID As Integer)
            MyBase.New
            Me.iRevCenterID = iRevCenterID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the unlink call.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkTableAreaFromRevCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnlinkTableAreaFromRevCenterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for linking one table area to a revenue center.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTableAreaToRevCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LinkTableAreaToRevCenterRequest
        
        ''' <summary>
        ''' The revenue center ID comes first, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iRevCenterID As Integer
        
        ''' <summary>
        ''' The area ID comes second, at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iAreaID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(2, 11) sends iRevCenterID 2 and then iAreaID 11.
        ''' </summary>
        Public Sub New(ByVal iRevCenterID As Integer, ByVal iAreaID As Integer)
            MyBase.New
            Me.iRevCenterID = iRevCenterID
            Me.iAreaID = iAreaID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the link call.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LinkTableAreaToRevCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LinkTableAreaToRevCenterResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The class is named ValidateResponseRequest, but its wrapper is ValidateResponse. The reply
    ''' class's wrapper adds one more "Response", giving ValidateResponseResponse. Only the wrapper
    ''' names appear on the wire.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ValidateResponseRequest
        
        ''' <summary>
        ''' Carries a DataObject in an element named dwObject, after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dwObject As DataObject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dwObject As DataObject)
            MyBase.New
            Me.dwObject = dwObject
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose result is a wsEditResponse in an element named ValidateResponseResult.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateResponseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ValidateResponseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ValidateResponseResult As wsEditResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given object reference as the result.
        ''' </summary>
        Public Sub New(ByVal ValidateResponseResult As wsEditResponse)
            MyBase.New
            Me.ValidateResponseResult = ValidateResponseResult
        End Sub
    End Class
    
End Namespace
