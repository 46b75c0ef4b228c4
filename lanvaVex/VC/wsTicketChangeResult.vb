' Defines the data contract returned by a ticket change call, carrying an ID, a new transaction
' ID, a TicketChangeResult value and the affected wsTicket. It follows the same pattern as the
' membership contracts: private fields behind properties that raise PropertyChanged only when a
' value changes. Unknown service members are kept in ExtensionData for round trips. Fields marked
' OptionalField let binary deserialization of data that lacks them succeed, leaving defaults in
' place.
Namespace VC
''' <summary>
''' Renaming the class leaves the wire format unchanged, but editing Name or Namespace stops
''' incoming data from matching this contract.
''' </summary>
<System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
      System.Runtime.Serialization.DataContractAttribute(Name:="wsTicketChangeResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
      Public Class wsTicketChangeResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, _
    System.ComponentModel.INotifyPropertyChanged
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IDField As Integer

    ''' <summary>
    ''' NewTransactionID defaults to 0, so a reply without it reads as 0, and setting 0 on a new
    ''' instance raises no event.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private NewTransactionIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private ResultField As TicketChangeResult

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private TicketField As wsTicket

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me.IDField
        End Get
        Set(ByVal value As Integer)
            ' Integers are compared by value, so assigning the current ID again raises nothing.
            If (Me.IDField.Equals(value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NewTransactionID() As Integer
        Get
            Return Me.NewTransactionIDField
        End Get
        Set(ByVal value As Integer)
            If (Me.NewTransactionIDField.Equals(value) <> True) Then
                Me.NewTransactionIDField = value
                Me.RaisePropertyChanged("NewTransactionID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Result() As TicketChangeResult
        Get
            Return Me.ResultField
        End Get
        Set(ByVal value As TicketChangeResult)
            ' Equality here follows the Equals of the TicketChangeResult type, not reference
            ' identity.
            If (Me.ResultField.Equals(value) <> True) Then
                Me.ResultField = value
                Me.RaisePropertyChanged("Result")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ticket() As wsTicket
        Get
            Return Me.TicketField
        End Get
        Set(ByVal value As wsTicket)
            If (Me.TicketField.Equals(value) <> True) Then
                Me.TicketField = value
                Me.RaisePropertyChanged("Ticket")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The event is raised synchronously on the setter's thread, so every handler runs before the
    ''' setter returns.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

End Namespace
