' Carries two optional integer ID arrays, item group IDs and rev class IDs, as a data contract
' object, and Category refers to it through ContentMap. Each setter raises RaisePropertyChanged
' only when a different array instance is assigned.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace VC
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="CategoryMap", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CategoryMap
    Inherits DataObject
    
    ''' <summary>
    ''' Either array may be Nothing after reading data that omits it, so callers must handle Nothing
    ''' as well as an empty array.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ItemGroupIdsField() As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RevClassIdsField() As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ItemGroupIds() As Integer()
        Get
            Return Me.ItemGroupIdsField
        End Get
        Set
            ' The check uses ReferenceEquals, so changing an element in place, such as setting
            ' index 0 to 5, raises nothing, and a notification needs a new array.
            If (Object.ReferenceEquals(Me.ItemGroupIdsField, value) <> true) Then
                Me.ItemGroupIdsField = value
                Me.RaisePropertyChanged("ItemGroupIds")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RevClassIds() As Integer()
        Get
            Return Me.RevClassIdsField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RevClassIdsField, value) <> true) Then
                Me.RevClassIdsField = value
                Me.RaisePropertyChanged("RevClassIds")
            End If
        End Set
    End Property
End Class
End Namespace
