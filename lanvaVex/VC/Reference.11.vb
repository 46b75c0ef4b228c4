' Defines the wrapped SOAP message contracts used to call a WCF service. Each request class
' becomes the body of one outgoing call, and each response class is filled from the matching
' reply. A class is serialized as one wrapper element, named by its WrapperName in the shared
' WrapperNamespace. Each field marked MessageBodyMember becomes a child element, and the children
' are written in ascending Order. Calling code builds requests, usually through the constructor
' that takes every body value, and reads responses through their public result field. The types
' share no state, and each instance stands for a single message.
Imports System.ServiceModel

Namespace VC

    ''' <summary>
    ''' Request for GetAllUsers. It has no body members, so the wrapper element goes out empty and
    ''' the call itself is the whole request. GeneratedCode marks the type as tool-produced, and
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllUsers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllUsersRequest

        ''' <summary>
        ''' This class has nothing to set, so the parameterless constructor is the only way to build
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetAllUsers. The reply body is read through this wrapper name, so it has to equal
    ''' the element the service writes, which here is the operation name plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllUsersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllUsersResponse

        ''' <summary>
        ''' The only body member, at Order 0. The element takes the field's name, so renaming the
        ''' field changes the XML the reply must contain.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllUsersResult As UserCollection

        ''' <summary>
        ''' Leaves GetAllUsersResult as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameter has the same name as the field, so the assignment needs Me. to reach the
        ''' field. Without Me. the parameter would be assigned to itself and the field would stay
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal GetAllUsersResult As UserCollection)
            MyBase.New
            Me.GetAllUsersResult = GetAllUsersResult
        End Sub
    End Class

    ''' <summary>
    ''' Same empty-body shape as GetAllUsersRequest, but the wrapper element is named GetJobedUsers,
    ''' so it is a separate operation on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobedUsers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetJobedUsersRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetJobedUsers. It carries the same UserCollection type as GetAllUsersResponse, so
    ''' code that reads one result can read the other once unwrapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobedUsersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetJobedUsersResponse

        ''' <summary>
        ''' Holds the unwrapped collection. It is Nothing when the instance comes from the
        ''' parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetJobedUsersResult As UserCollection

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetJobedUsersResult As UserCollection)
            MyBase.New
            Me.GetJobedUsersResult = GetJobedUsersResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetSecurityTemplate with an empty body. Callers send it without any arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetSecurityTemplateRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetSecurityTemplate. Its result is an array, not the single object used by the
    ''' pin-functions reply below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetSecurityTemplateResponse

        ''' <summary>
        ''' This is an array of SecurityTemplate. The parameterless constructor leaves it Nothing,
        ''' so code reading it should check for Nothing before using Length or indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetSecurityTemplateResult() As SecurityTemplate

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the array reference it is given. The elements are not copied by this constructor,
        ''' so later changes to that array show through the field.
        ''' </summary>
        Public Sub New(ByVal GetSecurityTemplateResult() As SecurityTemplate)
            MyBase.New
            Me.GetSecurityTemplateResult = GetSecurityTemplateResult
        End Sub
    End Class

    ''' <summary>
    ''' XML element names are case-sensitive. The lower-case first letter of this WrapperName is
    ''' therefore part of the contract, and changing it to .NET casing would stop the reply from
    ''' being matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPinApplicableFunctionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getPinApplicableFunctionsResponse

        ''' <summary>
        ''' Unlike GetSecurityTemplateResult, this holds one SecurityTemplate rather than an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getPinApplicableFunctionsResult As SecurityTemplate

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getPinApplicableFunctionsResult As SecurityTemplate)
            MyBase.New
            Me.getPinApplicableFunctionsResult = getPinApplicableFunctionsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request that sends one SecurityTemplate as its body. Its wrapper name is lower-case, for the
    ''' same case-sensitivity reason as the pin-functions reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveSecurityTemplateSettings", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class saveSecurityTemplateSettingsRequest

        ''' <summary>
        ''' No Name is given on the attribute, so the element is called template after the field.
        ''' Renaming the field alters what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public template As SecurityTemplate

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameter shadows the field, so Me.template is what keeps the value. A plain
        ''' template = template would change nothing.
        ''' </summary>
        Public Sub New(ByVal template As SecurityTemplate)
            MyBase.New
            Me.template = template
        End Sub
    End Class

    ''' <summary>
    ''' Has no body members, so a completed reply is only an empty wrapper. The caller learns that
    ''' the call finished but gets no data back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveSecurityTemplateSettingsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class saveSecurityTemplateSettingsResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for UnlinkJobsFromUser that identifies its target only by a user ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkJobsFromUserRequest

        ''' <summary>
        ''' This field is an Integer, so the parameterless constructor leaves it at 0, not Nothing.
        ''' A request built that way still sends the value 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies the single ID into the body member.
        ''' </summary>
        Public Sub New(ByVal iUserID As Integer)
            MyBase.New
            Me.iUserID = iUserID
        End Sub
    End Class

    ''' <summary>
    ''' Empty-bodied reply to UnlinkJobsFromUser, used only as a completion signal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkJobsFromUserResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for LinkJobToUser. It has four body members whose Order values 0 to 3 fix the
    ''' sequence of child elements inside the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class LinkJobToUserRequest

        ''' <summary>
        ''' Order 0: the first child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        ''' <summary>
        ''' Order 1: follows iUserID in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer

        ''' <summary>
        ''' Order 2. It is a Decimal, so a value such as 15.5 is kept exactly and not rounded
        ''' through binary floating point.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public cPayRate As Decimal

        ''' <summary>
        ''' Order 3, the last element. It is also a Decimal and is written after cPayRate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public cOTPayRate As Decimal

        ''' <summary>
        ''' Leaves both IDs at 0 and both rates at 0D.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New(5, 12, 15.5D, 22.75D) builds a LinkJobToUser element whose children are
        ''' iUserID 5, iJobID 12, cPayRate 15.5 and cOTPayRate 22.75, in that order. The two Decimal
        ''' parameters share a type, so swapping the arguments compiles but sends each rate in the
        ''' other's element.
        ''' </summary>
        Public Sub New(ByVal iUserID As Integer, ByVal iJobID As Integer, ByVal cPayRate As Decimal, ByVal cOTPayRate As Decimal)
            MyBase.New
            Me.iUserID = iUserID
            Me.iJobID = iJobID
            Me.cPayRate = cPayRate
            Me.cOTPayRate = cOTPayRate
        End Sub
    End Class

    ''' <summary>
    ''' Request for getDrawersDailyReport. It sends a date range and an integer, and its reply is a
    ''' single String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDrawersDailyReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getDrawersDailyReportRequest

        ''' <summary>
        ''' Order 0. The parameterless constructor leaves it at Date.MinValue, which is then sent as
        ''' is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public startDate As Date

        ''' <summary>
        ''' Order 1. The constructor does not compare it with startDate, so both dates are sent
        ''' exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public endDate As Date

        ''' <summary>
        ''' Order 2. It is an Integer whose handling is decided by the service, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public width As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The arguments go into the body in their parameter order: start, end, width.
        ''' </summary>
        Public Sub New(ByVal startDate As Date, ByVal endDate As Date, ByVal width As Integer)
            MyBase.New
            Me.startDate = startDate
            Me.endDate = endDate
            Me.width = width
        End Sub
    End Class

    ''' <summary>
    ''' Reply to getDrawersDailyReport. The whole report comes back as one String element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDrawersDailyReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getDrawersDailyReportResponse

        ''' <summary>
        ''' Nothing after the parameterless constructor. Otherwise it holds the text read from the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getDrawersDailyReportResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getDrawersDailyReportResult As String)
            MyBase.New
            Me.getDrawersDailyReportResult = getDrawersDailyReportResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for getJobsForUser, keyed by one user ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getJobsForUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getJobsForUserRequest

        ''' <summary>
        ''' Integer ID at Order 0. It defaults to 0 when no value is passed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iUserID As Integer)
            MyBase.New
            Me.iUserID = iUserID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to getJobsForUser, carrying an array of Job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getJobsForUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getJobsForUserResponse

        ''' <summary>
        ''' Array field that stays Nothing until it is assigned. The constructor below stores the
        ''' caller's array reference directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getJobsForUserResult() As Job

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getJobsForUserResult() As Job)
            MyBase.New
            Me.getJobsForUserResult = getJobsForUserResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for getSecuritySettingsForUser, keyed by one user ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSecuritySettingsForUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getSecuritySettingsForUserRequest

        ''' <summary>
        ''' Sent as the only child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iUserID As Integer)
            MyBase.New
            Me.iUserID = iUserID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to getSecuritySettingsForUser, holding one Security object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSecuritySettingsForUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getSecuritySettingsForUserResponse

        ''' <summary>
        ''' A single Security object, not an array. It is Nothing if the instance was built without
        ''' arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getSecuritySettingsForUserResult As Security

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getSecuritySettingsForUserResult As Security)
            MyBase.New
            Me.getSecuritySettingsForUserResult = getSecuritySettingsForUserResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for getGetDisplayNameOfSecurity. Its only body value is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGetDisplayNameOfSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getGetDisplayNameOfSecurityRequest

        ''' <summary>
        ''' A String member, so the parameterless constructor leaves it Nothing, not an empty
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sXmlName As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal sXmlName As String)
            MyBase.New
            Me.sXmlName = sXmlName
        End Sub
    End Class

    ''' <summary>
    ''' Reply to getGetDisplayNameOfSecurity, carrying one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGetDisplayNameOfSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class getGetDisplayNameOfSecurityResponse

        ''' <summary>
        ''' The String read from the reply, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getGetDisplayNameOfSecurityResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getGetDisplayNameOfSecurityResult As String)
            MyBase.New
            Me.getGetDisplayNameOfSecurityResult = getGetDisplayNameOfSecurityResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for LinkSecSettingToUser with three body members, written in Order 0, 1, 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkSecSettingToUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class LinkSecSettingToUserRequest

        ''' <summary>
        ''' Order 0: the user the value is linked to.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        ''' <summary>
        ''' Order 1. This String sits between the two Integer members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sXmlName As String

        ''' <summary>
        ''' Order 2. It is an Integer that defaults to 0 when not supplied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iValue As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New(7, name, 1) writes iUserID 7, then the name string, then iValue 1. The
        ''' String in the middle keeps the two Integer arguments from being swapped silently.
        ''' </summary>
        Public Sub New(ByVal iUserID As Integer, ByVal sXmlName As String, ByVal iValue As Integer)
            MyBase.New
            Me.iUserID = iUserID
            Me.sXmlName = sXmlName
            Me.iValue = iValue
        End Sub
    End Class

    ''' <summary>
    ''' Request for UnlinkSecSettingFromUser. Its only member is iUserID, and it carries no
    ''' sXmlName, so the request does not name one particular setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkSecSettingFromUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkSecSettingFromUserRequest

        ''' <summary>
        ''' The single Integer member. It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iUserID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iUserID As Integer)
            MyBase.New
            Me.iUserID = iUserID
        End Sub
    End Class

    ''' <summary>
    ''' Empty-bodied reply to UnlinkSecSettingFromUser, used only to signal completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkSecSettingFromUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkSecSettingFromUserResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for EditUser. It sends a whole User object and not separate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class EditUserRequest

        ''' <summary>
        ''' Carries the complete User. It is Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oUser As User

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the reference passed in. Changes made to that User before the message is
        ''' serialized are what get sent.
        ''' </summary>
        Public Sub New(ByVal oUser As User)
            MyBase.New
            Me.oUser = oUser
        End Sub
    End Class

    ''' <summary>
    ''' Reply to EditUser, returning one Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class EditUserResponse

        ''' <summary>
        ''' An Integer result. It is 0 if the instance was built with the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditUserResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal EditUserResult As Integer)
            MyBase.New
            Me.EditUserResult = EditUserResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for UnlinkJobsFromRevCenter, keyed by one revenue-center ID field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromRevCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkJobsFromRevCenterRequest

        ''' <summary>
        ''' Integer at Order 0. It defaults to 0.
        ''' </summary>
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
    ''' Empty-bodied reply to UnlinkJobsFromRevCenter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkJobsFromRevCenterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkJobsFromRevCenterResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for LinkJobToRevCenter with two Integer members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LinkJobToRevCenter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class LinkJobToRevCenterRequest

        ''' <summary>
        ''' Order 0: written before iJobID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iRevCenterID As Integer

        ''' <summary>
        ''' Order 1. It has the same Integer type as iRevCenterID, so the compiler cannot catch
        ''' swapped arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New(4, 12) sends iRevCenterID 4 followed by iJobID 12.
        ''' </summary>
        Public Sub New(ByVal iRevCenterID As Integer, ByVal iJobID As Integer)
            MyBase.New
            Me.iRevCenterID = iRevCenterID
            Me.iJobID = iJobID
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetJobsInAreaSet, keyed by one area-set ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsInAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetJobsInAreaSetRequest

        ''' <summary>
        ''' Integer at Order 0. It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iAreaSetID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iAreaSetID As Integer)
            MyBase.New
            Me.iAreaSetID = iAreaSetID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetJobsInAreaSet, carrying an array of Job like getJobsForUserResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetJobsInAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetJobsInAreaSetResponse

        ''' <summary>
        ''' Array of Job that stays Nothing until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetJobsInAreaSetResult() As Job

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetJobsInAreaSetResult() As Job)
            MyBase.New
            Me.GetJobsInAreaSetResult = GetJobsInAreaSetResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for UnlinkSectionsFromAreaSet. Its body is the same shape as
    ''' UnMapJobsFromAreaSetRequest below; only the wrapper name tells them apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnlinkSectionsFromAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnlinkSectionsFromAreaSetRequest

        ''' <summary>
        ''' The single area-set ID. It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iAreaSetID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iAreaSetID As Integer)
            MyBase.New
            Me.iAreaSetID = iAreaSetID
        End Sub
    End Class

    ''' <summary>
    ''' Request for UnMapJobsFromAreaSet. It holds the same single iAreaSetID as the class above, so
    ''' picking the wrong class sends the right ID to a different operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnMapJobsFromAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnMapJobsFromAreaSetRequest

        ''' <summary>
        ''' Integer at Order 0. It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iAreaSetID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iAreaSetID As Integer)
            MyBase.New
            Me.iAreaSetID = iAreaSetID
        End Sub
    End Class

    ''' <summary>
    ''' Request for AddAreaToAreaSet with three Integer members. The compiler cannot catch arguments
    ''' passed in the wrong order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddAreaToAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AddAreaToAreaSetRequest

        ''' <summary>
        ''' Order 0: the first Integer in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTableAreaSetID As Integer

        ''' <summary>
        ''' Order 1: written between iTableAreaSetID and iOrdinal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iAreaSetID As Integer

        ''' <summary>
        ''' Order 2: the last element of the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public iOrdinal As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New(3, 9, 2) writes iTableAreaSetID 3, iAreaSetID 9 and iOrdinal 2, in that
        ''' order. Passing 9, 3, 2 would compile and send the two IDs swapped.
        ''' </summary>
        Public Sub New(ByVal iTableAreaSetID As Integer, ByVal iAreaSetID As Integer, ByVal iOrdinal As Integer)
            MyBase.New
            Me.iTableAreaSetID = iTableAreaSetID
            Me.iAreaSetID = iAreaSetID
            Me.iOrdinal = iOrdinal
        End Sub
    End Class

    ''' <summary>
    ''' Empty-bodied reply to AddAreaToAreaSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddAreaToAreaSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AddAreaToAreaSetResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request for AddJobToAreaSet. It pairs iTableAreaSetID, not iAreaSetID, with a job ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddJobToAreaSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AddJobToAreaSetRequest

        ''' <summary>
        ''' Order 0. It is the same kind of field as the first member of AddAreaToAreaSetRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iTableAreaSetID As Integer

        ''' <summary>
        ''' Order 1: the job ID, written after iTableAreaSetID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iJobID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iTableAreaSetID As Integer, ByVal iJobID As Integer)
            MyBase.New
            Me.iTableAreaSetID = iTableAreaSetID
            Me.iJobID = iJobID
        End Sub
    End Class

    ''' <summary>
    ''' Request for AddSectionSet. Its body is only a name; the Integer comes back in the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSectionSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AddSectionSetRequest

        ''' <summary>
        ''' String member that is Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sSectionSetName As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal sSectionSetName As String)
            MyBase.New
            Me.sSectionSetName = sSectionSetName
        End Sub
    End Class

    ''' <summary>
    ''' Reply to AddSectionSet, returning one Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSectionSetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AddSectionSetResponse

        ''' <summary>
        ''' Integer result read from the reply. It is 0 if the instance was built without arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddSectionSetResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal AddSectionSetResult As Integer)
            MyBase.New
            Me.AddSectionSetResult = AddSectionSetResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for EditSectionSet. It sends an ID at Order 0 and a new name at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditSectionSet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class EditSectionSetRequest

        ''' <summary>
        ''' Named iAreaSetID even though the operation edits a section set. The element name follows
        ''' this field name, so it has to stay as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iAreaSetID As Integer

        ''' <summary>
        ''' Order 1: the name, written after the ID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sSectionSetName As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New(9, name) sends iAreaSetID 9 and then the given name.
        ''' </summary>
        Public Sub New(ByVal iAreaSetID As Integer, ByVal sSectionSetName As String)
            MyBase.New
            Me.iAreaSetID = iAreaSetID
            Me.sSectionSetName = sSectionSetName
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetAllTenderTypes. Despite the operation name, its body carries a job ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTenderTypes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllTenderTypesRequest

        ''' <summary>
        ''' Integer at Order 0. It defaults to 0 when built without arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iJobID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iJobID As Integer)
            MyBase.New
            Me.iJobID = iJobID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetAllTenderTypes, carrying an array of TenderType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllTenderTypesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllTenderTypesResponse

        ''' <summary>
        ''' Array of TenderType that is Nothing until it is assigned. The constructor below stores
        ''' the caller's array reference directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAllTenderTypesResult() As TenderType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetAllTenderTypesResult() As TenderType)
            MyBase.New
            Me.GetAllTenderTypesResult = GetAllTenderTypesResult
        End Sub
    End Class
End Namespace
