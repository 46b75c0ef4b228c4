' Describes a data request as a serializable data contract carrying a database name, a collection
' of parameter values and a provider description. Each property wraps a private field. Its setter
' stores a new value and calls the inherited RaisePropertyChanged only when the reference differs,
' so bound listeners see one event per actual replacement.
Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace VC
#Region " Core Types "
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class DataRequest
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DatabaseNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ParameterValuesField As ParameterValueCollection

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderField As DataProviderDescription

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DatabaseName() As String
            Get
                Return Me.DatabaseNameField
            End Get
            Set(value As String)
                ' Comparison is by reference, not by content: assigning a different string
                ' instance with the same text still raises DatabaseName, while assigning the same
                ' instance does nothing.
                If (Object.ReferenceEquals(Me.DatabaseNameField, value) <> True) Then
                    Me.DatabaseNameField = value
                    Me.RaisePropertyChanged("DatabaseName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ParameterValues() As ParameterValueCollection
            Get
                Return Me.ParameterValuesField
            End Get
            Set(value As ParameterValueCollection)
                ' Replacing the collection raises ParameterValues, but adding or removing items
                ' inside the existing collection does not, since only the reference is compared.
                If (Object.ReferenceEquals(Me.ParameterValuesField, value) <> True) Then
                    Me.ParameterValuesField = value
                    Me.RaisePropertyChanged("ParameterValues")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Provider() As DataProviderDescription
            Get
                Return Me.ProviderField
            End Get
            Set(value As DataProviderDescription)
                If (Object.ReferenceEquals(Me.ProviderField, value) <> True) Then
                    Me.ProviderField = value
                    Me.RaisePropertyChanged("Provider")
                End If
            End Set
        End Property
    End Class
#End Region
End Namespace
