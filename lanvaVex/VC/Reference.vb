' Defines two serializable data contracts: ChoiceCategory, which holds a ChoiceCollection in its
' Choices property, and Choice, which holds a ChoiceCategoryCollection in its ChoiceCategories
' property, so categories and choices can nest inside each other. Every property passes straight
' through to a private backing field. Each setter stores the new value and then calls
' RaisePropertyChanged with the property's own name, but only when the value differs. Members
' marked IsRequired must be present when a message is read. Members marked EmitDefaultValue:=false
' are left out when they hold their type's default, and exactly those members have OptionalField
' backing fields. No property reads or updates another, so they can be set in any order.
Option Strict On
Option Explicit On


Namespace VC
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ChoiceCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ChoiceCategory
        Inherits DataObject
        
        ''' <summary>
        ''' Backing fields without OptionalField pair with IsRequired properties, so a message
        ''' lacking any of them cannot be read into this class; the fields themselves are touched
        ''' only by their properties here.
        ''' </summary>
        Private ActiveField As Boolean
        
        Private AlternateKprintNameField As String
        
        Private BartenderExemptionField As Boolean
        
        ''' <summary>
        ''' This field is never initialised, so a new ChoiceCategory starts at 0, which is
        ''' SameAsParent in the nested QuantityBehavior enum.
        ''' </summary>
        Private CatQuantityBehaviorField As ChoiceCategory.QuantityBehavior
        
        Private CategoryNameField As String
        
        ''' <summary>
        ''' OptionalField lets field-based formatters, used because the class is also marked
        ''' Serializable, accept a stream without this field and leave it at its default; each
        ''' optional field here backs an EmitDefaultValue:=false property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChoicesField As ChoiceCollection
        
        ''' <summary>
        ''' Holds only an ID string; nothing in this class checks that it matches the ID of any
        ''' Choice inside Choices.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DefaultChoiceIDField As String
        
        Private IDField As String
        
        Private InheritPricingField As Boolean
        
        ''' <summary>
        ''' Kept separate from IDField; the two strings are stored and compared independently, and
        ''' neither setter changes the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstanceIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotRealField As Boolean
        
        Private IsOptionalField As Boolean
        
        ''' <summary>
        ''' MinChoiceQtyField and this field accept any Integer, negatives included, and nothing
        ''' here requires the minimum to stay at or below the maximum.
        ''' </summary>
        Private MaxChoiceQtyField As Integer
        
        Private MinChoiceQtyField As Integer
        
        Private MultiSelectField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
        ''' <summary>
        ''' Links to a parent only by string value, not by object reference, so the serialized form
        ''' carries just the text, and resolving it to an object is left to the caller.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentChoiceInstanceIDField As String
        
        Private PrependNameField As Boolean
        
        ''' <summary>
        ''' Both the fixed modifier and the percentage modifier are stored side by side;
        ''' UsesPercentField is a separate flag and this class never combines the three.
        ''' </summary>
        Private PriceModifierField As Decimal
        
        Private PriceModifierPctField As Decimal
        
        Private PrintRedField As Boolean
        
        Private TimidField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UseLargeUIField As Boolean
        
        Private UsesPercentField As Boolean
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Active() As Boolean
            Get
                ' Getters return the field as stored with no computation, so reading any property
                ' has no side effects and raises no notification.
                Return Me.ActiveField
            End Get
            Set
                ' Value-typed setters compare with Equals and assign before raising the notice, so
                ' a handler that reads Active sees the new value; assigning the current value
                ' again raises nothing.
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AlternateKprintName() As String
            Get
                Return Me.AlternateKprintNameField
            End Get
            Set
                ' String setters compare by reference, not text: a runtime-built copy of "Bar"
                ' replacing an existing "Bar" still counts as a change and raises the notice,
                ' while Nothing replacing Nothing raises none.
                If (Object.ReferenceEquals(Me.AlternateKprintNameField, value) <> true) Then
                    Me.AlternateKprintNameField = value
                    Me.RaisePropertyChanged("AlternateKprintName")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property BartenderExemption() As Boolean
            Get
                Return Me.BartenderExemptionField
            End Get
            Set
                If (Me.BartenderExemptionField.Equals(value) <> true) Then
                    Me.BartenderExemptionField = value
                    Me.RaisePropertyChanged("BartenderExemption")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CatQuantityBehavior() As ChoiceCategory.QuantityBehavior
            Get
                ' The enum is serialized under the contract name ChoiceCategory.QuantityBehavior;
                ' its members are SameAsParent = 0, OnePerParent = 1 and MinMax = 2.
                Return Me.CatQuantityBehaviorField
            End Get
            Set
                ' Equals compares the underlying Integer, so CType(3, QuantityBehavior) is stored
                ' and announced like any member, but DataContractSerializer rejects such an
                ' unnamed value when it writes the message.
                If (Me.CatQuantityBehaviorField.Equals(value) <> true) Then
                    Me.CatQuantityBehaviorField = value
                    Me.RaisePropertyChanged("CatQuantityBehavior")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CategoryName() As String
            Get
                Return Me.CategoryNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CategoryNameField, value) <> true) Then
                    Me.CategoryNameField = value
                    Me.RaisePropertyChanged("CategoryName")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Choices() As ChoiceCollection
            Get
                ' Returns the same collection instance that is held, so adding to or removing from
                ' it changes this category without passing through the setter below.
                Return Me.ChoicesField
            End Get
            Set
                ' Only assigning a different collection instance raises the "Choices" notice;
                ' assigning Nothing clears it, and the member is then omitted from the serialized
                ' form.
                If (Object.ReferenceEquals(Me.ChoicesField, value) <> true) Then
                    Me.ChoicesField = value
                    Me.RaisePropertyChanged("Choices")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DefaultChoiceID() As String
            Get
                ' Because EmitDefaultValue is false, a Nothing value is left out of the message
                ' and a reader gets Nothing back because the member is absent.
                Return Me.DefaultChoiceIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DefaultChoiceIDField, value) <> true) Then
                    Me.DefaultChoiceIDField = value
                    Me.RaisePropertyChanged("DefaultChoiceID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property InheritPricing() As Boolean
            Get
                Return Me.InheritPricingField
            End Get
            Set
                If (Me.InheritPricingField.Equals(value) <> true) Then
                    Me.InheritPricingField = value
                    Me.RaisePropertyChanged("InheritPricing")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property InstanceID() As String
            Get
                Return Me.InstanceIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InstanceIDField, value) <> true) Then
                    Me.InstanceIDField = value
                    Me.RaisePropertyChanged("InstanceID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property IsNotReal() As Boolean
            Get
                ' A false value is omitted when serialized and only true is written, so a reader
                ' cannot tell an explicit false from a sender that never set the member.
                Return Me.IsNotRealField
            End Get
            Set
                If (Me.IsNotRealField.Equals(value) <> true) Then
                    Me.IsNotRealField = value
                    Me.RaisePropertyChanged("IsNotReal")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property IsOptional() As Boolean
            Get
                Return Me.IsOptionalField
            End Get
            Set
                If (Me.IsOptionalField.Equals(value) <> true) Then
                    Me.IsOptionalField = value
                    Me.RaisePropertyChanged("IsOptional")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MaxChoiceQty() As Integer
            Get
                ' Equality for Integer is exact, so setting 5 over 5 raises nothing, while any
                ' different value, even one below MinChoiceQty, is stored and announced.
                Return Me.MaxChoiceQtyField
            End Get
            Set
                If (Me.MaxChoiceQtyField.Equals(value) <> true) Then
                    Me.MaxChoiceQtyField = value
                    Me.RaisePropertyChanged("MaxChoiceQty")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MinChoiceQty() As Integer
            Get
                ' Kept independently of MaxChoiceQty; changing one never adjusts or notifies the
                ' other.
                Return Me.MinChoiceQtyField
            End Get
            Set
                If (Me.MinChoiceQtyField.Equals(value) <> true) Then
                    Me.MinChoiceQtyField = value
                    Me.RaisePropertyChanged("MinChoiceQty")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MultiSelect() As Boolean
            Get
                Return Me.MultiSelectField
            End Get
            Set
                If (Me.MultiSelectField.Equals(value) <> true) Then
                    Me.MultiSelectField = value
                    Me.RaisePropertyChanged("MultiSelect")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Ordinal() As Integer
            Get
                ' An Ordinal of 0 is omitted on the wire and comes back as 0 because the member is
                ' missing, so the first position and an unset position look alike.
                Return Me.OrdinalField
            End Get
            Set
                If (Me.OrdinalField.Equals(value) <> true) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ParentChoiceInstanceID() As String
            Get
                Return Me.ParentChoiceInstanceIDField
            End Get
            Set
                ' Reference comparison again, so re-assigning an equal but separately built parent
                ' ID string raises a notice even though the text is the same.
                If (Object.ReferenceEquals(Me.ParentChoiceInstanceIDField, value) <> true) Then
                    Me.ParentChoiceInstanceIDField = value
                    Me.RaisePropertyChanged("ParentChoiceInstanceID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PrependName() As Boolean
            Get
                Return Me.PrependNameField
            End Get
            Set
                If (Me.PrependNameField.Equals(value) <> true) Then
                    Me.PrependNameField = value
                    Me.RaisePropertyChanged("PrependName")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PriceModifier() As Decimal
            Get
                Return Me.PriceModifierField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale: with 1.0 stored,
                ' assigning 1.00 is equal, raises nothing and keeps 1.0, so the stored scale is
                ' whichever value arrived first.
                If (Me.PriceModifierField.Equals(value) <> true) Then
                    Me.PriceModifierField = value
                    Me.RaisePropertyChanged("PriceModifier")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PriceModifierPct() As Decimal
            Get
                Return Me.PriceModifierPctField
            End Get
            Set
                ' Follows the same scale rule as PriceModifier; for example, 10 and 10.000 count
                ' as equal, so the setter leaves the stored value and raises no notice.
                If (Me.PriceModifierPctField.Equals(value) <> true) Then
                    Me.PriceModifierPctField = value
                    Me.RaisePropertyChanged("PriceModifierPct")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PrintRed() As Boolean
            Get
                Return Me.PrintRedField
            End Get
            Set
                If (Me.PrintRedField.Equals(value) <> true) Then
                    Me.PrintRedField = value
                    Me.RaisePropertyChanged("PrintRed")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Timid() As Boolean
            Get
                Return Me.TimidField
            End Get
            Set
                If (Me.TimidField.Equals(value) <> true) Then
                    Me.TimidField = value
                    Me.RaisePropertyChanged("Timid")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property UseLargeUI() As Boolean
            Get
                ' Optional like IsNotReal: only true is written to the message, and a missing
                ' member reads back as false.
                Return Me.UseLargeUIField
            End Get
            Set
                If (Me.UseLargeUIField.Equals(value) <> true) Then
                    Me.UseLargeUIField = value
                    Me.RaisePropertyChanged("UseLargeUI")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UsesPercent() As Boolean
            Get
                Return Me.UsesPercentField
            End Get
            Set
                ' Required even when false, unlike UseLargeUI above, so a message must carry this
                ' flag explicitly to be read.
                If (Me.UsesPercentField.Equals(value) <> true) Then
                    Me.UsesPercentField = value
                    Me.RaisePropertyChanged("UsesPercent")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataContractAttribute(Name:="ChoiceCategory.QuantityBehavior", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Enum QuantityBehavior As Integer
            
            '''<remarks/>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            SameAsParent = 0
            
            '''<remarks/>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            OnePerParent = 1
            
            '''<remarks/>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            MinMax = 2
        End Enum
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Choice", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Partial Public Class Choice
        Inherits DataObject
        
        ''' <summary>
        ''' Choice repeats several ChoiceCategory member names, such as ID, Active, PrintRed,
        ''' UsesPercent and both price modifiers, but the two classes keep separate fields and
        ''' nothing here copies values between them.
        ''' </summary>
        Private ActiveField As Boolean
        
        ''' <summary>
        ''' Stored as sent; nothing in this class derives it from PriceField, PricePerUnitField or
        ''' the modifiers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdjustedPriceField As Decimal
        
        Private ChoiceAlternateKprintNameField As String
        
        ''' <summary>
        ''' Lets a Choice hold categories of its own, which in turn hold choices, giving the nested
        ''' shape described for ChoiceCategory.Choices.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChoiceCategoriesField As ChoiceCategoryCollection
        
        Private ChoiceNameField As String
        
        Private CostField As Decimal
        
        ''' <summary>
        ''' A plain Integer with no range check; 0 is a valid stored value and is always written
        ''' because the property is required.
        ''' </summary>
        Private CourseIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DoNotShowOnTicketField As Boolean
        
        Private IDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotRealField As Boolean
        
        ''' <summary>
        ''' OriginalQuantityField and QuantityField are Decimal, so fractional amounts such as 0.5
        ''' can be stored, and neither setter updates the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalQuantityField As Decimal
        
        ''' <summary>
        ''' Required flag stored on its own; the class never consults it when setting PriceField or
        ''' AdjustedPriceField.
        ''' </summary>
        Private OverrideCategoryPriceField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PriceField As Decimal
        
        Private PriceModifierField As Decimal
        
        Private PriceModifierPctField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PricePerUnitField As Decimal
        
        Private PrintRedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QuantityField As Decimal
        
        Private SKUField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketChoiceIDField As String
        
        ''' <summary>
        ''' A new instance holds Date's default value, Date.MinValue, which is also the value
        ''' omitted on serialization, so an unset time is absent from the message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeAddedField As Date
        
        Private UsesPercentField As Boolean
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AdjustedPrice() As Decimal
            Get
                ' Because EmitDefaultValue is false, an adjusted price of exactly 0 is not written
                ' and reads back as 0 because the member is absent.
                Return Me.AdjustedPriceField
            End Get
            Set
                If (Me.AdjustedPriceField.Equals(value) <> true) Then
                    Me.AdjustedPriceField = value
                    Me.RaisePropertyChanged("AdjustedPrice")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ChoiceAlternateKprintName() As String
            Get
                Return Me.ChoiceAlternateKprintNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ChoiceAlternateKprintNameField, value) <> true) Then
                    Me.ChoiceAlternateKprintNameField = value
                    Me.RaisePropertyChanged("ChoiceAlternateKprintName")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ChoiceCategories() As ChoiceCategoryCollection
            Get
                ' Returns the held collection itself, so edits made through it bypass the setter
                ' and its "ChoiceCategories" notice.
                Return Me.ChoiceCategoriesField
            End Get
            Set
                ' Only replacing the collection with a different instance, or with Nothing, raises
                ' the notice; Nothing is then omitted from the message.
                If (Object.ReferenceEquals(Me.ChoiceCategoriesField, value) <> true) Then
                    Me.ChoiceCategoriesField = value
                    Me.RaisePropertyChanged("ChoiceCategories")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ChoiceName() As String
            Get
                Return Me.ChoiceNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ChoiceNameField, value) <> true) Then
                    Me.ChoiceNameField = value
                    Me.RaisePropertyChanged("ChoiceName")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Cost() As Decimal
            Get
                ' Required, so a cost of 0 is still written explicitly, unlike PriceField, which
                ' drops 0.
                Return Me.CostField
            End Get
            Set
                If (Me.CostField.Equals(value) <> true) Then
                    Me.CostField = value
                    Me.RaisePropertyChanged("Cost")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CourseID() As Integer
            Get
                Return Me.CourseIDField
            End Get
            Set
                If (Me.CourseIDField.Equals(value) <> true) Then
                    Me.CourseIDField = value
                    Me.RaisePropertyChanged("CourseID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DoNotShowOnTicket() As Boolean
            Get
                Return Me.DoNotShowOnTicketField
            End Get
            Set
                If (Me.DoNotShowOnTicketField.Equals(value) <> true) Then
                    Me.DoNotShowOnTicketField = value
                    Me.RaisePropertyChanged("DoNotShowOnTicket")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                ' Compared by reference like the other string properties, so equal text in a new
                ' string instance raises an "ID" notice.
                Return Me.IDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property IsNotReal() As Boolean
            Get
                Return Me.IsNotRealField
            End Get
            Set
                If (Me.IsNotRealField.Equals(value) <> true) Then
                    Me.IsNotRealField = value
                    Me.RaisePropertyChanged("IsNotReal")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property OriginalQuantity() As Decimal
            Get
                ' Setting Quantity later never touches this value, so whatever was stored here
                ' stays until assigned directly.
                Return Me.OriginalQuantityField
            End Get
            Set
                If (Me.OriginalQuantityField.Equals(value) <> true) Then
                    Me.OriginalQuantityField = value
                    Me.RaisePropertyChanged("OriginalQuantity")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property OverrideCategoryPrice() As Boolean
            Get
                Return Me.OverrideCategoryPriceField
            End Get
            Set
                If (Me.OverrideCategoryPriceField.Equals(value) <> true) Then
                    Me.OverrideCategoryPriceField = value
                    Me.RaisePropertyChanged("OverrideCategoryPrice")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Price() As Decimal
            Get
                Return Me.PriceField
            End Get
            Set
                ' A Price of 0 is omitted on serialization, so a free item and an item whose price
                ' was never set arrive identically, both reading 0.
                If (Me.PriceField.Equals(value) <> true) Then
                    Me.PriceField = value
                    Me.RaisePropertyChanged("Price")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PriceModifier() As Decimal
            Get
                Return Me.PriceModifierField
            End Get
            Set
                If (Me.PriceModifierField.Equals(value) <> true) Then
                    Me.PriceModifierField = value
                    Me.RaisePropertyChanged("PriceModifier")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PriceModifierPct() As Decimal
            Get
                Return Me.PriceModifierPctField
            End Get
            Set
                If (Me.PriceModifierPctField.Equals(value) <> true) Then
                    Me.PriceModifierPctField = value
                    Me.RaisePropertyChanged("PriceModifierPct")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PricePerUnit() As Decimal
            Get
                Return Me.PricePerUnitField
            End Get
            Set
                ' Holds its own value; for example, with Quantity 2 and PricePerUnit 3.50, Price
                ' stays whatever was assigned, since no multiplication happens here.
                If (Me.PricePerUnitField.Equals(value) <> true) Then
                    Me.PricePerUnitField = value
                    Me.RaisePropertyChanged("PricePerUnit")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PrintRed() As Boolean
            Get
                Return Me.PrintRedField
            End Get
            Set
                If (Me.PrintRedField.Equals(value) <> true) Then
                    Me.PrintRedField = value
                    Me.RaisePropertyChanged("PrintRed")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set
                ' Decimal comparison ignores scale, so changing Quantity from 2 to 2.0 raises no
                ' notice and keeps 2.
                If (Me.QuantityField.Equals(value) <> true) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SKU() As String
            Get
                Return Me.SKUField
            End Get
            Set
                ' SKU is required, so a message must carry it even when it is Nothing, and
                ' reference comparison applies on assignment.
                If (Object.ReferenceEquals(Me.SKUField, value) <> true) Then
                    Me.SKUField = value
                    Me.RaisePropertyChanged("SKU")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property TicketChoiceID() As String
            Get
                Return Me.TicketChoiceIDField
            End Get
            Set
                ' Optional string; Nothing is omitted from the message, while any non-Nothing
                ' value is written.
                If (Object.ReferenceEquals(Me.TicketChoiceIDField, value) <> true) Then
                    Me.TicketChoiceIDField = value
                    Me.RaisePropertyChanged("TicketChoiceID")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property TimeAdded() As Date
            Get
                Return Me.TimeAddedField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind, so replacing a Local time with the
                ' same ticks marked Utc raises nothing and keeps the Local value.
                If (Me.TimeAddedField.Equals(value) <> true) Then
                    Me.TimeAddedField = value
                    Me.RaisePropertyChanged("TimeAdded")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UsesPercent() As Boolean
            Get
                Return Me.UsesPercentField
            End Get
            Set
                ' Last required member of Choice; like every setter here, it notifies only after
                ' assignment and only on a real change in value.
                If (Me.UsesPercentField.Equals(value) <> true) Then
                    Me.UsesPercentField = value
                    Me.RaisePropertyChanged("UsesPercent")
                End If
            End Set
        End Property
    End Class
    
End Namespace
