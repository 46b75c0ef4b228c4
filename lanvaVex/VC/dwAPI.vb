' Describes the data exchanged with a remote menu service: choice sets and their members,
' time-sliced item price prototypes, menu items with prices, taxes and discounts, and nested
' choice categories and choices. Each structure and class keeps one private backing field per
' value and exposes it through a property. That property's setter stores a new value and raises
' PropertyChanged only when the value differs, so bound views learn of edits. The classes share
' the base wsItemTemplate, which holds ID and NAME, owns the event and lists known types for the
' serializer. Every structure and class carries an ExtensionData bag, so members it does not
' declare survive a read-modify-write round trip.
Imports System.Configuration  ' to access the app.config
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports System.ServiceModel.Description
Imports System.IO
Imports lanvaVex.VC

Namespace VC

    ' ---------------------------------------------------------------------------------------------
    '
    ' ***NOTE*** DATACONTRACTS ARE AUTOMATICALLY GENERATED FROM THE SERVICE'S WSDL
    ' IMPORTANT: IF THE SERVICE-SIDE CHANGES, THEN THE FILE NEEDS TO BE REGENERATED THROUGH VISUAL
    ' STUDIO'S "ADD SERVICE REFERENCE" DIALOG BOX.
    '
    ' ---------------------------------------------------------------------------------------------

#Region "SimpleChoiceSet"

    ''' <summary>
    ''' A named, ordered group of SimpleChoiceSetMember values. Being a Structure, it is copied
    ''' whenever it is assigned, passed ByVal or read out of an array. A property set on such a copy
    ''' leaves the original untouched, so edits must be written back to where the value lives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="SimpleChoiceSet", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Structure SimpleChoiceSet
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this out of binary serialization. Data contract serialization fills
        ''' and reads it through the ExtensionData property instead, holding any members that arrive
        ''' but are not declared on this type.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization of a payload that lacks this field leave it at
        ''' its default (0 for Integer, Nothing for arrays and strings) instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ChoiceSetIDField As Integer

        ''' <summary>
        ''' Nothing until assigned or received. An empty array and Nothing are distinct states, and
        ''' callers iterating Choices have to allow for both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ChoicesField() As SimpleChoiceSetMember

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrdinalField As Integer

        ''' <summary>
        ''' Raised only through RaisePropertyChanged with the property's name. With no handlers
        ''' attached, RaiseEvent does nothing, so the setters can call it without checking for
        ''' subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The serializer assigns this while reading and reads it back while writing, which is how
        ''' unknown members are carried through unchanged. Assigning it raises no change
        ''' notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' DataMember sits on the property, not the field, so the serializer reads and writes
        ''' through the getter and setter. The change check in each setter therefore also runs
        ''' during deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ChoiceSetID() As Integer
            Get
                Return Me.ChoiceSetIDField
            End Get
            Set(ByVal value As Integer)
                ' Integers compare by value. With 5 stored, setting 5 again does nothing, while
                ' setting 6 stores it and raises "ChoiceSetID".
                If (Me.ChoiceSetIDField.Equals(value) <> True) Then
                    Me.ChoiceSetIDField = value
                    Me.RaisePropertyChanged("ChoiceSetID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Choices() As SimpleChoiceSetMember()
            Get
                Return Me.ChoicesField
            End Get
            Set(ByVal value As SimpleChoiceSetMember())
                ' Arrays compare by reference, not content. Assigning a new array with the same
                ' members still raises "Choices", while replacing an element inside the array
                ' already held raises nothing.
                If (Object.ReferenceEquals(Me.ChoicesField, value) <> True) Then
                    Me.ChoicesField = value
                    Me.RaisePropertyChanged("Choices")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set(ByVal value As String)
                ' Strings compare by reference here too. An equal text held in a separate string
                ' instance replaces the old one and raises "Name"; only the very same instance
                ' assigned again is skipped.
                If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set(ByVal value As Integer)
                ' Same value rule as ChoiceSetID: only a different integer is stored and
                ' announced.
                If (Me.OrdinalField.Equals(value) <> True) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Public on the structures, so any caller can force a notification. The name passed has to
        ''' match a property name for listeners bound to that property to refresh.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure

    ''' <summary>
    ''' A single entry of SimpleChoiceSet.Choices, carrying only a ChoiceID and an Ordinal. Like the
    ''' other structures, it is copied on assignment, and its setters raise only on a changed value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="SimpleChoiceSetMember", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Structure SimpleChoiceSetMember
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from binary serialization; data contract serialization fills it through
        ''' ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to 0 when the field is absent from a binary payload.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ChoiceIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrdinalField As Integer

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ChoiceID() As Integer
            Get
                Return Me.ChoiceIDField
            End Get
            Set(ByVal value As Integer)
                ' With 7 stored, assigning 7 is skipped; assigning 8 stores it and raises
                ' "ChoiceID".
                If (Me.ChoiceIDField.Equals(value) <> True) Then
                    Me.ChoiceIDField = value
                    Me.RaisePropertyChanged("ChoiceID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set(ByVal value As Integer)
                If (Me.OrdinalField.Equals(value) <> True) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raises PropertyChanged on this copy of the structure with the given property name.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure

#End Region


#Region "TimeSliceItemPrototypeList"

    ''' <summary>
    ''' For one ItemID, holds an array of integer ChoiceSets and an array of TimeSliceItemPrototype
    ''' entries. ChoiceSets holds plain integers; nothing here checks them against any
    ''' SimpleChoiceSet.ChoiceSetID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="TimeSlicedItemPrototypeList", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Structure TimeSlicedItemPrototypeList
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from binary serialization and filled through ExtensionData by the data contract
        ''' serializer.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Nothing when absent, which differs from an empty array received from the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ChoiceSetsField() As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ItemIDField As Integer

        ''' <summary>
        ''' Each element is a structure, so reading Prototypes(i) yields a copy. A change to that
        ''' copy is lost unless it is written back into the array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PrototypesField() As TimeSliceItemPrototype

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ChoiceSets() As Integer()
            Get
                Return Me.ChoiceSetsField
            End Get
            Set(ByVal value() As Integer)
                ' Reference comparison: a new array with identical contents still raises
                ' "ChoiceSets".
                If (Object.ReferenceEquals(Me.ChoiceSetsField, value) <> True) Then
                    Me.ChoiceSetsField = value
                    Me.RaisePropertyChanged("ChoiceSets")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ItemID() As Integer
            Get
                Return Me.ItemIDField
            End Get
            Set(ByVal value As Integer)
                ' Integer comparison by value; only a different ItemID raises "ItemID".
                If (Me.ItemIDField.Equals(value) <> True) Then
                    Me.ItemIDField = value
                    Me.RaisePropertyChanged("ItemID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Prototypes() As TimeSliceItemPrototype()
            Get
                Return Me.PrototypesField
            End Get
            Set(ByVal value() As TimeSliceItemPrototype)
                ' Not (...) has the same effect as the "<> True" form used in the other setters:
                ' only a different array instance is stored and announced.
                If Not (Object.ReferenceEquals(Me.PrototypesField, value)) Then
                    Me.PrototypesField = value
                    Me.RaisePropertyChanged("Prototypes")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raises PropertyChanged with the given property name for listeners on this copy.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure

#End Region


#Region "TimeSliceItemPrototype"

    ''' <summary>
    ''' Contains information about a slice of time and its corresponding Price. Item level timed pricing information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="TimeSliceItemPrototype", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Structure TimeSliceItemPrototype
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Not binary-serialized; unknown data contract members land here through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to TimeSpan.Zero when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TimeSliceField As System.TimeSpan

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TimeofDayOnlyField As Boolean

        ''' <summary>
        ''' A reference to a class instance, so copies of this structure share the same wsMenuItem
        ''' object rather than duplicating it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private theItemField As wsMenuItem

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TimeSlice() As System.TimeSpan
            Get
                Return Me.TimeSliceField
            End Get
            Set(ByVal value As System.TimeSpan)
                ' TimeSpan.Equals compares ticks. With 01:30:00 stored, assigning
                ' TimeSpan.FromMinutes(90) is equal, so nothing is stored or raised.
                If (Me.TimeSliceField.Equals(value) <> True) Then
                    Me.TimeSliceField = value
                    Me.RaisePropertyChanged("TimeSlice")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TimeofDayOnly() As Boolean
            Get
                Return Me.TimeofDayOnlyField
            End Get
            Set(ByVal value As Boolean)
                ' Defaults to False. Assigning False to a fresh value therefore raises nothing,
                ' and only True raises "TimeofDayOnly".
                If (Me.TimeofDayOnlyField.Equals(value) <> True) Then
                    Me.TimeofDayOnlyField = value
                    Me.RaisePropertyChanged("TimeofDayOnly")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property theItem() As wsMenuItem
            Get
                Return Me.theItemField
            End Get
            Set(ByVal value As wsMenuItem)
                ' Replacing the item with a different wsMenuItem raises "theItem". Editing prices
                ' on the item already held raises that item's own PropertyChanged, not this one.
                If (Object.ReferenceEquals(Me.theItemField, value) <> True) Then
                    Me.theItemField = value
                    Me.RaisePropertyChanged("theItem")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raises PropertyChanged on this copy with the given property name.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure

#End Region


#Region "wsMenuItem"

    ''' <summary>
    ''' Extends wsItemTemplate with description, course, price, tax, quantity, discount and
    ''' choice-category values. It declares neither an event nor ExtensionData of its own; both come
    ''' from the base, and every setter here notifies through the base's Protected
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsMenuItem", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Class wsMenuItem
        Inherits wsItemTemplate

        ''' <summary>
        ''' Every field here is OptionalField, so a binary payload missing any of them leaves it at
        ''' its default: 0, False or Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ALTDESCRIPTIONField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ActualCourseIdField As Integer

        ''' <summary>
        ''' Each category can hold choices, and those choices can hold further categories, so this
        ''' is the root of a tree of modifiers under the item.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CHOICE_CATEGORIESField() As wsChoiceCategory

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CourseGroupIdField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DESCRIPTIONField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DISCOUNTSField() As wsDiscount

        ''' <summary>
        ''' The price, discount and tax fields are stored as set or received. No member here derives
        ''' one from another, so keeping them consistent is up to whoever assigns them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private GROSS_PRICEField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private GROSS_PRICE_WITH_AUTOField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HeldManuallyField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IS_LIQUORField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NET_PRICEField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PRICE_LESS_TICKET_DISCOUNTSField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PreferredCourseIdField As Integer

        ''' <summary>
        ''' Decimal rather than Integer, so fractional quantities such as 0.5 can be carried.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private QuantityField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SPECIAL_REQUESTField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TAX_TOTALField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TICKETITEM_IDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TICKET_DISCOUNTSField() As wsDiscount

        ''' <summary>
        ''' With no Order given, data contract members are written base class first (ID, NAME) and
        ''' then in ordinal name order. That is why ALTDESCRIPTION comes before ActualCourseId,
        ''' since uppercase letters sort before lowercase.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ALTDESCRIPTION() As String
            Get
                Return Me.ALTDESCRIPTIONField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ALTDESCRIPTIONField, value) <> True) Then
                    Me.ALTDESCRIPTIONField = value
                    Me.RaisePropertyChanged("ALTDESCRIPTION")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ActualCourseId() As Integer
            Get
                Return Me.ActualCourseIdField
            End Get
            Set(ByVal value As Integer)
                ' Integer compared by value; only a different course id raises "ActualCourseId".
                If (Me.ActualCourseIdField.Equals(value) <> True) Then
                    Me.ActualCourseIdField = value
                    Me.RaisePropertyChanged("ActualCourseId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CHOICE_CATEGORIES() As wsChoiceCategory()
            Get
                Return Me.CHOICE_CATEGORIESField
            End Get
            Set(ByVal value() As wsChoiceCategory)
                ' Reference comparison: assigning a new array with the same categories still
                ' raises "CHOICE_CATEGORIES". Changes deep inside the tree raise only on the
                ' objects actually changed.
                If (Object.ReferenceEquals(Me.CHOICE_CATEGORIESField, value) <> True) Then
                    Me.CHOICE_CATEGORIESField = value
                    Me.RaisePropertyChanged("CHOICE_CATEGORIES")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CourseGroupId() As Integer
            Get
                Return Me.CourseGroupIdField
            End Get
            Set(ByVal value As Integer)
                If (Me.CourseGroupIdField.Equals(value) <> True) Then
                    Me.CourseGroupIdField = value
                    Me.RaisePropertyChanged("CourseGroupId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DESCRIPTION() As String
            Get
                Return Me.DESCRIPTIONField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.DESCRIPTIONField, value) <> True) Then
                    Me.DESCRIPTIONField = value
                    Me.RaisePropertyChanged("DESCRIPTION")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DISCOUNTS() As wsDiscount()
            Get
                Return Me.DISCOUNTSField
            End Get
            Set(ByVal value() As wsDiscount)
                ' Same reference rule as the other arrays: only replacing the array, not editing
                ' its elements, raises "DISCOUNTS".
                If (Object.ReferenceEquals(Me.DISCOUNTSField, value) <> True) Then
                    Me.DISCOUNTSField = value
                    Me.RaisePropertyChanged("DISCOUNTS")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property GROSS_PRICE() As Decimal
            Get
                Return Me.GROSS_PRICEField
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Equals compares numeric value and ignores scale. With 10.0 stored,
                ' assigning 10.00 is equal, so 10.0 is kept and no event fires; assigning 10.01
                ' stores it and raises "GROSS_PRICE".
                If (Me.GROSS_PRICEField.Equals(value) <> True) Then
                    Me.GROSS_PRICEField = value
                    Me.RaisePropertyChanged("GROSS_PRICE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property GROSS_PRICE_WITH_AUTO() As Decimal
            Get
                Return Me.GROSS_PRICE_WITH_AUTOField
            End Get
            Set(ByVal value As Decimal)
                If (Me.GROSS_PRICE_WITH_AUTOField.Equals(value) <> True) Then
                    Me.GROSS_PRICE_WITH_AUTOField = value
                    Me.RaisePropertyChanged("GROSS_PRICE_WITH_AUTO")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HeldManually() As Boolean
            Get
                Return Me.HeldManuallyField
            End Get
            Set(ByVal value As Boolean)
                ' Boolean compared by value; only a change between True and False raises
                ' "HeldManually".
                If (Me.HeldManuallyField.Equals(value) <> True) Then
                    Me.HeldManuallyField = value
                    Me.RaisePropertyChanged("HeldManually")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IS_LIQUOR() As Boolean
            Get
                Return Me.IS_LIQUORField
            End Get
            Set(ByVal value As Boolean)
                If (Me.IS_LIQUORField.Equals(value) <> True) Then
                    Me.IS_LIQUORField = value
                    Me.RaisePropertyChanged("IS_LIQUOR")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property NET_PRICE() As Decimal
            Get
                Return Me.NET_PRICEField
            End Get
            Set(ByVal value As Decimal)
                If (Me.NET_PRICEField.Equals(value) <> True) Then
                    Me.NET_PRICEField = value
                    Me.RaisePropertyChanged("NET_PRICE")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PRICE_LESS_TICKET_DISCOUNTS() As Decimal
            Get
                Return Me.PRICE_LESS_TICKET_DISCOUNTSField
            End Get
            Set(ByVal value As Decimal)
                ' Same Decimal value rule as GROSS_PRICE: an equal amount written with more
                ' decimal places is not stored.
                If (Me.PRICE_LESS_TICKET_DISCOUNTSField.Equals(value) <> True) Then
                    Me.PRICE_LESS_TICKET_DISCOUNTSField = value
                    Me.RaisePropertyChanged("PRICE_LESS_TICKET_DISCOUNTS")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PreferredCourseId() As Integer
            Get
                Return Me.PreferredCourseIdField
            End Get
            Set(ByVal value As Integer)
                If (Me.PreferredCourseIdField.Equals(value) <> True) Then
                    Me.PreferredCourseIdField = value
                    Me.RaisePropertyChanged("PreferredCourseId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set(ByVal value As Decimal)
                ' With 2 stored, assigning 2.0 is equal and skipped; assigning 2.5 raises
                ' "Quantity".
                If (Me.QuantityField.Equals(value) <> True) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property SPECIAL_REQUEST() As String
            Get
                Return Me.SPECIAL_REQUESTField
            End Get
            Set(ByVal value As String)
                ' Reference comparison on strings: an equal text in a different string instance
                ' still replaces the old one and raises "SPECIAL_REQUEST".
                If (Object.ReferenceEquals(Me.SPECIAL_REQUESTField, value) <> True) Then
                    Me.SPECIAL_REQUESTField = value
                    Me.RaisePropertyChanged("SPECIAL_REQUEST")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TAX_TOTAL() As Decimal
            Get
                Return Me.TAX_TOTALField
            End Get
            Set(ByVal value As Decimal)
                If (Me.TAX_TOTALField.Equals(value) <> True) Then
                    Me.TAX_TOTALField = value
                    Me.RaisePropertyChanged("TAX_TOTAL")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TICKETITEM_ID() As Integer
            Get
                Return Me.TICKETITEM_IDField
            End Get
            Set(ByVal value As Integer)
                If (Me.TICKETITEM_IDField.Equals(value) <> True) Then
                    Me.TICKETITEM_IDField = value
                    Me.RaisePropertyChanged("TICKETITEM_ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TICKET_DISCOUNTS() As wsDiscount()
            Get
                Return Me.TICKET_DISCOUNTSField
            End Get
            Set(ByVal value() As wsDiscount)
                ' TICKET_DISCOUNTS is a separate array from DISCOUNTS, and each raises its own
                ' property name when replaced.
                If (Object.ReferenceEquals(Me.TICKET_DISCOUNTSField, value) <> True) Then
                    Me.TICKET_DISCOUNTSField = value
                    Me.RaisePropertyChanged("TICKET_DISCOUNTS")
                End If
            End Set
        End Property
    End Class

#End Region


#Region "wsItemTemplate"

    ''' <summary>
    ''' Base class for wsMenuItem, wsChoiceCategory and wsChoice. The KnownType list lets data
    ''' contract deserialization accept any listed type wherever wsItemTemplate is declared, taking
    ''' the actual type from the payload's type marker. A subtype missing from this list has to be
    ''' made known to the serializer some other way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsItemTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable(), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(wsCategory)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(wsChoice)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(wsMenuItem)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Address)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(wsDiscount)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Person)), _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(wsChoiceCategory))> _
    Public Class wsItemTemplate
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared once here and shared by every subclass through the inherited ExtensionData
        ''' property.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' ID is a String here, while identifiers such as ChoiceID, ChoiceSetID and TICKETITEM_ID
        ''' elsewhere are Integer. No conversion between them is done in these types.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IDField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NAMEField As String

        ''' <summary>
        ''' The single PropertyChanged event for this class and all its subclasses; handlers
        ''' attached here hear notifications raised for subclass properties too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set(ByVal value As String)
                ' Reference comparison: an equal ID held in a different string instance still
                ' raises "ID".
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property NAME() As String
            Get
                Return Me.NAMEField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NAMEField, value) <> True) Then
                    Me.NAMEField = value
                    Me.RaisePropertyChanged("NAME")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected so subclasses can notify. In Visual Basic, only the declaring class can
        ''' RaiseEvent its own event, so derived classes must go through this helper to raise the
        ''' base event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

#End Region


#Region "wsChoiceCategory"

    ''' <summary>
    ''' A group of choices attached to a menu item or to a choice, with a fixed and a percentage
    ''' price modifier and a REQUIREMENT value. CHOICES and a choice's CHOICE_CATEGORIES refer to
    ''' each other's types, so categories and choices nest to whatever depth the data holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsChoiceCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Class wsChoiceCategory
        Inherits wsItemTemplate

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ALTDESCRIPTIONField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CHOICESField() As wsChoice

        ''' <summary>
        ''' The fixed and percentage modifiers are stored separately. Nothing here combines them or
        ''' applies either one to a price.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PRICE_MODIFIERField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PRICE_MODIFIER_PCTField As Decimal

        ''' <summary>
        ''' Defaults to ZeroOrOne (0) when absent from a binary payload.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private REQUIREMENTField As wsChoiceCategory.RequirementLevel

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ALTDESCRIPTION() As String
            Get
                Return Me.ALTDESCRIPTIONField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ALTDESCRIPTIONField, value) <> True) Then
                    Me.ALTDESCRIPTIONField = value
                    Me.RaisePropertyChanged("ALTDESCRIPTION")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CHOICES() As wsChoice()
            Get
                Return Me.CHOICESField
            End Get
            Set(ByVal value() As wsChoice)
                If (Object.ReferenceEquals(Me.CHOICESField, value) <> True) Then
                    Me.CHOICESField = value
                    ' Only replacing the CHOICES array raises "CHOICES"; editing a wsChoice inside
                    ' it raises that choice's own event.
                    Me.RaisePropertyChanged("CHOICES")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PRICE_MODIFIER() As Decimal
            Get
                Return Me.PRICE_MODIFIERField
            End Get
            Set(ByVal value As Decimal)
                If (Me.PRICE_MODIFIERField.Equals(value) <> True) Then
                    Me.PRICE_MODIFIERField = value
                    Me.RaisePropertyChanged("PRICE_MODIFIER")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PRICE_MODIFIER_PCT() As Decimal
            Get
                Return Me.PRICE_MODIFIER_PCTField
            End Get
            Set(ByVal value As Decimal)
                If (Me.PRICE_MODIFIER_PCTField.Equals(value) <> True) Then
                    Me.PRICE_MODIFIER_PCTField = value
                    Me.RaisePropertyChanged("PRICE_MODIFIER_PCT")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property REQUIREMENT() As wsChoiceCategory.RequirementLevel
            Get
                Return Me.REQUIREMENTField
            End Get
            Set(ByVal value As wsChoiceCategory.RequirementLevel)
                ' Enum compared by value: setting ExactlyOne over ExactlyOne does nothing, while
                ' changing to OneOrMore raises "REQUIREMENT".
                If (Me.REQUIREMENTField.Equals(value) <> True) Then
                    Me.REQUIREMENTField = value
                    Me.RaisePropertyChanged("REQUIREMENT")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The contract name carries the outer class name with a dot. With EnumMember, the
        ''' serializer writes the member name, such as "ExactlyOne", not its number. Renaming a
        ''' member changes the wire form, and an incoming name not listed here fails
        ''' deserialization.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
         System.Runtime.Serialization.DataContractAttribute(Name:="wsChoiceCategory.RequirementLevel", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
        Public Enum RequirementLevel As Integer

            ''' <summary>
            ''' Explicit values keep the integer mapping fixed, so CType(3, RequirementLevel) gives
            ''' OneOrMore regardless of declaration order.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()> _
            ZeroOrOne = 0

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            ZeroOrMore = 1

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            ExactlyOne = 2

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            OneOrMore = 3
        End Enum
    End Class

#End Region


#Region "wsChoice"

    ''' <summary>
    ''' One option inside a wsChoiceCategory, with its own price modifiers and nested
    ''' CHOICE_CATEGORIES. A selection can therefore open further categories, for example menu item,
    ''' then category, then choice, then category, then choice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsChoice", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), Serializable()> _
    Public Class wsChoice
        Inherits wsItemTemplate

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ALTDESCRIPTIONField As String

        ''' <summary>
        ''' The nesting depth here is whatever the received data holds; these types impose no limit.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CHOICE_CATEGORIESField() As wsChoiceCategory

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PRICE_MODIFIERField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PRICE_MODIFIER_PCTField As Decimal

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ALTDESCRIPTION() As String
            Get
                Return Me.ALTDESCRIPTIONField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ALTDESCRIPTIONField, value) <> True) Then
                    Me.ALTDESCRIPTIONField = value
                    Me.RaisePropertyChanged("ALTDESCRIPTION")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CHOICE_CATEGORIES() As wsChoiceCategory()
            Get
                Return Me.CHOICE_CATEGORIESField
            End Get
            Set(ByVal value() As wsChoiceCategory)
                ' Reference comparison: only replacing the array raises "CHOICE_CATEGORIES".
                If (Object.ReferenceEquals(Me.CHOICE_CATEGORIESField, value) <> True) Then
                    Me.CHOICE_CATEGORIESField = value
                    Me.RaisePropertyChanged("CHOICE_CATEGORIES")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PRICE_MODIFIER() As Decimal
            Get
                Return Me.PRICE_MODIFIERField
            End Get
            Set(ByVal value As Decimal)
                ' Decimal compared by value, ignoring scale: with 1.5 stored, assigning 1.50 is
                ' skipped.
                If (Me.PRICE_MODIFIERField.Equals(value) <> True) Then
                    Me.PRICE_MODIFIERField = value
                    Me.RaisePropertyChanged("PRICE_MODIFIER")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PRICE_MODIFIER_PCT() As Decimal
            Get
                Return Me.PRICE_MODIFIER_PCTField
            End Get
            Set(ByVal value As Decimal)
                ' Same as PRICE_MODIFIER, and independent of it: changing one never touches or
                ' announces the other.
                If (Me.PRICE_MODIFIER_PCTField.Equals(value) <> True) Then
                    Me.PRICE_MODIFIER_PCTField = value
                    Me.RaisePropertyChanged("PRICE_MODIFIER_PCT")
                End If
            End Set
        End Property
    End Class

#End Region

End Namespace
