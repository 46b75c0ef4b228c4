' Defines serializable data contracts for a gift card failure, a gratuity, a list of tickets and a
' ticket, so that instances can travel between service endpoints under the contract names and
' namespace set in each class's attributes. Each class inherits DataObject and keeps its state in
' private fields. Each public property reads its field directly. A setter stores a new value and
' calls RaisePropertyChanged with the property's name only when the value differs from the stored
' one. Ticket holds Gratuity as a nested contract, and TicketList holds a TicketCollection, so
' these classes serialize as one object graph.
Imports System.Runtime.Serialization

Namespace VC

	''' <summary>
	''' 'Give Gift Card Item' and possibly other workflows may require gift card assignment
	''' to fix an item flag before moving forward. To do so, we need to determine the failure type.
	''' </summary>
	<Serializable()>
	<DataContract(Name:="GiftCardFailure", Namespace:="http://schemas.datacontract.org/2004/07/Dalbelio")>
	<DebuggerStepThrough()>
	<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
	Public Class GiftCardFailure
		Inherits DataObject

		''' <summary>
		''' The OptionalField attribute on each backing field lets formatter-based deserialization
		''' of a stream that lacks the field leave it at its type default instead of throwing;
		''' DataContractSerializer instead reads the DataMember properties below.
		''' </summary>
		<OptionalField()>
		Private IsFixableField As Boolean

		<OptionalField()>
		Private IsNewCardField As Boolean

		<OptionalField()>
		Private TicketItemIdField As Integer

		''' <summary>
		''' A plain DataMember with no EmitDefaultValue setting means the value is always written,
		''' so a False here still appears in the serialized message; with no Order given, members
		''' are written in alphabetical order.
		''' </summary>
		<DataMember()>
		Public Property IsFixable() As Boolean
			Get
				Return Me.IsFixableField
			End Get
			Set(value As Boolean)
				' Every setter in these classes follows this order: compare, assign, then notify.
				' Assigning before RaisePropertyChanged means anything reacting to the
				' notification reads the new value. The inequality check means setting True twice
				' in a row raises one notification, not two.
				If (Me.IsFixableField.Equals(value) <> True) _
				Then
					Me.IsFixableField = value
					' The string passed here must match the property's name exactly; renaming the
					' property without updating this literal would leave the notification naming a
					' property that no longer exists.
					Me.RaisePropertyChanged("IsFixable")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property IsNewCard() As Boolean
			Get
				Return Me.IsNewCardField
			End Get
			Set(value As Boolean)
				If (Me.IsNewCardField.Equals(value) <> True) _
				Then
					Me.IsNewCardField = value
					' IsNewCard and IsFixable are independent flags; nothing in this class keeps
					' them consistent with each other or with TicketItemId.
					Me.RaisePropertyChanged("IsNewCard")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property TicketItemId() As Integer
			Get
				Return Me.TicketItemIdField
			End Get
			Set(value As Integer)
				' Integer comparison by value, so setting TicketItemId to its current number
				' raises nothing; a value of 0 is still serialized because this member does not
				' suppress defaults.
				If (Me.TicketItemIdField.Equals(value) <> True) _
				Then
					Me.TicketItemIdField = value
					Me.RaisePropertyChanged("TicketItemId")
				End If
			End Set
		End Property
	End Class

	<Serializable()>
	<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
	<DebuggerStepThrough()>
	<DataContract(Name:="Gratuity", Namespace:="http://schemas.datacontract.org/2004/07/Dalbelio")>
	Public Class Gratuity
		Inherits DataObject

		''' <summary>
		''' Amount, ManualAmount and Percent are stored separately with no code in this class
		''' deriving one from another, so callers must keep them consistent themselves.
		''' </summary>
		<OptionalField()>
		Private AmountField As Decimal

		<OptionalField()>
		Private ManualAmountField As Boolean

		<OptionalField()>
		Private PercentField As Decimal

		<DataMember()>
		Public Property Amount() As Decimal
			Get
				Return Me.AmountField
			End Get
			Set(value As Decimal)
				' Decimal.Equals compares numeric value and ignores scale, so with Amount holding
				' 1.0, setting 1.00 counts as no change: the field keeps 1.0 and no notification
				' is raised.
				If (Me.AmountField.Equals(value) <> True) _
				Then
					Me.AmountField = value
					Me.RaisePropertyChanged("Amount")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property ManualAmount() As Boolean
			Get
				Return Me.ManualAmountField
			End Get
			Set(value As Boolean)
				' ManualAmount is only stored and reported here; nothing in this class reads it to
				' decide between Amount and Percent.
				If (Me.ManualAmountField.Equals(value) <> True) _
				Then
					Me.ManualAmountField = value
					Me.RaisePropertyChanged("ManualAmount")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property Percent() As Decimal
			Get
				Return Me.PercentField
			End Get
			Set(value As Decimal)
				' Any decimal is accepted with no range check, so negative values or values above
				' 100 are stored and raised as changes just like any other.
				If (Me.PercentField.Equals(value) <> True) _
				Then
					Me.PercentField = value
					Me.RaisePropertyChanged("Percent")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' Used for Combine Check Operation
	''' </summary>
	<Serializable()>
	<DebuggerStepThrough()>
	<DataContract(Name:="TicketList", Namespace:="http://schemas.datacontract.org/2004/07/Dalbelio")>
	<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
	Public Class TicketList
		Inherits DataObject

		''' <summary>
		''' TicketList carries a job ID, a user ID and a collection of tickets together in a single
		''' message; its members have no EmitDefaultValue setting, so zero IDs and a Nothing
		''' collection are still written out.
		''' </summary>
		<OptionalField()>
		Private JobIDField As Integer

		<OptionalField()>
		Private TicketsField As TicketCollection

		<OptionalField()>
		Private UserIDField As Integer

		<DataMember()>
		Public Property JobID() As Integer
			Get
				Return Me.JobIDField
			End Get
			Set(value As Integer)
				' Value comparison on Integer; a JobID of 0 is stored and serialized like any
				' other number.
				If (Me.JobIDField.Equals(value) <> True) _
				Then
					Me.JobIDField = value
					Me.RaisePropertyChanged("JobID")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property Tickets() As TicketCollection
			Get
				Return Me.TicketsField
			End Get
			Set(value As TicketCollection)
				' Reference types are compared with ReferenceEquals, not content equality.
				' Assigning a different TicketCollection holding the same tickets raises a change,
				' while adding or removing tickets in the current collection raises nothing from
				' this property.
				If (Object.ReferenceEquals(Me.TicketsField, value) <> True) _
				Then
					Me.TicketsField = value
					Me.RaisePropertyChanged("Tickets")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property UserID() As Integer
			Get
				Return Me.UserIDField
			End Get
			Set(value As Integer)
				If (Me.UserIDField.Equals(value) <> True) _
				Then
					' UserID here belongs to the list and is unrelated to each contained Ticket's
					' own UserID; no code here keeps them equal.
					Me.UserIDField = value
					Me.RaisePropertyChanged("UserID")
				End If
			End Set
		End Property
	End Class

	<Serializable()>
	<DebuggerStepThrough()>
	<DataContract(Name:="Ticket", Namespace:="http://schemas.datacontract.org/2004/07/Dalbelio")>
	<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
	Public Class Ticket
		Inherits DataObject

		''' <summary>
		''' Ticket's backing fields follow the same OptionalField rule as the other classes, so an
		''' older formatter stream missing any of them deserializes with that field at its default.
		''' </summary>
		<OptionalField()>
		Private ActiveSeatcountField As Integer

		<OptionalField()>
		Private AddressIDField As Integer

		<OptionalField()>
		Private AutoGratApplicableAmountField As Decimal

		<OptionalField()>
		Private ChoiceHoldField As Boolean

		<OptionalField()>
		Private CloseImmediatelyField As Boolean

		''' This is the highest close time of all orders
		<OptionalField()>
		Private CloseTimeField As Date

		''' <summary>
		''' CoverCountField is a Nullable(Of Integer), unlike the other counts, so it can hold "no
		''' value" distinct from 0.
		''' </summary>
		<OptionalField()>
		Private CoverCountField? As Integer

		<OptionalField()>
		Private CreateTimeField As Date

		<OptionalField()>
		Private CustomStatusField As String

		<OptionalField()>
		Private CustomerField As Person

		<OptionalField()>
		Private DeliveryTimeField As Date

		<OptionalField()>
		Private DiscountFactorField As Decimal

		<OptionalField()>
		Private DiscountTotalField As Decimal

		<OptionalField()>
		Private DiscountsField As DiscountCollection

		<OptionalField()>
		Private FastPayCashDrawerField As String

		''' Formerly LastItemTime, this is the earliest item
		<OptionalField()>
		Private FirstItemTimeField As Date

		<OptionalField()>
		Private FirstPaymentTimeField As Date

		<OptionalField()>
		Private GratuityField As Gratuity

		<OptionalField()>
		Private GratuityAmountField As Decimal

		<OptionalField()>
		Private GuestCheckPrintLogField As GuestCheckPrint()

		<OptionalField()>
		Private IDField As System.String

		<OptionalField()>
		Private IsClosedField As Boolean

		<OptionalField()>
		Private LocationIDField As System.String

		<OptionalField()>
		Private LoyaltyEvaluationField As LoyaltyTicketEvaluation

		<OptionalField()>
		Private ManualHoldField As Boolean

		<OptionalField()>
		Private MembershipsField As MembershipCollection

		<OptionalField()>
		Private OldSubtotalField As Decimal

		<OptionalField()>
		Private OverrideKitchenPrinterField As String

		<OptionalField()>
		Private OwnerIDField As Integer

		<OptionalField()>
		Private PaymentTotalField As Decimal

		<OptionalField()>
		Private PotentialSurchargesField As SurchargeCollection

		<OptionalField()>
		Private PreauthTotalField As Decimal

		<OptionalField()>
		Private PreauthTotalExcludingBarTabField As Decimal

		<OptionalField()>
		Private PromiseTimeField As Date

		<OptionalField()>
		Private RealSubtotalField As Decimal

		<OptionalField()>
		Private RealTaxTotalField As Decimal

		<OptionalField()>
		Private RevCenterIdField As Integer

		<OptionalField()>
		Private SeatsField As CoverCollection

		<OptionalField()>
		Private SectionField As TableArea

		<OptionalField()>
		Private SectionIdField As Integer

		<OptionalField()>
		Private SequenceNumField As String

		<OptionalField()>
		Private StatusField As CalculatedTicketStatus

		<OptionalField()>
		Private StatusTimeField As Date

		<OptionalField()>
		Private SubtotalField As Decimal

		<OptionalField()>
		Private TableNameField As String

		<OptionalField()>
		Private TaxTotalField As Decimal

		<OptionalField()>
		Private TaxesField As TaxCollection

		<OptionalField()>
		Private TicketDiscountsRemovedField As Boolean

		<OptionalField()>
		Private TicketGuidField As System.Guid

		<OptionalField()>
		Private TicketTableField As Table

		<OptionalField()>
		Private TotalField As Decimal

		<OptionalField()>
		Private UseCustomStatusField As Boolean

		<OptionalField()>
		Private UserIDField As Integer

		<OptionalField()>
		Private UserNameField As System.String

		<OptionalField()>
		Private VoidField As VoidInstance

		<OptionalField()>
		Private VoidIDField As System.Int32

		''' <summary>
		''' With EmitDefaultValue:=False, a default value is left out of the serialized message. For
		''' example, an ActiveSeatcount of 0 is omitted, and the receiver sees 0 only because a
		''' missing member deserializes to the default.
		''' </summary>
		<DataMember(EmitDefaultValue:=False)>
		Public Property ActiveSeatcount() As Integer
			Get
				Return Me.ActiveSeatcountField
			End Get
			Set(value As Integer)
				' ActiveSeatcount is stored as given and is not computed from Seats or CoverCount
				' anywhere in this class.
				If (Me.ActiveSeatcountField.Equals(value) <> True) _
				Then
					Me.ActiveSeatcountField = value
					Me.RaisePropertyChanged("ActiveSeatcount")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property AddressID() As Integer
			Get
				Return Me.AddressIDField
			End Get
			Set(value As Integer)
				If (Me.AddressIDField.Equals(value) <> True) _
				Then
					Me.AddressIDField = value
					Me.RaisePropertyChanged("AddressID")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property AutoGratApplicableAmount() As Decimal
			Get
				Return Me.AutoGratApplicableAmountField
			End Get
			Set(value As Decimal)
				' No code here ties AutoGratApplicableAmount to Subtotal, Total or Gratuity; it
				' changes only when set directly.
				If (Me.AutoGratApplicableAmountField.Equals(value) <> True) _
				Then
					Me.AutoGratApplicableAmountField = value
					Me.RaisePropertyChanged("AutoGratApplicableAmount")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property ChoiceHold() As Boolean
			Get
				Return Me.ChoiceHoldField
			End Get
			Set(value As Boolean)
				If (Me.ChoiceHoldField.Equals(value) <> True) _
				Then
					Me.ChoiceHoldField = value
					Me.RaisePropertyChanged("ChoiceHold")
				End If
			End Set
		End Property

		''' <summary>
		''' Clear table if payment and can close
		''' </summary>
		<DataMember(EmitDefaultValue:=False)>
		Public Property CloseImmediately() As Boolean
			Get
				Return Me.CloseImmediatelyField
			End Get
			Set(value As Boolean)
				' A False value is omitted from the message because of EmitDefaultValue:=False, so
				' a receiver cannot tell an explicit False from a missing member.
				If (Me.CloseImmediatelyField.Equals(value) <> True) _
				Then
					Me.CloseImmediatelyField = value
					Me.RaisePropertyChanged("CloseImmediately")
				End If
			End Set
		End Property

		''' This is the highest close time of all orders
		<DataMember(EmitDefaultValue:=False)>
		Public Property CloseTime() As Date
			Get
				Return Me.CloseTimeField
			End Get
			Set(value As Date)
				' DateTime.Equals compares ticks only and ignores Kind. Setting the same instant
				' with a different Kind counts as no change, so the stored Kind stays as before
				' and no notification is raised.
				If (Me.CloseTimeField.Equals(value) <> True) _
				Then
					Me.CloseTimeField = value
					Me.RaisePropertyChanged("CloseTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property CoverCount() As System.Nullable(Of Integer)
			Get
				Return Me.CoverCountField
			End Get
			Set(value As System.Nullable(Of Integer))
				' Nullable Equals treats two Nothing values as equal and compares the numbers
				' otherwise. Setting Nothing over Nothing raises nothing, while going from Nothing
				' to 0 raises a change. Because the default here is Nothing and not 0, a
				' CoverCount of 0 is still serialized.
				If (Me.CoverCountField.Equals(value) <> True) _
				Then
					Me.CoverCountField = value
					Me.RaisePropertyChanged("CoverCount")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property CreateTime() As Date
			Get
				Return Me.CreateTimeField
			End Get
			Set(value As Date)
				' A CreateTime left at the Date default is omitted from the message; any other
				' time is written.
				If (Me.CreateTimeField.Equals(value) <> True) _
				Then
					Me.CreateTimeField = value
					Me.RaisePropertyChanged("CreateTime")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property CustomStatus() As String
			Get
				Return Me.CustomStatusField
			End Get
			Set(value As String)
				' Strings are compared by reference, so assigning text equal to the current value
				' but held in a different string instance still stores it and raises a change.
				' This member lacks EmitDefaultValue:=False, so Nothing is written explicitly.
				If (Object.ReferenceEquals(Me.CustomStatusField, value) <> True) _
				Then
					Me.CustomStatusField = value
					Me.RaisePropertyChanged("CustomStatus")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Customer() As Person
			Get
				Return Me.CustomerField
			End Get
			Set(value As Person)
				' Customer is compared by reference, so editing fields of the current Person
				' raises nothing from Ticket; only assigning a different instance or Nothing does.
				If (Object.ReferenceEquals(Me.CustomerField, value) <> True) _
				Then
					Me.CustomerField = value
					Me.RaisePropertyChanged("Customer")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property DeliveryTime() As Date
			Get
				Return Me.DeliveryTimeField
			End Get
			Set(value As Date)
				If (Me.DeliveryTimeField.Equals(value) <> True) _
				Then
					Me.DeliveryTimeField = value
					Me.RaisePropertyChanged("DeliveryTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property DiscountFactor() As Decimal
			Get
				Return Me.DiscountFactorField
			End Get
			Set(value As Decimal)
				' DiscountFactor and DiscountTotal are stored independently with no range check or
				' derivation between them or from Discounts.
				If (Me.DiscountFactorField.Equals(value) <> True) _
				Then
					Me.DiscountFactorField = value
					Me.RaisePropertyChanged("DiscountFactor")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property DiscountTotal() As Decimal
			Get
				Return Me.DiscountTotalField
			End Get
			Set(value As Decimal)
				If (Me.DiscountTotalField.Equals(value) <> True) _
				Then
					Me.DiscountTotalField = value
					Me.RaisePropertyChanged("DiscountTotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Discounts() As DiscountCollection
			Get
				Return Me.DiscountsField
			End Get
			Set(value As DiscountCollection)
				' Replacing the collection raises a change, but changes made inside the current
				' DiscountCollection are not reported by this property.
				If (Object.ReferenceEquals(Me.DiscountsField, value) <> True) _
				Then
					Me.DiscountsField = value
					Me.RaisePropertyChanged("Discounts")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property FastPayCashDrawer() As String
			Get
				Return Me.FastPayCashDrawerField
			End Get
			Set(value As String)
				' An unset FastPayCashDrawer is omitted from the message; reference comparison
				' applies as for the other string members.
				If (Object.ReferenceEquals(Me.FastPayCashDrawerField, value) <> True) _
				Then
					Me.FastPayCashDrawerField = value
					Me.RaisePropertyChanged("FastPayCashDrawer")
				End If
			End Set
		End Property

		''' Formerly LastItemTime, this is the earliest item
		<DataMember(EmitDefaultValue:=False)>
		Public Property FirstItemTime() As Date
			Get
				Return Me.FirstItemTimeField
			End Get
			Set(value As Date)
				If (Me.FirstItemTimeField.Equals(value) <> True) _
				Then
					Me.FirstItemTimeField = value
					Me.RaisePropertyChanged("FirstItemTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property FirstPaymentTime() As Date
			Get
				Return Me.FirstPaymentTimeField
			End Get
			Set(value As Date)
				' FirstPaymentTime is only stored; nothing in this class fills it from
				' PaymentTotal or any payment data.
				If (Me.FirstPaymentTimeField.Equals(value) <> True) _
				Then
					Me.FirstPaymentTimeField = value
					Me.RaisePropertyChanged("FirstPaymentTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Gratuity() As Gratuity
			Get
				Return Me.GratuityField
			End Get
			Set(value As Gratuity)
				' Gratuity is a nested Gratuity contract that serializes with the ticket; changes
				' to its own Amount or Percent are raised by that object, not by Ticket.
				If (Object.ReferenceEquals(Me.GratuityField, value) <> True) _
				Then
					Me.GratuityField = value
					Me.RaisePropertyChanged("Gratuity")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property GratuityAmount() As Decimal
			Get
				Return Me.GratuityAmountField
			End Get
			Set(value As Decimal)
				' GratuityAmount is a separate stored decimal; no code in this class copies it
				' from or to Gratuity.Amount.
				If (Me.GratuityAmountField.Equals(value) <> True) _
				Then
					Me.GratuityAmountField = value
					Me.RaisePropertyChanged("GratuityAmount")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property GuestCheckPrintLog() As GuestCheckPrint()
			Get
				Return Me.GuestCheckPrintLogField
			End Get
			Set(value As GuestCheckPrint())
				' The array is compared by reference, so replacing an element in place raises
				' nothing; because the member always emits, a Nothing log is written explicitly
				' instead of being omitted.
				If (Object.ReferenceEquals(Me.GuestCheckPrintLogField, value) <> True) _
				Then
					Me.GuestCheckPrintLogField = value
					Me.RaisePropertyChanged("GuestCheckPrintLog")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property ID() As System.String
			Get
				Return Me.IDField
			End Get
			Set(value As System.String)
				' ID is a string compared by reference; an ID of Nothing is left out of the
				' message.
				If (Object.ReferenceEquals(Me.IDField, value) <> True) _
				Then
					Me.IDField = value
					Me.RaisePropertyChanged("ID")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property IsClosed() As Boolean
			Get
				Return Me.IsClosedField
			End Get
			Set(value As Boolean)
				' IsClosed is stored independently of CloseTime and Status; setting one does not
				' update the others.
				If (Me.IsClosedField.Equals(value) <> True) _
				Then
					Me.IsClosedField = value
					Me.RaisePropertyChanged("IsClosed")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property LocationID() As System.String
			Get
				Return Me.LocationIDField
			End Get
			Set(value As System.String)
				If (Object.ReferenceEquals(Me.LocationIDField, value) <> True) _
				Then
					Me.LocationIDField = value
					Me.RaisePropertyChanged("LocationID")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property LoyaltyEvaluation() As LoyaltyTicketEvaluation
			Get
				Return Me.LoyaltyEvaluationField
			End Get
			Set(value As LoyaltyTicketEvaluation)
				' LoyaltyEvaluation follows the same reference rule: only assigning another
				' instance or Nothing raises a change.
				If (Object.ReferenceEquals(Me.LoyaltyEvaluationField, value) <> True) _
				Then
					Me.LoyaltyEvaluationField = value
					Me.RaisePropertyChanged("LoyaltyEvaluation")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property ManualHold() As Boolean
			Get
				Return Me.ManualHoldField
			End Get
			Set(value As Boolean)
				' ManualHold and ChoiceHold are separate flags, each raising its own notification,
				' with nothing here combining them.
				If (Me.ManualHoldField.Equals(value) <> True) _
				Then
					Me.ManualHoldField = value
					Me.RaisePropertyChanged("ManualHold")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Memberships() As MembershipCollection
			Get
				Return Me.MembershipsField
			End Get
			Set(value As MembershipCollection)
				' Memberships is compared by reference; changes inside the current
				' MembershipCollection are not reported here.
				If (Object.ReferenceEquals(Me.MembershipsField, value) <> True) _
				Then
					Me.MembershipsField = value
					Me.RaisePropertyChanged("Memberships")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property OldSubtotal() As Decimal
			Get
				Return Me.OldSubtotalField
			End Get
			Set(value As Decimal)
				' OldSubtotal is not filled from Subtotal when Subtotal changes; any snapshot must
				' be taken by the caller before overwriting Subtotal.
				If (Me.OldSubtotalField.Equals(value) <> True) _
				Then
					Me.OldSubtotalField = value
					Me.RaisePropertyChanged("OldSubtotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property OverrideKitchenPrinter() As String
			Get
				Return Me.OverrideKitchenPrinterField
			End Get
			Set(value As String)
				If (Object.ReferenceEquals(Me.OverrideKitchenPrinterField, value) <> True) _
				Then
					Me.OverrideKitchenPrinterField = value
					Me.RaisePropertyChanged("OverrideKitchenPrinter")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property OwnerID() As Integer
			Get
				Return Me.OwnerIDField
			End Get
			Set(value As Integer)
				' OwnerID and UserID are independent integers; neither is derived from the other.
				If (Me.OwnerIDField.Equals(value) <> True) _
				Then
					Me.OwnerIDField = value
					Me.RaisePropertyChanged("OwnerID")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property PaymentTotal() As Decimal
			Get
				Return Me.PaymentTotalField
			End Get
			Set(value As Decimal)
				If (Me.PaymentTotalField.Equals(value) <> True) _
				Then
					' PaymentTotal is stored, not summed from anything in this class, so it only
					' changes when set directly.
					Me.PaymentTotalField = value
					Me.RaisePropertyChanged("PaymentTotal")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property PotentialSurcharges() As SurchargeCollection
			Get
				Return Me.PotentialSurchargesField
			End Get
			Set(value As SurchargeCollection)
				' Unlike most Ticket members, this one always emits, so a Nothing collection is
				' written explicitly rather than omitted.
				If (Object.ReferenceEquals(Me.PotentialSurchargesField, value) <> True) _
				Then
					Me.PotentialSurchargesField = value
					Me.RaisePropertyChanged("PotentialSurcharges")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property PreauthTotal() As Decimal
			Get
				Return Me.PreauthTotalField
			End Get
			Set(value As Decimal)
				If (Me.PreauthTotalField.Equals(value) <> True) _
				Then
					Me.PreauthTotalField = value
					Me.RaisePropertyChanged("PreauthTotal")
				End If
			End Set
		End Property

		''' <summary>
		''' PreauthTotal and PreauthTotalExcludingBarTab are set separately, so nothing here ensures
		''' the second stays at or below the first.
		''' </summary>
		<DataMember(EmitDefaultValue:=False)>
		Public Property PreauthTotalExcludingBarTab() As Decimal
			Get
				Return Me.PreauthTotalExcludingBarTabField
			End Get
			Set(value As Decimal)
				If (Me.PreauthTotalExcludingBarTabField.Equals(value) <> True) _
				Then
					Me.PreauthTotalExcludingBarTabField = value
					Me.RaisePropertyChanged("PreauthTotalExcludingBarTab")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property PromiseTime() As Date
			Get
				Return Me.PromiseTimeField
			End Get
			Set(value As Date)
				' PromiseTime and DeliveryTime are independent Date fields with the same tick-only
				' equality rule.
				If (Me.PromiseTimeField.Equals(value) <> True) _
				Then
					Me.PromiseTimeField = value
					Me.RaisePropertyChanged("PromiseTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property RealSubtotal() As Decimal
			Get
				Return Me.RealSubtotalField
			End Get
			Set(value As Decimal)
				' RealSubtotal and Subtotal are separate fields; setting one never changes the
				' other.
				If (Me.RealSubtotalField.Equals(value) <> True) _
				Then
					Me.RealSubtotalField = value
					Me.RaisePropertyChanged("RealSubtotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property RealTaxTotal() As Decimal
			Get
				Return Me.RealTaxTotalField
			End Get
			Set(value As Decimal)
				' RealTaxTotal and TaxTotal are likewise independent, and neither is computed from
				' Taxes.
				If (Me.RealTaxTotalField.Equals(value) <> True) _
				Then
					Me.RealTaxTotalField = value
					Me.RaisePropertyChanged("RealTaxTotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property RevCenterId() As Integer
			Get
				Return Me.RevCenterIdField
			End Get
			Set(value As Integer)
				' A RevCenterId of 0 is omitted from the message because of
				' EmitDefaultValue:=False.
				If (Me.RevCenterIdField.Equals(value) <> True) _
				Then
					Me.RevCenterIdField = value
					Me.RaisePropertyChanged("RevCenterId")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Seats() As CoverCollection
			Get
				Return Me.SeatsField
			End Get
			Set(value As CoverCollection)
				' Seats is compared by reference, so adding covers to the current CoverCollection
				' raises nothing from Ticket.
				If (Object.ReferenceEquals(Me.SeatsField, value) <> True) _
				Then
					Me.SeatsField = value
					Me.RaisePropertyChanged("Seats")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Section() As TableArea
			Get
				Return Me.SectionField
			End Get
			Set(value As TableArea)
				' Section and SectionId are stored separately; assigning a TableArea does not
				' update SectionId, and the reverse is also true.
				If (Object.ReferenceEquals(Me.SectionField, value) <> True) _
				Then
					Me.SectionField = value
					Me.RaisePropertyChanged("Section")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property SectionId() As Integer
			Get
				Return Me.SectionIdField
			End Get
			Set(value As Integer)
				If (Me.SectionIdField.Equals(value) <> True) _
				Then
					Me.SectionIdField = value
					Me.RaisePropertyChanged("SectionId")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property SequenceNum() As String
			Get
				Return Me.SequenceNumField
			End Get
			Set(value As String)
				' SequenceNum is kept as text, so no numeric ordering or increment is applied
				' here.
				If (Object.ReferenceEquals(Me.SequenceNumField, value) <> True) _
				Then
					Me.SequenceNumField = value
					Me.RaisePropertyChanged("SequenceNum")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Status() As CalculatedTicketStatus
			Get
				Return Me.StatusField
			End Get
			Set(value As CalculatedTicketStatus)
				' Status uses Equals rather than ReferenceEquals, so it is compared by
				' CalculatedTicketStatus's own equality; StatusTime is not updated when Status
				' changes.
				If (Me.StatusField.Equals(value) <> True) _
				Then
					Me.StatusField = value
					Me.RaisePropertyChanged("Status")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property StatusTime() As Date
			Get
				Return Me.StatusTimeField
			End Get
			Set(value As Date)
				If (Me.StatusTimeField.Equals(value) <> True) _
				Then
					Me.StatusTimeField = value
					Me.RaisePropertyChanged("StatusTime")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Subtotal() As Decimal
			Get
				Return Me.SubtotalField
			End Get
			Set(value As Decimal)
				' Subtotal, TaxTotal and Total are each set directly; changing Subtotal does not
				' recompute Total, so callers must update all three to keep them consistent.
				If (Me.SubtotalField.Equals(value) <> True) _
				Then
					Me.SubtotalField = value
					Me.RaisePropertyChanged("Subtotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property TableName() As String
			Get
				Return Me.TableNameField
			End Get
			Set(value As String)
				' TableName and TicketTable are stored separately, so renaming here does not touch
				' the Table object.
				If (Object.ReferenceEquals(Me.TableNameField, value) <> True) _
				Then
					Me.TableNameField = value
					Me.RaisePropertyChanged("TableName")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property TaxTotal() As Decimal
			Get
				Return Me.TaxTotalField
			End Get
			Set(value As Decimal)
				If (Me.TaxTotalField.Equals(value) <> True) _
				Then
					Me.TaxTotalField = value
					Me.RaisePropertyChanged("TaxTotal")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Taxes() As TaxCollection
			Get
				Return Me.TaxesField
			End Get
			Set(value As TaxCollection)
				' Taxes is compared by reference, and its contents are not summed into TaxTotal
				' anywhere in this class.
				If (Object.ReferenceEquals(Me.TaxesField, value) <> True) _
				Then
					Me.TaxesField = value
					Me.RaisePropertyChanged("Taxes")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property TicketDiscountsRemoved() As Boolean
			Get
				Return Me.TicketDiscountsRemovedField
			End Get
			Set(value As Boolean)
				' TicketDiscountsRemoved is a stored flag only; setting it does not clear
				' Discounts or DiscountTotal.
				If (Me.TicketDiscountsRemovedField.Equals(value) <> True) _
				Then
					Me.TicketDiscountsRemovedField = value
					Me.RaisePropertyChanged("TicketDiscountsRemoved")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property TicketGuid() As System.Guid
			Get
				Return Me.TicketGuidField
			End Get
			Set(value As System.Guid)
				' Guid is a value type, so equality is by value: assigning an equal Guid raises
				' nothing.
				If (Me.TicketGuidField.Equals(value) <> True) _
				Then
					Me.TicketGuidField = value
					Me.RaisePropertyChanged("TicketGuid")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property TicketTable() As Table
			Get
				Return Me.TicketTableField
			End Get
			Set(value As Table)
				' TicketTable is compared by reference, so edits made to the current Table raise
				' nothing from Ticket.
				If (Object.ReferenceEquals(Me.TicketTableField, value) <> True) _
				Then
					Me.TicketTableField = value
					Me.RaisePropertyChanged("TicketTable")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Total() As Decimal
			Get
				Return Me.TotalField
			End Get
			Set(value As Decimal)
				' A Total of 0 is omitted from the message like the other default decimals, and a
				' receiver reads it back as 0.
				If (Me.TotalField.Equals(value) <> True) _
				Then
					Me.TotalField = value
					Me.RaisePropertyChanged("Total")
				End If
			End Set
		End Property

		<DataMember()>
		Public Property UseCustomStatus() As Boolean
			Get
				Return Me.UseCustomStatusField
			End Get
			Set(value As Boolean)
				' UseCustomStatus always emits, so False is written explicitly; nothing here makes
				' CustomStatus take precedence over Status when it is set.
				If (Me.UseCustomStatusField.Equals(value) <> True) _
				Then
					Me.UseCustomStatusField = value
					Me.RaisePropertyChanged("UseCustomStatus")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property UserID() As Integer
			Get
				Return Me.UserIDField
			End Get
			Set(value As Integer)
				' UserID and UserName are independent; setting one does not look up or change the
				' other.
				If (Me.UserIDField.Equals(value) <> True) _
				Then
					Me.UserIDField = value
					Me.RaisePropertyChanged("UserID")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property UserName() As String
			Get
				Return Me.UserNameField
			End Get
			Set(value As String)
				If (Object.ReferenceEquals(Me.UserNameField, value) <> True) _
				Then
					Me.UserNameField = value
					Me.RaisePropertyChanged("UserName")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property Void() As VoidInstance
			Get
				Return Me.VoidField
			End Get
			Set(value As VoidInstance)
				' Void and VoidID are stored separately: assigning a VoidInstance leaves VoidID
				' unchanged, and each raises only its own notification.
				If (Object.ReferenceEquals(Me.VoidField, value) <> True) _
				Then
					Me.VoidField = value
					Me.RaisePropertyChanged("Void")
				End If
			End Set
		End Property

		<DataMember(EmitDefaultValue:=False)>
		Public Property VoidID() As Int32
			Get
				Return Me.VoidIDField
			End Get
			Set(value As Int32)
				' A VoidID of 0 is omitted from the message; Int32 here is the same type as
				' Integer elsewhere, so the comparison is by value.
				If (Me.VoidIDField.Equals(value) <> True) _
				Then
					Me.VoidIDField = value
					Me.RaisePropertyChanged("VoidID")
				End If
			End Set
		End Property
	End Class

End Namespace
