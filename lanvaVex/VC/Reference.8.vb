' Defines WCF message contracts in namespace VC, paired as requests and replies. They cover
' loggable-event queries, table editing and layout, area-set paging, table locations, preferences,
' ticket statuses, cash drawer transactions and a custom attribute lookup. A request class holds
' the operation's inputs as public fields, which WCF writes in their Order inside a wrapper
' element named after the operation. A reply class holds one result field, read from a wrapper
' whose name ends in Response, or holds none. The classes share no state and contain only fields
' and constructors, and Option Strict Off lets implicit narrowing conversions and late binding
' compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' Reply contract for getLoggableEventsByDate. Because IsWrapped is true, WCF looks for the
    ''' result inside a wrapper element named by WrapperName in the given namespace. Both names must
    ''' match the reply exactly, since XML names are case-sensitive. DebuggerStepThrough makes the
    ''' debugger step over these members, and GeneratedCode marks the class as tool output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByDateResponse
        
        ''' <summary>
        ''' Order 0 makes this the first child of the wrapper. The element name defaults to the
        ''' field name, so renaming the field changes which element is read. After the parameterless
        ''' constructor the field is Nothing, so check it before enumerating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByDateResult As LoggableEventCollection
        
        ''' <summary>
        ''' Leaves the result at Nothing so the object can be filled one field at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given collection reference without copying or checking it, so passing Nothing
        ''' yields a reply with no result.
        ''' </summary>
        Public Sub New(ByVal getLoggableEventsByDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByDateResult = getLoggableEventsByDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLoggableEventsByTypeAndDate. The wrapper takes the operation name without the
    ''' Request suffix, and the three fields become its children in Order 0 to 2. For example, New
    ''' getLoggableEventsByTypeAndDateRequest("X", d1, d2) writes eventType "X", then startDate d1,
    ''' then endDate d2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndDateRequest
        
        ''' <summary>
        ''' Order 0, first child. Nothing in this class validates the type string; it is sent
        ''' exactly as assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        ''' <summary>
        ''' startDate and endDate are value-type Date fields. After the parameterless constructor
        ''' they hold Date.MinValue rather than Nothing, and are sent with that value unless set.
        ''' Nothing here checks that startDate comes before endDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public endDate As Date
        
        ''' <summary>
        ''' Leaves eventType at Nothing and both dates at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments into the fields in the same sequence as their Order numbers.
        ''' Because both dates are Date, swapping the start and end arguments still compiles.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.eventType = eventType
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getLoggableEventsByTypeAndDate, shaped like the by-date reply: one
    ''' LoggableEventCollection under a wrapper whose name ends in Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndDateResponse
        
        ''' <summary>
        ''' The field name must stay as it is, because it is the element name matched in the reply
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeAndDateResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLoggableEventsByTypeAndDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeAndDateResult = getLoggableEventsByTypeAndDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLoggableEventsByTypeIDAndDate. It differs from the by-type request by a
    ''' userID field at Order 1, which moves the two dates to Orders 2 and 3. A message built with
    ''' the three-field layout would not line up with this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeIDAndDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeIDAndDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        ''' <summary>
        ''' Integer defaults to 0, so an unset userID is sent as 0, not omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public endDate As Date
        
        ''' <summary>
        ''' Leaves eventType at Nothing, userID at 0 and both dates at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order numbers. For example, ("X", 7, d1, d2) sets eventType "X",
        ''' userID 7, startDate d1 and endDate d2.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal userID As Integer, ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.eventType = eventType
            Me.userID = userID
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getLoggableEventsByTypeIDAndDate, carrying one LoggableEventCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeIDAndDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeIDAndDateResponse
        
        ''' <summary>
        ''' Element name and Order 0 must match the reply; this is Nothing until set by the
        ''' constructor or by deserialization.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeIDAndDateResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLoggableEventsByTypeIDAndDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeIDAndDateResult = getLoggableEventsByTypeIDAndDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLoggableEventsByTypeSinceId. Unlike its neighbours, this wrapper name begins
    ''' with a capital G, and it must stay that way because wrapper names are compared
    ''' case-sensitively. It filters by an ID and limits rather than by a date range.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoggableEventsByTypeSinceId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoggableEventsByTypeSinceIdRequest
        
        ''' <summary>
        ''' Order 0 holds the integer ID. It comes before eventType here, whereas the other event
        ''' requests put eventType first, so reordering fields to look consistent would change the
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public PreviousID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public eventType As String
        
        ''' <summary>
        ''' MaxHoursAgo and MaxEvents are plain Integers with no range check in this class. Both
        ''' default to 0 under the parameterless constructor and are sent as given, negative values
        ''' included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public MaxHoursAgo As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public MaxEvents As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 3. For example, (100, "X", 24, 50) sets PreviousID 100,
        ''' eventType "X", MaxHoursAgo 24 and MaxEvents 50. The two trailing Integers can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Sub New(ByVal PreviousID As Integer, ByVal eventType As String, ByVal MaxHoursAgo As Integer, ByVal MaxEvents As Integer)
            MyBase.New
            Me.PreviousID = PreviousID
            Me.eventType = eventType
            Me.MaxHoursAgo = MaxHoursAgo
            Me.MaxEvents = MaxEvents
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetLoggableEventsByTypeSinceId. It holds one LoggableEventCollection under the
    ''' same capitalised name followed by Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoggableEventsByTypeSinceIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoggableEventsByTypeSinceIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetLoggableEventsByTypeSinceIdResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoggableEventsByTypeSinceIdResult As LoggableEventCollection)
            MyBase.New
            Me.GetLoggableEventsByTypeSinceIdResult = GetLoggableEventsByTypeSinceIdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLoggableEventsByRecordedDate. It carries only a date range, at Orders 0 and
    ''' 1, with no event type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByRecordedDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByRecordedDateRequest
        
        ''' <summary>
        ''' Defaults to Date.MinValue; the pair is sent as assigned, with no ordering check between
        ''' start and end.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public endDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the two dates in argument order; passing them reversed compiles because both are
        ''' Date.
        ''' </summary>
        Public Sub New(ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getLoggableEventsByRecordedDate, carrying one LoggableEventCollection at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByRecordedDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByRecordedDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByRecordedDateResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLoggableEventsByRecordedDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByRecordedDateResult = getLoggableEventsByRecordedDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLoggableEventsByTypeAndRecordedDate. Its fields and Orders are the same as
    ''' getLoggableEventsByTypeAndDateRequest, but the wrapper name differs. The two classes are
    ''' therefore not interchangeable on the wire even though they look alike in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndRecordedDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndRecordedDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public endDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets eventType, startDate and endDate in Order 0 to 2, with no validation of any of
        ''' them.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.eventType = eventType
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getLoggableEventsByTypeAndRecordedDate, holding one LoggableEventCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeAndRecordedDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeAndRecordedDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeAndRecordedDateResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLoggableEventsByTypeAndRecordedDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeAndRecordedDateResult = getLoggableEventsByTypeAndRecordedDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLoggableEventsByTypeIDAndRecordedDate. It has the same four fields and Orders
    ''' as the TypeIDAndDate request under a different wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeIDAndRecordedDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeIDAndRecordedDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public eventType As String
        
        ''' <summary>
        ''' Defaults to 0 when the parameterless constructor is used, and is sent as 0 if left
        ''' unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public startDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public endDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: ("X", 7, d1, d2) fills Orders 0 to 3 with "X", 7, d1 and d2.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal userID As Integer, ByVal startDate As Date, ByVal endDate As Date)
            MyBase.New
            Me.eventType = eventType
            Me.userID = userID
            Me.startDate = startDate
            Me.endDate = endDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getLoggableEventsByTypeIDAndRecordedDate, holding one LoggableEventCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getLoggableEventsByTypeIDAndRecordedDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getLoggableEventsByTypeIDAndRecordedDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getLoggableEventsByTypeIDAndRecordedDateResult As LoggableEventCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLoggableEventsByTypeIDAndRecordedDateResult As LoggableEventCollection)
            MyBase.New
            Me.getLoggableEventsByTypeIDAndRecordedDateResult = getLoggableEventsByTypeIDAndRecordedDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for editTable, sending a single Table object at Order 0. How Table's own members are
    ''' serialized is determined by the Table type, not by this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class editTableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTable As Table
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oTable As Table)
            MyBase.New
            Me.oTable = oTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for editTable. It declares no body members, so the reply wrapper is empty and no value
    ''' comes back to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class editTableResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for addTable. It carries the same Table payload as editTable, but the different
    ''' wrapper name selects a different operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addTableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oTable As Table
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal oTable As Table)
            MyBase.New
            Me.oTable = oTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for addTable, carrying one Integer at Order 0. It is 0 when built with the
    ''' parameterless constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addTableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public addTableResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal addTableResult As Integer)
            MyBase.New
            Me.addTableResult = addTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for editTableLayout: an integer table ID at Order 0 and a layout string at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editTableLayout", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class editTableLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public tableID As Integer
        
        ''' <summary>
        ''' layoutData is a plain String sent as assigned. Nothing here checks its content or
        ''' format, and it is Nothing by default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public layoutData As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the ID and layout string in Order sequence.
        ''' </summary>
        Public Sub New(ByVal tableID As Integer, ByVal layoutData As String)
            MyBase.New
            Me.tableID = tableID
            Me.layoutData = layoutData
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for editTableLayout. It has no body members, so the reply wrapper is empty and returns
    ''' no value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editTableLayoutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class editTableLayoutResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getNoOfPagesForAreaSet, carrying one integer at Order 0 that defaults to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNoOfPagesForAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getNoOfPagesForAreaSetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iAreaSetId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iAreaSetId As Integer)
            MyBase.New
            Me.iAreaSetId = iAreaSetId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getNoOfPagesForAreaSet, carrying one Integer result at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNoOfPagesForAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getNoOfPagesForAreaSetResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getNoOfPagesForAreaSetResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getNoOfPagesForAreaSetResult As Integer)
            MyBase.New
            Me.getNoOfPagesForAreaSetResult = getNoOfPagesForAreaSetResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getTableNextLocation: iTotalPages at Order 0 and iTableAreaID at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTableNextLocation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTableNextLocationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTotalPages As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iTableAreaID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so swapping them compiles silently. For example, (3, 12)
        ''' sets iTotalPages 3 and iTableAreaID 12.
        ''' </summary>
        Public Sub New(ByVal iTotalPages As Integer, ByVal iTableAreaID As Integer)
            MyBase.New
            Me.iTotalPages = iTotalPages
            Me.iTableAreaID = iTableAreaID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getTableNextLocation. Its result is a String, not a structured type, so any
    ''' parsing is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTableNextLocationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTableNextLocationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTableNextLocationResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTableNextLocationResult As String)
            MyBase.New
            Me.getTableNextLocationResult = getTableNextLocationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getTableLocationXmlByCoords: three integers at Orders 0 to 2, in the sequence
    ''' xIteration, yIteration, thePage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTableLocationXmlByCoords", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTableLocationXmlByCoordsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public xIteration As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public yIteration As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public thePage As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, (2, 5, 1) sets xIteration 2, yIteration 5 and thePage 1. All three are
        ''' Integer, so argument order is not checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal xIteration As Integer, ByVal yIteration As Integer, ByVal thePage As Integer)
            MyBase.New
            Me.xIteration = xIteration
            Me.yIteration = yIteration
            Me.thePage = thePage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getTableLocationXmlByCoords, carrying its result as a single String at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTableLocationXmlByCoordsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getTableLocationXmlByCoordsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getTableLocationXmlByCoordsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getTableLocationXmlByCoordsResult As String)
            MyBase.New
            Me.getTableLocationXmlByCoordsResult = getTableLocationXmlByCoordsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getAllPrefsCollection. It has no body members, so the message is an empty
    ''' wrapper element and the operation takes no input.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAllPrefsCollection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getAllPrefsCollectionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getAllPrefsCollection, carrying one PreferenceCollection. It is Nothing until set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAllPrefsCollectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getAllPrefsCollectionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getAllPrefsCollectionResult As PreferenceCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getAllPrefsCollectionResult As PreferenceCollection)
            MyBase.New
            Me.getAllPrefsCollectionResult = getAllPrefsCollectionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetAllTicketStatus. The wrapper name is capitalised and the request has no body
    ''' members, so it sends an empty wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTicketStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllTicketStatusRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetAllTicketStatus, carrying one TicketStatusCollection at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTicketStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllTicketStatusResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllTicketStatusResult As TicketStatusCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllTicketStatusResult As TicketStatusCollection)
            MyBase.New
            Me.GetAllTicketStatusResult = GetAllTicketStatusResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for AddTicketStatus, carrying a status string at Order 0 and an active flag at Order
    ''' 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTicketStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTicketStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public s_Status As String
        
        ''' <summary>
        ''' Boolean defaults to False, so an unset flag is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public b_Active As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal s_Status As String, ByVal b_Active As Boolean)
            MyBase.New
            Me.s_Status = s_Status
            Me.b_Active = b_Active
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for AddTicketStatus, carrying one Integer result, which is 0 under the parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTicketStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddTicketStatusResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddTicketStatusResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddTicketStatusResult As Integer)
            MyBase.New
            Me.AddTicketStatusResult = AddTicketStatusResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for EditTicketStatus. It puts i_StatusID at Order 0 ahead of the two AddTicketStatus
    ''' fields. As a result, s_Status and b_Active sit at Orders 1 and 2 here but at 0 and 1 in
    ''' AddTicketStatusRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditTicketStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditTicketStatusRequest
        
        ''' <summary>
        ''' Integer ID that defaults to 0 if never assigned; no check in this class ensures it is
        ''' set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public i_StatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public s_Status As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public b_Active As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: (4, "X", True) sets i_StatusID 4, s_Status "X" and b_Active True.
        ''' </summary>
        Public Sub New(ByVal i_StatusID As Integer, ByVal s_Status As String, ByVal b_Active As Boolean)
            MyBase.New
            Me.i_StatusID = i_StatusID
            Me.s_Status = s_Status
            Me.b_Active = b_Active
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for EditTicketStatus, carrying one Integer result at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditTicketStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditTicketStatusResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditTicketStatusResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditTicketStatusResult As Integer)
            MyBase.New
            Me.EditTicketStatusResult = EditTicketStatusResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getDrawerRemovals, carrying a start date at Order 0 and an end date at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDrawerRemovals", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getDrawerRemovalsRequest
        
        ''' <summary>
        ''' Both dates default to Date.MinValue and are sent as assigned, with no check that sDate
        ''' precedes eDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public eDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sDate As Date, ByVal eDate As Date)
            MyBase.New
            Me.sDate = sDate
            Me.eDate = eDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getDrawerRemovals, carrying one CashDrawerTransactionCollection at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDrawerRemovalsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getDrawerRemovalsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getDrawerRemovalsResult As CashDrawerTransactionCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getDrawerRemovalsResult As CashDrawerTransactionCollection)
            MyBase.New
            Me.getDrawerRemovalsResult = getDrawerRemovalsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for EditCashDrawerTransaction, sending a single CashDrawerTransaction object at
    ''' Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditCashDrawerTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditCashDrawerTransactionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public cdt As CashDrawerTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the transaction reference as given, without copying or checking it.
        ''' </summary>
        Public Sub New(ByVal cdt As CashDrawerTransaction)
            MyBase.New
            Me.cdt = cdt
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for EditCashDrawerTransaction, carrying one Integer result at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditCashDrawerTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditCashDrawerTransactionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditCashDrawerTransactionResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditCashDrawerTransactionResult As Integer)
            MyBase.New
            Me.EditCashDrawerTransactionResult = EditCashDrawerTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getCustomAttrOfDalbelioObjCollection, carrying one type-name string at Order 0
    ''' that is Nothing by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObjCollection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjCollectionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sTypeName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sTypeName As String)
            MyBase.New
            Me.sTypeName = sTypeName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for getCustomAttrOfDalbelioObjCollection. Its result is a plain array of wsDwProperty,
    ''' not one of the collection types the other replies in this file use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObjCollectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjCollectionResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor, so check for Nothing before indexing. An
        ''' empty array and Nothing are different states.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getCustomAttrOfDalbelioObjCollectionResult As wsDwProperty()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal getCustomAttrOfDalbelioObjCollectionResult As wsDwProperty())
            MyBase.New
            Me.getCustomAttrOfDalbelioObjCollectionResult = getCustomAttrOfDalbelioObjCollectionResult
        End Sub
    End Class
    
End Namespace
