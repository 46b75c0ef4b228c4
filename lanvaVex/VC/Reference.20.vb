' Defines the serializable types used to exchange data with a web service: a key/value pair that
' notifies listeners on every change, enums whose XML names are qualified by a parent type (for
' example Category.CategoryContent), and message contracts for two operations that return arrays
' of User. The enums and the key/value class are shaped by XmlSerializer attributes. The request
' and response classes are wrapped messages whose wrapper element names match the operation names
' in the tempuri.org namespace. None of these types holds logic beyond storing values: requests
' are filled through their constructors or fields, and responses expose the received array in a
' public field.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace VC
    
    ''' <summary>
    ''' Serialized as an anonymous XML type in the Dalbelio API namespace, so it appears only
    ''' inline inside its parent element. Every assignment to key or value raises PropertyChanged,
    ''' even when the new text equals the old.
    ''' </summary>
    <System.xml.serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StringDictionaryDatum
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for key, with no validation, so it may hold Nothing. Because the element
        ''' is marked IsNullable=true, XmlSerializer writes Nothing as an element flagged xsi:nil
        ''' rather than omitting it.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' Backing store for value, which follows the same nil rule as key, so an empty pair still
        ''' produces both elements in order 0 then 1.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads key during
                ' PropertyChanged sees the new text.
                Me.keyField = value
                ' The string must match the property name exactly, including its lower-case
                ' spelling, because binding listeners compare it against the name of the property
                ' they watch.
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter the bare name value means the implicit setter argument, which
                ' shadows the property of the same name. Code here that needs the property itself
                ' must write Me.value.
                Me.valueField = value
                ' The event is raised after the field changes, matching the order used by key, so
                ' listeners never observe a stale value.
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' This stays Nothing until a handler attaches. RaiseEvent does nothing when no handler is
        ''' attached, so setting key or value without listeners only stores the text.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can signal changes to their own properties through the
        ''' same event. The name is not checked against the existing properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so a single handler shared across many pairs can tell which
            ' instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Category.CategoryContent", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum CategoryCategoryContent
        
        '''<remarks/>
        Predefined
        
        '''<remarks/>
        RuntimeMap
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ChoiceCategory.QuantityBehavior", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum ChoiceCategoryQuantityBehavior
        
        '''<remarks/>
        SameAsParent
        
        '''<remarks/>
        OnePerParent
        
        '''<remarks/>
        MinMax
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="LoggableEventDefinition.LogMode", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum LoggableEventDefinitionLogMode
        
        '''<remarks/>
        NoLogging
        
        '''<remarks/>
        NoXml
        
        '''<remarks/>
        Full
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="TenderType.OverageBehavior", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum TenderTypeOverageBehavior
        
        '''<remarks/>
        Change
        
        '''<remarks/>
        Tip
        
        '''<remarks/>
        Cash
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="TenderType.ReferenceMode", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum TenderTypeReferenceMode
        
        '''<remarks/>
        None
        
        '''<remarks/>
        Numeric
        
        '''<remarks/>
        Alphanumeric
        
        '''<remarks/>
        Lookup
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="wsChoiceCategory.RequirementLevel", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
    Public Enum wsChoiceCategoryRequirementLevel
        
        '''<remarks/>
        ZeroOrOne
        
        '''<remarks/>
        ZeroOrMore
        
        '''<remarks/>
        ExactlyOne
        
        '''<remarks/>
        OneOrMore
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetClockedInUsers", WrapperNamespace:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GetClockedInUsersRequest
        
        ''' <summary>
        ''' The operation takes no arguments, so this message has no body members and serializes as
        ''' an empty GetClockedInUsers wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetClockedInUsersResponse", WrapperNamespace:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GetClockedInUsersResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetClockedInUsersResult() As User
        
        ''' <summary>
        ''' The parameterless constructor is available for deserialization; GetClockedInUsersResult
        ''' stays Nothing until a body is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as it is, because arrays are reference types, so
        ''' later changes to that array show through this message.
        ''' </summary>
        Public Sub New(ByVal GetClockedInUsersResult() As User)
            MyBase.New
            Me.GetClockedInUsersResult = GetClockedInUsersResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetUsersClockedIn", WrapperNamespace:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GetUsersClockedInRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public lUserID As Integer
        
        ''' <summary>
        ''' Leaves lUserID at 0, the Integer default, and that 0 is what gets sent if the caller
        ''' never assigns the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lUserID As Integer)
            MyBase.New
            ' With Order 0 and no other body members, lUserID is the only child of the
            ' GetUsersClockedIn wrapper.
            Me.lUserID = lUserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetUsersClockedInResponse", WrapperNamespace:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GetUsersClockedInResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUsersClockedInResult() As User
        
        ''' <summary>
        ''' The parameterless constructor leaves GetUsersClockedInResult as Nothing until the
        ''' message body is deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference it is given. With IsNullable=true, a Nothing result is written
        ''' as a nil element instead of disappearing, so a receiver can tell an absent list apart
        ''' from an empty one.
        ''' </summary>
        Public Sub New(ByVal GetUsersClockedInResult() As User)
            MyBase.New
            Me.GetUsersClockedInResult = GetUsersClockedInResult
        End Sub
    End Class
End Namespace
