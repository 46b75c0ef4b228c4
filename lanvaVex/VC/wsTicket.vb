Namespace VC
    ''' <summary>
    ''' A guest ticket as the service sends it: totals, taxes, discounts, payments, covers, holds
    ''' and timing. Because it is a structure, assigning it or reading it from a property copies its
    ''' fields. The arrays and reference members in the copy still point to the same objects, so
    ''' changing an element through one copy shows in the other.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
      System.Runtime.Serialization.DataContractAttribute(Name:="wsTicket", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Structure wsTicket
        Implements System.Runtime.Serialization.IExtensibleDataObject, _
        System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Binary serialization skips this field. Unknown members survive only the data contract
        ''' path, through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' No member sets Order, so the data contract serializer writes members in alphabetical
        ''' order, and the fields here follow that order. A new member takes its alphabetical place
        ''' on the wire wherever it is declared.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AmountDueField As Decimal

        ''' <summary>
        ''' Like every other field here, a member the binary stream lacks comes back as its default.
        ''' A missing ChoiceHold reads False. ChoiceHold and ManualHold are separate flags, and no
        ''' code in this structure combines or reconciles them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ChoiceHoldField As Boolean

        ''' <summary>
        ''' CloseImmediately defaults to False. It is only stored and passed on: nothing in this
        ''' structure reads it or acts on it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CloseImmediatelyField As Boolean

        ''' <summary>
        ''' Date cannot be Nothing here. A time the service leaves out stays at Date.MinValue, so
        ''' test for that value rather than for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CloseTimeField As Date

        ''' <summary>
        ''' CoverCount is kept apart from the Covers array and is never derived from its length. A
        ''' ticket with three elements in Covers and a CoverCount of 0 holds both values exactly as
        ''' given, so any check that they agree has to happen outside this structure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CoverCountField As Integer

        ''' <summary>
        ''' An array the service leaves out stays Nothing rather than empty. Check it before
        ''' iterating. The same applies to Discounts, Payments and Taxes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CoversField() As wsCover

        ''' <summary>
        ''' CreateTime, DeliveryTime, PromiseTime and CloseTime are four independent fields with no
        ''' ordering enforced between them. For example, a CloseTime earlier than CreateTime is
        ''' stored without complaint.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CreateTimeField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CustomerField As Person

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DeliveryTimeField As Date

        ''' <summary>
        ''' DiscountFactor is stored as received. No total in this structure is multiplied by it or
        ''' recomputed from it, and its setter accepts any Decimal, negative values included.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DiscountFactorField As Decimal

        ''' <summary>
        ''' DiscountTotal is not summed from the Discounts array. Replacing or editing Discounts
        ''' leaves DiscountTotal at whatever value was last assigned to it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DiscountTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DiscountsField() As wsDiscount

        ''' <summary>
        ''' Gratuity and GratuityAmount are independent members. Assigning a new Gratuity does not
        ''' change GratuityAmount, and GratuityAmount does not change Gratuity.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private GratuityField As Gratuity

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private GratuityAmountField As Decimal

        ''' <summary>
        ''' IDField stays Nothing until the service supplies it or a caller sets it. Its wire name
        ''' is exactly "ID", and data contract member names are case-sensitive on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private IDField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ManualHoldField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private NameField As String

        ''' <summary>
        ''' OldSubtotal, RealSubtotal and Subtotal are three separate amounts. Setting one never
        ''' copies into or adjusts the others.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private OldSubtotalField As Decimal

        ''' <summary>
        ''' OwnerID, UserID, SectionId, RevCenterId and VoidID are Integers, so a member the service
        ''' leaves out reads as 0. A real identifier of 0 looks the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private OwnerIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private PaymentTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private PaymentsField() As wsPayment

        ''' <summary>
        ''' PreauthTotal and PaymentTotal are independent. Neither is summed from the Payments
        ''' array, and no relation between them is checked here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private PreauthTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private PromiseTimeField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private RealSubtotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private RealTaxTotalField As Decimal

        ''' <summary>
        ''' A missing remaining time stays TimeSpan.Zero, which cannot be told apart from a real
        ''' zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private RemainingTimeField As TimeSpan

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private RevCenterIdField As Integer

        ''' <summary>
        ''' Section and SectionId are stored separately. Assigning a different Section leaves
        ''' SectionId at its old number, and the reverse is also true, so a caller that changes one
        ''' must update the other itself.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private SectionField As TableArea

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private SectionIdField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private SequenceNumField As String

        ''' <summary>
        ''' Status is free text with no fixed set of allowed values here. Comparisons on it
        ''' elsewhere depend on the exact characters and casing the service sends.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private StatusField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private SubtotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private TableNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private TaxTotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private TaxesField() As wsTax

        ''' <summary>
        ''' TicketTable and TableName are separate members. Changing the Table reference does not
        ''' rename TableName, and changing TableName does not change TicketTable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private TicketTableField As Table

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private TotalField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private UserIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private UserNameField As String

        ''' <summary>
        ''' Void and VoidID are independent. Setting VoidID alone leaves Void as it was, which may
        ''' be Nothing, and setting Void does not change VoidID.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private VoidField As VoidInstance

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private VoidIDField As Integer

        ''' <summary>
        ''' This is the only property whose setter has no change check and raises no PropertyChanged
        ''' event.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' The getter returns the stored ExtensionDataObject reference itself, not a copy.
                ' Two copies of a ticket therefore carry the same unknown members when each is
                ' serialized.
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                ' This assignment always happens and is silent. Replacing ExtensionData never
                ' notifies listeners, even when the new value differs.
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal equality ignores scale. If the amount is 5.0 and 5.00 is assigned, the two are
        ''' equal, so nothing is stored and the value keeps the form 5.0. The same holds for every
        ''' Decimal property below.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property AmountDue() As Decimal
            Get
                Return Me.AmountDueField
            End Get
            Set(ByVal value As Decimal)
                ' Equals compares numeric value. A new ticket starts with AmountDue 0, so
                ' assigning 0 or 0.00 to it is silent, while assigning 12.50 stores the value and
                ' raises "AmountDue" once.
                If (Me.AmountDueField.Equals(value) <> True) Then
                    ' The field is written before the event is raised. A handler that reads the
                    ' value through the sender therefore sees the new amount, not the old one.
                    Me.AmountDueField = value
                    ' Because wsTicket is a structure, calling this setter on a copy updates and
                    ' notifies only that copy. An element read from a List(Of wsTicket) is such a
                    ' copy, so the change never reaches the list unless the copy is stored back.
                    Me.RaisePropertyChanged("AmountDue")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ChoiceHold() As Boolean
            Get
                Return Me.ChoiceHoldField
            End Get
            Set(ByVal value As Boolean)
                ' Only a real flip between True and False raises "ChoiceHold". Assigning False to
                ' a fresh ticket is silent because False is already the default.
                If (Me.ChoiceHoldField.Equals(value) <> True) Then
                    Me.ChoiceHoldField = value
                    Me.RaisePropertyChanged("ChoiceHold")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property CloseImmediately() As Boolean
            Get
                Return Me.CloseImmediatelyField
            End Get
            Set(ByVal value As Boolean)
                If (Me.CloseImmediatelyField.Equals(value) <> True) Then
                    Me.CloseImmediatelyField = value
                    Me.RaisePropertyChanged("CloseImmediately")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property CloseTime() As Date
            Get
                Return Me.CloseTimeField
            End Get
            Set(ByVal value As Date)
                ' Date.Equals compares ticks only and ignores Kind. A time with the same ticks but
                ' a different Kind counts as unchanged, is not stored, and the old Kind stays.
                If (Me.CloseTimeField.Equals(value) <> True) Then
                    Me.CloseTimeField = value
                    Me.RaisePropertyChanged("CloseTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property CoverCount() As Integer
            Get
                Return Me.CoverCountField
            End Get
            Set(ByVal value As Integer)
                ' For example, with CoverCount at 2, assigning 2 again does nothing, while
                ' assigning 3 stores it and raises "CoverCount" once. Any Integer is accepted,
                ' negative values included.
                If (Me.CoverCountField.Equals(value) <> True) Then
                    Me.CoverCountField = value
                    Me.RaisePropertyChanged("CoverCount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Covers() As wsCover()
            Get
                ' The caller gets the stored array itself. Writing to its elements changes this
                ' ticket, and every copy of it, without raising any event.
                Return Me.CoversField
            End Get
            Set(ByVal value() As wsCover)
                ' Arrays are compared by reference. Changing elements in place raises nothing.
                ' Assigning a different array raises the event even when its contents are the
                ' same.
                If (Object.ReferenceEquals(Me.CoversField, value) <> True) Then
                    ' The caller's own array is stored, not a copy of it. If the caller later
                    ' edits that array, the change shows in this ticket with no notification.
                    Me.CoversField = value
                    Me.RaisePropertyChanged("Covers")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property CreateTime() As Date
            Get
                Return Me.CreateTimeField
            End Get
            Set(ByVal value As Date)
                ' Date equality is exact to the tick. Assigning Date.Now twice in a row usually
                ' raises "CreateTime" twice, because the two readings differ by at least a few
                ' ticks.
                If (Me.CreateTimeField.Equals(value) <> True) Then
                    Me.CreateTimeField = value
                    Me.RaisePropertyChanged("CreateTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Customer() As Person
            Get
                Return Me.CustomerField
            End Get
            Set(ByVal value As Person)
                ' Customer is compared by reference. Edits made inside the same instance raise
                ' nothing here.
                If (Object.ReferenceEquals(Me.CustomerField, value) <> True) Then
                    ' Assigning Nothing over an existing Person stores Nothing and raises
                    ' "Customer". Assigning Nothing when the field is already Nothing is silent.
                    Me.CustomerField = value
                    Me.RaisePropertyChanged("Customer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property DeliveryTime() As Date
            Get
                Return Me.DeliveryTimeField
            End Get
            Set(ByVal value As Date)
                If (Me.DeliveryTimeField.Equals(value) <> True) Then
                    Me.DeliveryTimeField = value
                    Me.RaisePropertyChanged("DeliveryTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property DiscountFactor() As Decimal
            Get
                Return Me.DiscountFactorField
            End Get
            Set(ByVal value As Decimal)
                ' The value is stored with no range check. A factor of 1.5 or -0.2 is accepted
                ' just as 0.1 is.
                If (Me.DiscountFactorField.Equals(value) <> True) Then
                    Me.DiscountFactorField = value
                    Me.RaisePropertyChanged("DiscountFactor")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property DiscountTotal() As Decimal
            Get
                Return Me.DiscountTotalField
            End Get
            Set(ByVal value As Decimal)
                If (Me.DiscountTotalField.Equals(value) <> True) Then
                    Me.DiscountTotalField = value
                    Me.RaisePropertyChanged("DiscountTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Discounts() As wsDiscount()
            Get
                Return Me.DiscountsField
            End Get
            Set(ByVal value() As wsDiscount)
                ' Replacing an existing array with Nothing raises "Discounts". Assigning Nothing
                ' when the field is already Nothing raises nothing. The same holds for Covers,
                ' Payments and Taxes.
                If (Object.ReferenceEquals(Me.DiscountsField, value) <> True) Then
                    Me.DiscountsField = value
                    Me.RaisePropertyChanged("Discounts")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Gratuity() As Gratuity
            Get
                Return Me.GratuityField
            End Get
            Set(ByVal value As Gratuity)
                ' The event name passed below must match the property name exactly. The compiler
                ' does not check these strings, so a misspelling would leave bound listeners
                ' unaware of the change.
                If (Object.ReferenceEquals(Me.GratuityField, value) <> True) Then
                    Me.GratuityField = value
                    Me.RaisePropertyChanged("Gratuity")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property GratuityAmount() As Decimal
            Get
                Return Me.GratuityAmountField
            End Get
            Set(ByVal value As Decimal)
                If (Me.GratuityAmountField.Equals(value) <> True) Then
                    Me.GratuityAmountField = value
                    Me.RaisePropertyChanged("GratuityAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set(ByVal value As String)
                ' The ID is a string compared by reference. An equal string from a different
                ' instance still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    ' Nothing and an empty string are different references. Assigning "" to a
                    ' ticket whose ID is still Nothing stores it and raises "ID".
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ManualHold() As Boolean
            Get
                Return Me.ManualHoldField
            End Get
            Set(ByVal value As Boolean)
                If (Me.ManualHoldField.Equals(value) <> True) Then
                    Me.ManualHoldField = value
                    Me.RaisePropertyChanged("ManualHold")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set(ByVal value As String)
                ' Assigning the same String instance back is silent, so reading Name and writing
                ' the result straight back raises no event.
                If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property OldSubtotal() As Decimal
            Get
                Return Me.OldSubtotalField
            End Get
            Set(ByVal value As Decimal)
                ' Setting OldSubtotal touches only this field. Subtotal and RealSubtotal keep
                ' their values, and only "OldSubtotal" is raised.
                If (Me.OldSubtotalField.Equals(value) <> True) Then
                    Me.OldSubtotalField = value
                    Me.RaisePropertyChanged("OldSubtotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property OwnerID() As Integer
            Get
                Return Me.OwnerIDField
            End Get
            Set(ByVal value As Integer)
                ' OwnerID is an Integer compared by value, so only a different number raises
                ' "OwnerID". It is never checked against UserID or anything else here.
                If (Me.OwnerIDField.Equals(value) <> True) Then
                    Me.OwnerIDField = value
                    Me.RaisePropertyChanged("OwnerID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property PaymentTotal() As Decimal
            Get
                Return Me.PaymentTotalField
            End Get
            Set(ByVal value As Decimal)
                If (Me.PaymentTotalField.Equals(value) <> True) Then
                    Me.PaymentTotalField = value
                    Me.RaisePropertyChanged("PaymentTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Payments() As wsPayment()
            Get
                Return Me.PaymentsField
            End Get
            Set(ByVal value() As wsPayment)
                ' Payments and PaymentTotal are not linked. Assigning a new Payments array leaves
                ' PaymentTotal unchanged and raises only "Payments".
                If (Object.ReferenceEquals(Me.PaymentsField, value) <> True) Then
                    Me.PaymentsField = value
                    Me.RaisePropertyChanged("Payments")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property PreauthTotal() As Decimal
            Get
                Return Me.PreauthTotalField
            End Get
            Set(ByVal value As Decimal)
                If (Me.PreauthTotalField.Equals(value) <> True) Then
                    Me.PreauthTotalField = value
                    Me.RaisePropertyChanged("PreauthTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property PromiseTime() As Date
            Get
                Return Me.PromiseTimeField
            End Get
            Set(ByVal value As Date)
                ' A PromiseTime earlier than CreateTime is stored as is. Date.MinValue is also a
                ' legal assignment, and it raises an event only if the current value differs from
                ' it.
                If (Me.PromiseTimeField.Equals(value) <> True) Then
                    Me.PromiseTimeField = value
                    Me.RaisePropertyChanged("PromiseTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RealSubtotal() As Decimal
            Get
                Return Me.RealSubtotalField
            End Get
            Set(ByVal value As Decimal)
                If (Me.RealSubtotalField.Equals(value) <> True) Then
                    ' RealSubtotal and Subtotal can hold different amounts. Neither setter reads
                    ' or adjusts the other.
                    Me.RealSubtotalField = value
                    Me.RaisePropertyChanged("RealSubtotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RealTaxTotal() As Decimal
            Get
                Return Me.RealTaxTotalField
            End Get
            Set(ByVal value As Decimal)
                If (Me.RealTaxTotalField.Equals(value) <> True) Then
                    Me.RealTaxTotalField = value
                    Me.RaisePropertyChanged("RealTaxTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RemainingTime() As TimeSpan
            Get
                Return Me.RemainingTimeField
            End Get
            Set(ByVal value As TimeSpan)
                ' TimeSpan equality compares ticks, so only a different duration raises the event.
                If (Me.RemainingTimeField.Equals(value) <> True) Then
                    ' Negative durations are accepted. A RemainingTime of minus five minutes is
                    ' stored and raised like any other value.
                    Me.RemainingTimeField = value
                    Me.RaisePropertyChanged("RemainingTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RevCenterId() As Integer
            Get
                Return Me.RevCenterIdField
            End Get
            Set(ByVal value As Integer)
                If (Me.RevCenterIdField.Equals(value) <> True) Then
                    Me.RevCenterIdField = value
                    Me.RaisePropertyChanged("RevCenterId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Section() As TableArea
            Get
                Return Me.SectionField
            End Get
            Set(ByVal value As TableArea)
                ' Section, TicketTable, Gratuity and Void are compared by reference, like
                ' Customer. Only assigning a different instance raises the event.
                If (Object.ReferenceEquals(Me.SectionField, value) <> True) Then
                    ' Assigning a new Section raises only "Section". SectionId keeps its previous
                    ' number until it is set separately.
                    Me.SectionField = value
                    Me.RaisePropertyChanged("Section")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property SectionId() As Integer
            Get
                Return Me.SectionIdField
            End Get
            Set(ByVal value As Integer)
                If (Me.SectionIdField.Equals(value) <> True) Then
                    Me.SectionIdField = value
                    Me.RaisePropertyChanged("SectionId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property SequenceNum() As String
            Get
                Return Me.SequenceNumField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.SequenceNumField, value) <> True) Then
                    Me.SequenceNumField = value
                    Me.RaisePropertyChanged("SequenceNum")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Status() As String
            Get
                Return Me.StatusField
            End Get
            Set(ByVal value As String)
                ' Two different String instances with the same text, such as "Open" read from two
                ' replies, count as a change and raise "Status" even though the text is identical.
                If (Object.ReferenceEquals(Me.StatusField, value) <> True) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Subtotal() As Decimal
            Get
                Return Me.SubtotalField
            End Get
            Set(ByVal value As Decimal)
                ' For example, with Subtotal at 20 and Total at 21.60, assigning 25 to Subtotal
                ' stores 25 and raises "Subtotal" only. Total stays 21.60 until it is assigned
                ' itself.
                If (Me.SubtotalField.Equals(value) <> True) Then
                    Me.SubtotalField = value
                    Me.RaisePropertyChanged("Subtotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property TableName() As String
            Get
                Return Me.TableNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.TableNameField, value) <> True) Then
                    Me.TableNameField = value
                    Me.RaisePropertyChanged("TableName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property TaxTotal() As Decimal
            Get
                Return Me.TaxTotalField
            End Get
            Set(ByVal value As Decimal)
                ' TaxTotal is not summed from Taxes, and RealTaxTotal is not updated along with
                ' it. Each of the three changes only through its own setter.
                If (Me.TaxTotalField.Equals(value) <> True) Then
                    Me.TaxTotalField = value
                    Me.RaisePropertyChanged("TaxTotal")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Taxes() As wsTax()
            Get
                Return Me.TaxesField
            End Get
            Set(ByVal value() As wsTax)
                If (Object.ReferenceEquals(Me.TaxesField, value) <> True) Then
                    Me.TaxesField = value
                    Me.RaisePropertyChanged("Taxes")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property TicketTable() As Table
            Get
                Return Me.TicketTableField
            End Get
            Set(ByVal value As Table)
                ' Assigning a different Table raises only "TicketTable". TableName keeps its text
                ' until it is set separately.
                If (Object.ReferenceEquals(Me.TicketTableField, value) <> True) Then
                    Me.TicketTableField = value
                    Me.RaisePropertyChanged("TicketTable")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Total() As Decimal
            Get
                Return Me.TotalField
            End Get
            Set(ByVal value As Decimal)
                ' Total is stored as given and never recomputed from Subtotal, TaxTotal,
                ' DiscountTotal or GratuityAmount. Keeping them consistent is up to the caller or
                ' the service.
                If (Me.TotalField.Equals(value) <> True) Then
                    Me.TotalField = value
                    Me.RaisePropertyChanged("Total")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property UserID() As Integer
            Get
                Return Me.UserIDField
            End Get
            Set(ByVal value As Integer)
                ' UserID and UserName are separate members. Changing one does not look up or
                ' change the other.
                If (Me.UserIDField.Equals(value) <> True) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.UserNameField, value) <> True) Then
                    Me.UserNameField = value
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Void() As VoidInstance
            Get
                Return Me.VoidField
            End Get
            Set(ByVal value As VoidInstance)
                ' Replacing Void with Nothing raises "Void". VoidID stays as it was, so a cleared
                ' Void can sit beside a nonzero VoidID.
                If (Object.ReferenceEquals(Me.VoidField, value) <> True) Then
                    Me.VoidField = value
                    Me.RaisePropertyChanged("Void")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property VoidID() As Integer
            Get
                Return Me.VoidIDField
            End Get
            Set(ByVal value As Integer)
                If (Me.VoidIDField.Equals(value) <> True) Then
                    Me.VoidIDField = value
                    Me.RaisePropertyChanged("VoidID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The event's handler list is stored in the structure itself. A copy made after
        ''' subscribing carries the same handlers. A handler added to a copy is not seen by the
        ''' original.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Public because structure members cannot be Protected. RaiseEvent does nothing
        ''' when no handler is attached.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passing Me as the Object sender boxes the structure, so each handler receives a
            ' boxed snapshot taken after the field was updated. If a handler casts the sender back
            ' and changes its properties, it changes only that snapshot, never the ticket that
            ' raised the event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
End Namespace
