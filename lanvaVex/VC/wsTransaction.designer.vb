Option Strict Off
Option Explicit On


Namespace VC
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsTransaction", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Structure wsTransaction
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExchangeAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExchangeRateField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsForeignField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PaymentAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RefNumberField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TenderTypeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TenderTypeIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipAmountField As Decimal

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExchangeAmount() As Decimal
        Get
            Return Me.ExchangeAmountField
        End Get
        Set
            If (Me.ExchangeAmountField.Equals(value) <> true) Then
                Me.ExchangeAmountField = value
                Me.RaisePropertyChanged("ExchangeAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExchangeRate() As Decimal
        Get
            Return Me.ExchangeRateField
        End Get
        Set
            If (Me.ExchangeRateField.Equals(value) <> true) Then
                Me.ExchangeRateField = value
                Me.RaisePropertyChanged("ExchangeRate")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsForeign() As Boolean
        Get
            Return Me.IsForeignField
        End Get
        Set
            If (Me.IsForeignField.Equals(value) <> true) Then
                Me.IsForeignField = value
                Me.RaisePropertyChanged("IsForeign")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PaymentAmount() As Decimal
        Get
            Return Me.PaymentAmountField
        End Get
        Set
            If (Me.PaymentAmountField.Equals(value) <> true) Then
                Me.PaymentAmountField = value
                Me.RaisePropertyChanged("PaymentAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RefNumber() As String
        Get
            Return Me.RefNumberField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RefNumberField, value) <> true) Then
                Me.RefNumberField = value
                Me.RaisePropertyChanged("RefNumber")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TenderType() As String
        Get
            Return Me.TenderTypeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TenderTypeField, value) <> true) Then
                Me.TenderTypeField = value
                Me.RaisePropertyChanged("TenderType")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TenderTypeID() As Integer
        Get
            Return Me.TenderTypeIDField
        End Get
        Set
            If (Me.TenderTypeIDField.Equals(value) <> true) Then
                Me.TenderTypeIDField = value
                Me.RaisePropertyChanged("TenderTypeID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TipAmount() As Decimal
        Get
            Return Me.TipAmountField
        End Get
        Set
            If (Me.TipAmountField.Equals(value) <> true) Then
                Me.TipAmountField = value
                Me.RaisePropertyChanged("TipAmount")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Structure
End Namespace
