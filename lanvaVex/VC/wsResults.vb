' Models the result of a menu request as data contracts. DOLOGetMenuResult holds four separate
' arrays, for choice sets, choices, items and screen categories, rather than a nested tree.
' DOLOChoiceSet ties a set to its choices only through the integer ids in ChoiceIds, so a consumer
' has to match those ids against the Choices array itself; nothing here does that match. Each
' setter stores a value and raises PropertyChanged only when it differs from the current one.
' ExtensionData keeps unknown incoming elements so they are written back out unchanged.
Imports System.Runtime.Serialization

Namespace VC

<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="DOLOGetMenuResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DOLOGetMenuResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Not a DataMember: the serializer fills it through IExtensibleDataObject rather than as an
    ''' element. NonSerialized keeps it out of binary serialization.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets binary deserialization accept a stream that lacks this field. The field
    ''' then stays Nothing, as do the other arrays when the payload omits them, so callers must
    ''' check for Nothing before looping.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ChoiceSetsField() As lanvaVex.VC.DOLOChoiceSet
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ChoicesField() As lanvaVex.VC.DOLOChoice
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ItemsField() As lanvaVex.VC.DOLOItem
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ScreenCategoriesField() As lanvaVex.VC.DOLOScreenCategory
    
    ''' <summary>
    ''' Hidden from designer property grids. Because it is not a DataMember, it is never written as
    ''' an element of its own.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without an explicit Order, the data contract serializer writes members in alphabetical order
    ''' of name, and these four already follow that order. Renaming a property changes both its
    ''' element name and its position on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChoiceSets() As lanvaVex.VC.DOLOChoiceSet()
        Get
            Return Me.ChoiceSetsField
        End Get
        Set
            ' Comparison is by reference. A different array with identical contents still raises
            ' the event, while setting the same array again raises nothing even if its elements
            ' were edited.
            If (Object.ReferenceEquals(Me.ChoiceSetsField, value) <> true) Then
                Me.ChoiceSetsField = value
                Me.RaisePropertyChanged("ChoiceSets")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Choices() As lanvaVex.VC.DOLOChoice()
        Get
            Return Me.ChoicesField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ChoicesField, value) <> true) Then
                Me.ChoicesField = value
                Me.RaisePropertyChanged("Choices")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Items() As lanvaVex.VC.DOLOItem()
        Get
            Return Me.ItemsField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ItemsField, value) <> true) Then
                Me.ItemsField = value
                Me.RaisePropertyChanged("Items")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ScreenCategories() As lanvaVex.VC.DOLOScreenCategory()
        Get
            Return Me.ScreenCategoriesField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ScreenCategoriesField, value) <> true) Then
                Me.ScreenCategoriesField = value
                Me.RaisePropertyChanged("ScreenCategories")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter passes its own property name as a literal. Renaming a property means changing
    ''' that string too, or listeners watching the name stop seeing updates.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="DOLOChoiceSet", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Class DOLOChoiceSet
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Holds ids only, not DOLOChoice objects. Nothing here checks that the ids exist in Choices or
    ''' that they are unique.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ChoiceIdsField() As Integer
    
    ''' <summary>
    ''' A plain integer as well; the code does not require it to appear in ChoiceIds.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DefaultChoiceField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdField As Integer
    
    ''' <summary>
    ''' MinChoiceQty and MaxChoiceQty are independent integers. The setters accept any values,
    ''' including a minimum above the maximum or negative numbers, and leave their meaning to the
    ''' consumer.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MaxChoiceQtyField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MinChoiceQtyField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NameField As String
    
    ''' <summary>
    ''' Decimal.Equals compares numeric value, not scale. With 1.0 stored, setting 1.00 finds the
    ''' two equal, raises no event and keeps 1.0, so the stored scale follows the first assignment.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PriceField As Decimal
    
    ''' <summary>
    ''' Typed by the RequirementLevel enum nested in wsChoiceCategory, so this class depends on that
    ''' type for its wire form. A payload value that names no member of that enum fails
    ''' deserialization.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RequirementField As lanvaVex.VC.wsChoiceCategory.RequirementLevel
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private StateField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UsesMultiSelectField As Boolean
    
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
    Public Property ChoiceIds() As Integer()
        Get
            Return Me.ChoiceIdsField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ChoiceIdsField, value) <> true) Then
                Me.ChoiceIdsField = value
                Me.RaisePropertyChanged("ChoiceIds")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DefaultChoice() As Integer
        Get
            Return Me.DefaultChoiceField
        End Get
        Set
            If (Me.DefaultChoiceField.Equals(value) <> true) Then
                Me.DefaultChoiceField = value
                Me.RaisePropertyChanged("DefaultChoice")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me.IdField
        End Get
        Set
            If (Me.IdField.Equals(value) <> true) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MaxChoiceQty() As Integer
        Get
            Return Me.MaxChoiceQtyField
        End Get
        Set
            If (Me.MaxChoiceQtyField.Equals(value) <> true) Then
                Me.MaxChoiceQtyField = value
                Me.RaisePropertyChanged("MaxChoiceQty")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MinChoiceQty() As Integer
        Get
            Return Me.MinChoiceQtyField
        End Get
        Set
            If (Me.MinChoiceQtyField.Equals(value) <> true) Then
                Me.MinChoiceQtyField = value
                Me.RaisePropertyChanged("MinChoiceQty")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set
            ' Strings are compared by reference. An equal string held in a different instance
            ' raises the event again, while Nothing replacing Nothing raises nothing.
            If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Price() As Decimal
        Get
            Return Me.PriceField
        End Get
        Set
            If (Me.PriceField.Equals(value) <> true) Then
                Me.PriceField = value
                Me.RaisePropertyChanged("Price")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Requirement() As lanvaVex.VC.wsChoiceCategory.RequirementLevel
        Get
            Return Me.RequirementField
        End Get
        Set
            ' Enum Equals compares underlying values, so reassigning the current level is a no-op.
            If (Me.RequirementField.Equals(value) <> true) Then
                Me.RequirementField = value
                Me.RaisePropertyChanged("Requirement")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property State() As Boolean
        Get
            Return Me.StateField
        End Get
        Set
            ' Deserialization leaves absent optional members at their default, so a Boolean the
            ' payload omits reads as False, the same as an explicit False.
            If (Me.StateField.Equals(value) <> true) Then
                Me.StateField = value
                Me.RaisePropertyChanged("State")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UsesMultiSelect() As Boolean
        Get
            Return Me.UsesMultiSelectField
        End Get
        Set
            If (Me.UsesMultiSelectField.Equals(value) <> true) Then
                Me.UsesMultiSelectField = value
                Me.RaisePropertyChanged("UsesMultiSelect")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class and derived classes can raise the event; every setter routes
    ''' through it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
