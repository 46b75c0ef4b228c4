Imports System.Runtime.Serialization

Namespace VC

#Region "Data Classes"

    ''' <summary>
    ''' Record of one gift card transaction. Every field is optional in both wire formats, so a
    ''' payload missing any of these members still loads, with defaults of Nothing, 0 or
    ''' DateTime.MinValue. The DataContract name and namespace must match what the service expects.
    ''' Changing either one breaks the exchange even if nothing else changes.
    ''' </summary>
    <Serializable>
    <DataContract(Name:="GiftCard", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
    <DebuggerStepThrough>
    <System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    Public Class GiftCard
        Inherits DataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept older streams that lack this field
        ''' instead of throwing. Removing the attribute makes such streams fail to load.
        ''' </summary>
        <OptionalField> Private ActionField As String
        <OptionalField> Private AmountField As Decimal
        <OptionalField> Private AuthnumField As String
        ''' <summary>
        ''' Members go on the wire in ordinal order of their property names, so CVD comes before
        ''' CardExpire and CardNumber: uppercase V (0x56) sorts ahead of lowercase a (0x61). The
        ''' order of these field declarations plays no part in it.
        ''' </summary>
        <OptionalField> Private CVDField As String
        <OptionalField> Private CardExpireField As String
        <OptionalField> Private CardNumberField As String
        ''' <summary>
        ''' DBTransIDField is an Integer while TransIDField is a String. The two are stored and sent
        ''' separately, and nothing in this class converts one into the other or keeps them in
        ''' agreement.
        ''' </summary>
        <OptionalField> Private DBTransIDField As Integer
        ''' <summary>
        ''' Binary serialization records fields by these backing-field names. The doubled suffix
        ''' here is therefore part of the binary format, just as the property name is part of the
        ''' wire contract, and renaming the field alone breaks the match with existing streams.
        ''' </summary>
        <OptionalField> Private PCCTicketFieldField As String
        <OptionalField> Private PCChargeUserNameField As String
        <OptionalField> Private PreauthAmountField As Decimal
        ''' <summary>
        ''' PreauthIDField and PreauthAmountField are set independently. A nonzero amount with a
        ''' PreauthID of 0, or the reverse, is accepted by both setters.
        ''' </summary>
        <OptionalField> Private PreauthIDField As Integer
        <OptionalField> Private RefnumField As String
        <OptionalField> Private TicketIDField As String
        <OptionalField> Private TicketOwnerIDField As Integer
        <OptionalField> Private TipAmountField As Decimal
        ''' <summary>
        ''' TotalAmountField holds its own value and is not computed from Amount and TipAmount.
        ''' Setting Amount to 10 and TipAmount to 2 leaves TotalAmount at whatever it held, 0 on a
        ''' new object, until it is set directly.
        ''' </summary>
        <OptionalField> Private TotalAmountField As Decimal
        <OptionalField> Private TrackDataField As String
        <OptionalField> Private TransIDField As String
        ''' <summary>
        ''' TransTimeField is a value type, so an absent time comes back as DateTime.MinValue, never
        ''' as Nothing.
        ''' </summary>
        <OptionalField> Private TransTimeField As DateTime
        <OptionalField> Private TransTypeField As String
        ''' <summary>
        ''' GiftCard, Discount and VoidInstance each declare their own UserIDField. Sharing the name
        ''' gives them the same element name in their own contracts, not shared storage.
        ''' </summary>
        <OptionalField> Private UserIDField As Integer

        ''' <summary>
        ''' Both DataContractSerializer and binary deserialization create instances without running
        ''' this constructor. Anything added here will not happen for objects that come back from
        ''' the service.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' With no Order set, DataContractSerializer writes base-class members first and then these
        ''' members in alphabetical order. The element name is the property name, so renaming a
        ''' property changes the wire contract.
        ''' </summary>
        <DataMember>
        Public Property Action As String
            Get
                ' The getter hands back the stored reference unchanged. A member missing from the
                ' payload reads as Nothing, and no substitute text is supplied.
                Return ActionField
            End Get
            Set(value As String)
                ' String setters compare references, not text. Assigning an equal string held in a
                ' different instance still stores it and raises the notification. Assigning the
                ' same instance, or Nothing over Nothing, does nothing.
                If Not Object.ReferenceEquals(ActionField, value) Then
                    ' The field is written before RaisePropertyChanged is called, so a handler
                    ' that reads Action while handling the change sees the new value. Swapping
                    ' these two lines would show it the old one.
                    ActionField = value
                    ' The property name is passed as a literal. If the property is renamed, this
                    ' string must be renamed too, or listeners keyed on the new name never hear of
                    ' the change.
                    RaisePropertyChanged("Action")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount accepts any Decimal, including negatives. No setter in this class checks a range
        ''' or compares Amount with PreauthAmount or TotalAmount.
        ''' </summary>
        <DataMember>
        Public Property Amount As Decimal
            Get
                Return AmountField
            End Get
            Set(value As Decimal)
                ' Decimal.Equals compares numeric value and ignores scale. For example, with 1.0
                ' stored, assigning 1.00 is treated as no change: the field keeps 1.0 and no
                ' notification is raised.
                If Not AmountField.Equals(value) Then
                    AmountField = value
                    RaisePropertyChanged("Amount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Authnum, like Refnum and TransID, is stored as plain text with no length or format
        ''' check. The setter keeps whatever the caller or the service supplies.
        ''' </summary>
        <DataMember>
        Public Property Authnum As String
            Get
                Return AuthnumField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(AuthnumField, value) Then
                    AuthnumField = value
                    RaisePropertyChanged("Authnum")
                End If
            End Set
        End Property

        <DataMember>
        Public Property CVD As String
            Get
                Return CVDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(CVDField, value) Then
                    CVDField = value
                    RaisePropertyChanged("CVD")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CardExpire is a String rather than a DateTime, so no date parsing happens here and any
        ''' text is accepted. Like the other strings, the value is compared by reference, not as a
        ''' date.
        ''' </summary>
        <DataMember>
        Public Property CardExpire As String
            Get
                Return CardExpireField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(CardExpireField, value) Then
                    CardExpireField = value
                    RaisePropertyChanged("CardExpire")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Every DataMember here, including CardNumber, CVD and TrackData, is written each time the
        ''' object is serialized. No member is marked to be skipped.
        ''' </summary>
        <DataMember>
        Public Property CardNumber As String
            Get
                Return CardNumberField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(CardNumberField, value) Then
                    CardNumberField = value
                    RaisePropertyChanged("CardNumber")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int32.Equals compares values, so assigning 42 when 42 is stored raises nothing. Integer
        ''' setters therefore ignore repeated equal assignments, which the string setters do not
        ''' when equal text arrives in a new instance.
        ''' </summary>
        <DataMember>
        Public Property DBTransID As Integer
            Get
                Return DBTransIDField
            End Get
            Set(value As Integer)
                If Not DBTransIDField.Equals(value) Then
                    DBTransIDField = value
                    RaisePropertyChanged("DBTransID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property name is kept exactly as written because it is also the element name on the
        ''' wire. Renaming it to drop the repeated suffix would change the contract.
        ''' </summary>
        <DataMember>
        Public Property PCCTicketField As String
            Get
                Return PCCTicketFieldField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(PCCTicketFieldField, value) Then
                    PCCTicketFieldField = value
                    RaisePropertyChanged("PCCTicketField")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Ordinal sorting also puts PCCTicketField ahead of PCChargeUserName, since uppercase T
        ''' (0x54) precedes lowercase h (0x68). A reader expecting the reverse order would not match
        ''' these two elements.
        ''' </summary>
        <DataMember>
        Public Property PCChargeUserName As String
            Get
                Return PCChargeUserNameField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(PCChargeUserNameField, value) Then
                    PCChargeUserNameField = value
                    RaisePropertyChanged("PCChargeUserName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PreauthAmount is a separate Decimal from Amount, and neither setter reads the other. An
        ''' Amount larger than PreauthAmount is stored without complaint.
        ''' </summary>
        <DataMember>
        Public Property PreauthAmount As Decimal
            Get
                Return PreauthAmountField
            End Get
            Set(value As Decimal)
                If Not PreauthAmountField.Equals(value) Then
                    PreauthAmountField = value
                    RaisePropertyChanged("PreauthAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A PreauthID of 0 is both what an absent element reads as and a value a caller can
        ''' assign. A 0 alone therefore does not show whether the service sent one.
        ''' </summary>
        <DataMember>
        Public Property PreauthID As Integer
            Get
                Return PreauthIDField
            End Get
            Set(value As Integer)
                If Not PreauthIDField.Equals(value) Then
                    PreauthIDField = value
                    RaisePropertyChanged("PreauthID")
                End If
            End Set
        End Property

        <DataMember>
        Public Property Refnum As String
            Get
                Return RefnumField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(RefnumField, value) Then
                    RefnumField = value
                    RaisePropertyChanged("Refnum")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TicketID is text while TicketOwnerID is an Integer. This class does not relate the two,
        ''' and they are sent as separate elements.
        ''' </summary>
        <DataMember>
        Public Property TicketID As String
            Get
                Return TicketIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(TicketIDField, value) Then
                    TicketIDField = value
                    RaisePropertyChanged("TicketID")
                End If
            End Set
        End Property

        <DataMember>
        Public Property TicketOwnerID As Integer
            Get
                Return TicketOwnerIDField
            End Get
            Set(value As Integer)
                If Not TicketOwnerIDField.Equals(value) Then
                    TicketOwnerIDField = value
                    RaisePropertyChanged("TicketOwnerID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Because Decimal.Equals ignores scale, the stored scale is that of the first of several
        ''' equal values. With 2.50 stored, assigning 2.5 is no change, so formatting TipAmount
        ''' still yields 2.50.
        ''' </summary>
        <DataMember>
        Public Property TipAmount As Decimal
            Get
                Return TipAmountField
            End Get
            Set(value As Decimal)
                If Not TipAmountField.Equals(value) Then
                    TipAmountField = value
                    RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TotalAmount is compared and stored on its own. Nothing recalculates it when Amount or
        ''' TipAmount changes, and those setters raise no notification for it.
        ''' </summary>
        <DataMember>
        Public Property TotalAmount As Decimal
            Get
                Return TotalAmountField
            End Get
            Set(value As Decimal)
                If Not TotalAmountField.Equals(value) Then
                    TotalAmountField = value
                    RaisePropertyChanged("TotalAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TrackData is stored as given, with no parsing or length check. As with the other
        ''' strings, assigning Nothing over text raises the notification.
        ''' </summary>
        <DataMember>
        Public Property TrackData As String
            Get
                Return TrackDataField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(TrackDataField, value) Then
                    TrackDataField = value
                    RaisePropertyChanged("TrackData")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TransID and DBTransID identify the transaction separately, one as a String and one as an
        ''' Integer. A caller that wants both to match has to set each one itself.
        ''' </summary>
        <DataMember>
        Public Property TransID As String
            Get
                Return TransIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(TransIDField, value) Then
                    TransIDField = value
                    RaisePropertyChanged("TransID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' When the service omits TransTime, the getter returns DateTime.MinValue, so a missing
        ''' time can only be recognized by comparing with that value.
        ''' </summary>
        <DataMember>
        Public Property TransTime As DateTime
            Get
                Return TransTimeField
            End Get
            Set(value As DateTime)
                ' DateTime.Equals compares ticks only and ignores Kind. A value with the same
                ' ticks but a different Kind (Utc versus Local) is treated as unchanged, so the
                ' old Kind is kept.
                If Not TransTimeField.Equals(value) Then
                    TransTimeField = value
                    RaisePropertyChanged("TransTime")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TransType is free text. No setter restricts it to a set of values, so a misspelled type
        ''' is stored and sent as given.
        ''' </summary>
        <DataMember>
        Public Property TransType As String
            Get
                Return TransTypeField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(TransTypeField, value) Then
                    TransTypeField = value
                    RaisePropertyChanged("TransType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UserID reads as 0 when absent. Its notification name is the literal UserID, the same
        ''' string the UserID properties of Discount and VoidInstance pass.
        ''' </summary>
        <DataMember>
        Public Property UserID As Integer
            Get
                Return UserIDField
            End Get
            Set(value As Integer)
                If Not UserIDField.Equals(value) Then
                    UserIDField = value
                    RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Discount definition exchanged with the service. Unlike the other records, many members here
    ''' are required, both on the wire and in binary streams.
    ''' </summary>
    <Serializable>
    <System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    <DataContract(Name:="Discount", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
    <DebuggerStepThrough>
    Public Class Discount
        Inherits DataObject

        ''' <summary>
        ''' Fields without OptionalField must be present in a binary stream, or deserialization
        ''' fails. Only the fields marked OptionalField may be absent from older data.
        ''' </summary>
        Private ActiveField As Boolean
        Private AmountDeltaField As Decimal
        ''' <summary>
        ''' The seven day flags are optional. Data written without them loads with every day False.
        ''' </summary>
        <OptionalField> Private AppliesOnFridayField As Boolean
        <OptionalField> Private AppliesOnMondayField As Boolean
        <OptionalField> Private AppliesOnSaturdayField As Boolean
        <OptionalField> Private AppliesOnSundayField As Boolean
        <OptionalField> Private AppliesOnThursdayField As Boolean
        <OptionalField> Private AppliesOnTuesdayField As Boolean
        <OptionalField> Private AppliesOnWednesdayField As Boolean
        Private AppliesToItemsField As Boolean
        Private AppliesToTicketsField As Boolean
        Private AutoApplyField As Boolean
        Private DescriptionField As String
        <OptionalField> Private DoNotRecalculateField As Boolean
        ''' <summary>
        ''' Start and end are each split into a date field and a time field, four DateTime values in
        ''' all. Nothing in this class combines a date with its time or checks that the end follows
        ''' the start.
        ''' </summary>
        Private EndDateField As DateTime
        Private EndTimeField As DateTime
        <OptionalField> Private ExportIDField As String
        Private ForceAmountField As Decimal
        ''' <summary>
        ''' InstanceIDField is a String while MemberOffer.OfferInstanceId is an Integer. The two are
        ''' kept in different types, and nothing here converts between them.
        ''' </summary>
        <OptionalField> Private InstanceIDField As String
        Private IsAmountDeltaField As Boolean
        Private IsForceAmountField As Boolean
        Private IsPercentField As Boolean
        <OptionalField> Private IsProRatedInstanceField As Boolean
        Private MustGiveReasonField As Boolean
        Private NameField As String
        Private NotOnPriceChangingChoicesField As Boolean
        ''' <summary>
        ''' Offer and MemberOffer.Discount can point at each other. Under default
        ''' DataContractSerializer settings, reference tracking is off, so a discount whose offer
        ''' points back to it forms a loop and serialization fails.
        ''' </summary>
        <OptionalField> Private OfferField As MemberOffer
        <OptionalField> Private OfferIdField As Integer
        Private OpenDiscountField As Boolean
        <OptionalField> Private ParentInstanceIdField As String
        Private PercentField As Decimal
        <OptionalField> Private ReasonField As String
        Private ReasonIsNumericField As Boolean
        Private StartDateField As DateTime
        Private StartTimeField As DateTime
        Private TypeIDField As String
        Private UseItemFilterField As Boolean
        <OptionalField> Private UserIDField As Integer
        ''' <summary>
        ''' ValueField is separate from AmountDeltaField, ForceAmountField and PercentField. No
        ''' setter derives one from another, so all four can hold unrelated numbers at once.
        ''' </summary>
        <OptionalField> Private ValueField As Decimal

        ''' <summary>
        ''' Nothing is initialized here. A new Discount starts with every Boolean False, every
        ''' Decimal 0, every DateTime at DateTime.MinValue, and every String and the Offer at
        ''' Nothing. If the caller sets nothing, those defaults are written as they are, and the
        ''' elements still satisfy IsRequired on read.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' IsRequired means DataContractSerializer throws on read if this element is missing. A
        ''' boolean that is absent is therefore an error, not False.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property Active As Boolean
            Get
                Return ActiveField
            End Get
            Set(value As Boolean)
                ' Boolean.Equals compares values, so assigning True while True is stored raises no
                ' notification. Only a real flip from False to True, or back, does.
                If Not ActiveField.Equals(value) Then
                    ActiveField = value
                    RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        ''' <summary>
        ''' AmountDelta is stored and sent whatever IsAmountDelta holds. With the flag False the
        ''' number is still written, and with the flag True it may still be 0.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property AmountDelta As Decimal
            Get
                Return AmountDeltaField
            End Get
            Set(value As Decimal)
                If Not AmountDeltaField.Equals(value) Then
                    AmountDeltaField = value
                    RaisePropertyChanged("AmountDelta")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each day flag is its own member. A discount with all seven False is accepted by every
        ''' setter, and nothing ties the flags to StartDate or EndDate.
        ''' </summary>
        <DataMember>
        Public Property AppliesOnFriday As Boolean
            Get
                Return AppliesOnFridayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnFridayField.Equals(value) Then
                    AppliesOnFridayField = value
                    RaisePropertyChanged("AppliesOnFriday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnMonday As Boolean
            Get
                Return AppliesOnMondayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnMondayField.Equals(value) Then
                    AppliesOnMondayField = value
                    RaisePropertyChanged("AppliesOnMonday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnSaturday As Boolean
            Get
                Return AppliesOnSaturdayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnSaturdayField.Equals(value) Then
                    AppliesOnSaturdayField = value
                    RaisePropertyChanged("AppliesOnSaturday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnSunday As Boolean
            Get
                Return AppliesOnSundayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnSundayField.Equals(value) Then
                    AppliesOnSundayField = value
                    RaisePropertyChanged("AppliesOnSunday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnThursday As Boolean
            Get
                Return AppliesOnThursdayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnThursdayField.Equals(value) Then
                    AppliesOnThursdayField = value
                    RaisePropertyChanged("AppliesOnThursday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnTuesday As Boolean
            Get
                Return AppliesOnTuesdayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnTuesdayField.Equals(value) Then
                    AppliesOnTuesdayField = value
                    RaisePropertyChanged("AppliesOnTuesday")
                End If
            End Set
        End Property

        <DataMember>
        Public Property AppliesOnWednesday As Boolean
            Get
                Return AppliesOnWednesdayField
            End Get
            Set(value As Boolean)
                If Not AppliesOnWednesdayField.Equals(value) Then
                    AppliesOnWednesdayField = value
                    RaisePropertyChanged("AppliesOnWednesday")
                End If
            End Set
        End Property

        ''' <summary>
        ''' AppliesToItems and AppliesToTickets are independent, and both are required. Both True or
        ''' both False is accepted, since neither setter looks at the other.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property AppliesToItems As Boolean
            Get
                Return AppliesToItemsField
            End Get
            Set(value As Boolean)
                If Not AppliesToItemsField.Equals(value) Then
                    AppliesToItemsField = value
                    RaisePropertyChanged("AppliesToItems")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property AppliesToTickets As Boolean
            Get
                Return AppliesToTicketsField
            End Get
            Set(value As Boolean)
                If Not AppliesToTicketsField.Equals(value) Then
                    AppliesToTicketsField = value
                    RaisePropertyChanged("AppliesToTickets")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property AutoApply As Boolean
            Get
                Return AutoApplyField
            End Get
            Set(value As Boolean)
                If Not AutoApplyField.Equals(value) Then
                    AutoApplyField = value
                    RaisePropertyChanged("AutoApply")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Description is required on read, but the setter accepts Nothing. A Nothing value is
        ''' still written as an element, so the requirement is met while the value stays empty.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property Description As String
            Get
                Return DescriptionField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(DescriptionField, value) Then
                    DescriptionField = value
                    RaisePropertyChanged("Description")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DoNotRecalculate is optional, so a payload or binary stream without it loads with the
        ''' flag False.
        ''' </summary>
        <DataMember>
        Public Property DoNotRecalculate As Boolean
            Get
                Return DoNotRecalculateField
            End Get
            Set(value As Boolean)
                If Not DoNotRecalculateField.Equals(value) Then
                    DoNotRecalculateField = value
                    RaisePropertyChanged("DoNotRecalculate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' If EndDate is never set, DateTime.MinValue is what gets written. The element is present,
        ''' so the IsRequired check on read passes even though no real end date was given.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property EndDate As DateTime
            Get
                Return EndDateField
            End Get
            Set(value As DateTime)
                If Not EndDateField.Equals(value) Then
                    EndDateField = value
                    RaisePropertyChanged("EndDate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EndTime is a full DateTime, so its date part is stored and compared too. For example,
        ''' 10:00 on two different days counts as a change and raises the notification.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property EndTime As DateTime
            Get
                Return EndTimeField
            End Get
            Set(value As DateTime)
                If Not EndTimeField.Equals(value) Then
                    EndTimeField = value
                    RaisePropertyChanged("EndTime")
                End If
            End Set
        End Property

        <DataMember>
        Public Property ExportID As String
            Get
                Return ExportIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(ExportIDField, value) Then
                    ExportIDField = value
                    RaisePropertyChanged("ExportID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ForceAmount is kept whatever IsForceAmount says. The setter neither checks the flag nor
        ''' clears AmountDelta or Percent.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property ForceAmount As Decimal
            Get
                Return ForceAmountField
            End Get
            Set(value As Decimal)
                If Not ForceAmountField.Equals(value) Then
                    ForceAmountField = value
                    RaisePropertyChanged("ForceAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Element names copy the property names exactly, and XML names are case-sensitive.
        ''' InstanceID and ParentInstanceId therefore end in different casing on the wire, and
        ''' normalizing the casing of either property changes the contract.
        ''' </summary>
        <DataMember>
        Public Property InstanceID As String
            Get
                Return InstanceIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(InstanceIDField, value) Then
                    InstanceIDField = value
                    RaisePropertyChanged("InstanceID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsAmountDelta, IsForceAmount and IsPercent are independent flags. Setting one never
        ''' clears another, and no setter checks that the matching amount or percent has been filled
        ''' in.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property IsAmountDelta As Boolean
            Get
                Return IsAmountDeltaField
            End Get
            Set(value As Boolean)
                If Not IsAmountDeltaField.Equals(value) Then
                    IsAmountDeltaField = value
                    RaisePropertyChanged("IsAmountDelta")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property IsForceAmount As Boolean
            Get
                Return IsForceAmountField
            End Get
            Set(value As Boolean)
                If Not IsForceAmountField.Equals(value) Then
                    IsForceAmountField = value
                    RaisePropertyChanged("IsForceAmount")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property IsPercent As Boolean
            Get
                Return IsPercentField
            End Get
            Set(value As Boolean)
                If Not IsPercentField.Equals(value) Then
                    IsPercentField = value
                    RaisePropertyChanged("IsPercent")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsProRatedInstance is optional, unlike IsAmountDelta, IsForceAmount and IsPercent. Data
        ''' without it loads with the flag False.
        ''' </summary>
        <DataMember>
        Public Property IsProRatedInstance As Boolean
            Get
                Return IsProRatedInstanceField
            End Get
            Set(value As Boolean)
                If Not IsProRatedInstanceField.Equals(value) Then
                    IsProRatedInstanceField = value
                    RaisePropertyChanged("IsProRatedInstance")
                End If
            End Set
        End Property

        ''' <summary>
        ''' MustGiveReason does not make Reason required. The setter accepts True while Reason is
        ''' Nothing, and Reason stays optional on the wire.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property MustGiveReason As Boolean
            Get
                Return MustGiveReasonField
            End Get
            Set(value As Boolean)
                If Not MustGiveReasonField.Equals(value) Then
                    MustGiveReasonField = value
                    RaisePropertyChanged("MustGiveReason")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Name is required on read but, like Description, its setter accepts Nothing and stores
        ''' it.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property Name As String
            Get
                Return NameField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(NameField, value) Then
                    NameField = value
                    RaisePropertyChanged("Name")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property NotOnPriceChangingChoices As Boolean
            Get
                Return NotOnPriceChangingChoicesField
            End Get
            Set(value As Boolean)
                If Not NotOnPriceChangingChoicesField.Equals(value) Then
                    NotOnPriceChangingChoicesField = value
                    RaisePropertyChanged("NotOnPriceChangingChoices")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Assigning an offer does not update OfferId, and assigning OfferId does not update Offer.
        ''' The two can disagree unless the caller keeps them in step.
        ''' </summary>
        <DataMember>
        Public Property Offer As MemberOffer
            Get
                Return OfferField
            End Get
            Set(value As MemberOffer)
                ' A different MemberOffer instance with identical content still counts as a
                ' change, since only references are compared. Assigning the same instance again is
                ' ignored.
                If Not Object.ReferenceEquals(OfferField, value) Then
                    OfferField = value
                    RaisePropertyChanged("Offer")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OfferId is optional. It reads as 0 when the service omits it.
        ''' </summary>
        <DataMember>
        Public Property OfferId As Integer
            Get
                Return OfferIdField
            End Get
            Set(value As Integer)
                If Not OfferIdField.Equals(value) Then
                    OfferIdField = value
                    RaisePropertyChanged("OfferId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Ordinal sorting places Offer, then OfferId, then OpenDiscount, because f (0x66) precedes
        ''' p (0x70). The reader expects the required OpenDiscount element after the two optional
        ''' offer elements.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property OpenDiscount As Boolean
            Get
                Return OpenDiscountField
            End Get
            Set(value As Boolean)
                If Not OpenDiscountField.Equals(value) Then
                    OpenDiscountField = value
                    RaisePropertyChanged("OpenDiscount")
                End If
            End Set
        End Property

        <DataMember>
        Public Property ParentInstanceId As String
            Get
                Return ParentInstanceIdField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(ParentInstanceIdField, value) Then
                    ParentInstanceIdField = value
                    RaisePropertyChanged("ParentInstanceId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Percent is stored even when IsPercent is False, and any Decimal is accepted. A value
        ''' such as 150 or -5 passes unchecked.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property Percent As Decimal
            Get
                Return PercentField
            End Get
            Set(value As Decimal)
                If Not PercentField.Equals(value) Then
                    PercentField = value
                    RaisePropertyChanged("Percent")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reason is optional text while ReasonIsNumeric is a required flag. No setter checks that
        ''' Reason parses as a number when ReasonIsNumeric is True.
        ''' </summary>
        <DataMember>
        Public Property Reason As String
            Get
                Return ReasonField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(ReasonField, value) Then
                    ReasonField = value
                    RaisePropertyChanged("Reason")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property ReasonIsNumeric As Boolean
            Get
                Return ReasonIsNumericField
            End Get
            Set(value As Boolean)
                If Not ReasonIsNumericField.Equals(value) Then
                    ReasonIsNumericField = value
                    RaisePropertyChanged("ReasonIsNumeric")
                End If
            End Set
        End Property

        ''' <summary>
        ''' StartDate and StartTime are compared separately, each as a whole DateTime. Changing only
        ''' the time of day in StartTime leaves StartDate untouched and raises only the StartTime
        ''' notification.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property StartDate As DateTime
            Get
                Return StartDateField
            End Get
            Set(value As DateTime)
                If Not StartDateField.Equals(value) Then
                    StartDateField = value
                    RaisePropertyChanged("StartDate")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property StartTime As DateTime
            Get
                Return StartTimeField
            End Get
            Set(value As DateTime)
                If Not StartTimeField.Equals(value) Then
                    StartTimeField = value
                    RaisePropertyChanged("StartTime")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TypeID is required text. The setter stores any string, including Nothing, without
        ''' checking it against a list of known types.
        ''' </summary>
        <DataMember(IsRequired:=True)>
        Public Property TypeID As String
            Get
                Return TypeIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(TypeIDField, value) Then
                    TypeIDField = value
                    RaisePropertyChanged("TypeID")
                End If
            End Set
        End Property

        <DataMember(IsRequired:=True)>
        Public Property UseItemFilter As Boolean
            Get
                Return UseItemFilterField
            End Get
            Set(value As Boolean)
                If Not UseItemFilterField.Equals(value) Then
                    UseItemFilterField = value
                    RaisePropertyChanged("UseItemFilter")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This UserID is optional and reads as 0 when absent. It shares nothing with
        ''' GiftCard.UserID or VoidInstance.UserID beyond the name.
        ''' </summary>
        <DataMember>
        Public Property UserID As Integer
            Get
                Return UserIDField
            End Get
            Set(value As Integer)
                If Not UserIDField.Equals(value) Then
                    UserIDField = value
                    RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' In VB the setter parameter named value hides the property Value, so value inside this
        ''' setter is always the incoming argument, never the current property.
        ''' </summary>
        <DataMember>
        Public Property Value As Decimal
            Get
                Return ValueField
            End Get
            Set(value As Decimal)
                If Not ValueField.Equals(value) Then
                    ValueField = value
                    RaisePropertyChanged("Value")
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Loyalty offer that can carry its own Discount. Every member is optional, so a partially
    ''' filled offer from the service deserializes without error.
    ''' </summary>
    <Serializable>
    <DataContract(Name:="MemberOffer", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
    <System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    <DebuggerStepThrough>
    Public Class MemberOffer
        Inherits DataObject

        ''' <summary>
        ''' AcceptedField is optional, so an offer that arrives without it reads as not accepted.
        ''' That looks the same as an explicit False.
        ''' </summary>
        <OptionalField> Private AcceptedField As Boolean
        <OptionalField> Private CustomerMembershipIdField As Integer
        ''' <summary>
        ''' DiscountField is a reference, so an offer without a discount element or field reads it
        ''' as Nothing.
        ''' </summary>
        <OptionalField> Private DiscountField As Discount
        <OptionalField> Private DiscountIDField As Integer
        <OptionalField> Private ForceDiscountAmountField As Decimal
        <OptionalField> Private OfferInstanceIdField As Integer
        <OptionalField> Private PointCostField As Decimal
        <OptionalField> Private PromotionNameField As String
        <OptionalField> Private ProviderGuidField As Guid
        <OptionalField> Private ProviderNameField As String
        <OptionalField> Private ReferenceIDField As String

        ''' <summary>
        ''' No Discount is created here. A new offer has Discount as Nothing and DiscountID as 0
        ''' until the caller sets them.
        ''' </summary>
        Public Sub New()
        End Sub

        <DataMember>
        Public Property Accepted As Boolean
            Get
                Return AcceptedField
            End Get
            Set(value As Boolean)
                If Not AcceptedField.Equals(value) Then
                    AcceptedField = value
                    RaisePropertyChanged("Accepted")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CustomerMembershipId is optional and reads as 0 when absent. Nothing checks it against
        ''' the offer's other ids.
        ''' </summary>
        <DataMember>
        Public Property CustomerMembershipId As Integer
            Get
                Return CustomerMembershipIdField
            End Get
            Set(value As Integer)
                If Not CustomerMembershipIdField.Equals(value) Then
                    CustomerMembershipIdField = value
                    RaisePropertyChanged("CustomerMembershipId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the other side of Discount.Offer. Setting both sides to each other creates a
        ''' reference loop, which the default DataContractSerializer cannot write.
        ''' </summary>
        <DataMember>
        Public Property Discount As Discount
            Get
                ' The getter returns the same Discount instance the offer holds. Changes made
                ' through it change this offer's discount and go through that discount's own
                ' setters, not the Discount property's.
                Return DiscountField
            End Get
            Set(value As Discount)
                ' Clearing the discount by assigning Nothing raises the notification once. A
                ' second assignment of Nothing is ignored.
                If Not Object.ReferenceEquals(DiscountField, value) Then
                    DiscountField = value
                    RaisePropertyChanged("Discount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DiscountID is stored separately from the Discount object, and neither setter updates the
        ''' other.
        ''' </summary>
        <DataMember>
        Public Property DiscountID As Integer
            Get
                Return DiscountIDField
            End Get
            Set(value As Integer)
                If Not DiscountIDField.Equals(value) Then
                    DiscountIDField = value
                    RaisePropertyChanged("DiscountID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ForceDiscountAmount is stored and sent whether or not a Discount is attached. Setting it
        ''' does not touch Discount.ForceAmount or Discount.IsForceAmount.
        ''' </summary>
        <DataMember>
        Public Property ForceDiscountAmount As Decimal
            Get
                Return ForceDiscountAmountField
            End Get
            Set(value As Decimal)
                If Not ForceDiscountAmountField.Equals(value) Then
                    ForceDiscountAmountField = value
                    RaisePropertyChanged("ForceDiscountAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OfferInstanceId is independent of CustomerMembershipId and DiscountID. None of the three
        ''' setters reads or updates another.
        ''' </summary>
        <DataMember>
        Public Property OfferInstanceId As Integer
            Get
                Return OfferInstanceIdField
            End Get
            Set(value As Integer)
                If Not OfferInstanceIdField.Equals(value) Then
                    OfferInstanceIdField = value
                    RaisePropertyChanged("OfferInstanceId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PointCost is a Decimal, so a fractional cost such as 2.5 is kept exactly. As with the
        ''' other Decimal setters, assigning 2.50 over 2.5 is no change.
        ''' </summary>
        <DataMember>
        Public Property PointCost As Decimal
            Get
                Return PointCostField
            End Get
            Set(value As Decimal)
                If Not PointCostField.Equals(value) Then
                    PointCostField = value
                    RaisePropertyChanged("PointCost")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PromotionName is optional text with no check. An offer can carry a name and no Discount,
        ''' or a Discount and no name.
        ''' </summary>
        <DataMember>
        Public Property PromotionName As String
            Get
                Return PromotionNameField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(PromotionNameField, value) Then
                    PromotionNameField = value
                    RaisePropertyChanged("PromotionName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ProviderGuid and ProviderName are separate members. Setting one does not look up or
        ''' change the other.
        ''' </summary>
        <DataMember>
        Public Property ProviderGuid As Guid
            Get
                Return ProviderGuidField
            End Get
            Set(value As Guid)
                ' Guid.Equals compares value, so assigning an equal Guid raises no notification.
                If Not ProviderGuidField.Equals(value) Then
                    ProviderGuidField = value
                    RaisePropertyChanged("ProviderGuid")
                End If
            End Set
        End Property

        <DataMember>
        Public Property ProviderName As String
            Get
                Return ProviderNameField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(ProviderNameField, value) Then
                    ProviderNameField = value
                    RaisePropertyChanged("ProviderName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ReferenceID is free text with no format or length check, compared by reference like the
        ''' other strings.
        ''' </summary>
        <DataMember>
        Public Property ReferenceID As String
            Get
                Return ReferenceIDField
            End Get
            Set(value As String)
                If Not Object.ReferenceEquals(ReferenceIDField, value) Then
                    ReferenceIDField = value
                    RaisePropertyChanged("ReferenceID")
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Void record carrying only a reason id and a user id. Both are optional and read as 0 when
    ''' absent.
    ''' </summary>
    <Serializable>
    <System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    <DebuggerStepThrough>
    <DataContract(Name:="VoidInstance", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
    Public Class VoidInstance
        Inherits DataObject

        ''' <summary>
        ''' ReasonIDField is optional, so a void whose reason was never sent cannot be told apart
        ''' from one sent with reason 0.
        ''' </summary>
        <OptionalField> Private ReasonIDField As Integer
        <OptionalField> Private UserIDField As Integer

        ''' <summary>
        ''' The constructor sets nothing, so a new VoidInstance holds ReasonID 0 and UserID 0 until
        ''' they are assigned.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' ReasonID takes any Integer, negatives included. The setter checks no range and only
        ''' compares values, so assigning the same number twice raises one notification.
        ''' </summary>
        <DataMember>
        Public Property ReasonID As Integer
            Get
                Return ReasonIDField
            End Get
            Set(value As Integer)
                If Not ReasonIDField.Equals(value) Then
                    ReasonIDField = value
                    RaisePropertyChanged("ReasonID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int32.Equals makes repeated equal assignments a no-op here, as in the other classes. For
        ''' example, the first assignment of 0 to a new instance raises nothing, because 0 is
        ''' already stored.
        ''' </summary>
        <DataMember>
        Public Property UserID As Integer
            Get
                Return UserIDField
            End Get
            Set(value As Integer)
                If Not UserIDField.Equals(value) Then
                    UserIDField = value
                    RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

    End Class

#End Region

End Namespace
