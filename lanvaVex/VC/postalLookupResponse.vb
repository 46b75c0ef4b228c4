' Carries the result of a postal lookup as a serializable data contract: a collection of
' addresses, a failure flag and a message. Setters change the backing field and call the inherited
' RaisePropertyChanged only when the new value differs. The collection and the string are compared
' by reference and the flag by value.
Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace VC
    <System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class postalLookupResponse
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AddressesField As AddressCollection

        ''' <summary>
        ''' If this member is absent when deserializing, LookupFailed stays False, so a missing flag
        ''' reads as success while Addresses may still be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private LookupFailedField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MessageField As String

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Addresses() As AddressCollection
            Get
                Return Me.AddressesField
            End Get
            Set(value As AddressCollection)
                If (Object.ReferenceEquals(Me.AddressesField, value) <> True) Then
                    Me.AddressesField = value
                    Me.RaisePropertyChanged("Addresses")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property LookupFailed() As Boolean
            Get
                Return Me.LookupFailedField
            End Get
            Set(value As Boolean)
                ' Setting the same Boolean again raises nothing; only a change between True and
                ' False notifies.
                If (Me.LookupFailedField.Equals(value) <> True) Then
                    Me.LookupFailedField = value
                    Me.RaisePropertyChanged("LookupFailed")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set(value As String)
                ' A new string instance with the same text as the current message still counts as
                ' a change here and raises Message.
                If (Object.ReferenceEquals(Me.MessageField, value) <> True) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
    End Class


End Namespace
