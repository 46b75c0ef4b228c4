' Defines three data contracts exchanged with a membership web service: a provider entry, a
' membership record that carries a Person and a point balance, and the result of an enrollment,
' which wraps a membership with a success flag and a provider message. A wsEnrollMembershipResult
' holds a wsMembership, which holds a Person, so a deserialized result is a small object tree. All
' three classes keep their values in private fields behind properties. Those properties raise
' PropertyChanged only when the new value differs, so bound views refresh without redundant
' events. Members the service sends that these classes do not know are kept in ExtensionData, so
' they survive a read-modify-write round trip.
Namespace VC
''' <summary>
''' The serializer matches incoming elements by the contract Name and Namespace rather than by the
''' class name, so changing either one stops data from binding. DebuggerStepThrough makes the
''' debugger step over these members instead of into them.
''' </summary>
<System.Serializable(), _
System.Runtime.Serialization.DataContractAttribute(Name:="wsMembershipProvider", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class wsMembershipProvider
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' NonSerialized keeps the extension data out of binary serialization under Serializable; the
    ''' DataContractSerializer fills it through IExtensibleDataObject instead.
    ''' </summary>
    <System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' OptionalField lets binary deserialization succeed on data that lacks this field, leaving it
    ''' at its default, which is False here.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
Private ActiveField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ProviderNameField As String

    ''' <summary>
    ''' On read, the serializer stores members it does not recognise here; on write, it emits them
    ''' again, so extra data from the service is not dropped when this object is sent back.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Active() As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set(ByVal value As Boolean)
            ' Booleans are compared by value, and a new instance starts at False, so assigning
            ' False first raises no event.
            If (Me.ActiveField.Equals(value) <> True) Then
                Me.ActiveField = value
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderName() As String
        Get
            Return Me.ProviderNameField
        End Get
        Set(ByVal value As String)
            ' Strings are compared by reference, not by content. Reassigning the same instance, or
            ' Nothing over Nothing, raises nothing, but an equal string built separately is stored
            ' and raises an event.
            If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                Me.ProviderNameField = value
                Me.RaisePropertyChanged("ProviderName")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The method is Protected so derived classes can raise the event. RaiseEvent with no
    ''' subscribers does nothing, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

<System.Serializable(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.Runtime.Serialization.DataContractAttribute(Name:="wsMembership", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class wsMembership
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' The setter stores the caller's Person reference, so later edits through that object change
    ''' this membership's customer directly.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerField As Person

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MembershipIdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PointBalanceField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderNameField As String

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Customer() As Person
        Get
            Return Me.CustomerField
        End Get
        Set(ByVal value As Person)
            ' The customer is compared by reference. A separate but identical Person counts as a
            ' change, while edits made inside the same instance raise nothing here.
            If (Object.ReferenceEquals(Me.CustomerField, value) <> True) Then
                Me.CustomerField = value
                Me.RaisePropertyChanged("Customer")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MembershipId() As String
        Get
            Return Me.MembershipIdField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.MembershipIdField, value) <> True) Then
                Me.MembershipIdField = value
                Me.RaisePropertyChanged("MembershipId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PointBalance() As Decimal
        Get
            Return Me.PointBalanceField
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Equals compares numeric value regardless of scale. With a balance of 1.0,
            ' assigning 1.00 raises nothing, and the stored value keeps the scale of 1.0.
            If (Me.PointBalanceField.Equals(value) <> True) Then
                Me.PointBalanceField = value
                Me.RaisePropertyChanged("PointBalance")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderName() As String
        Get
            Return Me.ProviderNameField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                Me.ProviderNameField = value
                Me.RaisePropertyChanged("ProviderName")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

<System.Serializable(), _
System.Runtime.Serialization.DataContractAttribute(Name:="wsEnrollMembershipResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class wsEnrollMembershipResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' When the data omits Membership it stays Nothing, and reading Membership.Customer then throws
    ''' a NullReferenceException until a membership is assigned.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private MembershipField As wsMembership

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ProviderMessageField As String

    ''' <summary>
    ''' Success defaults to False, so a result whose data omits the flag reads as unsuccessful.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SuccessField As Boolean

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Membership() As wsMembership
        Get
            Return Me.MembershipField
        End Get
        Set(ByVal value As wsMembership)
            ' Replacing Membership raises an event for this property only. Changes made inside the
            ' held wsMembership raise events on that object, not here.
            If (Object.ReferenceEquals(Me.MembershipField, value) <> True) Then
                Me.MembershipField = value
                Me.RaisePropertyChanged("Membership")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderMessage() As String
        Get
            Return Me.ProviderMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ProviderMessageField, value) <> True) Then
                Me.ProviderMessageField = value
                Me.RaisePropertyChanged("ProviderMessage")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set(ByVal value As Boolean)
            If (Me.SuccessField.Equals(value) <> True) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

End Namespace
