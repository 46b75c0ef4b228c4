Namespace VC
'''Card transaction
<Serializable()> _
<System.Runtime.Serialization.DataContractAttribute(Name:="CardTransaction", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"), _
CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class CardTransaction
    Inherits lanvaVex.VC.DataObject

    ''' <summary>
    ''' Data contract for one card transaction. Because DataContractAttribute is present,
    ''' DataContractSerializer uses only the DataMember properties and not the Serializable field
    ''' layout. The fields matter for binary serialization, where OptionalFieldAttribute lets a
    ''' stream that lacks a field still load, leaving that field at its default (Nothing, 0, False
    ''' or Date.MinValue). Each setter notifies through the inherited RaisePropertyChanged only when
    ''' the comparison says the value changed. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AccountType_EnumStringField As String

    ''' <summary>
    ''' Binary serialization stores fields under these private names. Renaming one means an older
    ''' stream no longer supplies it, and OptionalField lets the load finish with the renamed field
    ''' left at Nothing instead of failing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AdditionalDataField As String

    ''' <summary>
    ''' Holds only what the AuthCode setter or a deserializer gave it. No member of this class fills
    ''' it from ResponseRawData or from any other field.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AuthCodeField As String

    ''' <summary>
    ''' No member links this flag to ResponseBalanceAmount. The flag can be False while an amount is
    ''' stored, or True while the amount is 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private BalanceAmountReturnedField As Boolean

    ''' <summary>
    ''' Text is kept exactly as given. Nothing here trims it, parses it or limits its length.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private BatchErrorRawDataField As String

    ''' <summary>
    ''' No member of this class reads this flag, so setting it clears or alters no other field.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CanBeSanitizedEarlyField As Boolean

    ''' <summary>
    ''' Starts as Nothing, like every String field here. No getter substitutes a default text, so
    ''' callers must allow Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CardMemberField As String

    ''' <summary>
    ''' Held as free text. Nothing in this class checks it against a list of names, so a misspelt
    ''' value, or one in other letter case, is stored without complaint.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CardTransactionType_StringField As String

    ''' <summary>
    ''' Independent of CardTransactionType_String. Setting one leaves the other as it was.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CardTransactionVerb_StringField As String

    ''' <summary>
    ''' No unit or range is enforced here, so a negative count is stored as given.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ConnectDurationField As Integer

    ''' <summary>
    ''' Not derived from ResultCode, Result_String or ErrorMessage. Each of these is written on its
    ''' own, so they can disagree.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ConnectSuccessField As Boolean

    ''' <summary>
    ''' Starts at the default value of CardCardType, both on a new object and when a message omits
    ''' the element.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CreditCardTypeField As lanvaVex.VC.CardCardType

    ''' <summary>
    ''' Free text with no format, case or length check.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CurrencyField As String

    ''' <summary>
    ''' Independent of TicketId, PreauthId and TransactionUserID. No member here compares or links
    ''' these ids.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DBTransIDField As Integer

    ''' <summary>
    ''' Reads as Date.MinValue until set or received, which is the same value an explicit
    ''' Date.MinValue gives. The same applies to InitiatedField and SettledField.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DeletedField As Date

    ''' <summary>
    ''' Stored as given. Nothing in this class builds this text from other members.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DisplayFooterMessageField As String

    ''' <summary>
    ''' Separate from ErrorMessage and ResultMessage, and nothing copies text between them.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXMessageField As String

    ''' <summary>
    ''' Held as text and independent of RefNum and SequenceNumber.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXReferenceNumberField As String

    ''' <summary>
    ''' Raw text kept as given. Nothing here parses it or fills any other field from it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXRequestDataField As String

    ''' <summary>
    ''' Independent of ResponseRawData. The two strings are set separately and can differ.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXResponseDataField As String

    ''' <summary>
    ''' Held as a single string. Nothing here splits it into separate entries.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXResponseWarningsField As String

    ''' <summary>
    ''' Held as text, unlike the Integer DBTransID. The two are never converted or compared here.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EXTransactionIDField As String

    ''' <summary>
    ''' Setting this text changes neither ConnectSuccess nor any of the result fields.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ErrorMessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ExtraReceiptDataField As String

    ''' <summary>
    ''' A plain flag. No member here reads it to alter other fields.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ForceDuplicateField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private HandledByAddInField As Boolean

    ''' <summary>
    ''' Initiated, Settled and Deleted are independent, and nothing checks their order, so Settled
    ''' may hold an earlier time than Initiated.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private InitiatedField As Date

    ''' <summary>
    ''' IsBarTab and IsSettleImmediate can both be True, because no member here makes these flags
    ''' exclusive.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsBarTabField As Boolean

    ''' <summary>
    ''' Independent of IsVoiceAuthorized and ForceDuplicate. Each flag is set on its own.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsForcedField As Boolean

    ''' <summary>
    ''' Not linked to TransactionAuthAmount or TransactionAmount. Nothing compares the amounts to
    ''' set this flag.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsPartialApprovalField As Boolean

    ''' <summary>
    ''' No link to Settled or SettledBatchID. Setting the flag records nothing in those members.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsSettleImmediateField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsVoiceAuthorizedField As Boolean

    ''' <summary>
    ''' Not derived from CreditCardType or CardTransactionType_String.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private NotReallyCreditField As Boolean

    ''' <summary>
    ''' Reads as 0 until set or received.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private PreauthExpansionFactorField As Single

    ''' <summary>
    ''' Reads as 0 until set or received, the same as an explicit 0. The same applies to every
    ''' Integer id here.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private PreauthIdField As Integer

    ''' <summary>
    ''' RefNum, SequenceNumber and EXReferenceNumber are three separate strings, and none of them is
    ''' derived from another.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private RefNumField As String

    ''' <summary>
    ''' Decimal defaults to 0, so a missing element reads as a zero balance.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResponseBalanceAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResponseRawDataField As String

    ''' <summary>
    ''' ResultCode, ResultMessage and Result_String are stored independently and can disagree.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResultCodeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResultMessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private Result_StringField As String

    ''' <summary>
    ''' Held as text, so a value such as 007 keeps its leading zeros, which an Integer field would
    ''' drop.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SequenceNumberField As String

    ''' <summary>
    ''' Text only. This class looks up nothing by this name.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SettingsNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SettledField As Date

    ''' <summary>
    ''' Reads as 0 until set or received, so an unset batch id cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SettledBatchIDField As Integer

    ''' <summary>
    ''' Not linked to SettledBatchID. A name can be stored with a 0 id, and an id can be stored with
    ''' no name.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SettledBatchNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SourceTenderTypeNameField As String

    ''' <summary>
    ''' Free text. Nothing here checks it against an enumeration.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private Status_EnumStringField As String

    ''' <summary>
    ''' Starts as Nothing, and nothing here creates an empty collection. Code reading Surcharges
    ''' must allow Nothing, both on a new object and after a message without this element.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SurchargesField As lanvaVex.VC.SurchargeCollection

    ''' <summary>
    ''' Independent of DBTransID and PreauthId.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TicketIdField As Integer

    ''' <summary>
    ''' Every amount starts at 0, the Decimal default, and a missing element leaves it at 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionAuthAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionChangeDueField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionFinalAmountField As Decimal

    ''' <summary>
    ''' Text only. This class selects and calls nothing based on this value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionProviderField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionSalesTaxAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionTipAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionUserIDField As Integer

    ''' <summary>
    ''' DataMember carries no Name or Order. The element name is therefore the property name, and
    ''' elements are written in ordinal order of those names, so renaming a property changes the
    ''' wire contract. The deserializer fills this member through the setter, so the change check
    ''' and notification also run while a message is read.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AccountType_EnumString() As String
        Get
            ' The serializer reads this getter when writing, so whatever the field holds, Nothing
            ' included, is what goes on the wire. No default is filled in.
            Return Me.AccountType_EnumStringField
        End Get
        Set(ByVal value As String)
            ' Strings are compared by reference, not by content. A different instance holding the
            ' same text counts as a change: it is stored and notified. Assigning the stored
            ' instance again does nothing, and so does assigning Nothing over Nothing. Every
            ' String member works this way.
            If (Object.ReferenceEquals(Me.AccountType_EnumStringField, value) <> True) Then
                ' The field is written before the notification, so a handler that reads the
                ' property back sees the new value.
                Me.AccountType_EnumStringField = value
                ' The string must match the property name exactly. A rename that misses this
                ' literal leaves listeners watching a name that no longer exists.
                Me.RaisePropertyChanged("AccountType_EnumString")
            End If
        End Set
    End Property

    ''' <summary>
    ''' AdditionalData is written right after AccountType_EnumString because at the second character
    ''' 'c' (99) sorts before 'd' (100). Members of the base DataObject, if it declares any, come
    ''' before all members of this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AdditionalData() As String
        Get
            ' Returns the stored reference as it is. String is immutable, so callers cannot change
            ' the field through the returned value.
            Return Me.AdditionalDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.AdditionalDataField, value) <> True) Then
                Me.AdditionalDataField = value
                ' If a handler assigns the same instance again, the check above now matches the
                ' updated field, so the nested call raises nothing.
                Me.RaisePropertyChanged("AdditionalData")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DataMember leaves IsRequired False, so a message without this element still loads and the
    ''' field stays as it was. EmitDefaultValue stays True, so Nothing is written as an explicit nil
    ''' element rather than left out.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AuthCode() As String
        Get
            Return Me.AuthCodeField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.AuthCodeField, value) <> True) Then
                ' The check and this write are separate steps with no lock. Two threads setting
                ' AuthCode at once can both pass the check and both notify, so callers that share
                ' an instance across threads must coordinate.
                Me.AuthCodeField = value
                Me.RaisePropertyChanged("AuthCode")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Boolean and Integer elements are always written, because default values are emitted too.
    ''' False therefore reaches the other side as an explicit value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BalanceAmountReturned() As Boolean
        Get
            Return Me.BalanceAmountReturnedField
        End Get
        Set(ByVal value As Boolean)
            ' Value types are compared with Equals, so assigning the current value raises nothing.
            ' A message that carries the default False leaves a new object silent too.
            If (Me.BalanceAmountReturnedField.Equals(value) <> True) Then
                Me.BalanceAmountReturnedField = value
                ' Raised only on a real change. Flipping False to True and back raises two
                ' notifications and leaves the field where it began.
                Me.RaisePropertyChanged("BalanceAmountReturned")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property BatchErrorRawData() As String
        Get
            Return Me.BatchErrorRawDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.BatchErrorRawDataField, value) <> True) Then
                Me.BatchErrorRawDataField = value
                Me.RaisePropertyChanged("BatchErrorRawData")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CanBeSanitizedEarly() As Boolean
        Get
            Return Me.CanBeSanitizedEarlyField
        End Get
        Set(ByVal value As Boolean)
            If (Me.CanBeSanitizedEarlyField.Equals(value) <> True) Then
                Me.CanBeSanitizedEarlyField = value
                Me.RaisePropertyChanged("CanBeSanitizedEarly")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CardMember sorts before CardTransactionType_String because 'M' (77) precedes 'T' (84) after
    ''' the shared prefix.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CardMember() As String
        Get
            Return Me.CardMemberField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.CardMemberField, value) <> True) Then
                Me.CardMemberField = value
                Me.RaisePropertyChanged("CardMember")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CardTransactionType_String precedes CardTransactionVerb_String. The names match for fifteen
    ''' characters, and then 'T' (84) sorts before 'V' (86).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CardTransactionType_String() As String
        Get
            Return Me.CardTransactionType_StringField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.CardTransactionType_StringField, value) <> True) Then
                Me.CardTransactionType_StringField = value
                ' Handlers see the new text already stored. CardTransactionVerb_String is
                ' untouched by this change.
                Me.RaisePropertyChanged("CardTransactionType_String")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CardTransactionVerb_String() As String
        Get
            Return Me.CardTransactionVerb_StringField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.CardTransactionVerb_StringField, value) <> True) Then
                Me.CardTransactionVerb_StringField = value
                Me.RaisePropertyChanged("CardTransactionVerb_String")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ConnectDuration precedes ConnectSuccess because 'D' (68) sorts before 'S' (83).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ConnectDuration() As Integer
        Get
            Return Me.ConnectDurationField
        End Get
        Set(ByVal value As Integer)
            ' Going from 0 to 250 notifies once. Assigning 250 again compares equal and does
            ' nothing.
            If (Me.ConnectDurationField.Equals(value) <> True) Then
                Me.ConnectDurationField = value
                Me.RaisePropertyChanged("ConnectDuration")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ConnectSuccess() As Boolean
        Get
            Return Me.ConnectSuccessField
        End Get
        Set(ByVal value As Boolean)
            If (Me.ConnectSuccessField.Equals(value) <> True) Then
                Me.ConnectSuccessField = value
                Me.RaisePropertyChanged("ConnectSuccess")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CreditCardType follows ConnectSuccess ('o' 111 before 'r' 114) and precedes Currency ('r'
    ''' 114 before 'u' 117).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CreditCardType() As lanvaVex.VC.CardCardType
        Get
            Return Me.CreditCardTypeField
        End Get
        Set(ByVal value As lanvaVex.VC.CardCardType)
            ' Compared with Equals, so assigning an equal value is silent.
            If (Me.CreditCardTypeField.Equals(value) <> True) Then
                Me.CreditCardTypeField = value
                Me.RaisePropertyChanged("CreditCardType")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Currency() As String
        Get
            Return Me.CurrencyField
        End Get
        Set(ByVal value As String)
            ' Assigning the literal "USD" twice is silent, because equal literals share one
            ' interned instance. The same letters built at run time, for example by String.Copy,
            ' form a new instance and do notify.
            If (Object.ReferenceEquals(Me.CurrencyField, value) <> True) Then
                Me.CurrencyField = value
                Me.RaisePropertyChanged("Currency")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DBTransID sorts before Deleted because ordinal order compares character codes, and uppercase
    ''' 'B' (66) precedes lowercase 'e' (101).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DBTransID() As Integer
        Get
            Return Me.DBTransIDField
        End Get
        Set(ByVal value As Integer)
            If (Me.DBTransIDField.Equals(value) <> True) Then
                Me.DBTransIDField = value
                Me.RaisePropertyChanged("DBTransID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date elements are written even at Date.MinValue, since default values are emitted. The
    ''' receiver gets an explicit minimum date rather than a missing element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Deleted() As Date
        Get
            Return Me.DeletedField
        End Get
        Set(ByVal value As Date)
            ' DateTime.Equals compares ticks only and ignores Kind. Assigning the same tick count
            ' with Utc in place of Local counts as no change, and the stored Kind stays as it was.
            ' The same holds for Initiated and Settled.
            If (Me.DeletedField.Equals(value) <> True) Then
                Me.DeletedField = value
                Me.RaisePropertyChanged("Deleted")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DisplayFooterMessage() As String
        Get
            Return Me.DisplayFooterMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.DisplayFooterMessageField, value) <> True) Then
                Me.DisplayFooterMessageField = value
                Me.RaisePropertyChanged("DisplayFooterMessage")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The EX members sort after DisplayFooterMessage ('D' before 'E'). They also sort before
    ''' ErrorMessage, because at the second character uppercase 'X' (88) precedes lowercase 'r'
    ''' (114).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXMessage() As String
        Get
            Return Me.EXMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXMessageField, value) <> True) Then
                Me.EXMessageField = value
                Me.RaisePropertyChanged("EXMessage")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EXReferenceNumber follows EXMessage because 'M' (77) sorts before 'R' (82).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXReferenceNumber() As String
        Get
            Return Me.EXReferenceNumberField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXReferenceNumberField, value) <> True) Then
                Me.EXReferenceNumberField = value
                Me.RaisePropertyChanged("EXReferenceNumber")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EXRequestData precedes EXResponseData. The names match through "EXRe", and then 'q' (113)
    ''' comes before 's' (115).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXRequestData() As String
        Get
            Return Me.EXRequestDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXRequestDataField, value) <> True) Then
                Me.EXRequestDataField = value
                Me.RaisePropertyChanged("EXRequestData")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXResponseData() As String
        Get
            Return Me.EXResponseDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXResponseDataField, value) <> True) Then
                Me.EXResponseDataField = value
                Me.RaisePropertyChanged("EXResponseData")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EXResponseWarnings follows EXResponseData because, after the shared prefix, 'D' (68)
    ''' precedes 'W' (87).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXResponseWarnings() As String
        Get
            Return Me.EXResponseWarningsField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXResponseWarningsField, value) <> True) Then
                Me.EXResponseWarningsField = value
                Me.RaisePropertyChanged("EXResponseWarnings")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EXTransactionID is the last of the EX members, since 'T' (84) follows 'R' (82) at the third
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EXTransactionID() As String
        Get
            Return Me.EXTransactionIDField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EXTransactionIDField, value) <> True) Then
                Me.EXTransactionIDField = value
                Me.RaisePropertyChanged("EXTransactionID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ErrorMessage() As String
        Get
            Return Me.ErrorMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> True) Then
                Me.ErrorMessageField = value
                Me.RaisePropertyChanged("ErrorMessage")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ExtraReceiptData follows ErrorMessage because 'r' (114) precedes 'x' (120) at the second
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ExtraReceiptData() As String
        Get
            Return Me.ExtraReceiptDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ExtraReceiptDataField, value) <> True) Then
                Me.ExtraReceiptDataField = value
                Me.RaisePropertyChanged("ExtraReceiptData")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ForceDuplicate() As Boolean
        Get
            Return Me.ForceDuplicateField
        End Get
        Set(ByVal value As Boolean)
            If (Me.ForceDuplicateField.Equals(value) <> True) Then
                Me.ForceDuplicateField = value
                Me.RaisePropertyChanged("ForceDuplicate")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property HandledByAddIn() As Boolean
        Get
            Return Me.HandledByAddInField
        End Get
        Set(ByVal value As Boolean)
            If (Me.HandledByAddInField.Equals(value) <> True) Then
                Me.HandledByAddInField = value
                Me.RaisePropertyChanged("HandledByAddIn")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Initiated precedes every Is member, since 'n' (110) sorts before 's' (115) at the second
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Initiated() As Date
        Get
            Return Me.InitiatedField
        End Get
        Set(ByVal value As Date)
            If (Me.InitiatedField.Equals(value) <> True) Then
                ' Two dates that differ by a single tick count as different. A time recomputed
                ' with a tiny drift therefore notifies each time.
                Me.InitiatedField = value
                Me.RaisePropertyChanged("Initiated")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsBarTab, IsForced, IsPartialApproval, IsSettleImmediate and IsVoiceAuthorized are written
    ''' in that order, decided by their third letters B, F, P, S and V.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsBarTab() As Boolean
        Get
            Return Me.IsBarTabField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsBarTabField.Equals(value) <> True) Then
                Me.IsBarTabField = value
                Me.RaisePropertyChanged("IsBarTab")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsForced() As Boolean
        Get
            Return Me.IsForcedField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsForcedField.Equals(value) <> True) Then
                ' Setting IsForced True and then False raises two notifications, and the field
                ' ends where it started.
                Me.IsForcedField = value
                Me.RaisePropertyChanged("IsForced")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsPartialApproval() As Boolean
        Get
            Return Me.IsPartialApprovalField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsPartialApprovalField.Equals(value) <> True) Then
                Me.IsPartialApprovalField = value
                Me.RaisePropertyChanged("IsPartialApproval")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsSettleImmediate() As Boolean
        Get
            Return Me.IsSettleImmediateField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsSettleImmediateField.Equals(value) <> True) Then
                Me.IsSettleImmediateField = value
                Me.RaisePropertyChanged("IsSettleImmediate")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsVoiceAuthorized() As Boolean
        Get
            Return Me.IsVoiceAuthorizedField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsVoiceAuthorizedField.Equals(value) <> True) Then
                Me.IsVoiceAuthorizedField = value
                Me.RaisePropertyChanged("IsVoiceAuthorized")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NotReallyCredit sits between IsVoiceAuthorized and PreauthExpansionFactor in the element
    ''' order ('I' 73, 'N' 78, 'P' 80).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NotReallyCredit() As Boolean
        Get
            Return Me.NotReallyCreditField
        End Get
        Set(ByVal value As Boolean)
            If (Me.NotReallyCreditField.Equals(value) <> True) Then
                Me.NotReallyCreditField = value
                Me.RaisePropertyChanged("NotReallyCredit")
            End If
        End Set
    End Property

    ''' <summary>
    ''' PreauthExpansionFactor precedes PreauthId because, after "Preauth", 'E' (69) sorts before
    ''' 'I' (73).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreauthExpansionFactor() As Single
        Get
            ' Returns 0 when never set. Nothing here substitutes any other value.
            Return Me.PreauthExpansionFactorField
        End Get
        Set(ByVal value As Single)
            ' Single.Equals treats NaN as equal to NaN and 0 as equal to -0. Assigning NaN over
            ' NaN, or -0 over 0, is silent and keeps the value already stored.
            If (Me.PreauthExpansionFactorField.Equals(value) <> True) Then
                ' Any Single is stored, including negative values and infinity, with no range
                ' check. Even a tiny difference produced by rounding still counts as a change.
                Me.PreauthExpansionFactorField = value
                Me.RaisePropertyChanged("PreauthExpansionFactor")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreauthId() As Integer
        Get
            Return Me.PreauthIdField
        End Get
        Set(ByVal value As Integer)
            ' Going from 0 to a new id notifies once. Assigning 0 back notifies again and leaves
            ' the object reading as if no id were set.
            If (Me.PreauthIdField.Equals(value) <> True) Then
                Me.PreauthIdField = value
                Me.RaisePropertyChanged("PreauthId")
            End If
        End Set
    End Property

    ''' <summary>
    ''' RefNum precedes ResponseBalanceAmount because, after "Re", 'f' (102) sorts before 's' (115).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RefNum() As String
        Get
            Return Me.RefNumField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.RefNumField, value) <> True) Then
                Me.RefNumField = value
                Me.RaisePropertyChanged("RefNum")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResponseBalanceAmount() As Decimal
        Get
            Return Me.ResponseBalanceAmountField
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Equals ignores scale. With 1.0 stored, assigning 1.00 counts as no change,
            ' so the field keeps 1.0 with its scale and no notification is raised. The same holds
            ' for every Decimal member.
            If (Me.ResponseBalanceAmountField.Equals(value) <> True) Then
                ' The stored Decimal keeps the scale of the value that caused the change.
                ' Assigning 5.00 over 4 stores 5.00 with two decimal places.
                Me.ResponseBalanceAmountField = value
                Me.RaisePropertyChanged("ResponseBalanceAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ResponseRawData follows ResponseBalanceAmount because, after "Response", 'B' (66) precedes
    ''' 'R' (82).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResponseRawData() As String
        Get
            Return Me.ResponseRawDataField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ResponseRawDataField, value) <> True) Then
                Me.ResponseRawDataField = value
                Me.RaisePropertyChanged("ResponseRawData")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ResultCode, ResultMessage and Result_String are written in that order. 'C' (67) and 'M' (77)
    ''' sort before '_' (95), which sorts after every uppercase letter.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResultCode() As String
        Get
            Return Me.ResultCodeField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ResultCodeField, value) <> True) Then
                Me.ResultCodeField = value
                Me.RaisePropertyChanged("ResultCode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResultMessage() As String
        Get
            Return Me.ResultMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ResultMessageField, value) <> True) Then
                Me.ResultMessageField = value
                Me.RaisePropertyChanged("ResultMessage")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Result_String() As String
        Get
            Return Me.Result_StringField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.Result_StringField, value) <> True) Then
                Me.Result_StringField = value
                Me.RaisePropertyChanged("Result_String")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SequenceNumber() As String
        Get
            Return Me.SequenceNumberField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.SequenceNumberField, value) <> True) Then
                Me.SequenceNumberField = value
                Me.RaisePropertyChanged("SequenceNumber")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SettingsName precedes Settled because, after "Sett", 'i' (105) sorts before 'l' (108).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SettingsName() As String
        Get
            Return Me.SettingsNameField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.SettingsNameField, value) <> True) Then
                Me.SettingsNameField = value
                Me.RaisePropertyChanged("SettingsName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Settled is written before SettledBatchID and SettledBatchName, because a name that is a
    ''' prefix of another sorts first.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Settled() As Date
        Get
            Return Me.SettledField
        End Get
        Set(ByVal value As Date)
            If (Me.SettledField.Equals(value) <> True) Then
                Me.SettledField = value
                Me.RaisePropertyChanged("Settled")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SettledBatchID() As Integer
        Get
            Return Me.SettledBatchIDField
        End Get
        Set(ByVal value As Integer)
            ' On a new object the field already holds 0, so assigning 0 is silent and no listener
            ' hears of it.
            If (Me.SettledBatchIDField.Equals(value) <> True) Then
                Me.SettledBatchIDField = value
                Me.RaisePropertyChanged("SettledBatchID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SettledBatchID precedes SettledBatchName because 'I' (73) sorts before 'N' (78).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SettledBatchName() As String
        Get
            Return Me.SettledBatchNameField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.SettledBatchNameField, value) <> True) Then
                Me.SettledBatchNameField = value
                Me.RaisePropertyChanged("SettledBatchName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SourceTenderTypeName follows SettledBatchName ('e' 101 before 'o' 111) and precedes
    ''' Status_EnumString ('o' 111 before 't' 116).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SourceTenderTypeName() As String
        Get
            Return Me.SourceTenderTypeNameField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.SourceTenderTypeNameField, value) <> True) Then
                Me.SourceTenderTypeNameField = value
                Me.RaisePropertyChanged("SourceTenderTypeName")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Status_EnumString() As String
        Get
            Return Me.Status_EnumStringField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.Status_EnumStringField, value) <> True) Then
                Me.Status_EnumStringField = value
                Me.RaisePropertyChanged("Status_EnumString")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Surcharges follows Status_EnumString because 't' (116) precedes 'u' (117) at the third
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Surcharges() As lanvaVex.VC.SurchargeCollection
        Get
            ' Returns the live collection, not a copy. Items changed through it become part of
            ' what this object serializes next.
            Return Me.SurchargesField
        End Get
        Set(ByVal value As lanvaVex.VC.SurchargeCollection)
            ' Replacing the collection with another instance notifies. Adding to or removing from
            ' the current collection does not pass through this setter, so nothing is raised here.
            If (Object.ReferenceEquals(Me.SurchargesField, value) <> True) Then
                ' After the swap, changes made to the old collection no longer show up through
                ' this property.
                Me.SurchargesField = value
                Me.RaisePropertyChanged("Surcharges")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TicketId precedes every Transaction member, because 'i' (105) sorts before 'r' (114) at the
    ''' second character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TicketId() As Integer
        Get
            Return Me.TicketIdField
        End Get
        Set(ByVal value As Integer)
            If (Me.TicketIdField.Equals(value) <> True) Then
                Me.TicketIdField = value
                Me.RaisePropertyChanged("TicketId")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Transaction members are written in the order Amount, AuthAmount, ChangeDue, FinalAmount,
    ''' Provider, SalesTaxAmount, TipAmount and UserID, the ordinal order of their suffixes.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionAmount() As Decimal
        Get
            ' Returns the stored amount without rounding. Callers see the scale set by the last
            ' change.
            Return Me.TransactionAmountField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is stored as given, with no sign, range or rounding check. No amount in
            ' this class is recomputed from another, so tip, tax, auth, final and change due are
            ' each set independently.
            If (Me.TransactionAmountField.Equals(value) <> True) Then
                Me.TransactionAmountField = value
                Me.RaisePropertyChanged("TransactionAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionAuthAmount() As Decimal
        Get
            Return Me.TransactionAuthAmountField
        End Get
        Set(ByVal value As Decimal)
            If (Me.TransactionAuthAmountField.Equals(value) <> True) Then
                Me.TransactionAuthAmountField = value
                Me.RaisePropertyChanged("TransactionAuthAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionChangeDue() As Decimal
        Get
            Return Me.TransactionChangeDueField
        End Get
        Set(ByVal value As Decimal)
            If (Me.TransactionChangeDueField.Equals(value) <> True) Then
                Me.TransactionChangeDueField = value
                Me.RaisePropertyChanged("TransactionChangeDue")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionFinalAmount() As Decimal
        Get
            Return Me.TransactionFinalAmountField
        End Get
        Set(ByVal value As Decimal)
            If (Me.TransactionFinalAmountField.Equals(value) <> True) Then
                Me.TransactionFinalAmountField = value
                Me.RaisePropertyChanged("TransactionFinalAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TransactionProvider is a text element placed between TransactionFinalAmount and
    ''' TransactionSalesTaxAmount in the wire order.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionProvider() As String
        Get
            Return Me.TransactionProviderField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.TransactionProviderField, value) <> True) Then
                Me.TransactionProviderField = value
                Me.RaisePropertyChanged("TransactionProvider")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionSalesTaxAmount() As Decimal
        Get
            Return Me.TransactionSalesTaxAmountField
        End Get
        Set(ByVal value As Decimal)
            If (Me.TransactionSalesTaxAmountField.Equals(value) <> True) Then
                Me.TransactionSalesTaxAmountField = value
                Me.RaisePropertyChanged("TransactionSalesTaxAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionTipAmount() As Decimal
        Get
            Return Me.TransactionTipAmountField
        End Get
        Set(ByVal value As Decimal)
            If (Me.TransactionTipAmountField.Equals(value) <> True) Then
                Me.TransactionTipAmountField = value
                Me.RaisePropertyChanged("TransactionTipAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TransactionUserID is the final element of this class, since its 'U' (85) follows the 'T'
    ''' (84) of TransactionTipAmount.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionUserID() As Integer
        Get
            Return Me.TransactionUserIDField
        End Get
        Set(ByVal value As Integer)
            If (Me.TransactionUserIDField.Equals(value) <> True) Then
                Me.TransactionUserIDField = value
                Me.RaisePropertyChanged("TransactionUserID")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Data contract for the outcome of a payment, exchanged under the contract name and namespace
''' given here. The other side matches elements by these strings, so changing either one breaks the
''' exchange. As in CardTransaction, every member is optional, is written under its property name in
''' ordinal order, and notifies only when its setter sees a change.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.Runtime.Serialization.DataContractAttribute(Name:="TransactionResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"), _
CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class TransactionResponse
    Inherits lanvaVex.VC.DataObject

    ''' <summary>
    ''' Nothing until assigned or received, so a response can carry no transaction at all.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ActualTransactionField As lanvaVex.VC.CardTransaction

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AdditionalDataField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AuthCodeField As String

    ''' <summary>
    ''' Independent of the nested transaction's ResponseBalanceAmount. No member copies one into the
    ''' other.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private BalanceField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChangeDueField As Decimal

    ''' <summary>
    ''' Stored as given. Nothing here formats or shortens this text.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DisplayCardNumberField As String

    ''' <summary>
    ''' Starts at the default of TransactionFailureReason, both on a new object and when the element
    ''' is missing, whatever Success holds.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FailureReasonField As lanvaVex.VC.TransactionFailureReason

    ''' <summary>
    ''' Independent of FailureReason. Setting one leaves the other unchanged.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private GcResultDetailField As lanvaVex.VC.GiftCardFailure

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsBalancePresentField As Boolean

    ''' <summary>
    ''' Decimal defaults to 0, so a missing element reads as a zero payment.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private PaymentAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResponseWarningField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ResponseWarningPresentField As Boolean

    ''' <summary>
    ''' Not derived from FailureReason, GcResultDetail or the nested transaction. Success can be
    ''' True alongside any FailureReason value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SuccessField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TipAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionIDField As Integer

    ''' <summary>
    ''' The lower-case name is the exact element name on the wire. It sorts after every upper-case
    ''' name in ordinal order, so this member is written last.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private resultDescriptionField As String

    ''' <summary>
    ''' ActualTransaction is the first element of this class, since 'c' (99) precedes the 'd' (100)
    ''' of AdditionalData. The nested CardTransaction is written in full, with its own element order
    ''' inside it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ActualTransaction() As lanvaVex.VC.CardTransaction
        Get
            ' Returns the same instance the response holds, so changes made through it alter what
            ' this response serializes.
            Return Me.ActualTransactionField
        End Get
        Set(ByVal value As lanvaVex.VC.CardTransaction)
            ' Only replacing the CardTransaction instance notifies here. Edits made inside the
            ' current instance raise notifications on that object, not on this response.
            If (Object.ReferenceEquals(Me.ActualTransactionField, value) <> True) Then
                ' The response keeps the reference it was given, so the caller that assigned the
                ' instance shares it with this response.
                Me.ActualTransactionField = value
                ' Handlers attached to this response hear only about the swap. Nothing here
                ' subscribes them to the new transaction's own notifications.
                Me.RaisePropertyChanged("ActualTransaction")
            End If
        End Set
    End Property

    ''' <summary>
    ''' AdditionalData precedes AuthCode because 'd' (100) sorts before 'u' (117) at the second
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AdditionalData() As String
        Get
            Return Me.AdditionalDataField
        End Get
        Set(ByVal value As String)
            ' Separate from CardTransaction.AdditionalData. Setting one never changes the other.
            If (Object.ReferenceEquals(Me.AdditionalDataField, value) <> True) Then
                Me.AdditionalDataField = value
                Me.RaisePropertyChanged("AdditionalData")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AuthCode() As String
        Get
            Return Me.AuthCodeField
        End Get
        Set(ByVal value As String)
            ' Separate from CardTransaction.AuthCode. Setting one never changes the other.
            If (Object.ReferenceEquals(Me.AuthCodeField, value) <> True) Then
                Me.AuthCodeField = value
                Me.RaisePropertyChanged("AuthCode")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Balance is written after AuthCode and before ChangeDue ('A' 65, 'B' 66, 'C' 67).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Balance() As Decimal
        Get
            ' Returns the stored value even when IsBalancePresent is False, because the getter
            ' does not consult the flag.
            Return Me.BalanceField
        End Get
        Set(ByVal value As Decimal)
            If (Me.BalanceField.Equals(value) <> True) Then
                Me.BalanceField = value
                Me.RaisePropertyChanged("Balance")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChangeDue() As Decimal
        Get
            Return Me.ChangeDueField
        End Get
        Set(ByVal value As Decimal)
            ' Separate from CardTransaction.TransactionChangeDue and not kept in step with it.
            If (Me.ChangeDueField.Equals(value) <> True) Then
                Me.ChangeDueField = value
                Me.RaisePropertyChanged("ChangeDue")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DisplayCardNumber() As String
        Get
            Return Me.DisplayCardNumberField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.DisplayCardNumberField, value) <> True) Then
                Me.DisplayCardNumberField = value
                Me.RaisePropertyChanged("DisplayCardNumber")
            End If
        End Set
    End Property

    ''' <summary>
    ''' FailureReason is written after DisplayCardNumber and before GcResultDetail ('D' 68, 'F' 70,
    ''' 'G' 71).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FailureReason() As lanvaVex.VC.TransactionFailureReason
        Get
            Return Me.FailureReasonField
        End Get
        Set(ByVal value As lanvaVex.VC.TransactionFailureReason)
            ' Compared with Equals, unlike GcResultDetail, which is compared by reference.
            If (Me.FailureReasonField.Equals(value) <> True) Then
                Me.FailureReasonField = value
                Me.RaisePropertyChanged("FailureReason")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GcResultDetail() As lanvaVex.VC.GiftCardFailure
        Get
            Return Me.GcResultDetailField
        End Get
        Set(ByVal value As lanvaVex.VC.GiftCardFailure)
            ' Compared with ReferenceEquals like the String members, not with Equals as
            ' FailureReason is. A separate object with equal contents therefore counts as a change
            ' and raises a notification.
            If (Object.ReferenceEquals(Me.GcResultDetailField, value) <> True) Then
                Me.GcResultDetailField = value
                Me.RaisePropertyChanged("GcResultDetail")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsBalancePresent precedes PaymentAmount because 'I' (73) sorts before 'P' (80).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsBalancePresent() As Boolean
        Get
            Return Me.IsBalancePresentField
        End Get
        Set(ByVal value As Boolean)
            ' Not linked to Balance in any way. Setting either one leaves the other unchanged, and
            ' a Balance missing from the message reads as 0, the same as a zero balance.
            If (Me.IsBalancePresentField.Equals(value) <> True) Then
                Me.IsBalancePresentField = value
                Me.RaisePropertyChanged("IsBalancePresent")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PaymentAmount() As Decimal
        Get
            Return Me.PaymentAmountField
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given with no check against TipAmount, ChangeDue or the nested
            ' transaction's amounts.
            If (Me.PaymentAmountField.Equals(value) <> True) Then
                Me.PaymentAmountField = value
                Me.RaisePropertyChanged("PaymentAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ResponseWarning is written before ResponseWarningPresent, because a name that is a prefix of
    ''' another sorts first.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResponseWarning() As String
        Get
            ' Returns the text whether or not ResponseWarningPresent is True, because the getter
            ' does not check the flag.
            Return Me.ResponseWarningField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ResponseWarningField, value) <> True) Then
                Me.ResponseWarningField = value
                ' This raises nothing for ResponseWarningPresent, so listeners watching the flag
                ' hear nothing when only the text changes.
                Me.RaisePropertyChanged("ResponseWarning")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ResponseWarningPresent() As Boolean
        Get
            Return Me.ResponseWarningPresentField
        End Get
        Set(ByVal value As Boolean)
            ' Not linked to ResponseWarning. The flag and the text are set separately, and either
            ' can be present without the other.
            If (Me.ResponseWarningPresentField.Equals(value) <> True) Then
                Me.ResponseWarningPresentField = value
                Me.RaisePropertyChanged("ResponseWarningPresent")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Success is written after ResponseWarningPresent and before TipAmount ('R' 82, 'S' 83, 'T'
    ''' 84).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set(ByVal value As Boolean)
            If (Me.SuccessField.Equals(value) <> True) Then
                ' Setting Success to False on a new object is silent, since the field already
                ' holds False.
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TipAmount precedes TransactionID because 'i' (105) sorts before 'r' (114) at the second
    ''' character.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TipAmount() As Decimal
        Get
            Return Me.TipAmountField
        End Get
        Set(ByVal value As Decimal)
            ' Separate from CardTransaction.TransactionTipAmount and not kept in step with it.
            If (Me.TipAmountField.Equals(value) <> True) Then
                Me.TipAmountField = value
                Me.RaisePropertyChanged("TipAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionID() As Integer
        Get
            Return Me.TransactionIDField
        End Get
        Set(ByVal value As Integer)
            ' Reads as 0 when the element is missing. This id is separate from the nested
            ' transaction's DBTransID and is not kept in step with it.
            If (Me.TransactionIDField.Equals(value) <> True) Then
                Me.TransactionIDField = value
                Me.RaisePropertyChanged("TransactionID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With an upper-case first letter this element would move from last place to between
    ''' ResponseWarningPresent and Success. After "Res", 'p' (112) sorts before 'u' (117), and 'R'
    ''' (82) sorts before 'S' (83).
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property resultDescription() As String
        Get
            ' Starts as Nothing. Nothing here fills it from Success or FailureReason.
            Return Me.resultDescriptionField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.resultDescriptionField, value) <> True) Then
                Me.resultDescriptionField = value
                Me.RaisePropertyChanged("resultDescription")
            End If
        End Set
    End Property

End Class

End Namespace
