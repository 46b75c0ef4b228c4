Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace VC
''' <summary>
''' This is the data contract for the service's preferences message. The Name and Namespace in the
''' DataContract attribute must match the service's schema; the class name and the VB namespace do
''' not. Changing either attribute value stops incoming messages from deserializing into this type.
''' Each setting has a private field and a public property. The DataContractSerializer reads and
''' writes the properties marked DataMember. Because the class is also Serializable, formatter
''' serialization uses the fields marked OptionalField instead, so the two paths match on different
''' names. DebuggerStepThrough makes the debugger step over these accessors, but a breakpoint placed
''' inside one still stops there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsPrefs", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
 System.SerializableAttribute()>  _
Public Class wsPrefs
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized makes field-based formatters such as BinaryFormatter skip this field. Unknown
    ''' members kept from a data-contract read are written back only by a data-contract write. A
    ''' binary copy of this object comes back with ExtensionData set to Nothing.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField only affects formatter serialization, not the data-contract path. A stream
    ''' that lacks this field deserializes without error and leaves it at its default, and the same
    ''' holds for every field below. Formatter streams match fields by name, so a renamed field
    ''' reads back as its default from older streams.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AllowBarcodeSettingOnCustomersField As Boolean
    
    ''' <summary>
    ''' The fields are declared in the same ordinal name order that the data contract uses for the
    ''' matching elements. This list can therefore be read side by side with a message, in the order
    ''' its elements arrive.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AllowGiftCardValueSettingField As Boolean
    
    ''' <summary>
    ''' Renaming the AllowGiftCards property changes the element name on the wire but not the name a
    ''' formatter stores this field under. Renaming the field changes only the formatter side. Each
    ''' rename affects exactly one of the two paths.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AllowGiftCardsField As Boolean
    
    ''' <summary>
    ''' The class declares no constructor, so each Boolean field starts False on a new instance and
    ''' stays False until something assigns it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AllowTransferOfPaidTicketsField As Boolean
    
    ''' <summary>
    ''' Both read paths build the object without running a constructor. A field initializer placed
    ''' on one of these declarations would therefore not apply to objects read from a message or a
    ''' formatter stream. Such objects keep their type defaults until a setter runs.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AskForReceiptField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoCloseTicketField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoGratChargebackField As Boolean
    
    ''' <summary>
    ''' On the wire each Integer member is a 32-bit xs:int. A number in the message outside that
    ''' range makes the read fail rather than being clipped.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoGratuityField As Integer
    
    ''' <summary>
    ''' String fields start as Nothing rather than "". Code that reads any text member has to allow
    ''' for Nothing until the service or a caller has set it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoGratuityLabelField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoGratuityPercentField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoLogoutTimeField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AutoNameNewTicketsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BarTimeOffsetField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BarcodeOnPostauthField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BarcodeOnPreauthField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BaseDenominationField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCExternalField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCPostauthReceiptCopiesField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCPreauthReceiptCopiesField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCRefundReceiptCopiesField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCSaleModeField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CCSaleSlipDetailsField As Boolean
    
    ''' <summary>
    ''' An enum field starts at the value whose underlying number is 0, whether or not
    ''' TicketSurfaceDisplayMode names a member for it. A missing element leaves it at that value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ClientTicketSurfaceDisplayModeField As TicketSurfaceDisplayMode
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ClockoutDelayField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ConfirmCCTransactionsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CreateTicketOnNewCustomerField As Boolean
    
    ''' <summary>
    ''' Unlike the Decimal thresholds around it, this ratio is held as a String field. Both a
    ''' formatter copy and a data-contract copy carry its exact text rather than a parsed number.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CreditOverAuthWarningRatioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CreditSignatureThresholdField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerDefaultAreaCodeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerDefaultCityField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerDefaultPostalField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerDefaultStateField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerOnPostauthField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerOnPreauthField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerRecallCountField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CustomerRecallTimeField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CutAfterCustomerInfoField As Boolean
    
    ''' <summary>
    ''' The starting Date.MinValue has Kind Unspecified. Under the EndOfDay setter rule, that Kind
    ''' stays until a value with different ticks is stored.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EndOfDayField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FastPayTimeoutField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FastTicketHeaderField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FastTicketModeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GCSaleSlipDetailsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GrossGratuityThresholdField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GuestCheckSignaturePrependField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HideDishwashersOnLoginField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IncludeTaxInSalesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LargeCustomerTextField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LastTicketCountField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LastTicketTimeFilterField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NeverPrintReceiptsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PMSFlowModeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PinLengthField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PostauthSlipDetailsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PreauthSlipDetailsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptAutoDiscountField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptChoicesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptDiscountField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptFreeChoicesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptHideFullyDiscountedField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PresReceiptItemsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintBarCodeOnReceiptsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintDeliveryOnAllGuestChecksField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintDeliveryWhenFullyPreauthedField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintLocalVoidSlipField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintReceiptEachPaymentField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintReceiptForFastPayField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PrintTicketVoidSlipsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PromptForTableOnCommitField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PromptForTableOnNewTicketsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptCreditField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptFooterField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptFooter2Field As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptHeaderField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptHeader2Field As String
    
    ''' <summary>
    ''' This field's enum type shares the name ReceiptItemSort with the property that exposes it.
    ''' Like the other enum field, it starts at underlying value 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReceiptItemSortField As ReceiptItemSort
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RequireCustomerAddressField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SecureFirstUseField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SecureLoginField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SeparateQtyPriceLineOnReceiptField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ServerPrependField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowAutoDiscountBlockField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowManualDiscountBlockField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowSignatureOnAllGuestChecksField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowSpecialRequestOnReceiptField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowTipHintField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SignatureLineOnCCSalesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuppressCustomerModeField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuppressPostAuthReceiptField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TCPTimeoutField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempAllowClockoutField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempAllowGCPrePostModeField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempAllowGCinLicenseField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempAllowPMSField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempBreaksPaidField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempCCInternalField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempChargebackPercentageField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempDailySequenceNoField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempDayOfWeekStartField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempGCPreModeField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempGlobalPromiseTimeOffsetField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempOverTimeThresholdField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempOverTimeTypeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempPollDelayField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempPrintJobRepeatDelayField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempRolloverField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempSchemaPollDelayField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempTicketReopenCutOffField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempTicketReopenCutOffFunctionField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempUseDailySequenceField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TempUseNRTField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketReopeningTodayOnlyField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketSortByOwnerField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TicketSortOrderField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TimeSyncField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptAutoDiscountField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptChoicesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptDiscountField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptFreeChoicesField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptHideFullyDiscountedField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TransReceiptItemsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UseCreditSignatureThresholdField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UseNetForGratuityField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UsePMSField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UseValuLinkGiftCardParsingField As Boolean
    
    ''' <summary>
    ''' This field comes last in both declaration order and wire order, because "X" sorts after
    ''' every other first letter used by these members.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private XMLRetryCountField As Integer
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that calls the setter, before the setter returns.
    ''' An exception from a handler leaves the setter after the field has already changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' When reading, the DataContractSerializer stores here the members it has no property for, and
    ''' it writes them back out when this object is sent. A reply built from a received object
    ''' therefore keeps settings this class does not model. Replacing this value or setting it to
    ''' Nothing drops those members from the next message. Unlike the other properties, it raises no
    ''' change notice.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            ' The getter returns the held object itself. Assigning one instance's ExtensionData to
            ' another makes the second instance write the same unknown members. A reply built as a
            ' new object keeps those members only if this value is copied over.
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataMember with no arguments sets three rules. The element name is the property name, so
    ''' renaming the property renames it on the wire. The element is optional on read, and it is
    ''' always written, even when it holds a default. A missing element leaves the field at its
    ''' type's default (False, 0, Nothing or Date.MinValue), which cannot be told apart from a
    ''' default the service sent. With no Order set, members go on the wire in ordinal alphabetical
    ''' order of their names, not in declaration order. An element arriving out of that order is not
    ''' bound to its property.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AllowBarcodeSettingOnCustomers() As Boolean
        Get
            ' Getters here only return the field and compute, cache or raise nothing. Reading a
            ' property never changes the object, and it returns exactly what the last setter or
            ' the serializer stored.
            Return Me.AllowBarcodeSettingOnCustomersField
        End Get
        Set
            ' Setters of value-typed members compare with Equals and skip both the assignment and
            ' the notice when the value is unchanged, so assigning the current value does nothing.
            ' The field is assigned before the notice is raised, so a handler that reads the
            ' property sees the new value. No setter here validates its value or touches another
            ' member.
            If (Me.AllowBarcodeSettingOnCustomersField.Equals(value) <> true) Then
                Me.AllowBarcodeSettingOnCustomersField = value
                Me.RaisePropertyChanged("AllowBarcodeSettingOnCustomers")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' On the wire this element comes before AllowGiftCards, because ordinal comparison puts
    ''' uppercase "V" ahead of lowercase "s". A sender that orders names without regard to case
    ''' would send them the other way round.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AllowGiftCardValueSetting() As Boolean
        Get
            Return Me.AllowGiftCardValueSettingField
        End Get
        Set
            ' Worked case for copying: suppose every property of a freshly received wsPrefs is
            ' assigned to an existing bound instance. Value members raise a notice only where the
            ' number or flag differs. String members raise one wherever the source holds a
            ' different instance, even when the text is unchanged.
            If (Me.AllowGiftCardValueSettingField.Equals(value) <> true) Then
                Me.AllowGiftCardValueSettingField = value
                Me.RaisePropertyChanged("AllowGiftCardValueSetting")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' AllowGiftCards and AllowGiftCardValueSetting are separate flags. Turning AllowGiftCards off
    ''' leaves AllowGiftCardValueSetting exactly as it was, and the reverse also holds.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AllowGiftCards() As Boolean
        Get
            Return Me.AllowGiftCardsField
        End Get
        Set
            If (Me.AllowGiftCardsField.Equals(value) <> true) Then
                Me.AllowGiftCardsField = value
                Me.RaisePropertyChanged("AllowGiftCards")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AllowTransferOfPaidTickets() As Boolean
        Get
            Return Me.AllowTransferOfPaidTicketsField
        End Get
        Set
            ' Worked case: with the field False, assigning True stores it and raises one notice
            ' named AllowTransferOfPaidTickets. Assigning True again finds the values equal and
            ' does neither.
            If (Me.AllowTransferOfPaidTicketsField.Equals(value) <> true) Then
                Me.AllowTransferOfPaidTicketsField = value
                Me.RaisePropertyChanged("AllowTransferOfPaidTickets")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The wire form of each Boolean is xs:boolean, so a reader accepts "true", "false", "1" and
    ''' "0". By the time this property is set, only True or False remains.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AskForReceipt() As Boolean
        Get
            Return Me.AskForReceiptField
        End Get
        Set
            If (Me.AskForReceiptField.Equals(value) <> true) Then
                Me.AskForReceiptField = value
                Me.RaisePropertyChanged("AskForReceipt")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoCloseTicket() As Boolean
        Get
            Return Me.AutoCloseTicketField
        End Get
        Set
            If (Me.AutoCloseTicketField.Equals(value) <> true) Then
                Me.AutoCloseTicketField = value
                Me.RaisePropertyChanged("AutoCloseTicket")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Ordinal order puts AutoGratChargeback ahead of AutoGratuity, since uppercase "C" sorts
    ''' before lowercase "u".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoGratChargeback() As Boolean
        Get
            Return Me.AutoGratChargebackField
        End Get
        Set
            If (Me.AutoGratChargebackField.Equals(value) <> true) Then
                Me.AutoGratChargebackField = value
                Me.RaisePropertyChanged("AutoGratChargeback")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoGratuity() As Integer
        Get
            Return Me.AutoGratuityField
        End Get
        Set
            ' Integer.Equals compares numbers. Assigning the current number is skipped, and any
            ' other Integer, whether negative, zero or positive, is stored and announced.
            If (Me.AutoGratuityField.Equals(value) <> true) Then
                Me.AutoGratuityField = value
                Me.RaisePropertyChanged("AutoGratuity")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' AutoGratuity, AutoGratuityLabel and AutoGratuityPercent go out in that order, because a name
    ''' that is a prefix of a longer one sorts first.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoGratuityLabel() As String
        Get
            Return Me.AutoGratuityLabelField
        End Get
        Set
            ' ReferenceEquals compares string instances, not their text. Setting the same string
            ' object again is ignored. An equal string built at runtime, such as one read from a
            ' control, concatenated, or deserialized, is a different instance, so it replaces the
            ' field and raises a notice even though the text is the same. Setting Nothing when the
            ' field is already Nothing is ignored. Nothing and "" are different, and switching
            ' between them raises a notice.
            If (Object.ReferenceEquals(Me.AutoGratuityLabelField, value) <> true) Then
                Me.AutoGratuityLabelField = value
                Me.RaisePropertyChanged("AutoGratuityLabel")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Any Decimal is stored and sent as given, including zero and negatives. AutoGratuity,
    ''' AutoGratuityLabel and this member are independent, and setting one never changes or checks
    ''' the others.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoGratuityPercent() As Decimal
        Get
            Return Me.AutoGratuityPercentField
        End Get
        Set
            ' Decimal.Equals compares numeric value, not scale, so 15.0 and 15.00 count as equal.
            ' If the field holds 15.0 and 15.00 is assigned, the new scale is not stored and no
            ' notice is raised. The getter keeps returning 15.0, which formats with one decimal
            ' place.
            If (Me.AutoGratuityPercentField.Equals(value) <> true) Then
                Me.AutoGratuityPercentField = value
                Me.RaisePropertyChanged("AutoGratuityPercent")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The unit is not expressed in this class; the Integer is passed through as received, and a
    ''' missing element gives 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoLogoutTime() As Integer
        Get
            Return Me.AutoLogoutTimeField
        End Get
        Set
            If (Me.AutoLogoutTimeField.Equals(value) <> true) Then
                Me.AutoLogoutTimeField = value
                Me.RaisePropertyChanged("AutoLogoutTime")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' AutoNameNewTickets is the last A member on the wire, and BarTimeOffset follows it as the
    ''' first B member.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AutoNameNewTickets() As Boolean
        Get
            Return Me.AutoNameNewTicketsField
        End Get
        Set
            If (Me.AutoNameNewTicketsField.Equals(value) <> true) Then
                Me.AutoNameNewTicketsField = value
                Me.RaisePropertyChanged("AutoNameNewTickets")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Ordinal ordering puts this member before BarcodeOnPostauth, because an uppercase "T" sorts
    ''' before a lowercase "c".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BarTimeOffset() As Integer
        Get
            Return Me.BarTimeOffsetField
        End Get
        Set
            If (Me.BarTimeOffsetField.Equals(value) <> true) Then
                Me.BarTimeOffsetField = value
                Me.RaisePropertyChanged("BarTimeOffset")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' BarcodeOnPostauth precedes BarcodeOnPreauth on the wire ("o" before "r"). Both follow
    ''' BarTimeOffset and come before BaseDenomination, since "Bar" sorts before "Bas".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BarcodeOnPostauth() As Boolean
        Get
            Return Me.BarcodeOnPostauthField
        End Get
        Set
            If (Me.BarcodeOnPostauthField.Equals(value) <> true) Then
                Me.BarcodeOnPostauthField = value
                Me.RaisePropertyChanged("BarcodeOnPostauth")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BarcodeOnPreauth() As Boolean
        Get
            Return Me.BarcodeOnPreauthField
        End Get
        Set
            If (Me.BarcodeOnPreauthField.Equals(value) <> true) Then
                Me.BarcodeOnPreauthField = value
                Me.RaisePropertyChanged("BarcodeOnPreauth")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The xs:decimal reader accepts plain decimal text with an optional sign and point but no
    ''' exponent. Text such as 1E2 fails the read instead of becoming 100.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BaseDenomination() As Decimal
        Get
            Return Me.BaseDenominationField
        End Get
        Set
            ' This uses the same Decimal rule as AutoGratuityPercent. A value equal in amount but
            ' different in scale, such as 5 against 5.00, is ignored and the old scale stays.
            If (Me.BaseDenominationField.Equals(value) <> true) Then
                Me.BaseDenominationField = value
                Me.RaisePropertyChanged("BaseDenomination")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A missing Boolean element reads as False, the same as an explicit False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCExternal() As Boolean
        Get
            Return Me.CCExternalField
        End Get
        Set
            ' CCExternal and TempCCInternal are separate members, and setting one never flips the
            ' other. Both can be True, or both False, at the same time.
            If (Me.CCExternalField.Equals(value) <> true) Then
                Me.CCExternalField = value
                Me.RaisePropertyChanged("CCExternal")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No bound is applied, so 0 and negative counts are stored as given. A missing element also
    ''' reads as 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCPostauthReceiptCopies() As Integer
        Get
            Return Me.CCPostauthReceiptCopiesField
        End Get
        Set
            ' Example: starting from 1, assigning 2 stores 2 and raises CCPostauthReceiptCopies.
            ' Assigning -1 afterwards is stored too, since the only test is whether the number
            ' differs.
            If (Me.CCPostauthReceiptCopiesField.Equals(value) <> true) Then
                Me.CCPostauthReceiptCopiesField = value
                Me.RaisePropertyChanged("CCPostauthReceiptCopies")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Like the post-auth copy count, this Integer has no range check, and 0 comes both from an
    ''' explicit 0 and from a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCPreauthReceiptCopies() As Integer
        Get
            Return Me.CCPreauthReceiptCopiesField
        End Get
        Set
            If (Me.CCPreauthReceiptCopiesField.Equals(value) <> true) Then
                Me.CCPreauthReceiptCopiesField = value
                Me.RaisePropertyChanged("CCPreauthReceiptCopies")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Any Integer is accepted here, including 0 and negatives, and a missing element gives 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCRefundReceiptCopies() As Integer
        Get
            Return Me.CCRefundReceiptCopiesField
        End Get
        Set
            If (Me.CCRefundReceiptCopiesField.Equals(value) <> true) Then
                Me.CCRefundReceiptCopiesField = value
                Me.RaisePropertyChanged("CCRefundReceiptCopies")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Ordinal order runs CCExternal, CCPostauthReceiptCopies, CCPreauthReceiptCopies,
    ''' CCRefundReceiptCopies, CCSaleMode, CCSaleSlipDetails, and only then
    ''' ClientTicketSurfaceDisplayMode. The uppercase second "C" sorts before lowercase "l".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCSaleMode() As Boolean
        Get
            Return Me.CCSaleModeField
        End Get
        Set
            If (Me.CCSaleModeField.Equals(value) <> true) Then
                Me.CCSaleModeField = value
                Me.RaisePropertyChanged("CCSaleMode")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CCSaleSlipDetails() As Boolean
        Get
            Return Me.CCSaleSlipDetailsField
        End Get
        Set
            If (Me.CCSaleSlipDetailsField.Equals(value) <> true) Then
                Me.CCSaleSlipDetailsField = value
                Me.RaisePropertyChanged("CCSaleSlipDetails")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ClientTicketSurfaceDisplayMode() As TicketSurfaceDisplayMode
        Get
            Return Me.ClientTicketSurfaceDisplayModeField
        End Get
        Set
            ' Enum Equals compares the stored value with the boxed argument, so assigning the
            ' member already held is ignored. Any other member is stored and announced, including
            ' a number cast to the enum that names no member.
            If (Me.ClientTicketSurfaceDisplayModeField.Equals(value) <> true) Then
                Me.ClientTicketSurfaceDisplayModeField = value
                Me.RaisePropertyChanged("ClientTicketSurfaceDisplayMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ClockoutDelay and TempAllowClockout are separate members. The delay is kept as given whether
    ''' TempAllowClockout is True or False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ClockoutDelay() As Integer
        Get
            Return Me.ClockoutDelayField
        End Get
        Set
            If (Me.ClockoutDelayField.Equals(value) <> true) Then
                Me.ClockoutDelayField = value
                Me.RaisePropertyChanged("ClockoutDelay")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ConfirmCCTransactions follows ClockoutDelay and precedes CreateTicketOnNewCustomer, since
    ''' "Cl" sorts before "Co", which sorts before "Cr".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ConfirmCCTransactions() As Boolean
        Get
            Return Me.ConfirmCCTransactionsField
        End Get
        Set
            If (Me.ConfirmCCTransactionsField.Equals(value) <> true) Then
                Me.ConfirmCCTransactionsField = value
                Me.RaisePropertyChanged("ConfirmCCTransactions")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CreateTicketOnNewCustomer() As Boolean
        Get
            Return Me.CreateTicketOnNewCustomerField
        End Get
        Set
            If (Me.CreateTicketOnNewCustomerField.Equals(value) <> true) Then
                Me.CreateTicketOnNewCustomerField = value
                Me.RaisePropertyChanged("CreateTicketOnNewCustomer")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is carried as a String, not a number. Nothing in this class parses or checks its
    ''' format, and a missing element leaves it Nothing rather than "".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CreditOverAuthWarningRatio() As String
        Get
            Return Me.CreditOverAuthWarningRatioField
        End Get
        Set
            ' This uses the same reference comparison as AutoGratuityLabel: equal text in a new
            ' instance still counts as a change.
            If (Object.ReferenceEquals(Me.CreditOverAuthWarningRatioField, value) <> true) Then
                Me.CreditOverAuthWarningRatioField = value
                Me.RaisePropertyChanged("CreditOverAuthWarningRatio")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CreditOverAuthWarningRatio goes out before CreditSignatureThreshold ("O" before "S"). Both
    ''' follow CreateTicketOnNewCustomer, because "Crea" sorts before "Cred".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CreditSignatureThreshold() As Decimal
        Get
            Return Me.CreditSignatureThresholdField
        End Get
        Set
            ' Equal amounts with a different scale are treated as unchanged here too. For example,
            ' 25.0 replacing 25 raises nothing and the stored value keeps scale 0.
            If (Me.CreditSignatureThresholdField.Equals(value) <> true) Then
                Me.CreditSignatureThresholdField = value
                Me.RaisePropertyChanged("CreditSignatureThreshold")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Being text, the area code keeps leading zeros and any length. Nothing here trims, pads or
    ''' checks it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerDefaultAreaCode() As String
        Get
            Return Me.CustomerDefaultAreaCodeField
        End Get
        Set
            ' Reference comparison applies here as well: equal text in a new string instance
            ' raises a notice.
            If (Object.ReferenceEquals(Me.CustomerDefaultAreaCodeField, value) <> true) Then
                Me.CustomerDefaultAreaCodeField = value
                Me.RaisePropertyChanged("CustomerDefaultAreaCode")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerDefaultCity() As String
        Get
            Return Me.CustomerDefaultCityField
        End Get
        Set
            ' Replacing the value with an equal but distinct string still stores it and raises a
            ' notice.
            If (Object.ReferenceEquals(Me.CustomerDefaultCityField, value) <> true) Then
                Me.CustomerDefaultCityField = value
                Me.RaisePropertyChanged("CustomerDefaultCity")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The postal value is text too, so letters, spaces and leading zeros pass through unchanged in
    ''' both directions.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerDefaultPostal() As String
        Get
            Return Me.CustomerDefaultPostalField
        End Get
        Set
            ' This is compared by instance, not by text. Nothing and "" count as different values.
            If (Object.ReferenceEquals(Me.CustomerDefaultPostalField, value) <> true) Then
                Me.CustomerDefaultPostalField = value
                Me.RaisePropertyChanged("CustomerDefaultPostal")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerDefaultState() As String
        Get
            Return Me.CustomerDefaultStateField
        End Get
        Set
            ' This uses the same reference comparison as the other String members.
            If (Object.ReferenceEquals(Me.CustomerDefaultStateField, value) <> true) Then
                Me.CustomerDefaultStateField = value
                Me.RaisePropertyChanged("CustomerDefaultState")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CustomerOnPostauth sorts before CustomerOnPreauth for the same "o" before "r" reason as the
    ''' Barcode pair.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerOnPostauth() As Boolean
        Get
            Return Me.CustomerOnPostauthField
        End Get
        Set
            If (Me.CustomerOnPostauthField.Equals(value) <> true) Then
                Me.CustomerOnPostauthField = value
                Me.RaisePropertyChanged("CustomerOnPostauth")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerOnPreauth() As Boolean
        Get
            Return Me.CustomerOnPreauthField
        End Get
        Set
            If (Me.CustomerOnPreauthField.Equals(value) <> true) Then
                Me.CustomerOnPreauthField = value
                Me.RaisePropertyChanged("CustomerOnPreauth")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CustomerRecallCount and CustomerRecallTime are unrelated here. Neither bounds the other, and
    ''' either can be 0 while the other is not.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerRecallCount() As Integer
        Get
            Return Me.CustomerRecallCountField
        End Get
        Set
            If (Me.CustomerRecallCountField.Equals(value) <> true) Then
                Me.CustomerRecallCountField = value
                Me.RaisePropertyChanged("CustomerRecallCount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CustomerRecallTime() As Integer
        Get
            Return Me.CustomerRecallTimeField
        End Get
        Set
            If (Me.CustomerRecallTimeField.Equals(value) <> true) Then
                Me.CustomerRecallTimeField = value
                Me.RaisePropertyChanged("CustomerRecallTime")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CutAfterCustomerInfo follows every Customer member on the wire, since "Cus" sorts before
    ''' "Cut".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CutAfterCustomerInfo() As Boolean
        Get
            Return Me.CutAfterCustomerInfoField
        End Get
        Set
            If (Me.CutAfterCustomerInfoField.Equals(value) <> true) Then
                Me.CutAfterCustomerInfoField = value
                Me.RaisePropertyChanged("CutAfterCustomerInfo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' If the EndOfDay element is missing, the field stays at Date.MinValue, the default for Date.
    ''' Nothing in this class supplies another value, so MinValue is what callers see when the
    ''' service did not send one.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EndOfDay() As Date
        Get
            ' The getter hands back the stored Date with its Kind. Comparisons with Date.Now or
            ' Date.UtcNow also look only at ticks, so a caller comparing moments has to convert
            ' the Kind first.
            Return Me.EndOfDayField
        End Get
        Set
            ' Date.Equals compares only Ticks and ignores Kind. Assigning the same clock time with
            ' a different Kind counts as no change, so the field keeps its old Kind and no notice
            ' is raised. For example, if the field holds 06:00 Local and 06:00 Utc with equal
            ' ticks is assigned, nothing happens, although the two values mark different moments.
            If (Me.EndOfDayField.Equals(value) <> true) Then
                ' When the data contract writes this Date, its text carries the Kind. A Utc value
                ' ends in Z, a Local one carries its offset, and an Unspecified one has neither.
                Me.EndOfDayField = value
                Me.RaisePropertyChanged("EndOfDay")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FastPayTimeout is kept apart from PrintReceiptForFastPay and TCPTimeout. None of them
    ''' bounds, sets or reads another.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FastPayTimeout() As Integer
        Get
            Return Me.FastPayTimeoutField
        End Get
        Set
            If (Me.FastPayTimeoutField.Equals(value) <> true) Then
                Me.FastPayTimeoutField = value
                Me.RaisePropertyChanged("FastPayTimeout")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FastTicketHeader() As String
        Get
            Return Me.FastTicketHeaderField
        End Get
        Set
            ' An equal string built elsewhere counts as a change and raises a notice.
            If (Object.ReferenceEquals(Me.FastTicketHeaderField, value) <> true) Then
                Me.FastTicketHeaderField = value
                Me.RaisePropertyChanged("FastTicketHeader")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is a free-form String. The class accepts any text or Nothing and does not check it
    ''' against a set of modes.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FastTicketMode() As String
        Get
            Return Me.FastTicketModeField
        End Get
        Set
            ' VB string literals are interned, so assigning the same literal twice, as
            ' FastTicketMode = "X" followed by FastTicketMode = "X", stores once and raises one
            ' notice. Text built at runtime gets no such match.
            If (Object.ReferenceEquals(Me.FastTicketModeField, value) <> true) Then
                Me.FastTicketModeField = value
                Me.RaisePropertyChanged("FastTicketMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' GCSaleSlipDetails sits before GrossGratuityThreshold on the wire because uppercase "C" sorts
    ''' before lowercase "r". GuestCheckSignaturePrepend follows both.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GCSaleSlipDetails() As Boolean
        Get
            Return Me.GCSaleSlipDetailsField
        End Get
        Set
            If (Me.GCSaleSlipDetailsField.Equals(value) <> true) Then
                Me.GCSaleSlipDetailsField = value
                Me.RaisePropertyChanged("GCSaleSlipDetails")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This threshold is stored on its own. No AutoGratuity member and no flag such as
    ''' UseNetForGratuity is read or changed when it is set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GrossGratuityThreshold() As Decimal
        Get
            Return Me.GrossGratuityThresholdField
        End Get
        Set
            ' The Decimal comparison ignores scale, so only a different amount replaces the field
            ' and raises a notice.
            If (Me.GrossGratuityThresholdField.Equals(value) <> true) Then
                Me.GrossGratuityThresholdField = value
                Me.RaisePropertyChanged("GrossGratuityThreshold")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GuestCheckSignaturePrepend() As String
        Get
            Return Me.GuestCheckSignaturePrependField
        End Get
        Set
            ' This is compared by reference, so reassigning deserialized text that is the same
            ' still raises a notice.
            If (Object.ReferenceEquals(Me.GuestCheckSignaturePrependField, value) <> true) Then
                Me.GuestCheckSignaturePrependField = value
                Me.RaisePropertyChanged("GuestCheckSignaturePrepend")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HideDishwashersOnLogin follows GuestCheckSignaturePrepend and precedes IncludeTaxInSales.
    ''' Like every Boolean here, it is written even when False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HideDishwashersOnLogin() As Boolean
        Get
            Return Me.HideDishwashersOnLoginField
        End Get
        Set
            If (Me.HideDishwashersOnLoginField.Equals(value) <> true) Then
                Me.HideDishwashersOnLoginField = value
                Me.RaisePropertyChanged("HideDishwashersOnLogin")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncludeTaxInSales() As Boolean
        Get
            Return Me.IncludeTaxInSalesField
        End Get
        Set
            If (Me.IncludeTaxInSalesField.Equals(value) <> true) Then
                Me.IncludeTaxInSalesField = value
                Me.RaisePropertyChanged("IncludeTaxInSales")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LargeCustomerText precedes LastTicketCount ("r" before "s"), which in turn precedes
    ''' LastTicketTimeFilter ("C" before "T").
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LargeCustomerText() As Boolean
        Get
            Return Me.LargeCustomerTextField
        End Get
        Set
            If (Me.LargeCustomerTextField.Equals(value) <> true) Then
                Me.LargeCustomerTextField = value
                Me.RaisePropertyChanged("LargeCustomerText")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LastTicketCount and LastTicketTimeFilter are separate Integers. Setting one leaves the other
    ''' untouched, and neither is checked against the other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LastTicketCount() As Integer
        Get
            Return Me.LastTicketCountField
        End Get
        Set
            If (Me.LastTicketCountField.Equals(value) <> true) Then
                Me.LastTicketCountField = value
                Me.RaisePropertyChanged("LastTicketCount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LastTicketTimeFilter() As Integer
        Get
            Return Me.LastTicketTimeFilterField
        End Get
        Set
            If (Me.LastTicketTimeFilterField.Equals(value) <> true) Then
                Me.LastTicketTimeFilterField = value
                Me.RaisePropertyChanged("LastTicketTimeFilter")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No rule ties this flag to AskForReceipt or the Print members. A True here alongside
    ''' PrintReceiptEachPayment True is stored exactly as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NeverPrintReceipts() As Boolean
        Get
            Return Me.NeverPrintReceiptsField
        End Get
        Set
            If (Me.NeverPrintReceiptsField.Equals(value) <> true) Then
                Me.NeverPrintReceiptsField = value
                Me.RaisePropertyChanged("NeverPrintReceipts")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is free-form text with no validation here, and a missing element leaves Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PMSFlowMode() As String
        Get
            Return Me.PMSFlowModeField
        End Get
        Set
            ' PMSFlowMode is the first P member on the wire, since uppercase "M" sorts before
            ' every lowercase letter, including the "i" of PinLength.
            If (Object.ReferenceEquals(Me.PMSFlowModeField, value) <> true) Then
                Me.PMSFlowModeField = value
                Me.RaisePropertyChanged("PMSFlowMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is stored without any check. The value is 0 both when the service sends 0 and when the
    ''' element is missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PinLength() As Integer
        Get
            Return Me.PinLengthField
        End Get
        Set
            ' Example: from 4, assigning 6 stores 6 and raises one PinLength notice. Assigning 6
            ' again does nothing.
            If (Me.PinLengthField.Equals(value) <> true) Then
                Me.PinLengthField = value
                Me.RaisePropertyChanged("PinLength")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PostauthSlipDetails() As Boolean
        Get
            Return Me.PostauthSlipDetailsField
        End Get
        Set
            If (Me.PostauthSlipDetailsField.Equals(value) <> true) Then
                Me.PostauthSlipDetailsField = value
                Me.RaisePropertyChanged("PostauthSlipDetails")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PreauthSlipDetails precedes the PresReceipt members ("Prea" before "Pres"). Those in turn
    ''' come before every Print member, since "Pre" sorts before "Pri".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PreauthSlipDetails() As Boolean
        Get
            Return Me.PreauthSlipDetailsField
        End Get
        Set
            If (Me.PreauthSlipDetailsField.Equals(value) <> true) Then
                Me.PreauthSlipDetailsField = value
                Me.RaisePropertyChanged("PreauthSlipDetails")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The PresReceipt and TransReceipt groups hold six parallel flags each: AutoDiscount, Choices,
    ''' Discount, FreeChoices, HideFullyDiscounted and Items. Setting a PresReceipt flag never
    ''' changes its TransReceipt counterpart.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptAutoDiscount() As Boolean
        Get
            Return Me.PresReceiptAutoDiscountField
        End Get
        Set
            If (Me.PresReceiptAutoDiscountField.Equals(value) <> true) Then
                Me.PresReceiptAutoDiscountField = value
                Me.RaisePropertyChanged("PresReceiptAutoDiscount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptChoices() As Boolean
        Get
            Return Me.PresReceiptChoicesField
        End Get
        Set
            If (Me.PresReceiptChoicesField.Equals(value) <> true) Then
                Me.PresReceiptChoicesField = value
                Me.RaisePropertyChanged("PresReceiptChoices")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptDiscount() As Boolean
        Get
            Return Me.PresReceiptDiscountField
        End Get
        Set
            If (Me.PresReceiptDiscountField.Equals(value) <> true) Then
                Me.PresReceiptDiscountField = value
                Me.RaisePropertyChanged("PresReceiptDiscount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptFreeChoices() As Boolean
        Get
            Return Me.PresReceiptFreeChoicesField
        End Get
        Set
            If (Me.PresReceiptFreeChoicesField.Equals(value) <> true) Then
                Me.PresReceiptFreeChoicesField = value
                Me.RaisePropertyChanged("PresReceiptFreeChoices")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PresReceiptHideFullyDiscounted can be True while PresReceiptDiscount is False, and no setter
    ''' reconciles the pair. It precedes PresReceiptItems because "H" sorts before "I".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptHideFullyDiscounted() As Boolean
        Get
            Return Me.PresReceiptHideFullyDiscountedField
        End Get
        Set
            If (Me.PresReceiptHideFullyDiscountedField.Equals(value) <> true) Then
                Me.PresReceiptHideFullyDiscountedField = value
                Me.RaisePropertyChanged("PresReceiptHideFullyDiscounted")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PresReceiptItems() As Boolean
        Get
            Return Me.PresReceiptItemsField
        End Get
        Set
            If (Me.PresReceiptItemsField.Equals(value) <> true) Then
                Me.PresReceiptItemsField = value
                Me.RaisePropertyChanged("PresReceiptItems")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Note the capital C in BarCode, unlike BarcodeOnPreauth and BarcodeOnPostauth. Element names
    ''' match case-sensitively, so the wire name keeps exactly this casing. This flag is separate
    ''' from those two and from AllowBarcodeSettingOnCustomers.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintBarCodeOnReceipts() As Boolean
        Get
            Return Me.PrintBarCodeOnReceiptsField
        End Get
        Set
            If (Me.PrintBarCodeOnReceiptsField.Equals(value) <> true) Then
                Me.PrintBarCodeOnReceiptsField = value
                Me.RaisePropertyChanged("PrintBarCodeOnReceipts")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintDeliveryOnAllGuestChecks() As Boolean
        Get
            Return Me.PrintDeliveryOnAllGuestChecksField
        End Get
        Set
            If (Me.PrintDeliveryOnAllGuestChecksField.Equals(value) <> true) Then
                Me.PrintDeliveryOnAllGuestChecksField = value
                Me.RaisePropertyChanged("PrintDeliveryOnAllGuestChecks")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintDeliveryWhenFullyPreauthed() As Boolean
        Get
            Return Me.PrintDeliveryWhenFullyPreauthedField
        End Get
        Set
            If (Me.PrintDeliveryWhenFullyPreauthedField.Equals(value) <> true) Then
                Me.PrintDeliveryWhenFullyPreauthedField = value
                Me.RaisePropertyChanged("PrintDeliveryWhenFullyPreauthed")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PrintLocalVoidSlip is singular and PrintTicketVoidSlips is plural. Each element name must
    ''' match exactly, plural ending included.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintLocalVoidSlip() As Boolean
        Get
            Return Me.PrintLocalVoidSlipField
        End Get
        Set
            If (Me.PrintLocalVoidSlipField.Equals(value) <> true) Then
                Me.PrintLocalVoidSlipField = value
                Me.RaisePropertyChanged("PrintLocalVoidSlip")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintReceiptEachPayment() As Boolean
        Get
            Return Me.PrintReceiptEachPaymentField
        End Get
        Set
            If (Me.PrintReceiptEachPaymentField.Equals(value) <> true) Then
                Me.PrintReceiptEachPaymentField = value
                Me.RaisePropertyChanged("PrintReceiptEachPayment")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintReceiptForFastPay() As Boolean
        Get
            Return Me.PrintReceiptForFastPayField
        End Get
        Set
            If (Me.PrintReceiptForFastPayField.Equals(value) <> true) Then
                Me.PrintReceiptForFastPayField = value
                Me.RaisePropertyChanged("PrintReceiptForFastPay")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrintTicketVoidSlips() As Boolean
        Get
            Return Me.PrintTicketVoidSlipsField
        End Get
        Set
            If (Me.PrintTicketVoidSlipsField.Equals(value) <> true) Then
                Me.PrintTicketVoidSlipsField = value
                Me.RaisePropertyChanged("PrintTicketVoidSlips")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Prompt members come after all Print members, since "Pri" sorts before "Pro".
    ''' PromptForTableOnCommit precedes PromptForTableOnNewTickets, since "C" sorts before "N".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PromptForTableOnCommit() As Boolean
        Get
            Return Me.PromptForTableOnCommitField
        End Get
        Set
            If (Me.PromptForTableOnCommitField.Equals(value) <> true) Then
                Me.PromptForTableOnCommitField = value
                Me.RaisePropertyChanged("PromptForTableOnCommit")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PromptForTableOnNewTickets() As Boolean
        Get
            Return Me.PromptForTableOnNewTicketsField
        End Get
        Set
            If (Me.PromptForTableOnNewTicketsField.Equals(value) <> true) Then
                Me.PromptForTableOnNewTicketsField = value
                Me.RaisePropertyChanged("PromptForTableOnNewTickets")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptCredit() As String
        Get
            Return Me.ReceiptCreditField
        End Get
        Set
            ' String members compare instances. Same text in a new object is treated as a new
            ' value.
            If (Object.ReferenceEquals(Me.ReceiptCreditField, value) <> true) Then
                Me.ReceiptCreditField = value
                Me.RaisePropertyChanged("ReceiptCredit")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ReceiptFooter precedes ReceiptFooter2 because a prefix sorts first, and ReceiptHeader
    ''' precedes ReceiptHeader2 for the same reason. ReceiptCredit comes before all four.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptFooter() As String
        Get
            ' On the wire, Nothing is written as an element marked xsi:nil and "" as an empty
            ' element. Each reads back as it was, so the difference between them survives a round
            ' trip.
            Return Me.ReceiptFooterField
        End Get
        Set
            ' Setting Nothing when the field is already Nothing is ignored, but switching between
            ' Nothing and "" raises a notice.
            If (Object.ReferenceEquals(Me.ReceiptFooterField, value) <> true) Then
                Me.ReceiptFooterField = value
                Me.RaisePropertyChanged("ReceiptFooter")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptFooter2() As String
        Get
            Return Me.ReceiptFooter2Field
        End Get
        Set
            ' This uses the same instance comparison as ReceiptFooter.
            If (Object.ReferenceEquals(Me.ReceiptFooter2Field, value) <> true) Then
                Me.ReceiptFooter2Field = value
                Me.RaisePropertyChanged("ReceiptFooter2")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptHeader() As String
        Get
            Return Me.ReceiptHeaderField
        End Get
        Set
            ' Equal text in a different instance replaces the field and raises a notice.
            If (Object.ReferenceEquals(Me.ReceiptHeaderField, value) <> true) Then
                Me.ReceiptHeaderField = value
                Me.RaisePropertyChanged("ReceiptHeader")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptHeader2() As String
        Get
            Return Me.ReceiptHeader2Field
        End Get
        Set
            ' This is compared by reference, like the other receipt text members.
            If (Object.ReferenceEquals(Me.ReceiptHeader2Field, value) <> true) Then
                Me.ReceiptHeader2Field = value
                Me.RaisePropertyChanged("ReceiptHeader2")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named after the property. Renaming the enum type leaves this member's element
    ''' name alone, while renaming the property changes it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiptItemSort() As ReceiptItemSort
        Get
            Return Me.ReceiptItemSortField
        End Get
        Set
            If (Me.ReceiptItemSortField.Equals(value) <> true) Then
                Me.ReceiptItemSortField = value
                Me.RaisePropertyChanged("ReceiptItemSort")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RequireCustomerAddress is stored apart from the CustomerDefault members. True here neither
    ''' sets those defaults nor makes them required.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RequireCustomerAddress() As Boolean
        Get
            Return Me.RequireCustomerAddressField
        End Get
        Set
            If (Me.RequireCustomerAddressField.Equals(value) <> true) Then
                Me.RequireCustomerAddressField = value
                Me.RaisePropertyChanged("RequireCustomerAddress")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SecureFirstUse precedes SecureLogin ("F" before "L"). Neither setter reads the other or
    ''' PinLength.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SecureFirstUse() As Boolean
        Get
            Return Me.SecureFirstUseField
        End Get
        Set
            If (Me.SecureFirstUseField.Equals(value) <> true) Then
                Me.SecureFirstUseField = value
                Me.RaisePropertyChanged("SecureFirstUse")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A missing element leaves this False. The class does not tell "not sent" apart from "sent as
    ''' False".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SecureLogin() As Boolean
        Get
            Return Me.SecureLoginField
        End Get
        Set
            If (Me.SecureLoginField.Equals(value) <> true) Then
                Me.SecureLoginField = value
                Me.RaisePropertyChanged("SecureLogin")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SeparateQtyPriceLineOnReceipt() As Boolean
        Get
            Return Me.SeparateQtyPriceLineOnReceiptField
        End Get
        Set
            If (Me.SeparateQtyPriceLineOnReceiptField.Equals(value) <> true) Then
                Me.SeparateQtyPriceLineOnReceiptField = value
                Me.RaisePropertyChanged("SeparateQtyPriceLineOnReceipt")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServerPrepend() As String
        Get
            Return Me.ServerPrependField
        End Get
        Set
            ' Reference comparison applies, so identical text in a new string object still raises
            ' a notice.
            If (Object.ReferenceEquals(Me.ServerPrependField, value) <> true) Then
                Me.ServerPrependField = value
                Me.RaisePropertyChanged("ServerPrepend")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ShowAutoDiscountBlock and ShowManualDiscountBlock are stored separately, so both may be
    ''' True, both False, or one of each.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowAutoDiscountBlock() As Boolean
        Get
            Return Me.ShowAutoDiscountBlockField
        End Get
        Set
            If (Me.ShowAutoDiscountBlockField.Equals(value) <> true) Then
                Me.ShowAutoDiscountBlockField = value
                Me.RaisePropertyChanged("ShowAutoDiscountBlock")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowManualDiscountBlock() As Boolean
        Get
            Return Me.ShowManualDiscountBlockField
        End Get
        Set
            If (Me.ShowManualDiscountBlockField.Equals(value) <> true) Then
                Me.ShowManualDiscountBlockField = value
                Me.RaisePropertyChanged("ShowManualDiscountBlock")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ShowSignatureOnAllGuestChecks and SignatureLineOnCCSales are not linked here.
    ''' GuestCheckSignaturePrepend is kept as text regardless of either flag.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowSignatureOnAllGuestChecks() As Boolean
        Get
            Return Me.ShowSignatureOnAllGuestChecksField
        End Get
        Set
            If (Me.ShowSignatureOnAllGuestChecksField.Equals(value) <> true) Then
                Me.ShowSignatureOnAllGuestChecksField = value
                Me.RaisePropertyChanged("ShowSignatureOnAllGuestChecks")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowSpecialRequestOnReceipt() As Boolean
        Get
            Return Me.ShowSpecialRequestOnReceiptField
        End Get
        Set
            If (Me.ShowSpecialRequestOnReceiptField.Equals(value) <> true) Then
                Me.ShowSpecialRequestOnReceiptField = value
                Me.RaisePropertyChanged("ShowSpecialRequestOnReceipt")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowTipHint() As Boolean
        Get
            Return Me.ShowTipHintField
        End Get
        Set
            If (Me.ShowTipHintField.Equals(value) <> true) Then
                Me.ShowTipHintField = value
                Me.RaisePropertyChanged("ShowTipHint")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SignatureLineOnCCSales() As Boolean
        Get
            Return Me.SignatureLineOnCCSalesField
        End Get
        Set
            If (Me.SignatureLineOnCCSalesField.Equals(value) <> true) Then
                Me.SignatureLineOnCCSalesField = value
                Me.RaisePropertyChanged("SignatureLineOnCCSales")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SuppressCustomerMode precedes SuppressPostAuthReceipt ("C" before "P"). It is not linked to
    ''' LargeCustomerText or to any Customer member.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuppressCustomerMode() As Boolean
        Get
            Return Me.SuppressCustomerModeField
        End Get
        Set
            If (Me.SuppressCustomerModeField.Equals(value) <> true) Then
                Me.SuppressCustomerModeField = value
                Me.RaisePropertyChanged("SuppressCustomerMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PostAuth here has a capital A, unlike BarcodeOnPostauth, CustomerOnPostauth and
    ''' CCPostauthReceiptCopies. The element name keeps that casing exactly.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SuppressPostAuthReceipt() As Boolean
        Get
            Return Me.SuppressPostAuthReceiptField
        End Get
        Set
            If (Me.SuppressPostAuthReceiptField.Equals(value) <> true) Then
                Me.SuppressPostAuthReceiptField = value
                Me.RaisePropertyChanged("SuppressPostAuthReceipt")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is a plain Integer with no bound or unit applied here, and a missing element gives 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TCPTimeout() As Integer
        Get
            Return Me.TCPTimeoutField
        End Get
        Set
            If (Me.TCPTimeoutField.Equals(value) <> true) Then
                Me.TCPTimeoutField = value
                Me.RaisePropertyChanged("TCPTimeout")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TCPTimeout precedes every Temp member because uppercase "C" sorts before lowercase "e". The
    ''' Temp members then run from TempAllowClockout to TempUseNRT.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempAllowClockout() As Boolean
        Get
            Return Me.TempAllowClockoutField
        End Get
        Set
            If (Me.TempAllowClockoutField.Equals(value) <> true) Then
                Me.TempAllowClockoutField = value
                Me.RaisePropertyChanged("TempAllowClockout")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempAllowGCPrePostMode and TempGCPreMode are stored separately. This class does not require
    ''' the first to be True before the second can be set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempAllowGCPrePostMode() As Boolean
        Get
            Return Me.TempAllowGCPrePostModeField
        End Get
        Set
            If (Me.TempAllowGCPrePostModeField.Equals(value) <> true) Then
                Me.TempAllowGCPrePostModeField = value
                Me.RaisePropertyChanged("TempAllowGCPrePostMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This sorts after TempAllowGCPrePostMode for the same ordinal reason: "P" comes before "i".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempAllowGCinLicense() As Boolean
        Get
            Return Me.TempAllowGCinLicenseField
        End Get
        Set
            If (Me.TempAllowGCinLicenseField.Equals(value) <> true) Then
                Me.TempAllowGCinLicenseField = value
                Me.RaisePropertyChanged("TempAllowGCinLicense")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempAllowPMS is the last TempAllow member, since "P" sorts after "G". It is separate from
    ''' the PMSFlowMode text as well as from UsePMS.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempAllowPMS() As Boolean
        Get
            Return Me.TempAllowPMSField
        End Get
        Set
            If (Me.TempAllowPMSField.Equals(value) <> true) Then
                Me.TempAllowPMSField = value
                Me.RaisePropertyChanged("TempAllowPMS")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempBreaksPaid() As Boolean
        Get
            Return Me.TempBreaksPaidField
        End Get
        Set
            If (Me.TempBreaksPaidField.Equals(value) <> true) Then
                Me.TempBreaksPaidField = value
                Me.RaisePropertyChanged("TempBreaksPaid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempCCInternal precedes TempChargebackPercentage on the wire, since uppercase "C" sorts
    ''' before lowercase "h".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempCCInternal() As Boolean
        Get
            Return Me.TempCCInternalField
        End Get
        Set
            If (Me.TempCCInternalField.Equals(value) <> true) Then
                Me.TempCCInternalField = value
                Me.RaisePropertyChanged("TempCCInternal")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempChargebackPercentage() As Decimal
        Get
            Return Me.TempChargebackPercentageField
        End Get
        Set
            ' A change of scale alone, such as 3.5 to 3.50, is ignored because Decimal.Equals
            ' compares amounts only.
            If (Me.TempChargebackPercentageField.Equals(value) <> true) Then
                Me.TempChargebackPercentageField = value
                Me.RaisePropertyChanged("TempChargebackPercentage")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Any Integer is accepted, and a missing element reads as 0, the same as an explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempDailySequenceNo() As Integer
        Get
            Return Me.TempDailySequenceNoField
        End Get
        Set
            ' The number is stored whether TempUseDailySequence is True or False. Nothing here
            ' resets it when that flag changes.
            If (Me.TempDailySequenceNoField.Equals(value) <> true) Then
                Me.TempDailySequenceNoField = value
                Me.RaisePropertyChanged("TempDailySequenceNo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is held as a plain Integer, not as DayOfWeek, and no range is checked here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempDayOfWeekStart() As Integer
        Get
            Return Me.TempDayOfWeekStartField
        End Get
        Set
            ' Worked case: 7 is stored as 7. DayOfWeek numbers Sunday through Saturday as 0 to 6,
            ' so a caller casting this value has to handle numbers outside that range itself.
            If (Me.TempDayOfWeekStartField.Equals(value) <> true) Then
                Me.TempDayOfWeekStartField = value
                Me.RaisePropertyChanged("TempDayOfWeekStart")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempGCPreMode precedes TempGlobalPromiseTimeOffset because uppercase "C" sorts before
    ''' lowercase "l".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempGCPreMode() As Boolean
        Get
            Return Me.TempGCPreModeField
        End Get
        Set
            If (Me.TempGCPreModeField.Equals(value) <> true) Then
                Me.TempGCPreModeField = value
                Me.RaisePropertyChanged("TempGCPreMode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Negative offsets are kept as given, and the sign is not interpreted here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempGlobalPromiseTimeOffset() As Integer
        Get
            Return Me.TempGlobalPromiseTimeOffsetField
        End Get
        Set
            If (Me.TempGlobalPromiseTimeOffsetField.Equals(value) <> true) Then
                Me.TempGlobalPromiseTimeOffsetField = value
                Me.RaisePropertyChanged("TempGlobalPromiseTimeOffset")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempOverTimeThreshold and the TempOverTimeType text are not checked against each other. The
    ''' threshold goes first on the wire because "h" sorts before "y".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempOverTimeThreshold() As Integer
        Get
            Return Me.TempOverTimeThresholdField
        End Get
        Set
            If (Me.TempOverTimeThresholdField.Equals(value) <> true) Then
                Me.TempOverTimeThresholdField = value
                Me.RaisePropertyChanged("TempOverTimeThreshold")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is kept as unchecked text. Nothing here restricts it to particular values.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempOverTimeType() As String
        Get
            Return Me.TempOverTimeTypeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TempOverTimeTypeField, value) <> true) Then
                Me.TempOverTimeTypeField = value
                Me.RaisePropertyChanged("TempOverTimeType")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempPollDelay sorts before TempPrintJobRepeatDelay ("o" before "r") and is independent of
    ''' TempSchemaPollDelay. All three Integers are passed through as received.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempPollDelay() As Integer
        Get
            Return Me.TempPollDelayField
        End Get
        Set
            If (Me.TempPollDelayField.Equals(value) <> true) Then
                Me.TempPollDelayField = value
                Me.RaisePropertyChanged("TempPollDelay")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempPrintJobRepeatDelay() As Integer
        Get
            Return Me.TempPrintJobRepeatDelayField
        End Get
        Set
            If (Me.TempPrintJobRepeatDelayField.Equals(value) <> true) Then
                Me.TempPrintJobRepeatDelayField = value
                Me.RaisePropertyChanged("TempPrintJobRepeatDelay")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempRollover() As Integer
        Get
            Return Me.TempRolloverField
        End Get
        Set
            If (Me.TempRolloverField.Equals(value) <> true) Then
                Me.TempRolloverField = value
                Me.RaisePropertyChanged("TempRollover")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempSchemaPollDelay() As Integer
        Get
            Return Me.TempSchemaPollDelayField
        End Get
        Set
            If (Me.TempSchemaPollDelayField.Equals(value) <> true) Then
                Me.TempSchemaPollDelayField = value
                Me.RaisePropertyChanged("TempSchemaPollDelay")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempTicketReopenCutOff precedes TempTicketReopenCutOffFunction in prefix order. This
    ''' Integer, that text and TicketReopeningTodayOnly are stored separately, and none is checked
    ''' against another.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempTicketReopenCutOff() As Integer
        Get
            Return Me.TempTicketReopenCutOffField
        End Get
        Set
            If (Me.TempTicketReopenCutOffField.Equals(value) <> true) Then
                Me.TempTicketReopenCutOffField = value
                Me.RaisePropertyChanged("TempTicketReopenCutOff")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is stored as a String without any parsing, and a missing element leaves Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempTicketReopenCutOffFunction() As String
        Get
            Return Me.TempTicketReopenCutOffFunctionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TempTicketReopenCutOffFunctionField, value) <> true) Then
                Me.TempTicketReopenCutOffFunctionField = value
                Me.RaisePropertyChanged("TempTicketReopenCutOffFunction")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempUseDailySequence() As Boolean
        Get
            Return Me.TempUseDailySequenceField
        End Get
        Set
            If (Me.TempUseDailySequenceField.Equals(value) <> true) Then
                Me.TempUseDailySequenceField = value
                Me.RaisePropertyChanged("TempUseDailySequence")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TempUseNRT follows TempUseDailySequence ("D" before "N") and is the last Temp member.
    ''' TicketReopeningTodayOnly follows it because "Te" sorts before "Ti".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TempUseNRT() As Boolean
        Get
            Return Me.TempUseNRTField
        End Get
        Set
            If (Me.TempUseNRTField.Equals(value) <> true) Then
                Me.TempUseNRTField = value
                Me.RaisePropertyChanged("TempUseNRT")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TicketReopeningTodayOnly() As Boolean
        Get
            Return Me.TicketReopeningTodayOnlyField
        End Get
        Set
            If (Me.TicketReopeningTodayOnlyField.Equals(value) <> true) Then
                Me.TicketReopeningTodayOnlyField = value
                Me.RaisePropertyChanged("TicketReopeningTodayOnly")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TicketSortByOwner precedes TicketSortOrder ("B" before "O"). Changing the flag leaves the
    ''' TicketSortOrder text as it was.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TicketSortByOwner() As Boolean
        Get
            Return Me.TicketSortByOwnerField
        End Get
        Set
            If (Me.TicketSortByOwnerField.Equals(value) <> true) Then
                Me.TicketSortByOwnerField = value
                Me.RaisePropertyChanged("TicketSortByOwner")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is a String, not an enumeration. Any text, "" or Nothing is stored as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TicketSortOrder() As String
        Get
            Return Me.TicketSortOrderField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TicketSortOrderField, value) <> true) Then
                Me.TicketSortOrderField = value
                Me.RaisePropertyChanged("TicketSortOrder")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TimeSync falls between the Ticket members and the TransReceipt members, since "Tic" sorts
    ''' before "Tim", which sorts before "Tr".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TimeSync() As Boolean
        Get
            Return Me.TimeSyncField
        End Get
        Set
            If (Me.TimeSyncField.Equals(value) <> true) Then
                Me.TimeSyncField = value
                Me.RaisePropertyChanged("TimeSync")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Each TransReceipt flag defaults to False like its PresReceipt counterpart. A message that
    ''' omits both groups leaves all twelve flags False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptAutoDiscount() As Boolean
        Get
            Return Me.TransReceiptAutoDiscountField
        End Get
        Set
            If (Me.TransReceiptAutoDiscountField.Equals(value) <> true) Then
                Me.TransReceiptAutoDiscountField = value
                Me.RaisePropertyChanged("TransReceiptAutoDiscount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptChoices() As Boolean
        Get
            Return Me.TransReceiptChoicesField
        End Get
        Set
            If (Me.TransReceiptChoicesField.Equals(value) <> true) Then
                Me.TransReceiptChoicesField = value
                Me.RaisePropertyChanged("TransReceiptChoices")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptDiscount() As Boolean
        Get
            Return Me.TransReceiptDiscountField
        End Get
        Set
            If (Me.TransReceiptDiscountField.Equals(value) <> true) Then
                Me.TransReceiptDiscountField = value
                Me.RaisePropertyChanged("TransReceiptDiscount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptFreeChoices() As Boolean
        Get
            Return Me.TransReceiptFreeChoicesField
        End Get
        Set
            If (Me.TransReceiptFreeChoicesField.Equals(value) <> true) Then
                Me.TransReceiptFreeChoicesField = value
                Me.RaisePropertyChanged("TransReceiptFreeChoices")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptHideFullyDiscounted() As Boolean
        Get
            Return Me.TransReceiptHideFullyDiscountedField
        End Get
        Set
            If (Me.TransReceiptHideFullyDiscountedField.Equals(value) <> true) Then
                Me.TransReceiptHideFullyDiscountedField = value
                Me.RaisePropertyChanged("TransReceiptHideFullyDiscounted")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransReceiptItems() As Boolean
        Get
            Return Me.TransReceiptItemsField
        End Get
        Set
            If (Me.TransReceiptItemsField.Equals(value) <> true) Then
                Me.TransReceiptItemsField = value
                Me.RaisePropertyChanged("TransReceiptItems")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is stored independently of CreditSignatureThreshold. Nothing here clears or checks
    ''' the threshold when the flag changes.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UseCreditSignatureThreshold() As Boolean
        Get
            Return Me.UseCreditSignatureThresholdField
        End Get
        Set
            If (Me.UseCreditSignatureThresholdField.Equals(value) <> true) Then
                Me.UseCreditSignatureThresholdField = value
                Me.RaisePropertyChanged("UseCreditSignatureThreshold")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UseNetForGratuity only stores the choice. AutoGratuityPercent and GrossGratuityThreshold are
    ''' neither changed nor checked when it is set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UseNetForGratuity() As Boolean
        Get
            Return Me.UseNetForGratuityField
        End Get
        Set
            If (Me.UseNetForGratuityField.Equals(value) <> true) Then
                Me.UseNetForGratuityField = value
                Me.RaisePropertyChanged("UseNetForGratuity")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UsePMS and TempAllowPMS are separate members. Setting either one never changes the other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UsePMS() As Boolean
        Get
            Return Me.UsePMSField
        End Get
        Set
            If (Me.UsePMSField.Equals(value) <> true) Then
                Me.UsePMSField = value
                Me.RaisePropertyChanged("UsePMS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is independent of AllowGiftCards, so it can be True while AllowGiftCards is False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UseValuLinkGiftCardParsing() As Boolean
        Get
            Return Me.UseValuLinkGiftCardParsingField
        End Get
        Set
            If (Me.UseValuLinkGiftCardParsingField.Equals(value) <> true) Then
                Me.UseValuLinkGiftCardParsingField = value
                Me.RaisePropertyChanged("UseValuLinkGiftCardParsing")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is passed through unchecked. Negative values are kept, and a missing element gives 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property XMLRetryCount() As Integer
        Get
            Return Me.XMLRetryCountField
        End Get
        Set
            If (Me.XMLRetryCountField.Equals(value) <> true) Then
                Me.XMLRetryCountField = value
                Me.RaisePropertyChanged("XMLRetryCount")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is Protected so that derived classes can raise notices too. The name must equal the
    ''' property name exactly. Each setter passes a string literal, so renaming a property without
    ''' its literal leaves listeners waiting on a name that is never raised. With no handlers
    ''' attached, RaiseEvent does nothing. That is the case on a freshly deserialized instance, even
    ''' though the serializer runs the setters while it fills the object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call builds a new PropertyChangedEventArgs and passes Me as the sender. One handler
        ' attached to several wsPrefs objects can therefore tell which object changed from the
        ' sender, and which member from PropertyName.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
