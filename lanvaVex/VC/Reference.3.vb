' Defines two serializable data records, a payment and a surcharge line, whose public properties
' wrap private backing fields and report edits through RaisePropertyChanged, inherited from
' DataObject. Each setter compares the incoming value with the stored one and assigns and notifies
' only when they differ, so a repeated assignment raises nothing. Value-typed members compare with
' Equals and reference-typed members compare by reference, and that choice decides what counts as
' a change. A payment reaches its surcharge lines through a SurchargeCollection and holds card and
' response details in two object-valued members.
Option Strict On
Option Explicit On


Namespace VC
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Payment", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Partial Public Class Payment
        Inherits DataObject
        
        ''' <summary>
        ''' Every backing field in this class has OptionalField. When a serialized payment lacks one
        ''' of them, deserialization leaves that field at its type default instead of failing: zero
        ''' for Integer, Decimal and Double, False for the flags, and Nothing for strings and
        ''' objects.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthNumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BalanceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardExpireField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNumberLastFourField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChangeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExchangeAbbrevField As String
        
        ''' <summary>
        ''' The rate is a Double while the money members are Decimal. Multiplying a Decimal amount
        ''' by this rate gives a Double, so under Option Strict the product must go through CDec
        ''' before it can be stored back in a Decimal property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExchangeRateField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FailedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsCanceledField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsForeignField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSettledField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalPreauthField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PCChargeTransIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentTransactionIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreauthAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreauthIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RefNumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevenueCenterIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoundingAmountField As Decimal
        
        ''' <summary>
        ''' Holds a reference to the collection rather than a copy of its items, and it stays
        ''' Nothing until a collection is assigned or deserialized into it, so readers must check
        ''' for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SurchargesField As SurchargeCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TenderedAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketOwnerIdField As Integer
        
        ''' <summary>
        ''' An unset time holds the default Date value rather than Nothing, because Date is a value
        ''' type, so "no time recorded" has to be detected by comparing with that default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private theCardTransactionField As CardTransaction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private theTransactionResponseField As TransactionResponse
        
        ''' <summary>
        ''' DataMember sits on the property, so DataContractSerializer reads and writes through
        ''' these accessors and the setter, with its notification, runs for each member it restores.
        ''' The Serializable path copies the backing fields directly and raises no notifications.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Action() As Integer
            Get
                Return Me.ActionField
            End Get
            Set
                ' Integer.Equals compares values. If Action is 3, assigning 3 again leaves the
                ' field alone and raises nothing, while assigning 4 stores 4 and raises a
                ' notification with the name "Action".
                If (Me.ActionField.Equals(value) <> True) Then
                    Me.ActionField = value
                    ' The literal must match the property name exactly. If the property is renamed
                    ' without updating this string, code that filters notifications by name will
                    ' miss the change.
                    Me.RaisePropertyChanged("Action")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdditionalData() As String
            Get
                Return Me.AdditionalDataField
            End Get
            Set
                ' Strings are compared by reference, not by content. A different String instance
                ' holding the same text, such as one built at runtime, still counts as a change
                ' and raises a notification. Assigning the identical instance, or Nothing over
                ' Nothing, does not.
                If (Object.ReferenceEquals(Me.AdditionalDataField, value) <> True) Then
                    Me.AdditionalDataField = value
                    Me.RaisePropertyChanged("AdditionalData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthNum() As String
            Get
                Return Me.AuthNumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AuthNumField, value) <> True) Then
                    Me.AuthNumField = value
                    Me.RaisePropertyChanged("AuthNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Return Me.BalanceField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. Changing 10.5 to 10.50
                ' counts as no change, so the field keeps 10.5 with its single decimal place and
                ' no notification is raised.
                If (Me.BalanceField.Equals(value) <> True) Then
                    Me.BalanceField = value
                    Me.RaisePropertyChanged("Balance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardExpire() As String
            Get
                Return Me.CardExpireField
            End Get
            Set
                ' The expiry is kept as free text with no format or length check, so any string,
                ' including an empty one, is stored as given.
                If (Object.ReferenceEquals(Me.CardExpireField, value) <> True) Then
                    Me.CardExpireField = value
                    Me.RaisePropertyChanged("CardExpire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardName() As String
            Get
                Return Me.CardNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardNameField, value) <> True) Then
                    Me.CardNameField = value
                    Me.RaisePropertyChanged("CardName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardNumberLastFour() As String
            Get
                Return Me.CardNumberLastFourField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardNumberLastFourField, value) <> True) Then
                    Me.CardNumberLastFourField = value
                    Me.RaisePropertyChanged("CardNumberLastFour")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardType() As String
            Get
                Return Me.CardTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardTypeField, value) <> True) Then
                    Me.CardTypeField = value
                    Me.RaisePropertyChanged("CardType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ChangeAmount() As Decimal
            Get
                Return Me.ChangeAmountField
            End Get
            Set
                ' As with the other amounts, the setter does no validation: negative or zero
                ' values are stored and announced like any other. A change from 0 to 0.00 is
                ' ignored because Decimal.Equals treats them as equal.
                If (Me.ChangeAmountField.Equals(value) <> True) Then
                    Me.ChangeAmountField = value
                    Me.RaisePropertyChanged("ChangeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExchangeAbbrev() As String
            Get
                Return Me.ExchangeAbbrevField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExchangeAbbrevField, value) <> True) Then
                    Me.ExchangeAbbrevField = value
                    Me.RaisePropertyChanged("ExchangeAbbrev")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExchangeRate() As Double
            Get
                Return Me.ExchangeRateField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0. Storing NaN
                ' twice notifies only the first time, and replacing 0.0 with -0.0 keeps the old
                ' sign and raises nothing.
                If (Me.ExchangeRateField.Equals(value) <> True) Then
                    Me.ExchangeRateField = value
                    Me.RaisePropertyChanged("ExchangeRate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Failed() As Boolean
            Get
                Return Me.FailedField
            End Get
            Set
                ' Failed, IsCanceled, IsForeign and IsSettled are independent Booleans. The
                ' setters enforce no relation among them, so any consistency between these states,
                ' such as a failed payment never being settled, must be kept by the code that
                ' assigns them.
                If (Me.FailedField.Equals(value) <> True) Then
                    Me.FailedField = value
                    Me.RaisePropertyChanged("Failed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                ' The payment's own identifier is a String while its links to other records, such
                ' as PreauthID and ParentTransactionId, are Integer. An ID can therefore be
                ' Nothing, and comparing it with those numeric keys needs an explicit conversion
                ' under Option Strict.
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsCanceled() As Boolean
            Get
                Return Me.IsCanceledField
            End Get
            Set
                If (Me.IsCanceledField.Equals(value) <> True) Then
                    Me.IsCanceledField = value
                    Me.RaisePropertyChanged("IsCanceled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsForeign() As Boolean
            Get
                Return Me.IsForeignField
            End Get
            Set
                If (Me.IsForeignField.Equals(value) <> True) Then
                    Me.IsForeignField = value
                    Me.RaisePropertyChanged("IsForeign")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsSettled() As Boolean
            Get
                Return Me.IsSettledField
            End Get
            Set
                If (Me.IsSettledField.Equals(value) <> True) Then
                    Me.IsSettledField = value
                    Me.RaisePropertyChanged("IsSettled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetAmount() As Decimal
            Get
                Return Me.NetAmountField
            End Get
            Set
                If (Me.NetAmountField.Equals(value) <> True) Then
                    Me.NetAmountField = value
                    Me.RaisePropertyChanged("NetAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginalPreauth() As String
            Get
                Return Me.OriginalPreauthField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OriginalPreauthField, value) <> True) Then
                    Me.OriginalPreauthField = value
                    Me.RaisePropertyChanged("OriginalPreauth")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PCChargeTransID() As Integer
            Get
                Return Me.PCChargeTransIDField
            End Get
            Set
                ' Zero is both the default for a field that was never set and a valid Integer. The
                ' setter cannot tell "not assigned" from an explicit 0, and assigning 0 to a fresh
                ' payment raises no notification.
                If (Me.PCChargeTransIDField.Equals(value) <> True) Then
                    Me.PCChargeTransIDField = value
                    Me.RaisePropertyChanged("PCChargeTransID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ParentTransactionId() As Integer
            Get
                Return Me.ParentTransactionIdField
            End Get
            Set
                ' A parent of 0 cannot be told apart from an unset parent, for the same reason as
                ' the other Integer links in this class.
                If (Me.ParentTransactionIdField.Equals(value) <> True) Then
                    Me.ParentTransactionIdField = value
                    Me.RaisePropertyChanged("ParentTransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreauthAmount() As Decimal
            Get
                Return Me.PreauthAmountField
            End Get
            Set
                ' The preauthorised amount is stored independently of NetAmount, TipAmount and
                ' TenderedAmount. No setter recomputes or checks one amount against another, so
                ' totals stay consistent only if callers update each member themselves.
                If (Me.PreauthAmountField.Equals(value) <> True) Then
                    Me.PreauthAmountField = value
                    Me.RaisePropertyChanged("PreauthAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreauthID() As Integer
            Get
                Return Me.PreauthIDField
            End Get
            Set
                If (Me.PreauthIDField.Equals(value) <> True) Then
                    Me.PreauthIDField = value
                    Me.RaisePropertyChanged("PreauthID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RefNum() As String
            Get
                Return Me.RefNumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RefNumField, value) <> True) Then
                    Me.RefNumField = value
                    Me.RaisePropertyChanged("RefNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Result() As String
            Get
                Return Me.ResultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResultField, value) <> True) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevenueCenterID() As Integer
            Get
                Return Me.RevenueCenterIDField
            End Get
            Set
                ' Like every Integer member here, this property raises a notification only when
                ' the new number differs from the stored one.
                If (Me.RevenueCenterIDField.Equals(value) <> True) Then
                    Me.RevenueCenterIDField = value
                    Me.RaisePropertyChanged("RevenueCenterID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RoundingAmount() As Decimal
            Get
                Return Me.RoundingAmountField
            End Get
            Set
                If (Me.RoundingAmountField.Equals(value) <> True) Then
                    Me.RoundingAmountField = value
                    Me.RaisePropertyChanged("RoundingAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Surcharges() As SurchargeCollection
            Get
                Return Me.SurchargesField
            End Get
            Set
                ' Only replacing the collection object raises a "Surcharges" notification. Adding,
                ' removing or editing lines inside the existing collection never reaches this
                ' setter, so no notification comes from here for those edits.
                If (Object.ReferenceEquals(Me.SurchargesField, value) <> True) Then
                    Me.SurchargesField = value
                    Me.RaisePropertyChanged("Surcharges")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TenderedAmount() As Decimal
            Get
                Return Me.TenderedAmountField
            End Get
            Set
                If (Me.TenderedAmountField.Equals(value) <> True) Then
                    Me.TenderedAmountField = value
                    Me.RaisePropertyChanged("TenderedAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketID() As String
            Get
                Return Me.TicketIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TicketIDField, value) <> True) Then
                    Me.TicketIDField = value
                    Me.RaisePropertyChanged("TicketID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketOwnerId() As Integer
            Get
                Return Me.TicketOwnerIdField
            End Get
            Set
                If (Me.TicketOwnerIdField.Equals(value) <> True) Then
                    Me.TicketOwnerIdField = value
                    Me.RaisePropertyChanged("TicketOwnerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Time() As Date
            Get
                Return Me.TimeField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Assigning a value with the
                ' same ticks but a different Kind counts as no change, so the field keeps its old
                ' Kind and no notification is raised.
                If (Me.TimeField.Equals(value) <> True) Then
                    Me.TimeField = value
                    Me.RaisePropertyChanged("Time")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipAmount() As Decimal
            Get
                Return Me.TipAmountField
            End Get
            Set
                If (Me.TipAmountField.Equals(value) <> True) Then
                    Me.TipAmountField = value
                    Me.RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As String
            Get
                Return Me.TypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeField, value) <> True) Then
                    ' As with the other strings, a new instance holding the same text still
                    ' triggers a "Type" notification, because the comparison is by reference.
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return Me.UserIDField
            End Get
            Set
                If (Me.UserIDField.Equals(value) <> True) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property theCardTransaction() As CardTransaction
            Get
                Return Me.theCardTransactionField
            End Get
            Set
                ' The card transaction is shared by reference, not copied. Changes made through
                ' the object the caller still holds are visible here immediately, and they raise
                ' no notification on this payment, because only assigning a different object
                ' passes this check.
                If (Object.ReferenceEquals(Me.theCardTransactionField, value) <> True) Then
                    Me.theCardTransactionField = value
                    Me.RaisePropertyChanged("theCardTransaction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property theTransactionResponse() As TransactionResponse
            Get
                Return Me.theTransactionResponseField
            End Get
            Set
                ' Same reference rule as theCardTransaction: mutating the existing response object
                ' does not notify through this payment, and assigning Nothing over a response
                ' counts as a change.
                If (Object.ReferenceEquals(Me.theTransactionResponseField, value) <> True) Then
                    Me.theTransactionResponseField = value
                    Me.RaisePropertyChanged("theTransactionResponse")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Surcharge", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Partial Public Class Surcharge
        Inherits DataObject
        
        ''' <summary>
        ''' Each surcharge field has OptionalField as well. A serialized surcharge that lacks a
        ''' member deserializes with that member at its default: zero for Amount and Nothing for the
        ''' two names.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalTenderNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals ignores scale here too. Changing an Amount of 2.5 to 2.50 is not
                ' stored and raises nothing, and negative amounts are accepted unchecked.
                If (Me.AmountField.Equals(value) <> True) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' The name is compared by reference, so equal text held in a new String instance
                ' still counts as a change and raises a "Name" notification.
                If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginalTenderName() As String
            Get
                Return Me.OriginalTenderNameField
            End Get
            Set
                ' Stored as plain text with no link to any tender record, so nothing checks that
                ' it matches an existing name. It follows the same by-reference change rule as
                ' Name.
                If (Object.ReferenceEquals(Me.OriginalTenderNameField, value) <> True) Then
                    Me.OriginalTenderNameField = value
                    Me.RaisePropertyChanged("OriginalTenderName")
                End If
            End Set
        End Property
    End Class
    
End Namespace
