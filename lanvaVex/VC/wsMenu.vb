' Describes the menu data exchanged with a remote service as data contracts. A wsMenu carries a
' SCHEMA number and an array of wsCategory, and each wsCategory carries an array of wsMenuItem, so
' a menu reads as a two-level tree. Values arrive through the property setters. Each setter stores
' the new value and raises PropertyChanged only when it differs from the stored one, which lets
' bound views refresh.
Imports System.Runtime.Serialization

Namespace VC
<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsMenu", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
Public Class wsMenu
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds elements the serializer received that match no member here, so they survive a round
    ''' trip. It is marked NonSerialized so that binary serialization of the Serializable type
    ''' leaves it out.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CATEGORIESField() As lanvaVex.VC.wsCategory
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SCHEMAField As Integer
    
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
    Public Property CATEGORIES() As lanvaVex.VC.wsCategory()
        Get
            Return Me.CATEGORIESField
        End Get
        Set
            ' Arrays are compared by reference. Assigning a new array with the same contents
            ' raises the event. Changing an element of the current array raises nothing, because
            ' the setter is never called.
            If (Object.ReferenceEquals(Me.CATEGORIESField, value) <> true) Then
                Me.CATEGORIESField = value
                Me.RaisePropertyChanged("CATEGORIES")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SCHEMA() As Integer
        Get
            Return Me.SCHEMAField
        End Get
        Set
            If (Me.SCHEMAField.Equals(value) <> true) Then
                Me.SCHEMAField = value
                Me.RaisePropertyChanged("SCHEMA")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises with Me as sender; when no handlers are attached, RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Class wsCategory
    Inherits lanvaVex.VC.wsItemTemplate
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MENU_ITEMSField() As lanvaVex.VC.wsMenuItem
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MENU_ITEMS() As lanvaVex.VC.wsMenuItem()
        Get
            Return Me.MENU_ITEMSField
        End Get
        Set
            ' The notification goes through RaisePropertyChanged, which wsCategory does not
            ' declare, so it comes through the wsItemTemplate base.
            If (Object.ReferenceEquals(Me.MENU_ITEMSField, value) <> true) Then
                Me.MENU_ITEMSField = value
                Me.RaisePropertyChanged("MENU_ITEMS")
            End If
        End Set
    End Property
End Class
End Namespace
