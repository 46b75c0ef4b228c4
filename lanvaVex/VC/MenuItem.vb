' Defines a serializable data contract for a menu item: each value sits in a private backing field
' behind a property whose setter writes the field and then reports the change by name through
' RaisePropertyChanged on the DataObject base. The members fall into two groups. The eighteen
' required ones are declared together at the top without OptionalField and are marked IsRequired.
' The rest are each declared beside their property with OptionalField and marked EmitDefaultValue
' false. No setter in this file reads or updates another member, so properties can be assigned in
' any order, and value types are compared with Equals while strings, collections and objects are
' compared by reference.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

Namespace VC
    
    ''' <summary>
    ''' The explicit DataContract Name and namespace fix the wire identity, so renaming the class
    ''' keeps peers matching, but editing either string breaks them. Serializable also lets
    ''' field-based formatters handle the type, and DebuggerStepThrough makes stepping skip over
    ''' these accessors. DataContractSerializer writes base-class members first, then these in
    ''' ordinal name order, which is the order the properties follow below.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MenuItem", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class MenuItem
        Inherits DataObject
        
        ''' <summary>
        ''' Backing fields for required members start here. The eighteen fields in this block carry
        ''' no OptionalField mark, unlike the fields declared further down, so only the later ones
        ''' are allowed to be absent when a field-based formatter reads an older stream.
        ''' </summary>
        Private ActiveField As Boolean
        
        Private AlwaysShowSpecialRequestField As Boolean
        
        ''' <summary>
        ''' Decimal keeps the scale it was assigned, so 4.50 and 4.5 are stored as different
        ''' representations even though they compare equal in the setter.
        ''' </summary>
        Private CostField As Decimal
        
        Private DefaultQuantityField As Decimal
        
        ''' <summary>
        ''' Description and MenuDescription are two separate required strings; setting one never
        ''' changes the other.
        ''' </summary>
        Private DescriptionField As String
        
        Private DisplayPriceField As Decimal
        
        ''' <summary>
        ''' The identifier is a String, not a number, so its setter uses the reference test that all
        ''' string members here share, not a value comparison.
        ''' </summary>
        Private IDField As String
        
        Private ItemNameField As String
        
        Private MenuDescriptionField As String
        
        Private NoPrintField As Boolean
        
        Private OpenItemField As Boolean
        
        Private PriceField As Decimal
        
        ''' <summary>
        ''' PriceCatIDField and RevenueClassIDField are plain integers; the matching name properties
        ''' further down are stored separately and are not looked up from these numbers.
        ''' </summary>
        Private PriceCatIDField As Integer
        
        Private RevenueClassIDField As Integer
        
        Private SKUField As String
        
        Private SoldByWeightField As Boolean
        
        ''' <summary>
        ''' TareWeightField is held independently of SoldByWeightField; no setter here ties one to
        ''' the other.
        ''' </summary>
        Private TareWeightField As Decimal
        
        Private UsesFixedPriceField As Boolean
        
        '''<summary>
        '''Active
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Active() As Boolean
            Get
                ' Each getter returns its backing field directly with no computation or fallback,
                ' so a member never assigned yields its type default: False, 0, Nothing or the
                ' default Date.
                Return Me.ActiveField
            End Get
            Set
                ' Equals on a Boolean compares values, so assigning the value already held does
                ' nothing. Setting Active to True twice writes and notifies only on the first
                ' assignment.
                If (Me.ActiveField.Equals(value) <> true) Then
                    ' The field is written before the notification so that a listener reading
                    ' Active in response already sees the new value; swapping these two lines
                    ' would hand listeners the old one.
                    Me.ActiveField = value
                    ' The string must match the property name exactly. The compiler does not check
                    ' it, so renaming a property requires the same change here, and DataMember
                    ' derives the wire element name from the property name too.
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter accept a stream that lacks this field,
        ''' leaving it at 0. From here on, each optional field is declared directly above the
        ''' property it backs.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualCourseIDField As Integer
        
        '''<summary>
        '''ActualCourseID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ActualCourseID() As Integer
            Get
                ' The property uses EmitDefaultValue false, so when this holds 0 the element is
                ' left out of the serialized output entirely. A receiver then keeps its own
                ' default of 0, so the value still round-trips even though nothing is sent.
                Return Me.ActualCourseIDField
            End Get
            Set
                ' Integer Equals is a plain value test, so only a different number triggers the
                ' write and the notification.
                If (Me.ActualCourseIDField.Equals(value) <> true) Then
                    Me.ActualCourseIDField = value
                    Me.RaisePropertyChanged("ActualCourseID")
                End If
            End Set
        End Property
        
        '''<summary>
        '''AlwaysShowSpecialRequest
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AlwaysShowSpecialRequest() As Boolean
            Get
                Return Me.AlwaysShowSpecialRequestField
            End Get
            Set
                ' Only a genuine flip between False and True writes the field and raises the
                ' notification.
                If (Me.AlwaysShowSpecialRequestField.Equals(value) <> true) Then
                    Me.AlwaysShowSpecialRequestField = value
                    Me.RaisePropertyChanged("AlwaysShowSpecialRequest")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is held as a single string rather than a collection. Nothing in this file parses
        ''' it, and setting it leaves the Discounts collection untouched, and the reverse.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicableTicketDiscountsStringField As String
        
        '''<summary>
        '''ApplicableTicketDiscountsString
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ApplicableTicketDiscountsString() As String
            Get
                Return Me.ApplicableTicketDiscountsStringField
            End Get
            Set
                ' Strings are compared by reference, not by content. If a different string object
                ' with the same characters is assigned, the test fails, the field is replaced and
                ' a notification fires even though the text is unchanged. Assigning Nothing when
                ' the field is already Nothing matches and is skipped.
                If (Object.ReferenceEquals(Me.ApplicableTicketDiscountsStringField, value) <> true) Then
                    Me.ApplicableTicketDiscountsStringField = value
                    Me.RaisePropertyChanged("ApplicableTicketDiscountsString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicableTicketTaxesStringField As String
        
        '''<summary>
        '''ApplicableTicketTaxesString
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ApplicableTicketTaxesString() As String
            Get
                Return Me.ApplicableTicketTaxesStringField
            End Get
            Set
                ' This is the same reference test: re-assigning the identical string object is
                ' ignored, while an equal-content copy still counts as a change.
                If (Object.ReferenceEquals(Me.ApplicableTicketTaxesStringField, value) <> true) Then
                    Me.ApplicableTicketTaxesStringField = value
                    Me.RaisePropertyChanged("ApplicableTicketTaxesString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is an optional Decimal, so a value of 0 is dropped from serialized output and reads
        ''' back as 0 on the receiving side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AutoGratuityAmountField As Decimal
        
        '''<summary>
        '''AutoGratuityAmount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AutoGratuityAmount() As Decimal
            Get
                Return Me.AutoGratuityAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With 5.00 stored,
                ' assigning 5 is treated as no change, so the field keeps 5.00, trailing zeros
                ' included, in later serialized output.
                If (Me.AutoGratuityAmountField.Equals(value) <> true) Then
                    Me.AutoGratuityAmountField = value
                    Me.RaisePropertyChanged("AutoGratuityAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The collection is held by reference. A caller that adds or removes entries changes this
        ''' same object, and no notification is raised for those edits.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChoiceCatsField As ChoiceCategoryCollection
        
        '''<summary>
        '''ChoiceCats
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ChoiceCats() As ChoiceCategoryCollection
            Get
                Return Me.ChoiceCatsField
            End Get
            Set
                ' Only replacing the instance counts as a change. Assigning the same collection
                ' back after editing it fails the test and is skipped, so announcing edits
                ' requires assigning a different instance.
                If (Object.ReferenceEquals(Me.ChoiceCatsField, value) <> true) Then
                    Me.ChoiceCatsField = value
                    Me.RaisePropertyChanged("ChoiceCats")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChoiceHoldField As Integer
        
        '''<summary>
        '''ChoiceHold
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ChoiceHold() As Integer
            Get
                Return Me.ChoiceHoldField
            End Get
            Set
                If (Me.ChoiceHoldField.Equals(value) <> true) Then
                    Me.ChoiceHoldField = value
                    Me.RaisePropertyChanged("ChoiceHold")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Choices is a collection separate from ChoiceCats; the setters here keep the two
        ''' independent and never link or copy between them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChoicesField As ChoiceCollection
        
        '''<summary>
        '''Choices
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Choices() As ChoiceCollection
            Get
                Return Me.ChoicesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ChoicesField, value) <> true) Then
                    Me.ChoicesField = value
                    Me.RaisePropertyChanged("Choices")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Left unset, this field holds the default Date value, which EmitDefaultValue false keeps
        ''' out of serialized output.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommitTimeField As Date
        
        '''<summary>
        '''CommitTime
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property CommitTime() As Date
            Get
                Return Me.CommitTimeField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Assigning a value with the
                ' same ticks but a different Kind, such as Utc in place of Local, is skipped, and
                ' the stored Kind stays as it was.
                If (Me.CommitTimeField.Equals(value) <> true) Then
                    Me.CommitTimeField = value
                    Me.RaisePropertyChanged("CommitTime")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Cost
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Cost() As Decimal
            Get
                Return Me.CostField
            End Get
            Set
                ' Cost is required, so it is written even when it is 0, unlike the optional
                ' Decimal members, whose zero values are dropped.
                If (Me.CostField.Equals(value) <> true) Then
                    Me.CostField = value
                    Me.RaisePropertyChanged("Cost")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CourseGroupIDField As Integer
        
        '''<summary>
        '''CourseGroupID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property CourseGroupID() As Integer
            Get
                Return Me.CourseGroupIDField
            End Get
            Set
                If (Me.CourseGroupIDField.Equals(value) <> true) Then
                    Me.CourseGroupIDField = value
                    Me.RaisePropertyChanged("CourseGroupID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, False is never written. A receiver therefore cannot tell
        ''' False apart from a sender that omits the member; both read back as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CourseInheritanceOverrideField As Boolean
        
        '''<summary>
        '''CourseInheritanceOverride
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property CourseInheritanceOverride() As Boolean
            Get
                Return Me.CourseInheritanceOverrideField
            End Get
            Set
                If (Me.CourseInheritanceOverrideField.Equals(value) <> true) Then
                    Me.CourseInheritanceOverrideField = value
                    Me.RaisePropertyChanged("CourseInheritanceOverride")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DecimalSplit is a Decimal and FractionSplit further down is a String. Both are stored as
        ''' given, and no setter here converts one into the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DecimalSplitField As Decimal
        
        '''<summary>
        '''DecimalSplit
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DecimalSplit() As Decimal
            Get
                Return Me.DecimalSplitField
            End Get
            Set
                If (Me.DecimalSplitField.Equals(value) <> true) Then
                    Me.DecimalSplitField = value
                    Me.RaisePropertyChanged("DecimalSplit")
                End If
            End Set
        End Property
        
        '''<summary>
        '''DefaultQuantity
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DefaultQuantity() As Decimal
            Get
                Return Me.DefaultQuantityField
            End Get
            Set
                ' DefaultQuantity is required, while Quantity and RealQty are optional. Each is
                ' stored separately, so setting one leaves the others as they were.
                If (Me.DefaultQuantityField.Equals(value) <> true) Then
                    Me.DefaultQuantityField = value
                    Me.RaisePropertyChanged("DefaultQuantity")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Description
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DiscountsField has the same reference semantics as the other collections: edits made
        ''' through the returned object are not announced, only a new instance assigned here is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountsField As DiscountCollection
        
        '''<summary>
        '''Discounts
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Discounts() As DiscountCollection
            Get
                Return Me.DiscountsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DiscountsField, value) <> true) Then
                    Me.DiscountsField = value
                    Me.RaisePropertyChanged("Discounts")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisplayCourseNameField As String
        
        '''<summary>
        '''DisplayCourseName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DisplayCourseName() As String
            Get
                Return Me.DisplayCourseNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DisplayCourseNameField, value) <> true) Then
                    Me.DisplayCourseNameField = value
                    Me.RaisePropertyChanged("DisplayCourseName")
                End If
            End Set
        End Property
        
        '''<summary>
        '''DisplayPrice
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DisplayPrice() As Decimal
            Get
                ' DisplayPrice is stored independently of Price and ExpandedPrice; assigning any
                ' one of them leaves the others unchanged.
                Return Me.DisplayPriceField
            End Get
            Set
                If (Me.DisplayPriceField.Equals(value) <> true) Then
                    Me.DisplayPriceField = value
                    Me.RaisePropertyChanged("DisplayPrice")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EntryDate and EntryDateString are kept separately. Setting the Date does not refresh the
        ''' string, so the two can disagree unless both are assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryDateField As Date
        
        '''<summary>
        '''EntryDate
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property EntryDate() As Date
            Get
                Return Me.EntryDateField
            End Get
            Set
                If (Me.EntryDateField.Equals(value) <> true) Then
                    Me.EntryDateField = value
                    Me.RaisePropertyChanged("EntryDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryDateStringField As String
        
        '''<summary>
        '''EntryDateString
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property EntryDateString() As String
            Get
                Return Me.EntryDateStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EntryDateStringField, value) <> true) Then
                    Me.EntryDateStringField = value
                    Me.RaisePropertyChanged("EntryDateString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpandedPriceField As Decimal
        
        '''<summary>
        '''ExpandedPrice
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ExpandedPrice() As Decimal
            Get
                Return Me.ExpandedPriceField
            End Get
            Set
                If (Me.ExpandedPriceField.Equals(value) <> true) Then
                    Me.ExpandedPriceField = value
                    Me.RaisePropertyChanged("ExpandedPrice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FractionSplitField As String
        
        '''<summary>
        '''FractionSplit
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FractionSplit() As String
            Get
                Return Me.FractionSplitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FractionSplitField, value) <> true) Then
                    Me.FractionSplitField = value
                    Me.RaisePropertyChanged("FractionSplit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FreshThresholdField As Decimal
        
        '''<summary>
        '''FreshThreshold
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FreshThreshold() As Decimal
            Get
                Return Me.FreshThresholdField
            End Get
            Set
                If (Me.FreshThresholdField.Equals(value) <> true) Then
                    Me.FreshThresholdField = value
                    Me.RaisePropertyChanged("FreshThreshold")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The gift card object is held by reference and is unrelated to the ItemIsGiftCard flag in
        ''' these setters; either can be set without the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GiftCardDataField As GiftCard
        
        '''<summary>
        '''GiftCardData
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property GiftCardData() As GiftCard
            Get
                Return Me.GiftCardDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GiftCardDataField, value) <> true) Then
                    Me.GiftCardDataField = value
                    Me.RaisePropertyChanged("GiftCardData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This total is its own stored Decimal. Replacing Taxes or editing its contents does not
        ''' recompute it here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HiddenTaxTotalField As Decimal
        
        '''<summary>
        '''HiddenTaxTotal
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property HiddenTaxTotal() As Decimal
            Get
                Return Me.HiddenTaxTotalField
            End Get
            Set
                If (Me.HiddenTaxTotalField.Equals(value) <> true) Then
                    Me.HiddenTaxTotalField = value
                    Me.RaisePropertyChanged("HiddenTaxTotal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HoldStatusField As Integer
        
        '''<summary>
        '''HoldStatus
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property HoldStatus() As Integer
            Get
                Return Me.HoldStatusField
            End Get
            Set
                If (Me.HoldStatusField.Equals(value) <> true) Then
                    Me.HoldStatusField = value
                    Me.RaisePropertyChanged("HoldStatus")
                End If
            End Set
        End Property
        
        '''<summary>
        '''ID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                ' ID is required, so an incoming message without it fails deserialization. A
                ' Nothing value is still written, as a nil element, rather than omitted.
                Return Me.IDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsLiquorField As Boolean
        
        '''<summary>
        '''IsLiquor
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property IsLiquor() As Boolean
            Get
                Return Me.IsLiquorField
            End Get
            Set
                If (Me.IsLiquorField.Equals(value) <> true) Then
                    Me.IsLiquorField = value
                    Me.RaisePropertyChanged("IsLiquor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemIsGiftCardField As Boolean
        
        '''<summary>
        '''ItemIsGiftCard
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ItemIsGiftCard() As Boolean
            Get
                Return Me.ItemIsGiftCardField
            End Get
            Set
                If (Me.ItemIsGiftCardField.Equals(value) <> true) Then
                    Me.ItemIsGiftCardField = value
                    Me.RaisePropertyChanged("ItemIsGiftCard")
                End If
            End Set
        End Property
        
        '''<summary>
        '''ItemName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ItemName() As String
            Get
                Return Me.ItemNameField
            End Get
            Set
                ' ItemName follows the same rules as ID: it must be present when reading, and it
                ' is written even when Nothing.
                If (Object.ReferenceEquals(Me.ItemNameField, value) <> true) Then
                    Me.ItemNameField = value
                    Me.RaisePropertyChanged("ItemName")
                End If
            End Set
        End Property
        
        '''<summary>
        '''MenuDescription
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MenuDescription() As String
            Get
                Return Me.MenuDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MenuDescriptionField, value) <> true) Then
                    Me.MenuDescriptionField = value
                    Me.RaisePropertyChanged("MenuDescription")
                End If
            End Set
        End Property
        
        '''<summary>
        '''NoPrint
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NoPrint() As Boolean
            Get
                Return Me.NoPrintField
            End Get
            Set
                If (Me.NoPrintField.Equals(value) <> true) Then
                    Me.NoPrintField = value
                    Me.RaisePropertyChanged("NoPrint")
                End If
            End Set
        End Property
        
        '''<summary>
        '''OpenItem
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property OpenItem() As Boolean
            Get
                Return Me.OpenItemField
            End Get
            Set
                If (Me.OpenItemField.Equals(value) <> true) Then
                    Me.OpenItemField = value
                    Me.RaisePropertyChanged("OpenItem")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is an optional Date with the same Kind-insensitive comparison described for
        ''' CommitTime, and it is omitted when it holds the default Date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalAddTimeField As Date
        
        '''<summary>
        '''OriginalAddTime
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property OriginalAddTime() As Date
            Get
                Return Me.OriginalAddTimeField
            End Get
            Set
                If (Me.OriginalAddTimeField.Equals(value) <> true) Then
                    Me.OriginalAddTimeField = value
                    Me.RaisePropertyChanged("OriginalAddTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentScreenCatNameField As String
        
        '''<summary>
        '''ParentScreenCatName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ParentScreenCatName() As String
            Get
                Return Me.ParentScreenCatNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ParentScreenCatNameField, value) <> true) Then
                    Me.ParentScreenCatNameField = value
                    Me.RaisePropertyChanged("ParentScreenCatName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PreferredCourseID and ActualCourseID are two independent integers; setting either leaves
        ''' the other unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreferredCourseIDField As Integer
        
        '''<summary>
        '''PreferredCourseID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PreferredCourseID() As Integer
            Get
                Return Me.PreferredCourseIDField
            End Get
            Set
                If (Me.PreferredCourseIDField.Equals(value) <> true) Then
                    Me.PreferredCourseIDField = value
                    Me.RaisePropertyChanged("PreferredCourseID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrepTimeField As Integer
        
        '''<summary>
        '''PrepTime
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PrepTime() As Integer
            Get
                Return Me.PrepTimeField
            End Get
            Set
                If (Me.PrepTimeField.Equals(value) <> true) Then
                    Me.PrepTimeField = value
                    Me.RaisePropertyChanged("PrepTime")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Price
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Price() As Decimal
            Get
                Return Me.PriceField
            End Get
            Set
                ' Assigning Price notifies only for Price. PriceXQuantity, ExpandedPrice and
                ' DisplayPrice are not touched.
                If (Me.PriceField.Equals(value) <> true) Then
                    Me.PriceField = value
                    Me.RaisePropertyChanged("Price")
                End If
            End Set
        End Property
        
        '''<summary>
        '''PriceCatID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PriceCatID() As Integer
            Get
                Return Me.PriceCatIDField
            End Get
            Set
                If (Me.PriceCatIDField.Equals(value) <> true) Then
                    Me.PriceCatIDField = value
                    Me.RaisePropertyChanged("PriceCatID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The name is stored separately from PriceCatID, so changing the ID does not update it;
        ''' the same holds for RevenueClassName and RevenueClassID.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PriceCatNameField As String
        
        '''<summary>
        '''PriceCatName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PriceCatName() As String
            Get
                Return Me.PriceCatNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PriceCatNameField, value) <> true) Then
                    Me.PriceCatNameField = value
                    Me.RaisePropertyChanged("PriceCatName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This value is stored, not calculated. With Price 3 and Quantity 2, PriceXQuantity stays
        ''' at whatever was last assigned, 0 if nothing was, until a caller sets it to 6.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PriceXQuantityField As Decimal
        
        '''<summary>
        '''PriceXQuantity
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PriceXQuantity() As Decimal
            Get
                Return Me.PriceXQuantityField
            End Get
            Set
                If (Me.PriceXQuantityField.Equals(value) <> true) Then
                    Me.PriceXQuantityField = value
                    Me.RaisePropertyChanged("PriceXQuantity")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QuantityField As Decimal
        
        '''<summary>
        '''Quantity
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set
                ' Quantity is an optional Decimal, so 0 is omitted on the wire. DefaultQuantity,
                ' being required, is written even when it is 0.
                If (Me.QuantityField.Equals(value) <> true) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RealQtyField As Decimal
        
        '''<summary>
        '''RealQty
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property RealQty() As Decimal
            Get
                Return Me.RealQtyField
            End Get
            Set
                If (Me.RealQtyField.Equals(value) <> true) Then
                    Me.RealQtyField = value
                    Me.RaisePropertyChanged("RealQty")
                End If
            End Set
        End Property
        
        '''<summary>
        '''RevenueClassID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property RevenueClassID() As Integer
            Get
                Return Me.RevenueClassIDField
            End Get
            Set
                If (Me.RevenueClassIDField.Equals(value) <> true) Then
                    Me.RevenueClassIDField = value
                    Me.RaisePropertyChanged("RevenueClassID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevenueClassNameField As String
        
        '''<summary>
        '''RevenueClassName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property RevenueClassName() As String
            Get
                Return Me.RevenueClassNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RevenueClassNameField, value) <> true) Then
                    Me.RevenueClassNameField = value
                    Me.RaisePropertyChanged("RevenueClassName")
                End If
            End Set
        End Property
        
        '''<summary>
        '''SKU
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SKU() As String
            Get
                Return Me.SKUField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SKUField, value) <> true) Then
                    Me.SKUField = value
                    Me.RaisePropertyChanged("SKU")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is an optional Boolean, so False is not serialized and a receiver reads a missing
        ''' element as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SelectedField As Boolean
        
        '''<summary>
        '''Selected
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Selected() As Boolean
            Get
                Return Me.SelectedField
            End Get
            Set
                If (Me.SelectedField.Equals(value) <> true) Then
                    Me.SelectedField = value
                    Me.RaisePropertyChanged("Selected")
                End If
            End Set
        End Property
        
        '''<summary>
        '''SoldByWeight
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SoldByWeight() As Boolean
            Get
                Return Me.SoldByWeightField
            End Get
            Set
                If (Me.SoldByWeightField.Equals(value) <> true) Then
                    Me.SoldByWeightField = value
                    Me.RaisePropertyChanged("SoldByWeight")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The special-request text is independent of AlwaysShowSpecialRequest; neither setter
        ''' reads or changes the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SpecialRequestField As String
        
        '''<summary>
        '''SpecialRequest
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SpecialRequest() As String
            Get
                Return Me.SpecialRequestField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SpecialRequestField, value) <> true) Then
                    Me.SpecialRequestField = value
                    Me.RaisePropertyChanged("SpecialRequest")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Integer comparison applies, and like the other optional integers, a group of 0 is left
        ''' out of serialized output.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SplitGroupField As Integer
        
        '''<summary>
        '''SplitGroup
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SplitGroup() As Integer
            Get
                Return Me.SplitGroupField
            End Get
            Set
                If (Me.SplitGroupField.Equals(value) <> true) Then
                    Me.SplitGroupField = value
                    Me.RaisePropertyChanged("SplitGroup")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TIIDField As String
        
        '''<summary>
        '''TIID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property TIID() As String
            Get
                Return Me.TIIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TIIDField, value) <> true) Then
                    Me.TIIDField = value
                    Me.RaisePropertyChanged("TIID")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TareWeight
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TareWeight() As Decimal
            Get
                Return Me.TareWeightField
            End Get
            Set
                ' TareWeight is required, so even a 0 tare is written, and incoming data must
                ' include it.
                If (Me.TareWeightField.Equals(value) <> true) Then
                    Me.TareWeightField = value
                    Me.RaisePropertyChanged("TareWeight")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxesField As TaxCollection
        
        '''<summary>
        '''Taxes
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Taxes() As TaxCollection
            Get
                Return Me.TaxesField
            End Get
            Set
                ' Replacing the Taxes collection raises only the Taxes notification.
                ' HiddenTaxTotal and ApplicableTicketTaxesString keep their values.
                If (Object.ReferenceEquals(Me.TaxesField, value) <> true) Then
                    Me.TaxesField = value
                    Me.RaisePropertyChanged("Taxes")
                End If
            End Set
        End Property
        
        '''<summary>
        '''UsesFixedPrice
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UsesFixedPrice() As Boolean
            Get
                Return Me.UsesFixedPriceField
            End Get
            Set
                ' This is the last required member. Together with the others in the top block, it
                ' must appear in incoming data and is written even when False.
                If (Me.UsesFixedPriceField.Equals(value) <> true) Then
                    Me.UsesFixedPriceField = value
                    Me.RaisePropertyChanged("UsesFixedPrice")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The void record is held by reference like the collections, so changing properties on the
        ''' existing VoidInstance does not raise a notification from this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VoidField As VoidInstance
        
        '''<summary>
        '''Void
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property [Void]() As VoidInstance
            Get
                ' The brackets make Void an escaped identifier, and the notification string and
                ' wire element name are still plain Void without brackets.
                Return Me.VoidField
            End Get
            Set
                ' Assigning Nothing when a VoidInstance is held fails the reference test, so the
                ' field is cleared and the change is announced, and the cleared value is then left
                ' out of serialized output.
                If (Object.ReferenceEquals(Me.VoidField, value) <> true) Then
                    Me.VoidField = value
                    Me.RaisePropertyChanged("Void")
                End If
            End Set
        End Property
    End Class
    
End Namespace
