' Holds the figures and context for printing a guest check: ticket, user, printer, workstation,
' time and three money amounts. It is a serializable data contract whose properties each wrap one
' private field. Each setter writes the field and calls the inherited RaisePropertyChanged with
' the property's name only when the value changes. Value-typed members are compared with Equals
' and string members by reference, which decides when a notification fires. No amount is computed
' here: AmountDue, PaymentTotal and TicketTotal are stored exactly as assigned, with no check that
' they agree.
Option Strict On
Imports System
Imports System.Runtime.Serialization
Namespace VC

    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class GuestCheckPrint
        Inherits DataObject

        ''' <summary>
        ''' OptionalField on each backing field lets older serialized streams that lack the field
        ''' still deserialize. The field is then left at its type default: 0 for numbers, Nothing
        ''' for strings and the minimum Date value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AmountDueField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PaymentTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PrinterField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private UserIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private WhenField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private WorkstationField As String

        ''' <summary>
        ''' Because DataMember sits on the property, deserialization assigns through this setter, so
        ''' each incoming member can raise a change notification while the object is being filled.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AmountDue() As Decimal
            Get
                Return Me.AmountDueField
            End Get
            Set(value As Decimal)
                ' Decimal.Equals compares numeric value, so setting 5.00 when the field holds 5.0
                ' raises no AmountDue notification even though the scale differs.
                If (Me.AmountDueField.Equals(value) <> True) Then
                    Me.AmountDueField = value
                    Me.RaisePropertyChanged("AmountDue")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PaymentTotal() As Decimal
            Get
                Return Me.PaymentTotalField
            End Get
            Set(value As Decimal)
                If (Me.PaymentTotalField.Equals(value) <> True) Then
                    Me.PaymentTotalField = value
                    Me.RaisePropertyChanged("PaymentTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Printer() As String
            Get
                Return Me.PrinterField
            End Get
            Set(value As String)
                ' Strings are compared by reference, so an equal printer name built as a new
                ' string instance still raises Printer.
                If (Object.ReferenceEquals(Me.PrinterField, value) <> True) Then
                    Me.PrinterField = value
                    Me.RaisePropertyChanged("Printer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketID() As Integer
            Get
                Return Me.TicketIDField
            End Get
            Set(value As Integer)
                If (Me.TicketIDField.Equals(value) <> True) Then
                    Me.TicketIDField = value
                    Me.RaisePropertyChanged("TicketID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketTotal() As Decimal
            Get
                Return Me.TicketTotalField
            End Get
            Set(value As Decimal)
                If (Me.TicketTotalField.Equals(value) <> True) Then
                    Me.TicketTotalField = value
                    Me.RaisePropertyChanged("TicketTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property UserID() As Integer
            Get
                Return Me.UserIDField
            End Get
            Set(value As Integer)
                If (Me.UserIDField.Equals(value) <> True) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property [When]() As Date
            Get
                Return Me.WhenField
            End Get
            Set(value As Date)
                ' Date.Equals compares ticks, so two values at the same instant but with a
                ' different Kind count as equal and raise nothing.
                If (Me.WhenField.Equals(value) <> True) Then
                    Me.WhenField = value
                    Me.RaisePropertyChanged("When")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Workstation() As String
            Get
                Return Me.WorkstationField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.WorkstationField, value) <> True) Then
                    Me.WorkstationField = value
                    Me.RaisePropertyChanged("Workstation")
                End If
            End Set
        End Property
    End Class

End Namespace
