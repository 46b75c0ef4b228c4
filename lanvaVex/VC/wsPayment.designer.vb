Option Strict Off
Option Explicit On


Namespace VC
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsPayment", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Structure wsPayment
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GratuityAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PaymentTimeField As Date

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TenderTypeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TenderedAmountField As Decimal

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
    Public Property GratuityAmount() As Decimal
        Get
            Return Me.GratuityAmountField
        End Get
        Set
            If (Me.GratuityAmountField.Equals(value) <> true) Then
                Me.GratuityAmountField = value
                Me.RaisePropertyChanged("GratuityAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me.IDField
        End Get
        Set
            If (Me.IDField.Equals(value) <> true) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PaymentTime() As Date
        Get
            Return Me.PaymentTimeField
        End Get
        Set
            If (Me.PaymentTimeField.Equals(value) <> true) Then
                Me.PaymentTimeField = value
                Me.RaisePropertyChanged("PaymentTime")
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
    Public Property TenderedAmount() As Decimal
        Get
            Return Me.TenderedAmountField
        End Get
        Set
            If (Me.TenderedAmountField.Equals(value) <> true) Then
                Me.TenderedAmountField = value
                Me.RaisePropertyChanged("TenderedAmount")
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
