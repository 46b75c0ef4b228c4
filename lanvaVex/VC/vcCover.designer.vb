Option Strict Off
Option Explicit On


Namespace VC
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsDiscountAddResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Class wsDiscountAddResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private InstanceIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ResultField As TicketChangeResult

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketField As wsTicket

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TypeIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ValueField As Decimal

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
    Public Property InstanceID() As Integer
        Get
            Return Me.InstanceIDField
        End Get
        Set
            If (Me.InstanceIDField.Equals(value) <> true) Then
                Me.InstanceIDField = value
                Me.RaisePropertyChanged("InstanceID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Result() As TicketChangeResult
        Get
            Return Me.ResultField
        End Get
        Set
            If (Me.ResultField.Equals(value) <> true) Then
                Me.ResultField = value
                Me.RaisePropertyChanged("Result")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ticket() As wsTicket
        Get
            Return Me.TicketField
        End Get
        Set
            If (Me.TicketField.Equals(value) <> true) Then
                Me.TicketField = value
                Me.RaisePropertyChanged("Ticket")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TypeID() As Integer
        Get
            Return Me.TypeIDField
        End Get
        Set
            If (Me.TypeIDField.Equals(value) <> true) Then
                Me.TypeIDField = value
                Me.RaisePropertyChanged("TypeID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Value() As Decimal
        Get
            Return Me.ValueField
        End Get
        Set
            If (Me.ValueField.Equals(value) <> true) Then
                Me.ValueField = value
                Me.RaisePropertyChanged("Value")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsDiscountRemoveResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Class wsDiscountRemoveResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ResultField As TicketChangeResult

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketField As wsTicket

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
    Public Property Result() As TicketChangeResult
        Get
            Return Me.ResultField
        End Get
        Set
            If (Me.ResultField.Equals(value) <> true) Then
                Me.ResultField = value
                Me.RaisePropertyChanged("Result")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ticket() As wsTicket
        Get
            Return Me.TicketField
        End Get
        Set
            If (Me.TicketField.Equals(value) <> true) Then
                Me.TicketField = value
                Me.RaisePropertyChanged("Ticket")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
