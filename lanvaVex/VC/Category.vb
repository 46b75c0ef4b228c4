' Holds one category record for data contract serialization: an active flag, a content source, an
' optional content map, an ID, a name, a menu item collection, an ordinal and a list-view flag.
' Each setter stores a new value and calls RaisePropertyChanged with the property's name only when
' the value differs from the current one, so repeating an assignment raises no notification. Five
' members are marked required when the contract is read, and the others may be absent.
' ContentSource takes a CategoryContent value, Predefined or RuntimeMap.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace VC
''' <summary>
''' The contract name and namespace set the element name and namespace on the wire, so renaming the
''' class does not change the serialized form. DebuggerStepThrough makes the debugger step over
''' these accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Category", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
Public Class Category
    Inherits DataObject
    
    Private ActiveField As Boolean
    
    ''' <summary>
    ''' OptionalField lets the formatter path read data that lacks this field, and the field is then
    ''' left as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ContentMapField As lanvaVex.VC.CategoryMap
    
    Private ContentSourceField As Category.CategoryContent
    
    Private IDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ItemsField As lanvaVex.VC.MenuItemCollection
    
    Private NameField As String
    
    ''' <summary>
    ''' If Ordinal is missing from incoming data, it keeps the Integer default of 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OrdinalField As Integer
    
    Private ViewAsListField As Boolean
    
    ''' <summary>
    ''' IsRequired means that reading data without an Active element fails with a serialization
    ''' error instead of defaulting to False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Active() As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set
            ' Equals compares Boolean values, so assigning True over True changes nothing and
            ' raises no notification.
            If (Me.ActiveField.Equals(value) <> true) Then
                Me.ActiveField = value
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With EmitDefaultValue set to false, a ContentMap of Nothing writes no element at all.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property ContentMap() As lanvaVex.VC.CategoryMap
        Get
            Return Me.ContentMapField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ContentMapField, value) <> true) Then
                Me.ContentMapField = value
                Me.RaisePropertyChanged("ContentMap")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property ContentSource() As Category.CategoryContent
        Get
            Return Me.ContentSourceField
        End Get
        Set
            ' Equals compares enum values here, not references.
            If (Me.ContentSourceField.Equals(value) <> true) Then
                Me.ContentSourceField = value
                Me.RaisePropertyChanged("ContentSource")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property ID() As String
        Get
            Return Me.IDField
        End Get
        Set
            ' ReferenceEquals compares string instances, so a different string with the same text
            ' still counts as a change and raises a notification, while assigning Nothing over
            ' Nothing does not.
            If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Items() As lanvaVex.VC.MenuItemCollection
        Get
            Return Me.ItemsField
        End Get
        Set
            ' Only replacing the whole collection reaches this setter, so adding items to the
            ' existing collection raises no Items notification.
            If (Object.ReferenceEquals(Me.ItemsField, value) <> true) Then
                Me.ItemsField = value
                Me.RaisePropertyChanged("Items")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ordinal() As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set
            If (Me.OrdinalField.Equals(value) <> true) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property ViewAsList() As Boolean
        Get
            Return Me.ViewAsListField
        End Get
        Set
            If (Me.ViewAsListField.Equals(value) <> true) Then
                Me.ViewAsListField = value
                Me.RaisePropertyChanged("ViewAsList")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The contract name keeps the outer class name followed by a dot.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Category.CategoryContent", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Enum CategoryContent As Integer
        
        ''' <summary>
        ''' Predefined is 0, so a new Category's ContentSource is Predefined until it is set.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Predefined = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RuntimeMap = 1
    End Enum
End Class
End Namespace
