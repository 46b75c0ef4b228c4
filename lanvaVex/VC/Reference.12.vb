' Holds WCF message contracts, one class per request or response body, for discount sets, jobs
' linked to tender types and discount sets, reports fetched in several formats, and courses with
' their item and course groups. Each class is a wrapped contract: its public fields become child
' elements, in ascending Order, of a wrapper element named by WrapperName in the shared namespace.
' Request wrappers carry the operation name, and response wrappers add the suffix Response. No
' Name is given on any body member, so each field name is the element name on the wire, and
' spelling, case and Order must stay as they are for the other side to read the message. No class
' does more than store what its constructor is given.
Option Strict On
Option Explicit On


Namespace VC
    
    ''' <summary>
    ''' Response body for GetAllDiscountSets. DebuggerStepThrough makes the debugger step over these
    ''' members, and IsWrapped true places the single result array inside a
    ''' GetAllDiscountSetsResponse element rather than directly in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllDiscountSetsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllDiscountSetsResponse
        
        ''' <summary>
        ''' Order 0 makes this the first and only child of the wrapper. Because it is an array,
        ''' callers should handle Nothing as well as a zero-length array before looping over it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllDiscountSetsResult() As DiscountSet
        
        ''' <summary>
        ''' Leaves GetAllDiscountSetsResult as Nothing, so a reply built this way carries no
        ''' discount sets until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference, not a copy, so later changes to that array's
        ''' elements show up in this message.
        ''' </summary>
        Public Sub New(ByVal GetAllDiscountSetsResult() As DiscountSet)
            MyBase.New
            Me.GetAllDiscountSetsResult = GetAllDiscountSetsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetJobsForTenderType. The wrapper name is the bare operation name, and the
    ''' reply comes back in GetJobsForTenderTypeResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForTenderType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForTenderTypeRequest
        
        ''' <summary>
        ''' The element name is taken from this field name exactly as spelled, so renaming the field
        ''' changes the XML element and the receiver would no longer match it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iTebderTypeID As Integer
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so a request built with this constructor sends 0 as the ID
        ''' unless the field is set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iTebderTypeID As Integer)
            MyBase.New
            Me.iTebderTypeID = iTebderTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetJobsForTenderType. Its result is a JobCollection, while
    ''' GetJobsForDiscountsResponse returns a plain Job array, so code that handles both replies
    ''' cannot treat them as the same type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForTenderTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForTenderTypeResponse
        
        ''' <summary>
        ''' Single body member at Order 0. Like every reference-typed field here, it is Nothing
        ''' after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetJobsForTenderTypeResult As JobCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given collection reference as is; no copy is made.
        ''' </summary>
        Public Sub New(ByVal GetJobsForTenderTypeResult As JobCollection)
            MyBase.New
            Me.GetJobsForTenderTypeResult = GetJobsForTenderTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UnlinkJobsFromTenderType. It carries only a tender type ID and no job ID,
    ''' so the message names no particular job.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromTenderType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkJobsFromTenderTypeRequest
        
        ''' <summary>
        ''' Spelled iTenderTypeID here but iTebderTypeID in GetJobsForTenderTypeRequest, so the two
        ''' messages use different element names for a tender type ID. Each spelling must stay as it
        ''' is to match its own operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iTenderTypeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iTenderTypeID As Integer)
            MyBase.New
            Me.iTenderTypeID = iTenderTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for LinkJobToTenderType, with two Integer members whose order on the wire is
    ''' fixed by their Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToTenderType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToTenderTypeRequest
        
        ''' <summary>
        ''' Order 0, so the job ID is written first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iJobID As Integer
        
        ''' <summary>
        ''' Order 1, so the tender type ID follows the job ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iTenderTypeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values: job first, then tender type. For example, New(7, 3)
        ''' sends iJobID 7 and iTenderTypeID 3. Both are Integer, so New(3, 7) still compiles under
        ''' Option Strict but links job 3 to tender type 7.
        ''' </summary>
        Public Sub New(ByVal iJobID As Integer, ByVal iTenderTypeID As Integer)
            MyBase.New
            Me.iJobID = iJobID
            Me.iTenderTypeID = iTenderTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for LinkJobToTenderType with no body members. The reply is only the empty
    ''' LinkJobToTenderTypeResponse wrapper element and returns no data to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToTenderTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToTenderTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetJobsForDiscounts, keyed by a single discount ID. The reply arrives in
    ''' GetJobsForDiscountsResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForDiscounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForDiscountsRequest
        
        ''' <summary>
        ''' Defaults to 0 with the parameterless constructor, and 0 is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iDiscountID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetJobsForDiscounts, returning a plain Job array rather than the
    ''' JobCollection used by GetJobsForTenderTypeResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsForDiscountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetJobsForDiscountsResponse
        
        ''' <summary>
        ''' Array field at Order 0. It is Nothing after the parameterless constructor and holds the
        ''' caller's own array after the other constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetJobsForDiscountsResult() As Job
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetJobsForDiscountsResult() As Job)
            MyBase.New
            Me.GetJobsForDiscountsResult = GetJobsForDiscountsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UnlinkJobsFromDiscountSet. Like UnlinkJobsFromTenderTypeRequest, it carries
    ''' only the set's ID and no job ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkJobsFromDiscountSetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iDiscountID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for LinkJobToDiscountSet. Its member order is the reverse of
    ''' LinkJobToTenderTypeRequest: the discount ID comes first here, and the job ID comes second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToDiscountSetRequest
        
        ''' <summary>
        ''' Order 0, so the discount ID is the first child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iDiscountID As Integer
        
        ''' <summary>
        ''' Order 1, so the job ID is written after the discount ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values, discount first and job second. For example, New(12,
        ''' 5) sends iDiscountID 12 and iJobID 5. Reusing the argument order from the tender type
        ''' link would silently swap the two IDs, because both are Integer.
        ''' </summary>
        Public Sub New(ByVal iDiscountID As Integer, ByVal iJobID As Integer)
            MyBase.New
            Me.iDiscountID = iDiscountID
            Me.iJobID = iJobID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for LinkJobToDiscountSet with no members. The reply is only its empty wrapper
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToDiscountSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkJobToDiscountSetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFlexReports. It has the same two fields in the same order as
    ''' GetAllReportsRequest, and only the wrapper name tells the two operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFlexReports", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFlexReportsRequest
        
        ''' <summary>
        ''' Order 0. As a String it is Nothing after the parameterless constructor, while iUserId
        ''' defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportPath As String
        
        ''' <summary>
        ''' Order 1, written after the report path.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iUserId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order: path first, then user ID.
        ''' </summary>
        Public Sub New(ByVal sReportPath As String, ByVal iUserId As Integer)
            MyBase.New
            Me.sReportPath = sReportPath
            Me.iUserId = iUserId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetFlexReports, returning an array of wsReport.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFlexReportsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFlexReportsResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor. Otherwise it holds the array reference
        ''' passed in, not a copy.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFlexReportsResult() As wsReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFlexReportsResult() As wsReport)
            MyBase.New
            Me.GetFlexReportsResult = GetFlexReportsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetDSforFlexReport. It pairs a report name with a plain ParameterValue
    ''' array, while GetReportHtml and the other format requests take a ParameterValueCollection
    ''' instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDSforFlexReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDSforFlexReportRequest
        
        ''' <summary>
        ''' Order 0, the report name, written before the parameter values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1. The lower-case field name is the element name on the wire, so its case must
        ''' stay as it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public parameterValues() As ParameterValue
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the name and the array reference as given. Elements changed in the caller's array
        ''' after construction are what get sent.
        ''' </summary>
        Public Sub New(ByVal sReportName As String, ByVal parameterValues() As ParameterValue)
            MyBase.New
            Me.sReportName = sReportName
            Me.parameterValues = parameterValues
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetDSforFlexReport, whose whole result is a single String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDSforFlexReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDSforFlexReportResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDSforFlexReportResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDSforFlexReportResult As String)
            MyBase.New
            Me.GetDSforFlexReportResult = GetDSforFlexReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetAllReports, with the same path and user ID fields as
    ''' GetFlexReportsRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllReports", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllReportsRequest
        
        ''' <summary>
        ''' Order 0, the report path.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportPath As String
        
        ''' <summary>
        ''' Order 1, the user ID, which is 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iUserId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sReportPath As String, ByVal iUserId As Integer)
            MyBase.New
            Me.sReportPath = sReportPath
            Me.iUserId = iUserId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetAllReports, returning a wsReport array of the same element type as
    ''' GetFlexReportsResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllReportsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllReportsResponse
        
        ''' <summary>
        ''' Array result at Order 0. Check for Nothing before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllReportsResult() As wsReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllReportsResult() As wsReport)
            MyBase.New
            Me.GetAllReportsResult = GetAllReportsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetSingleReport, identified by one string and no user ID, unlike
    ''' GetAllReportsRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleReportRequest
        
        ''' <summary>
        ''' Order 0, the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sFullReportName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sFullReportName As String)
            MyBase.New
            Me.sFullReportName = sFullReportName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetSingleReport. It returns one wsReport rather than an array, so callers
    ''' get a single object or Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleReportResponse
        
        ''' <summary>
        ''' Single wsReport at Order 0, Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSingleReportResult As wsReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSingleReportResult As wsReport)
            MyBase.New
            Me.GetSingleReportResult = GetSingleReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetHTMLFromFile. Its CParameterValue field is a ParameterValue array, while
    ''' the field of the same name in GetReportHtmlRequest is a ParameterValueCollection, so values
    ''' cannot be passed between them without conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHTMLFromFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetHTMLFromFileRequest
        
        ''' <summary>
        ''' Order 0, the report name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1, an array field that stays Nothing unless a constructor argument or assignment
        ''' sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue() As ParameterValue
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps both references as given, in the same order as the Order values.
        ''' </summary>
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue() As ParameterValue)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetHTMLFromFile, returning its result as one String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHTMLFromFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetHTMLFromFileResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetHTMLFromFileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetHTMLFromFileResult As String)
            MyBase.New
            Me.GetHTMLFromFileResult = GetHTMLFromFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportHtml. It is the first of five requests (HTML, Xlsx, CSV, PDF, RTF)
    ''' with identical fields, where only the wrapper name selects the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHtml", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportHtmlRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1, typed as ParameterValueCollection rather than an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue As ParameterValueCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the name and the collection reference, so later changes to the collection are
        ''' seen by this request.
        ''' </summary>
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue As ParameterValueCollection)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportXlsx, with the same fields and Order as GetReportHtmlRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportXlsx", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportXlsxRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1, the parameter collection, written after the report name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue As ParameterValueCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values: report name, then parameter collection.
        ''' </summary>
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue As ParameterValueCollection)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetReportXlsx. The result is a String, like the CSV, PDF and RTF replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportXlsxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportXlsxResponse
        
        ''' <summary>
        ''' Order 0, the only member of the reply, and Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReportXlsxResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportXlsxResult As String)
            MyBase.New
            Me.GetReportXlsxResult = GetReportXlsxResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportCSV, differing from the other format requests only in its wrapper
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportCSV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportCSVRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1. As elsewhere, this is Nothing unless it is supplied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue As ParameterValueCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue As ParameterValueCollection)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetReportCSV, carrying one String result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportCSVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportCSVResponse
        
        ''' <summary>
        ''' Single String member at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReportCSVResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportCSVResult As String)
            MyBase.New
            Me.GetReportCSVResult = GetReportCSVResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportPDF, with the same report name and parameter collection layout as
    ''' the other format requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportPDFRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1, a ParameterValueCollection reference shared with the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue As ParameterValueCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue As ParameterValueCollection)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetReportPDF. Its result is typed String, so any content it holds arrives
    ''' as text in that field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportPDFResponse
        
        ''' <summary>
        ''' Order 0, Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReportPDFResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportPDFResult As String)
            MyBase.New
            Me.GetReportPDFResult = GetReportPDFResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportRTF, the last of the five format requests with identical fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportRTF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportRTFRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sReportName As String
        
        ''' <summary>
        ''' Order 1, the parameter collection, written after sReportName.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CParameterValue As ParameterValueCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sReportName As String, ByVal CParameterValue As ParameterValueCollection)
            MyBase.New
            Me.sReportName = sReportName
            Me.CParameterValue = CParameterValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetReportRTF, returning one String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportRTFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportRTFResponse
        
        ''' <summary>
        ''' Single String member at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetReportRTFResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportRTFResult As String)
            MyBase.New
            Me.GetReportRTFResult = GetReportRTFResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for AddDiscountSet. It sends only a name and no ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDiscountSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDiscountSetRequest
        
        ''' <summary>
        ''' Order 0, the only member. It is Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sDiscountSetName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sDiscountSetName As String)
            MyBase.New
            Me.sDiscountSetName = sDiscountSetName
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetItemGroupsForCourse, keyed by one course ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemGroupsForCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemGroupsForCourseRequest
        
        ''' <summary>
        ''' Order 0. It defaults to 0 and is sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseID As Integer)
            MyBase.New
            Me.iCourseID = iCourseID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetItemGroupsForCourse, returning an ItemGroup array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemGroupsForCourseResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetItemGroupsForCourseResponse
        
        ''' <summary>
        ''' Array result at Order 0, holding the reference given to the constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetItemGroupsForCourseResult() As ItemGroup
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetItemGroupsForCourseResult() As ItemGroup)
            MyBase.New
            Me.GetItemGroupsForCourseResult = GetItemGroupsForCourseResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for GetAllCourses, returning a Course array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCoursesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllCoursesResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor. Otherwise it holds the caller's array
        ''' reference.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllCoursesResult() As Course
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllCoursesResult() As Course)
            MyBase.New
            Me.GetAllCoursesResult = GetAllCoursesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UnlinkCourseGroupFromCourse. It carries only the course ID and no course
    ''' group ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkCourseGroupFromCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkCourseGroupFromCourseRequest
        
        ''' <summary>
        ''' Order 0, the only member. It is 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal iCourseID As Integer)
            MyBase.New
            Me.iCourseID = iCourseID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for LinkCourseToCourseGroup, with the course ID first and the group ID second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCourseToCourseGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCourseToCourseGroupRequest
        
        ''' <summary>
        ''' Order 0, the course ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        ''' <summary>
        ''' Order 1, the course group ID, written after the course ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iCourseGroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values. For example, New(4, 9) sends iCourseID 4 and
        ''' iCourseGroupID 9, while swapped arguments compile and send the IDs reversed.
        ''' </summary>
        Public Sub New(ByVal iCourseID As Integer, ByVal iCourseGroupID As Integer)
            MyBase.New
            Me.iCourseID = iCourseID
            Me.iCourseGroupID = iCourseGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for LinkCourseToCourseGroup with no members. The reply is only its empty
    ''' wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkCourseToCourseGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LinkCourseToCourseGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UnlinkItemGroupFromCourse. It has the same single iCourseID field as
    ''' UnlinkCourseGroupFromCourseRequest, and only the wrapper name tells the two unlink
    ''' operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkItemGroupFromCourse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UnlinkItemGroupFromCourseRequest
        
        ''' <summary>
        ''' Order 0, the course ID, which is 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iCourseID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the course ID given. Being an Integer, it is copied by value.
        ''' </summary>
        Public Sub New(ByVal iCourseID As Integer)
            MyBase.New
            Me.iCourseID = iCourseID
        End Sub
    End Class
    
End Namespace
