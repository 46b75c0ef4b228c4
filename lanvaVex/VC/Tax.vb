Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace VC
''' <summary>
''' Wire contract "Tax" in the Dalbelio namespace. DataContractSerializer writes and reads only the
''' DataMember properties, under their own names and in ordinal name order. Renaming a property
''' therefore changes the element it maps to and breaks exchange with the service. Serializable
''' separately lets field-based formatters handle the backing fields.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Tax", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
Public Class Tax
    Inherits DataObject
    
    ''' <summary>
    ''' Fields marked OptionalField may be absent from a field-based stream. DataContractSerializer
    ''' runs no constructor, so any optional member missing from a message keeps its zero default:
    ''' False, 0 or Nothing.
    ''' </summary>
    Private ActiveField As Boolean
    
    ''' <summary>
    ''' AddInDataField carries OptionalField and its property is not IsRequired. In this class,
    ''' every field marked OptionalField backs a non-required DataMember, and every unmarked field
    ''' backs a required one, so a new member should keep both markings in step.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AddInDataField As String
    
    ''' <summary>
    ''' Without OptionalField, a field-based stream that lacks AppliesAllField is rejected during
    ''' deserialization rather than defaulted. This matches the IsRequired rule on the AppliesAll
    ''' property.
    ''' </summary>
    Private AppliesAllField As Boolean
    
    Private AppliesGratuityField As Boolean
    
    ''' <summary>
    ''' The two extra header strings are stored independently. Nothing here requires the second line
    ''' to be set when the first is, and either may be Nothing after reading a message that omits
    ''' it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExtraHeaderLineTextField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExtraHeaderLineTwoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExtraHeaderOnGuestChecksField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExtraHeaderOnReceiptsField As Boolean
    
    ''' <summary>
    ''' FlatFeeAmountField and UsesFlatFeeField are separate state. No code in this class clears the
    ''' amount when the flag is turned off, so a stored 5.00 is kept when UsesFlatFee goes from True
    ''' to False.
    ''' </summary>
    Private FlatFeeAmountField As Decimal
    
    Private GratuityAppliesAfterVATField As Boolean
    
    Private HideWhenAllLiquorField As Boolean
    
    ''' <summary>
    ''' IDField is a plain string with no format check. The ID setter stores whatever instance it
    ''' receives, and an empty string counts as a change from Nothing.
    ''' </summary>
    Private IDField As String
    
    Private InclusiveField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsFloridaTaxField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsProRatedInstanceField As Boolean
    
    Private IsVATField As Boolean
    
    ''' <summary>
    ''' LevelField accepts any Integer, negatives included. No bounds are applied when it is set or
    ''' read.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LevelField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MarkCharacterField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MarkItemsField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MarkLegendField As String
    
    Private NonLiquorField As Boolean
    
    Private PerPersonThresholdField As Boolean
    
    ''' <summary>
    ''' PerPersonThresholdAmountField and RCThresholdAmountField back required members, so a valid
    ''' message carries both even when the matching threshold flag is False. A 0 there is then an
    ''' explicit value, not a missing one.
    ''' </summary>
    Private PerPersonThresholdAmountField As Decimal
    
    Private PercentField As Decimal
    
    Private RCThresholdField As Boolean
    
    Private RCThresholdAmountField As Decimal
    
    Private RateNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReasonField As String
    
    ''' <summary>
    ''' RemovedAmountField and TotalAmountField are plain stored values. No code here derives one
    ''' from the other or from Percent, so each holds only what was last set or deserialized.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RemovedAmountField As Decimal
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RoundingTypeField As String
    
    ''' <summary>
    ''' SectionIdsField holds whatever array was last assigned, or Nothing. The class makes no copy,
    ''' so the same array object is shared with every caller that set or read it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SectionIdsField() As Integer
    
    Private ShowActualPriceField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowExtraHeaderLineField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ShowSubtotalLineField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SubtotalLineTextField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TotalAmountField As Decimal
    
    Private UsesFlatFeeField As Boolean
    
    ''' <summary>
    ''' isTicketLevelField is separate from LevelField. The two are stored and announced on their
    ''' own, and nothing here keeps them consistent.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private isTicketLevelField As Boolean
    
    ''' <summary>
    ''' IsRequired means a message with no Active element fails with a SerializationException
    ''' instead of quietly reading as False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Active() As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set
            ' Value-type setters compare with Equals. Assigning the value already held stores
            ' nothing and raises no change notification; only a real change is announced.
            If (Me.ActiveField.Equals(value) <> true) Then
                Me.ActiveField = value
                ' The field is written before RaisePropertyChanged runs, so a handler that reads
                ' the property while reacting to "Active" sees the new value. Swapping these two
                ' lines would hand listeners the old one.
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' AddInData is free-form text and is not parsed here. A message without the element leaves
    ''' Nothing, while an empty element gives an empty string, so the two cases stay
    ''' distinguishable.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AddInData() As String
        Get
            Return Me.AddInDataField
        End Get
        Set
            ' Strings are compared by reference, not by text. A different instance holding the
            ' same characters counts as a change and is stored and announced. Only the identical
            ' instance is ignored.
            If (Object.ReferenceEquals(Me.AddInDataField, value) <> true) Then
                Me.AddInDataField = value
                Me.RaisePropertyChanged("AddInData")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property AppliesAll() As Boolean
        Get
            Return Me.AppliesAllField
        End Get
        Set
            If (Me.AppliesAllField.Equals(value) <> true) Then
                Me.AppliesAllField = value
                Me.RaisePropertyChanged("AppliesAll")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' AppliesGratuity and GratuityAppliesAfterVAT are independent flags. Setting the second while
    ''' the first is False is accepted, and no code here ties their values together.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property AppliesGratuity() As Boolean
        Get
            Return Me.AppliesGratuityField
        End Get
        Set
            If (Me.AppliesGratuityField.Equals(value) <> true) Then
                Me.AppliesGratuityField = value
                Me.RaisePropertyChanged("AppliesGratuity")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExtraHeaderLineText() As String
        Get
            Return Me.ExtraHeaderLineTextField
        End Get
        Set
            ' ReferenceEquals treats two Nothing values as equal, so clearing a header that is
            ' already Nothing raises nothing. Replacing Nothing with an empty string counts as a
            ' change and is announced.
            If (Object.ReferenceEquals(Me.ExtraHeaderLineTextField, value) <> true) Then
                Me.ExtraHeaderLineTextField = value
                Me.RaisePropertyChanged("ExtraHeaderLineText")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExtraHeaderLineTwo() As String
        Get
            Return Me.ExtraHeaderLineTwoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ExtraHeaderLineTwoField, value) <> true) Then
                Me.ExtraHeaderLineTwoField = value
                Me.RaisePropertyChanged("ExtraHeaderLineTwo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ExtraHeaderOnGuestChecks and ExtraHeaderOnReceipts are optional and unrelated to each other,
    ''' so a message carrying neither leaves both False. Neither setter checks that
    ''' ShowExtraHeaderLine or the header text is set.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExtraHeaderOnGuestChecks() As Boolean
        Get
            Return Me.ExtraHeaderOnGuestChecksField
        End Get
        Set
            If (Me.ExtraHeaderOnGuestChecksField.Equals(value) <> true) Then
                Me.ExtraHeaderOnGuestChecksField = value
                Me.RaisePropertyChanged("ExtraHeaderOnGuestChecks")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExtraHeaderOnReceipts() As Boolean
        Get
            Return Me.ExtraHeaderOnReceiptsField
        End Get
        Set
            If (Me.ExtraHeaderOnReceiptsField.Equals(value) <> true) Then
                Me.ExtraHeaderOnReceiptsField = value
                Me.RaisePropertyChanged("ExtraHeaderOnReceipts")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FlatFeeAmount is required even when UsesFlatFee is False, so senders must still supply a
    ''' number for the message to deserialize.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property FlatFeeAmount() As Decimal
        Get
            Return Me.FlatFeeAmountField
        End Get
        Set
            ' Decimal.Equals ignores scale. Setting 2.50 over a stored 2.5 is treated as no
            ' change, so the stored value keeps scale 2.5 and nothing is raised.
            If (Me.FlatFeeAmountField.Equals(value) <> true) Then
                Me.FlatFeeAmountField = value
                Me.RaisePropertyChanged("FlatFeeAmount")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property GratuityAppliesAfterVAT() As Boolean
        Get
            Return Me.GratuityAppliesAfterVATField
        End Get
        Set
            If (Me.GratuityAppliesAfterVATField.Equals(value) <> true) Then
                Me.GratuityAppliesAfterVATField = value
                Me.RaisePropertyChanged("GratuityAppliesAfterVAT")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property HideWhenAllLiquor() As Boolean
        Get
            Return Me.HideWhenAllLiquorField
        End Get
        Set
            If (Me.HideWhenAllLiquorField.Equals(value) <> true) Then
                Me.HideWhenAllLiquorField = value
                Me.RaisePropertyChanged("HideWhenAllLiquor")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsRequired only demands that the element be present. A nil ID element still satisfies it and
    ''' yields Nothing here, so readers cannot assume a non-null ID.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property ID() As String
        Get
            Return Me.IDField
        End Get
        Set
            ' For example, if ID holds "A1", assigning that same String instance does nothing.
            ' Assigning a second "A1" built at run time stores it and raises "ID".
            If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                Me.IDField = value
                ' Each setter passes its property name as a literal. If a property is renamed
                ' without editing this string, the change is announced under the old name.
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Inclusive is a required flag. Changing it does not touch Percent, IsVAT or any amount in
    ''' this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Inclusive() As Boolean
        Get
            Return Me.InclusiveField
        End Get
        Set
            If (Me.InclusiveField.Equals(value) <> true) Then
                Me.InclusiveField = value
                Me.RaisePropertyChanged("Inclusive")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsFloridaTax is optional, so a message without it reads as False. IsProRatedInstance below
    ''' follows the same rule.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsFloridaTax() As Boolean
        Get
            Return Me.IsFloridaTaxField
        End Get
        Set
            If (Me.IsFloridaTaxField.Equals(value) <> true) Then
                Me.IsFloridaTaxField = value
                Me.RaisePropertyChanged("IsFloridaTax")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsProRatedInstance() As Boolean
        Get
            Return Me.IsProRatedInstanceField
        End Get
        Set
            If (Me.IsProRatedInstanceField.Equals(value) <> true) Then
                Me.IsProRatedInstanceField = value
                Me.RaisePropertyChanged("IsProRatedInstance")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsVAT is stored independently of Inclusive and GratuityAppliesAfterVAT. This class does no
    ''' validation across them, so any combination of the three flags is accepted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property IsVAT() As Boolean
        Get
            Return Me.IsVATField
        End Get
        Set
            If (Me.IsVATField.Equals(value) <> true) Then
                Me.IsVATField = value
                Me.RaisePropertyChanged("IsVAT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Optional on the wire. A message without Level leaves 0, which cannot be told apart from an
    ''' explicit 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Level() As Integer
        Get
            Return Me.LevelField
        End Get
        Set
            If (Me.LevelField.Equals(value) <> true) Then
                Me.LevelField = value
                Me.RaisePropertyChanged("Level")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' MarkCharacter is a String, not a Char, and its length is not checked. Multi-character, empty
    ''' or Nothing values are all stored as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MarkCharacter() As String
        Get
            Return Me.MarkCharacterField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MarkCharacterField, value) <> true) Then
                Me.MarkCharacterField = value
                Me.RaisePropertyChanged("MarkCharacter")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' MarkItems, MarkCharacter and MarkLegend are all optional and set separately. Turning
    ''' MarkItems on does not require either string to be present.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MarkItems() As Boolean
        Get
            Return Me.MarkItemsField
        End Get
        Set
            If (Me.MarkItemsField.Equals(value) <> true) Then
                Me.MarkItemsField = value
                Me.RaisePropertyChanged("MarkItems")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MarkLegend() As String
        Get
            Return Me.MarkLegendField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MarkLegendField, value) <> true) Then
                Me.MarkLegendField = value
                Me.RaisePropertyChanged("MarkLegend")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NonLiquor and HideWhenAllLiquor are separate required flags. This class computes nothing
    ''' from them.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property NonLiquor() As Boolean
        Get
            Return Me.NonLiquorField
        End Get
        Set
            If (Me.NonLiquorField.Equals(value) <> true) Then
                Me.NonLiquorField = value
                Me.RaisePropertyChanged("NonLiquor")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PerPersonThreshold switches nothing in this class. Its amount is kept and serialized
    ''' whatever the flag holds.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property PerPersonThreshold() As Boolean
        Get
            Return Me.PerPersonThresholdField
        End Get
        Set
            If (Me.PerPersonThresholdField.Equals(value) <> true) Then
                Me.PerPersonThresholdField = value
                Me.RaisePropertyChanged("PerPersonThreshold")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property PerPersonThresholdAmount() As Decimal
        Get
            Return Me.PerPersonThresholdAmountField
        End Get
        Set
            ' Same scale rule as FlatFeeAmount: 10.0 and 10.00 compare equal, so only a change in
            ' numeric value is stored and announced.
            If (Me.PerPersonThresholdAmountField.Equals(value) <> true) Then
                Me.PerPersonThresholdAmountField = value
                Me.RaisePropertyChanged("PerPersonThresholdAmount")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts any Decimal, including zero and negatives. No range is enforced at this
    ''' level.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Percent() As Decimal
        Get
            Return Me.PercentField
        End Get
        Set
            ' For example, with 8.25 stored, setting 8.250 raises nothing. Setting 8.26 stores it
            ' and raises "Percent", and setting -1 is accepted the same way.
            If (Me.PercentField.Equals(value) <> true) Then
                Me.PercentField = value
                Me.RaisePropertyChanged("Percent")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property RCThreshold() As Boolean
        Get
            Return Me.RCThresholdField
        End Get
        Set
            ' RCThreshold follows the PerPersonThreshold pattern: the flag and its amount are
            ' stored, compared and announced one at a time.
            If (Me.RCThresholdField.Equals(value) <> true) Then
                Me.RCThresholdField = value
                Me.RaisePropertyChanged("RCThreshold")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property RCThresholdAmount() As Decimal
        Get
            Return Me.RCThresholdAmountField
        End Get
        Set
            If (Me.RCThresholdAmountField.Equals(value) <> true) Then
                Me.RCThresholdAmountField = value
                Me.RaisePropertyChanged("RCThresholdAmount")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RateName is required, but as with ID, a nil element still satisfies IsRequired, so it can
    ''' read as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property RateName() As String
        Get
            Return Me.RateNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RateNameField, value) <> true) Then
                Me.RateNameField = value
                Me.RaisePropertyChanged("RateName")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No relation is enforced between Reason and RemovedAmount. Either can be set while the other
    ''' stays at its default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Reason() As String
        Get
            Return Me.ReasonField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ReasonField, value) <> true) Then
                Me.ReasonField = value
                Me.RaisePropertyChanged("Reason")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RemovedAmount() As Decimal
        Get
            Return Me.RemovedAmountField
        End Get
        Set
            ' Optional amount. When absent from a message it reads as 0, the same as an explicit
            ' zero.
            If (Me.RemovedAmountField.Equals(value) <> true) Then
                Me.RemovedAmountField = value
                Me.RaisePropertyChanged("RemovedAmount")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RoundingType is held as text, not an enum, so any string is accepted. Interpreting or
    ''' rejecting unknown values is left to the code that reads it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RoundingType() As String
        Get
            Return Me.RoundingTypeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RoundingTypeField, value) <> true) Then
                Me.RoundingTypeField = value
                Me.RaisePropertyChanged("RoundingType")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SectionIds() As Integer()
        Get
            ' The getter returns the stored array itself. Code that writes into the returned array
            ' changes this object's SectionIds without going through the setter.
            Return Me.SectionIdsField
        End Get
        Set
            ' The array is compared by reference. Changing elements in place raises nothing and is
            ' not seen as a change. Assigning a new array with identical contents is announced.
            ' Assign a fresh array to signal an edit.
            If (Object.ReferenceEquals(Me.SectionIdsField, value) <> true) Then
                ' Assigning Nothing clears the list, and later reads return Nothing rather than an
                ' empty array. On the wire, an empty array and Nothing are written differently.
                Me.SectionIdsField = value
                Me.RaisePropertyChanged("SectionIds")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ShowActualPrice is required, and its default False is still written out, because no member
    ''' here turns off EmitDefaultValue.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property ShowActualPrice() As Boolean
        Get
            Return Me.ShowActualPriceField
        End Get
        Set
            If (Me.ShowActualPriceField.Equals(value) <> true) Then
                Me.ShowActualPriceField = value
                Me.RaisePropertyChanged("ShowActualPrice")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ShowExtraHeaderLine does not check that ExtraHeaderLineText holds anything, so True with
    ''' Nothing as the text is a state this class will store.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowExtraHeaderLine() As Boolean
        Get
            Return Me.ShowExtraHeaderLineField
        End Get
        Set
            If (Me.ShowExtraHeaderLineField.Equals(value) <> true) Then
                Me.ShowExtraHeaderLineField = value
                Me.RaisePropertyChanged("ShowExtraHeaderLine")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ShowSubtotalLine and SubtotalLineText are likewise independent. The setter for one does not
    ''' update the other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ShowSubtotalLine() As Boolean
        Get
            Return Me.ShowSubtotalLineField
        End Get
        Set
            If (Me.ShowSubtotalLineField.Equals(value) <> true) Then
                Me.ShowSubtotalLineField = value
                Me.RaisePropertyChanged("ShowSubtotalLine")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SubtotalLineText() As String
        Get
            Return Me.SubtotalLineTextField
        End Get
        Set
            If (Object.ReferenceEquals(Me.SubtotalLineTextField, value) <> true) Then
                Me.SubtotalLineTextField = value
                Me.RaisePropertyChanged("SubtotalLineText")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TotalAmount() As Decimal
        Get
            Return Me.TotalAmountField
        End Get
        Set
            ' Optional like RemovedAmount. A missing element reads as 0.
            If (Me.TotalAmountField.Equals(value) <> true) Then
                Me.TotalAmountField = value
                Me.RaisePropertyChanged("TotalAmount")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Switching UsesFlatFee does not reset Percent or FlatFeeAmount. Both values stay as stored
    ''' and are still serialized.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property UsesFlatFee() As Boolean
        Get
            Return Me.UsesFlatFeeField
        End Get
        Set
            If (Me.UsesFlatFeeField.Equals(value) <> true) Then
                Me.UsesFlatFeeField = value
                Me.RaisePropertyChanged("UsesFlatFee")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The lower-case name is the wire element name and must stay as written. Ordinal ordering puts
    ''' it after UsesFlatFee, because lower-case letters sort after upper-case ones.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property isTicketLevel() As Boolean
        Get
            Return Me.isTicketLevelField
        End Get
        Set
            If (Me.isTicketLevelField.Equals(value) <> true) Then
                Me.isTicketLevelField = value
                ' The notification name keeps the lower-case first letter, so a case-sensitive
                ' comparison against "IsTicketLevel" will not match it.
                Me.RaisePropertyChanged("isTicketLevel")
            End If
        End Set
    End Property
End Class
End Namespace
