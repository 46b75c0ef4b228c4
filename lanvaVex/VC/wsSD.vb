' Defines more data contracts for the same service: wsDiscount, a discount record built on
' wsItemTemplate, and two structures describing a screen category and the item slots placed in it.
' wsDiscount keeps its rules as plain flags, decimals and strings, with dates and times left as
' text. No member combines or validates them, so any evaluation of when and how a discount applies
' belongs to its callers. SimpleScreenCategory holds a name, an integer id and an array of
' ScreenCategoryItem, each of which pairs an item id with an ordinal. Because both are structures,
' every assignment copies them, which shapes how their setters and events behave.
Imports System.Runtime.Serialization

Namespace VC
''' <summary>
''' These stacked attributes are the same ones the other contracts carry in comma-joined form. The
''' DataContract Name and namespace must stay as they are for payloads to match.
''' </summary>
<Serializable()>
<DataContract(Name:="wsDiscount", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>
<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
Public Class wsDiscount
    Inherits lanvaVex.VC.wsItemTemplate

    ''' <summary>
    ''' OptionalField on each field lets binary deserialization of an older stream omit it, leaving
    ''' the default False, zero or Nothing.
    ''' </summary>
    <OptionalField()>
    Private ACTIVEField As Boolean

    ''' <summary>
    ''' AMOUNT_DELTA, FORCE_AMOUNT, PERCENT and VALUE are stored exactly as given. No member here
    ''' converts a percentage, rounds, or checks sign or range.
    ''' </summary>
    <OptionalField()>
    Private AMOUNT_DELTAField As Decimal

    ''' <summary>
    ''' There is one flag per weekday, seven in all, each set independently. Nothing here works out
    ''' the current day or requires at least one flag to be True.
    ''' </summary>
    <OptionalField()>
    Private APPLIES_ON_FRIDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_MONDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_SATURDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_SUNDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_THURSDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_TUESDAYField As Boolean

    <OptionalField()>
    Private APPLIES_ON_WEDNESDAYField As Boolean

    ''' <summary>
    ''' APPLIES_TO_ITEMS and APPLIES_TO_TICKETS are separate flags, so both, either or neither can
    ''' be True at once.
    ''' </summary>
    <OptionalField()>
    Private APPLIES_TO_ITEMSField As Boolean

    <OptionalField()>
    Private APPLIES_TO_TICKETSField As Boolean

    <OptionalField()>
    Private AUTOAPPLYField As Boolean

    ''' <summary>
    ''' DESCRIPTION and LABEL are separate text fields, each with its own change event.
    ''' </summary>
    <OptionalField()>
    Private DESCRIPTIONField As String

    <OptionalField()>
    Private DISCOUNT_TYPEField As String

    ''' <summary>
    ''' END_DATE, END_TIME, START_DATE and START_TIME are kept as strings. No parsing or format
    ''' check happens on receipt, and comparing them is left to the caller.
    ''' </summary>
    <OptionalField()>
    Private END_DATEField As String

    <OptionalField()>
    Private END_TIMEField As String

    <OptionalField()>
    Private ExportIDField As String

    ''' <summary>
    ''' FORCE_AMOUNT and IS_FORCE_AMOUNT are set separately; setting the amount does not turn the
    ''' flag on.
    ''' </summary>
    <OptionalField()>
    Private FORCE_AMOUNTField As Decimal

    <OptionalField()>
    Private IS_FORCE_AMOUNTField As Boolean

    <OptionalField()>
    Private LABELField As String

    ''' <summary>
    ''' MUST_GIVE_REASON and REASON are also independent: setting the flag does not require REASON
    ''' to be filled.
    ''' </summary>
    <OptionalField()>
    Private MUST_GIVE_REASONField As Boolean

    <OptionalField()>
    Private NOT_ON_PRICE_CHANGING_CHOICESField As Boolean

    <OptionalField()>
    Private PERCENTField As Decimal

    <OptionalField()>
    Private REASONField As String

    <OptionalField()>
    Private START_DATEField As String

    <OptionalField()>
    Private START_TIMEField As String

    <OptionalField()>
    Private VALUEField As Decimal

    '''<summary>
    '''Gets or sets the ACTIVE.
    '''</summary>
    <DataMember()>
    Public Property ACTIVE() As Boolean
        Get
            Return Me.ACTIVEField
        End Get
        Set
            ' Value-typed members compare with Equals, so only a real change raises the event.
            ' RaisePropertyChanged is not declared in wsDiscount, so it comes from wsItemTemplate.
            If (Me.ACTIVEField.Equals(value) <> True) Then
                Me.ACTIVEField = value
                Me.RaisePropertyChanged("ACTIVE")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the AMOUNT_DELTA.
    '''</summary>
    <DataMember()>
    Public Property AMOUNT_DELTA() As Decimal
        Get
            Return Me.AMOUNT_DELTAField
        End Get
        Set
            ' Example: with 5 stored, setting 5.00 counts as equal under Decimal.Equals. No event
            ' fires, and the stored value keeps its original scale.
            If (Me.AMOUNT_DELTAField.Equals(value) <> True) Then
                Me.AMOUNT_DELTAField = value
                Me.RaisePropertyChanged("AMOUNT_DELTA")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_FRIDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_FRIDAY() As Boolean
        Get
            Return Me.APPLIES_ON_FRIDAYField
        End Get
        Set
            If (Me.APPLIES_ON_FRIDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_FRIDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_FRIDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_MONDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_MONDAY() As Boolean
        Get
            Return Me.APPLIES_ON_MONDAYField
        End Get
        Set
            If (Me.APPLIES_ON_MONDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_MONDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_MONDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_SATURDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_SATURDAY() As Boolean
        Get
            Return Me.APPLIES_ON_SATURDAYField
        End Get
        Set
            If (Me.APPLIES_ON_SATURDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_SATURDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_SATURDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_SUNDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_SUNDAY() As Boolean
        Get
            Return Me.APPLIES_ON_SUNDAYField
        End Get
        Set
            If (Me.APPLIES_ON_SUNDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_SUNDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_SUNDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_THURSDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_THURSDAY() As Boolean
        Get
            Return Me.APPLIES_ON_THURSDAYField
        End Get
        Set
            If (Me.APPLIES_ON_THURSDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_THURSDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_THURSDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_TUESDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_TUESDAY() As Boolean
        Get
            Return Me.APPLIES_ON_TUESDAYField
        End Get
        Set
            ' Changing one weekday flag raises an event named for that day only. A view showing
            ' the full schedule must listen to all seven names.
            If (Me.APPLIES_ON_TUESDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_TUESDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_TUESDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_ON_WEDNESDAY.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_ON_WEDNESDAY() As Boolean
        Get
            Return Me.APPLIES_ON_WEDNESDAYField
        End Get
        Set
            If (Me.APPLIES_ON_WEDNESDAYField.Equals(value) <> True) Then
                Me.APPLIES_ON_WEDNESDAYField = value
                Me.RaisePropertyChanged("APPLIES_ON_WEDNESDAY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_TO_ITEMS.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_TO_ITEMS() As Boolean
        Get
            Return Me.APPLIES_TO_ITEMSField
        End Get
        Set
            If (Me.APPLIES_TO_ITEMSField.Equals(value) <> True) Then
                Me.APPLIES_TO_ITEMSField = value
                Me.RaisePropertyChanged("APPLIES_TO_ITEMS")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the APPLIES_TO_TICKETS.
    '''</summary>
    <DataMember()>
    Public Property APPLIES_TO_TICKETS() As Boolean
        Get
            Return Me.APPLIES_TO_TICKETSField
        End Get
        Set
            If (Me.APPLIES_TO_TICKETSField.Equals(value) <> True) Then
                Me.APPLIES_TO_TICKETSField = value
                Me.RaisePropertyChanged("APPLIES_TO_TICKETS")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the AUTOAPPLY.
    '''</summary>
    <DataMember()>
    Public Property AUTOAPPLY() As Boolean
        Get
            Return Me.AUTOAPPLYField
        End Get
        Set
            ' AUTOAPPLY is a flag only; nothing in this class applies the discount.
            If (Me.AUTOAPPLYField.Equals(value) <> True) Then
                Me.AUTOAPPLYField = value
                Me.RaisePropertyChanged("AUTOAPPLY")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the DESCRIPTION.
    '''</summary>
    <DataMember()>
    Public Property DESCRIPTION() As String
        Get
            Return Me.DESCRIPTIONField
        End Get
        Set
            ' Comparison is by reference. An equal string from another instance raises the event
            ' anyway, while Nothing over Nothing does not.
            If (Object.ReferenceEquals(Me.DESCRIPTIONField, value) <> True) Then
                Me.DESCRIPTIONField = value
                Me.RaisePropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the DISCOUNT_TYPE.
    '''</summary>
    <DataMember()>
    Public Property DISCOUNT_TYPE() As String
        Get
            Return Me.DISCOUNT_TYPEField
        End Get
        Set
            ' DISCOUNT_TYPE is free text. The class defines no set of allowed values and accepts
            ' any string or Nothing.
            If (Object.ReferenceEquals(Me.DISCOUNT_TYPEField, value) <> True) Then
                Me.DISCOUNT_TYPEField = value
                Me.RaisePropertyChanged("DISCOUNT_TYPE")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the END_DATE.
    '''</summary>
    <DataMember()>
    Public Property END_DATE() As String
        Get
            Return Me.END_DATEField
        End Get
        Set
            If (Object.ReferenceEquals(Me.END_DATEField, value) <> True) Then
                Me.END_DATEField = value
                Me.RaisePropertyChanged("END_DATE")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the END_TIME.
    '''</summary>
    <DataMember()>
    Public Property END_TIME() As String
        Get
            Return Me.END_TIMEField
        End Get
        Set
            If (Object.ReferenceEquals(Me.END_TIMEField, value) <> True) Then
                Me.END_TIMEField = value
                Me.RaisePropertyChanged("END_TIME")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the ExportID.
    '''</summary>
    <DataMember()>
    Public Property ExportID() As String
        Get
            Return Me.ExportIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ExportIDField, value) <> True) Then
                Me.ExportIDField = value
                Me.RaisePropertyChanged("ExportID")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the FORCE_AMOUNT.
    '''</summary>
    <DataMember()>
    Public Property FORCE_AMOUNT() As Decimal
        Get
            Return Me.FORCE_AMOUNTField
        End Get
        Set
            If (Me.FORCE_AMOUNTField.Equals(value) <> True) Then
                Me.FORCE_AMOUNTField = value
                Me.RaisePropertyChanged("FORCE_AMOUNT")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the IS_FORCE_AMOUNT.
    '''</summary>
    <DataMember()>
    Public Property IS_FORCE_AMOUNT() As Boolean
        Get
            Return Me.IS_FORCE_AMOUNTField
        End Get
        Set
            ' A change to IS_FORCE_AMOUNT fires only its own event name. Listeners interested in
            ' the effective amount must watch both properties.
            If (Me.IS_FORCE_AMOUNTField.Equals(value) <> True) Then
                Me.IS_FORCE_AMOUNTField = value
                Me.RaisePropertyChanged("IS_FORCE_AMOUNT")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the LABEL.
    '''</summary>
    <DataMember()>
    Public Property LABEL() As String
        Get
            Return Me.LABELField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LABELField, value) <> True) Then
                Me.LABELField = value
                Me.RaisePropertyChanged("LABEL")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the MUST_GIVE_REASON.
    '''</summary>
    <DataMember()>
    Public Property MUST_GIVE_REASON() As Boolean
        Get
            Return Me.MUST_GIVE_REASONField
        End Get
        Set
            If (Me.MUST_GIVE_REASONField.Equals(value) <> True) Then
                Me.MUST_GIVE_REASONField = value
                Me.RaisePropertyChanged("MUST_GIVE_REASON")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the NOT_ON_PRICE_CHANGING_CHOICES.
    '''</summary>
    <DataMember()>
    Public Property NOT_ON_PRICE_CHANGING_CHOICES() As Boolean
        Get
            Return Me.NOT_ON_PRICE_CHANGING_CHOICESField
        End Get
        Set
            ' Stored as received; no member here looks at choices or prices.
            If (Me.NOT_ON_PRICE_CHANGING_CHOICESField.Equals(value) <> True) Then
                Me.NOT_ON_PRICE_CHANGING_CHOICESField = value
                Me.RaisePropertyChanged("NOT_ON_PRICE_CHANGING_CHOICES")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the PERCENT.
    '''</summary>
    <DataMember()>
    Public Property PERCENT() As Decimal
        Get
            Return Me.PERCENTField
        End Get
        Set
            ' PERCENT takes any Decimal. This class does not settle whether 10 or 0.10 means ten
            ' percent.
            If (Me.PERCENTField.Equals(value) <> True) Then
                Me.PERCENTField = value
                Me.RaisePropertyChanged("PERCENT")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the REASON.
    '''</summary>
    <DataMember()>
    Public Property REASON() As String
        Get
            Return Me.REASONField
        End Get
        Set
            If (Object.ReferenceEquals(Me.REASONField, value) <> True) Then
                Me.REASONField = value
                Me.RaisePropertyChanged("REASON")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the START_DATE.
    '''</summary>
    <DataMember()>
    Public Property START_DATE() As String
        Get
            Return Me.START_DATEField
        End Get
        Set
            ' Since START_DATE and END_DATE are unparsed strings, a start after the end is
            ' accepted without complaint.
            If (Object.ReferenceEquals(Me.START_DATEField, value) <> True) Then
                Me.START_DATEField = value
                Me.RaisePropertyChanged("START_DATE")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the START_TIME.
    '''</summary>
    <DataMember()>
    Public Property START_TIME() As String
        Get
            Return Me.START_TIMEField
        End Get
        Set
            If (Object.ReferenceEquals(Me.START_TIMEField, value) <> True) Then
                Me.START_TIMEField = value
                Me.RaisePropertyChanged("START_TIME")
            End If
        End Set
    End Property

    '''<summary>
    '''Gets or sets the VALUE.
    '''</summary>
    <DataMember()>
    Public Property VALUE() As Decimal
        Get
            Return Me.VALUEField
        End Get
        Set
            ' Inside this setter, the lowercase value is the implicit setter parameter, not the
            ' VALUE property, even though VB names are case-insensitive. The stored field is
            ' reached only through VALUEField.
            If (Me.VALUEField.Equals(value) <> True) Then
                Me.VALUEField = value
                Me.RaisePropertyChanged("VALUE")
            End If
        End Set
    End Property
End Class

''' <summary>
''' A structure, so it is copied on assignment. A copy carries its own field values but the same
''' Items array and the same event handler list. A setter called on one copy leaves the other copies
''' unchanged.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SimpleScreenCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Structure SimpleScreenCategory
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' ExtensionData is a reference, so copies of the structure share the same extension object.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Holds ScreenCategoryItem values, not references. Writing Items(i).Ordinal changes the
    ''' element inside the shared array, but it raises that element's event, not this category's.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ItemsField() As lanvaVex.VC.ScreenCategoryItem
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ScreenCategoryIDField As Integer
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Items() As lanvaVex.VC.ScreenCategoryItem()
        Get
            Return Me.ItemsField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ItemsField, value) <> true) Then
                Me.ItemsField = value
                Me.RaisePropertyChanged("Items")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me.NameField
        End Get
        Set
            ' Two equal names from different string instances count as a change and raise the
            ' event.
            If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ScreenCategoryID() As Integer
        Get
            Return Me.ScreenCategoryIDField
        End Get
        Set
            ' ScreenCategoryID is 0 on a default structure, because a structure always has a
            ' parameterless zero state.
            If (Me.ScreenCategoryIDField.Equals(value) <> true) Then
                Me.ScreenCategoryIDField = value
                Me.RaisePropertyChanged("ScreenCategoryID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached to one copy stay with that copy and with copies made after attaching, but
    ''' not with copies made earlier.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Public rather than Protected, because VB structures cannot be inherited and do not allow
    ''' Protected members. The sender is Me boxed, so handlers get a snapshot of the structure at
    ''' the moment of the change, not a live reference.
    ''' </summary>
    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Structure

''' <summary>
''' A value pair that places one item id at an ordinal. Nothing here checks that ordinals within a
''' category are unique or contiguous.
''' </summary>
<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ScreenCategoryItem", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Structure ScreenCategoryItem
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' ItemID is an integer key only. It does not hold the item itself, and no lookup happens here.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ItemIDField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OrdinalField As Integer
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            ' Like every ExtensionData here, it is filled by the serializer rather than as a
            ' DataMember, and it is shared by reference among copies of the structure.
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ItemID() As Integer
        Get
            Return Me.ItemIDField
        End Get
        Set
            ' The setter runs on the variable it is called on. When that variable is a copy, such
            ' as a For Each loop variable over an array, only the copy changes.
            If (Me.ItemIDField.Equals(value) <> true) Then
                Me.ItemIDField = value
                Me.RaisePropertyChanged("ItemID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ordinal() As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set
            ' Ordinal is a plain integer. Any order among items is whatever the caller derives
            ' from it, since the array itself is not sorted here.
            If (Me.OrdinalField.Equals(value) <> true) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Each copy of a ScreenCategoryItem, including those inside an array, keeps the handler list
    ''' it had at the moment it was copied.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same boxing as in SimpleScreenCategory: the sender is a fresh boxed copy, so casting it back
    ''' and editing it changes nothing stored.
    ''' </summary>
    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Structure
End Namespace
