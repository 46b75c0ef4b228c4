Option Strict Off
Option Explicit On


Namespace VC
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsCover", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Structure wsCover
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IndexField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketItemsField() As wsMenuItem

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
    Public Property Id() As String
        Get
            Return Me.IdField
        End Get
        Set
            If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Index() As Integer
        Get
            Return Me.IndexField
        End Get
        Set
            If (Me.IndexField.Equals(value) <> true) Then
                Me.IndexField = value
                Me.RaisePropertyChanged("Index")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TicketItems() As wsMenuItem()
        Get
            Return Me.TicketItemsField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TicketItemsField, value) <> true) Then
                Me.TicketItemsField = value
                Me.RaisePropertyChanged("TicketItems")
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
