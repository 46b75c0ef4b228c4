' Defines the serializable data contract describing one parameter (its name, type text, help text
' and multiplicity), together with five list-based collection contracts for menu items, choice
' categories, choices, discounts and taxes. ParameterDescription follows the same pattern as the
' other contracts. Each property wraps an optional backing field and calls the inherited
' RaisePropertyChanged only when its setter sees a change. The collections add no members of their
' own. They inherit List(Of T) for all behavior and exist so the serializer gives each element its
' name in the wire format.
Option Strict On

Imports System
Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace VC

    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class ParameterDescription
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HelpTextField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MultiplicityField As ParameterMultiplicity

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TypeField As String

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HelpText() As String
            Get
                Return Me.HelpTextField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.HelpTextField, value) <> True) Then
                    Me.HelpTextField = value
                    ' The notification name is a literal string, so renaming the property without
                    ' changing it would leave listeners watching a name that no longer fires.
                    Me.RaisePropertyChanged("HelpText")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Multiplicity() As ParameterMultiplicity
            Get
                Return Me.MultiplicityField
            End Get
            Set(value As ParameterMultiplicity)
                ' Multiplicity uses value Equals rather than reference comparison, so reassigning
                ' the current value is silent.
                If (Me.MultiplicityField.Equals(value) <> True) Then
                    Me.MultiplicityField = value
                    Me.RaisePropertyChanged("Multiplicity")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Type is escaped because it is a keyword; the contract member and the notification string
        ''' both use the unescaped Type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property [Type]() As String
            Get
                Return Me.TypeField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.TypeField, value) <> True) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ItemName sets the element name for each entry, so a list of two items serializes as two
    ''' MenuItem elements; changing it breaks reading data written with the old name.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="MenuItem")> _
    Public Class MenuItemCollection
        Inherits System.Collections.Generic.List(Of MenuItem)
    End Class

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="ChoiceCategory")> _
    Public Class ChoiceCategoryCollection
        Inherits System.Collections.Generic.List(Of ChoiceCategory)
    End Class

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Choice")> _
    Public Class ChoiceCollection
        Inherits System.Collections.Generic.List(Of Choice)
    End Class

    ''' <summary>
    ''' The attribute order differs from the neighbouring collections but has no effect; only the
    ''' namespace and the ItemName Discount shape the contract.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Discount")> _
    Public Class DiscountCollection
        Inherits System.Collections.Generic.List(Of Discount)
    End Class

    ''' <summary>
    ''' Tax entries serialize under the element name Tax in the same contract namespace as the other
    ''' collections.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Tax")> _
    Public Class TaxCollection
        Inherits System.Collections.Generic.List(Of Tax)
    End Class

End Namespace
