' Defines the serializable data contracts for a ticket and for two flat cash and receipts
' summaries. A ticket holds menu items, and each menu item holds choices and choice categories,
' which can in turn nest each other. Every class keeps each value in a private backing field and
' exposes it through a DataMember property. Each class also keeps incoming elements it does not
' declare in ExtensionData, so a read-then-write pass does not drop them. Setters raise
' PropertyChanged only when their comparison finds a change, and no class validates, derives or
' cross-checks any of its values.
Option Explicit On

Imports System.Runtime.Serialization

Namespace VC

''' <summary>
''' DataContractSerializer matches the contract Name and Namespace against the XML, not the VB class
''' name. Renaming the class is harmless on the wire, but editing either string stops it matching
''' the other side. No member sets Order, so members are written alphabetically by name, and the
''' reader expects that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.SerializableAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsTrialMenuItem", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class wsTrialMenuItem
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' NonSerialized keeps the binary formatter, enabled by SerializableAttribute, from writing
    ''' this field. Only the data contract path fills it and writes it back out.
    ''' </summary>
    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' OptionalField lets the binary formatter read a stream that lacks this field, leaving it
    ''' Nothing, instead of throwing. It has no effect on the data contract, where required-ness
    ''' comes only from IsRequired on the property.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoiceCategoriesField As wsTrialChoiceCategory()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoicesField As wsTrialChoice()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CourseGroupIdField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CourseIdField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CoverIndexField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DiscountIdsField As Integer()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private HeldManuallyField As Boolean

    ''' <summary>
    ''' Unlike the fields around it, this field has no OptionalField, so a binary stream without it
    ''' fails to deserialize. ItemID, Name, Price and Quantity are the four members a menu item must
    ''' carry in both formats.
    ''' </summary>
    Private ItemIDField As Integer

    Private NameField As String

    Private PriceField As Decimal

    Private QuantityField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SpecialRequestField As String

    ''' <summary>
    ''' The serializer stores undeclared incoming elements here and replays them when the object is
    ''' written again. That is what lets unknown fields pass through this client unchanged. Unlike
    ''' the data member setters, this setter raises no change notification.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' Array members compare by reference. Assigning a new array with identical contents raises
    ''' ChoiceCategories. Changing elements inside the array raises nothing, because the getter
    ''' hands out the stored array itself rather than a copy.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChoiceCategories() As wsTrialChoiceCategory()
        Get
            Return Me.ChoiceCategoriesField
        End Get
        Set(value As wsTrialChoiceCategory())
            If (Object.ReferenceEquals(Me.ChoiceCategoriesField, value) <> True) Then
                Me.ChoiceCategoriesField = value
                Me.RaisePropertyChanged("ChoiceCategories")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Choices() As wsTrialChoice()
        Get
            Return Me.ChoicesField
        End Get
        Set(value As wsTrialChoice())
            If (Object.ReferenceEquals(Me.ChoicesField, value) <> True) Then
                Me.ChoicesField = value
                Me.RaisePropertyChanged("Choices")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Value members compare with Equals, so assigning the number already stored raises nothing.
    ''' When an optional element is absent from the payload, the setter is not called and the field
    ''' stays 0. Callers therefore cannot tell an absent CourseGroupId from an explicit 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CourseGroupId() As Integer
        Get
            Return Me.CourseGroupIdField
        End Get
        Set(value As Integer)
            If (Me.CourseGroupIdField.Equals(value) <> True) Then
                Me.CourseGroupIdField = value
                Me.RaisePropertyChanged("CourseGroupId")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CourseId() As Integer
        Get
            Return Me.CourseIdField
        End Get
        Set(value As Integer)
            If (Me.CourseIdField.Equals(value) <> True) Then
                Me.CourseIdField = value
                Me.RaisePropertyChanged("CourseId")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CoverIndex is an unchecked Integer, so negative or out-of-range values are stored as sent.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CoverIndex() As Integer
        Get
            Return Me.CoverIndexField
        End Get
        Set(value As Integer)
            If (Me.CoverIndexField.Equals(value) <> True) Then
                Me.CoverIndexField = value
                Me.RaisePropertyChanged("CoverIndex")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The ticket has its own DiscountIds list, and nothing merges the two or removes duplicates.
    ''' An absent list stays Nothing rather than becoming an empty array, so check for Nothing
    ''' before looping.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DiscountIds() As Integer()
        Get
            Return Me.DiscountIdsField
        End Get
        Set(value As Integer())
            If (Object.ReferenceEquals(Me.DiscountIdsField, value) <> True) Then
                Me.DiscountIdsField = value
                Me.RaisePropertyChanged("DiscountIds")
            End If
        End Set
    End Property

    ''' <summary>
    ''' If absent, the value stays False, the Boolean default.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property HeldManually() As Boolean
        Get
            Return Me.HeldManuallyField
        End Get
        Set(value As Boolean)
            If (Me.HeldManuallyField.Equals(value) <> True) Then
                Me.HeldManuallyField = value
                Me.RaisePropertyChanged("HeldManually")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsRequired makes DataContractSerializer throw a SerializationException when an incoming menu
    ''' item lacks ItemID. EmitDefaultValue keeps its default of True, so ItemID is always written
    ''' out, even when it is 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property ItemID() As Integer
        Get
            Return Me.ItemIDField
        End Get
        Set(value As Integer)
            If (Me.ItemIDField.Equals(value) <> True) Then
                Me.ItemIDField = value
                Me.RaisePropertyChanged("ItemID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Strings compare by reference, not by content. Assigning a separate string instance with the
    ''' same text, such as one built at run time from "Soup", still raises Name. Assigning the very
    ''' same instance raises nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal.Equals compares numeric value and ignores scale. Changing Price from 2.5 to 2.50
    ''' therefore keeps the old field, raises nothing, and leaves the stored value with one decimal
    ''' place.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property Price() As Decimal
        Get
            Return Me.PriceField
        End Get
        Set(value As Decimal)
            If (Me.PriceField.Equals(value) <> True) Then
                Me.PriceField = value
                Me.RaisePropertyChanged("Price")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity is Decimal here and can hold fractions such as 0.5, while wsTrialChoice.Quantity is
    ''' Integer. Code that moves quantities between the two types has to decide how to handle the
    ''' fraction.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property Quantity() As Decimal
        Get
            Return Me.QuantityField
        End Get
        Set(value As Decimal)
            If (Me.QuantityField.Equals(value) <> True) Then
                Me.QuantityField = value
                Me.RaisePropertyChanged("Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An absent SpecialRequest stays Nothing. It is compared by reference like Name, so the same
    ''' text in a new string instance still raises the event.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SpecialRequest() As String
        Get
            Return Me.SpecialRequestField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.SpecialRequestField, value) <> True) Then
                Me.SpecialRequestField = value
                Me.RaisePropertyChanged("SpecialRequest")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no handler attached, RaiseEvent does nothing. That includes the sets
    ''' DataContractSerializer makes while filling a freshly created instance, before anyone has
    ''' subscribed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so a derived class can notify for its own members. The name passed must match the
    ''' property name exactly, or listeners keyed on that name will miss the change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A choice category groups choices under ChoiceCatId and appears both under a menu item and under
''' a choice, so categories and choices can nest to any depth. The contract does not set
''' IsReference, so an instance referenced twice is written as two copies. A cycle in the graph
''' makes serialization fail.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="wsTrialChoiceCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 Global.System.SerializableAttribute()> _
Public Class wsTrialChoiceCategory
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' This is the only field without OptionalField, matching the one IsRequired member of this
    ''' contract.
    ''' </summary>
    Private ChoiceCatIdField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoicesField As wsTrialChoice()

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' A payload with a category but no ChoiceCatId is rejected at deserialization, while Choices
    ''' may be missing and then stays Nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property ChoiceCatId() As Integer
        Get
            Return Me.ChoiceCatIdField
        End Get
        Set(value As Integer)
            If (Me.ChoiceCatIdField.Equals(value) <> True) Then
                Me.ChoiceCatIdField = value
                Me.RaisePropertyChanged("ChoiceCatId")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These are the same wsTrialChoice instances a menu item can hold directly. Assigning one
    ''' array to both places shares it, so later element changes show in both, and neither raises an
    ''' event.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Choices() As wsTrialChoice()
        Get
            Return Me.ChoicesField
        End Get
        Set(value As wsTrialChoice())
            If (Object.ReferenceEquals(Me.ChoicesField, value) <> True) Then
                Me.ChoicesField = value
                Me.RaisePropertyChanged("Choices")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A choice is identified by the required ChoiceId, carries an optional Integer Quantity, and may
''' carry its own ChoiceCategories. That lets a choice open further categories beneath it.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="wsTrialChoice", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 Global.System.SerializableAttribute()> _
Public Class wsTrialChoice
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoiceCategoriesField As wsTrialChoiceCategory()

    Private ChoiceIdField As Integer

    ''' <summary>
    ''' An absent Quantity leaves 0, not 1, so readers cannot tell a missing count from an explicit
    ''' zero.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private QuantityField As Integer

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChoiceCategories() As wsTrialChoiceCategory()
        Get
            Return Me.ChoiceCategoriesField
        End Get
        Set(value As wsTrialChoiceCategory())
            If (Object.ReferenceEquals(Me.ChoiceCategoriesField, value) <> True) Then
                Me.ChoiceCategoriesField = value
                Me.RaisePropertyChanged("ChoiceCategories")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ChoiceId is required on the wire, and deserialization throws a SerializationException if it
    ''' is missing.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property ChoiceId() As Integer
        Get
            Return Me.ChoiceIdField
        End Get
        Set(value As Integer)
            If (Me.ChoiceIdField.Equals(value) <> True) Then
                Me.ChoiceIdField = value
                Me.RaisePropertyChanged("ChoiceId")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Quantity() As Integer
        Get
            Return Me.QuantityField
        End Get
        Set(value As Integer)
            If (Me.QuantityField.Equals(value) <> True) Then
                Me.QuantityField = value
                Me.RaisePropertyChanged("Quantity")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The ticket is the root of the graph and holds menu items, two discount lists, a section, a
''' customer and three times. SectionID is its only required member, so a ticket carrying nothing
''' else is still valid on the wire.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="wsTrialTicket", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 Global.System.SerializableAttribute()> _
Public Class wsTrialTicket
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' If absent, CreateTime stays at the Date default value (Nothing), which code reading it must
    ''' treat as "not set" if it needs that distinction.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CreateTimeField As Date

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CustomerIDField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DiscountIdsField As Integer()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ExpectedTimeField As Date

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private MenuItemsField As wsTrialMenuItem()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SchemaNumberField As Integer

    ''' <summary>
    ''' SectionID lacks OptionalField, so binary streams, like data contract payloads, must carry
    ''' it.
    ''' </summary>
    Private SectionIDField As Integer

    ''' <summary>
    ''' This list is separate from DiscountIds on the ticket and on each menu item. Nothing merges
    ''' these lists, removes duplicates, or prevents the same id from appearing in several of them.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TicketDiscountIdsField As Integer()

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TicketNameField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TotalField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private WaitUntilPrintField As Date

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' Date.Equals compares ticks only and ignores Kind. Assigning a Utc value with the same ticks
    ''' as the stored Local value raises nothing, and the field keeps its old Kind.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CreateTime() As Date
        Get
            Return Me.CreateTimeField
        End Get
        Set(value As Date)
            If (Me.CreateTimeField.Equals(value) <> True) Then
                Me.CreateTimeField = value
                Me.RaisePropertyChanged("CreateTime")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CustomerID() As Integer
        Get
            Return Me.CustomerIDField
        End Get
        Set(value As Integer)
            If (Me.CustomerIDField.Equals(value) <> True) Then
                Me.CustomerIDField = value
                Me.RaisePropertyChanged("CustomerID")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DiscountIds() As Integer()
        Get
            Return Me.DiscountIdsField
        End Get
        Set(value As Integer())
            If (Object.ReferenceEquals(Me.DiscountIdsField, value) <> True) Then
                Me.DiscountIdsField = value
                Me.RaisePropertyChanged("DiscountIds")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ExpectedTime() As Date
        Get
            Return Me.ExpectedTimeField
        End Get
        Set(value As Date)
            If (Me.ExpectedTimeField.Equals(value) <> True) Then
                Me.ExpectedTimeField = value
                Me.RaisePropertyChanged("ExpectedTime")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An absent MenuItems stays Nothing. Replacing it with an equal-looking array raises
    ''' MenuItems, but edits to the items inside raise only each item's own PropertyChanged.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MenuItems() As wsTrialMenuItem()
        Get
            Return Me.MenuItemsField
        End Get
        Set(value As wsTrialMenuItem())
            If (Object.ReferenceEquals(Me.MenuItemsField, value) <> True) Then
                Me.MenuItemsField = value
                Me.RaisePropertyChanged("MenuItems")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SchemaNumber is stored as sent and is never checked by the contract. An absent element
    ''' leaves 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SchemaNumber() As Integer
        Get
            Return Me.SchemaNumberField
        End Get
        Set(value As Integer)
            If (Me.SchemaNumberField.Equals(value) <> True) Then
                Me.SchemaNumberField = value
                Me.RaisePropertyChanged("SchemaNumber")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
    Public Property SectionID() As Integer
        Get
            Return Me.SectionIDField
        End Get
        Set(value As Integer)
            If (Me.SectionIDField.Equals(value) <> True) Then
                Me.SectionIDField = value
                Me.RaisePropertyChanged("SectionID")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TicketDiscountIds() As Integer()
        Get
            Return Me.TicketDiscountIdsField
        End Get
        Set(value As Integer())
            If (Object.ReferenceEquals(Me.TicketDiscountIdsField, value) <> True) Then
                Me.TicketDiscountIdsField = value
                Me.RaisePropertyChanged("TicketDiscountIds")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TicketName() As String
        Get
            Return Me.TicketNameField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.TicketNameField, value) <> True) Then
                Me.TicketNameField = value
                Me.RaisePropertyChanged("TicketName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total is not computed from MenuItems. With two items priced 3 and Quantity 2, Total still
    ''' holds whatever was assigned, or 0 if it was never set or never sent.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Total() As Decimal
        Get
            Return Me.TotalField
        End Get
        Set(value As Decimal)
            If (Me.TotalField.Equals(value) <> True) Then
                Me.TotalField = value
                Me.RaisePropertyChanged("Total")
            End If
        End Set
    End Property

    ''' <summary>
    ''' WaitUntilPrint has the same Equals and default rules as CreateTime. Absent means the Date
    ''' default, and a change of Kind alone raises no event.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property WaitUntilPrint() As Date
        Get
            Return Me.WaitUntilPrintField
        End Get
        Set(value As Date)
            If (Me.WaitUntilPrintField.Equals(value) <> True) Then
                Me.WaitUntilPrintField = value
                Me.RaisePropertyChanged("WaitUntilPrint")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Cash reconciliation holds nine Decimal amounts, all optional, each defaulting to 0 when absent.
''' Nothing relates them; for example, TotalDeposit is not checked against CashDeposit plus Checks,
''' and no field is summed or balanced here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.SerializableAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="CashReconciliation", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class CashReconciliation
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CashDepositField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CashInField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CashOutField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CashReceivedField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChangeGivenField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChecksField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TipReductionField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TipsField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TotalDepositField As Decimal

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every member of this class, a missing element and a sent 0 end up the same. The
    ''' setter skips equal values such as 5 and 5.00 and keeps the stored scale.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CashDeposit() As Decimal
        Get
            Return Me.CashDepositField
        End Get
        Set(value As Decimal)
            If (Me.CashDepositField.Equals(value) <> True) Then
                Me.CashDepositField = value
                Me.RaisePropertyChanged("CashDeposit")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CashIn() As Decimal
        Get
            Return Me.CashInField
        End Get
        Set(value As Decimal)
            If (Me.CashInField.Equals(value) <> True) Then
                Me.CashInField = value
                Me.RaisePropertyChanged("CashIn")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CashOut() As Decimal
        Get
            Return Me.CashOutField
        End Get
        Set(value As Decimal)
            If (Me.CashOutField.Equals(value) <> True) Then
                Me.CashOutField = value
                Me.RaisePropertyChanged("CashOut")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CashReceived() As Decimal
        Get
            Return Me.CashReceivedField
        End Get
        Set(value As Decimal)
            If (Me.CashReceivedField.Equals(value) <> True) Then
                Me.CashReceivedField = value
                Me.RaisePropertyChanged("CashReceived")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChangeGiven() As Decimal
        Get
            Return Me.ChangeGivenField
        End Get
        Set(value As Decimal)
            If (Me.ChangeGivenField.Equals(value) <> True) Then
                Me.ChangeGivenField = value
                Me.RaisePropertyChanged("ChangeGiven")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are not limited to be positive, so negative amounts pass through as sent.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Checks() As Decimal
        Get
            Return Me.ChecksField
        End Get
        Set(value As Decimal)
            If (Me.ChecksField.Equals(value) <> True) Then
                Me.ChecksField = value
                Me.RaisePropertyChanged("Checks")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TipReduction() As Decimal
        Get
            Return Me.TipReductionField
        End Get
        Set(value As Decimal)
            If (Me.TipReductionField.Equals(value) <> True) Then
                Me.TipReductionField = value
                Me.RaisePropertyChanged("TipReduction")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Tips() As Decimal
        Get
            Return Me.TipsField
        End Get
        Set(value As Decimal)
            If (Me.TipsField.Equals(value) <> True) Then
                Me.TipsField = value
                Me.RaisePropertyChanged("Tips")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TotalDeposit is stored as given and is not derived from the other amounts in this class.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalDeposit() As Decimal
        Get
            Return Me.TotalDepositField
        End Get
        Set(value As Decimal)
            If (Me.TotalDepositField.Equals(value) <> True) Then
                Me.TotalDepositField = value
                Me.RaisePropertyChanged("TotalDeposit")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Receipts info carries one count and three Decimal sums, all optional and defaulting to 0. Net is
''' not derived: with GrossReceipts 110 and Taxes 10, Net holds whatever the sender put in, not 100.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.SerializableAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptsInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class ReceiptsInfo
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <Global.System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ClosedTicketCountField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private GrossReceiptsField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private NetField As Decimal

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TaxesField As Decimal

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' ClosedTicketCount is Integer, while every other member of this class is Decimal. An absent
    ''' count reads as 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ClosedTicketCount() As Integer
        Get
            Return Me.ClosedTicketCountField
        End Get
        Set(value As Integer)
            If (Me.ClosedTicketCountField.Equals(value) <> True) Then
                Me.ClosedTicketCountField = value
                Me.RaisePropertyChanged("ClosedTicketCount")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GrossReceipts() As Decimal
        Get
            Return Me.GrossReceiptsField
        End Get
        Set(value As Decimal)
            If (Me.GrossReceiptsField.Equals(value) <> True) Then
                Me.GrossReceiptsField = value
                Me.RaisePropertyChanged("GrossReceipts")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Net() As Decimal
        Get
            Return Me.NetField
        End Get
        Set(value As Decimal)
            If (Me.NetField.Equals(value) <> True) Then
                Me.NetField = value
                Me.RaisePropertyChanged("Net")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Taxes() As Decimal
        Get
            Return Me.TaxesField
        End Get
        Set(value As Decimal)
            If (Me.TaxesField.Equals(value) <> True) Then
                Me.TaxesField = value
                Me.RaisePropertyChanged("Taxes")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each class declares its own copy of this helper and the event, since they share no base type
    ''' beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
