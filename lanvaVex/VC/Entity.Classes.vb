' Holds serializable data-contract entities for tax table rows, area sets, tender types, table
' areas and tables, each a set of properties over private backing fields on a DataObject base.
' Every setter compares the incoming value with the stored one and, only when they differ, stores
' it and calls RaisePropertyChanged with the property's name, so listeners get one notification
' per real change. Value-typed members compare with Equals; strings and the table collection
' compare by reference. Serializable field markings govern formatter streams, while DataContract
' and DataMember markings govern the data contract serializer, and each decides separately which
' members may be missing on read.
Namespace VC
    ''' <summary>
    ''' One row of a tax table: two Decimal bounds and the Decimal amount tied to them. The setters
    ''' do not check that StartPoint is below EndPoint, so any ordering or non-overlap that a lookup
    ''' over several rows needs must be kept by whoever fills the rows. DebuggerStepThrough makes
    ''' the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.Serializable(), _
                    System.Diagnostics.DebuggerStepThroughAttribute(), _
                    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
                    System.Runtime.Serialization.DataContractAttribute(Name:="TaxTableEntry", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> Public Class TaxTableEntry
        Inherits DataObject

        ''' <summary>
        ''' All three backing fields are OptionalField, and their DataMember markings omit
        ''' IsRequired, so both a formatter stream and a contract payload may leave any of them out.
        ''' The object is then built without running a constructor, and the missing value reads back
        ''' as zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private EndPointField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private StartPointField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TaxAmountField As Decimal

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property EndPoint() As Decimal
            Get
                Return Me.EndPointField
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Equals compares numeric value and ignores scale. With 1.0 stored,
                ' assigning 1.00 counts as no change: the field keeps 1.0 with its single decimal
                ' place, and no event fires. Code that relies on the scale of these amounts, such
                ' as formatting to the stored digits, sees the earlier scale. StartPoint,
                ' TaxAmount and every other Decimal setter here behave the same way.
                If (Me.EndPointField.Equals(value) <> True) Then
                    Me.EndPointField = value
                    ' The string passed here must spell the property name exactly. If a property
                    ' is renamed without updating its literal, bound listeners wait for a name
                    ' that is never raised. The setter stores first and raises second, so a
                    ' handler that reads EndPoint already sees the new value.
                    Me.RaisePropertyChanged("EndPoint")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property StartPoint() As Decimal
            Get
                Return Me.StartPointField
            End Get
            Set(ByVal value As Decimal)
                If (Me.StartPointField.Equals(value) <> True) Then
                    Me.StartPointField = value
                    Me.RaisePropertyChanged("StartPoint")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TaxAmount() As Decimal
            Get
                Return Me.TaxAmountField
            End Get
            Set(ByVal value As Decimal)
                If (Me.TaxAmountField.Equals(value) <> True) Then
                    Me.TaxAmountField = value
                    Me.RaisePropertyChanged("TaxAmount")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a string ID with a Name. Both members are DataMember with IsRequired, so the data
    ''' contract serializer rejects a payload lacking either element. The backing fields carry no
    ''' OptionalField, so a formatter stream without one of them also fails to load rather than
    ''' defaulting it. Either property can still be Nothing in memory, as no setter checks its
    ''' input.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="AreaSet", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> Public Class AreaSet
        Inherits DataObject

        Private IDField As String

        Private NameField As String

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set(ByVal value As String)
                ' ReferenceEquals tests identity, not content. With "A" stored in IDField,
                ' assigning another String instance that also holds "A", such as one built by
                ' concatenation at run time, stores it and raises ID. Reassigning the same
                ' instance, or Nothing over Nothing, does nothing. Every String setter in these
                ' classes behaves this way, so listeners may see change notifications whose old
                ' and new text are equal.
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one tender type's settings as flat properties: flags, prompt and message text,
    ''' surcharge values, exchange fields, an ordinal and two nested enums for over-tender handling
    ''' and reference entry. Six members, ExportID, LocalName, Ordinal, ProviderName, Visible and
    ''' WorkstationAddInName, are OptionalField on their fields and DataMember without IsRequired.
    ''' Every other member is required on both paths, so a payload or stream that omits any of them
    ''' fails to load. Nothing here validates one setting against another.
    ''' </summary>
    <System.Serializable(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
        System.Diagnostics.DebuggerStepThroughAttribute(), _
        System.Runtime.Serialization.DataContractAttribute(Name:="TenderType", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> Public Class TenderType
        Inherits DataObject

        Private ActiveField As Boolean

        Private AllowChangeField As Boolean

        Private AllowTipField As Boolean

        Private CancelOnNoAuthField As Boolean

        Private CashDrawerField As Boolean

        Private CustomMessageField As String

        Private CustomerRequiredField As Boolean

        Private DescriptionField As String

        Private EditableField As Boolean

        Private ExchangeAbbrevField As String

        ''' <summary>
        ''' The exchange rate is kept as text, not as a number. Nothing here parses or checks it, so
        ''' code that computes with it must convert the string and cope with text that is empty,
        ''' Nothing or not numeric.
        ''' </summary>
        Private ExchangeRateField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ExportIDField As String

        Private HasSurchargeField As Boolean

        Private IDField As String

        Private IsForeignField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private LocalNameField As String

        Private LookupTypeIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrdinalField As Integer

        ''' <summary>
        ''' Starts at zero on a new instance, and zero matches no OverageBehavior member, since the
        ''' members run from 1 to 3. The data contract serializer writes enum values by member name,
        ''' so serializing a TenderType whose OverTenderDefault was never assigned fails; set
        ''' Change, Tip or Cash first. RefModeField follows the same rule, with members 1 to 4.
        ''' </summary>
        Private OverTenderDefaultField As TenderType.OverageBehavior

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderNameField As String

        Private RefModeField As TenderType.ReferenceMode

        Private RefPromptField As String

        Private ShowOnAllGuestChecksField As Boolean

        Private SurchargeFixedAmountField As Decimal

        Private SurchargeNameField As String

        ''' <summary>
        ''' This is a Single, whereas the fixed amount and threshold are Decimal, so it carries
        ''' binary rounding: a value such as 0.1 is held only approximately. In VB, an expression
        ''' mixing it with a Decimal is evaluated as Single unless converted first, so the Decimal
        ''' side loses precision too.
        ''' </summary>
        Private SurchargePercentageField As Single

        Private SurchargeThresholdField As Decimal

        Private TenderTypeNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private VisibleField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private WorkstationAddInNameField As String

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set(ByVal value As Boolean)
                ' Boolean.Equals makes assigning the current value a no-op; only a flip stores and
                ' raises Active. Every Boolean flag in these classes follows this rule. Reapplying
                ' a full set of settings that matches what is stored raises nothing, while each
                ' differing flag raises its own event.
                If (Me.ActiveField.Equals(value) <> True) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property AllowChange() As Boolean
            Get
                Return Me.AllowChangeField
            End Get
            Set(ByVal value As Boolean)
                If (Me.AllowChangeField.Equals(value) <> True) Then
                    Me.AllowChangeField = value
                    Me.RaisePropertyChanged("AllowChange")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property AllowTip() As Boolean
            Get
                Return Me.AllowTipField
            End Get
            Set(ByVal value As Boolean)
                If (Me.AllowTipField.Equals(value) <> True) Then
                    Me.AllowTipField = value
                    Me.RaisePropertyChanged("AllowTip")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property CancelOnNoAuth() As Boolean
            Get
                Return Me.CancelOnNoAuthField
            End Get
            Set(ByVal value As Boolean)
                If (Me.CancelOnNoAuthField.Equals(value) <> True) Then
                    Me.CancelOnNoAuthField = value
                    Me.RaisePropertyChanged("CancelOnNoAuth")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property CashDrawer() As Boolean
            Get
                Return Me.CashDrawerField
            End Get
            Set(ByVal value As Boolean)
                If (Me.CashDrawerField.Equals(value) <> True) Then
                    Me.CashDrawerField = value
                    Me.RaisePropertyChanged("CashDrawer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property CustomMessage() As String
            Get
                Return Me.CustomMessageField
            End Get
            Set(ByVal value As String)
                ' Because the comparison is by reference, replacing Nothing with an empty string,
                ' or an empty string with Nothing, is treated as a change and raises
                ' CustomMessage. Code that regards the two as alike should settle on one before
                ' assigning.
                If (Object.ReferenceEquals(Me.CustomMessageField, value) <> True) Then
                    Me.CustomMessageField = value
                    Me.RaisePropertyChanged("CustomMessage")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property CustomerRequired() As Boolean
            Get
                Return Me.CustomerRequiredField
            End Get
            Set(ByVal value As Boolean)
                If (Me.CustomerRequiredField.Equals(value) <> True) Then
                    Me.CustomerRequiredField = value
                    Me.RaisePropertyChanged("CustomerRequired")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> True) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property Editable() As Boolean
            Get
                Return Me.EditableField
            End Get
            Set(ByVal value As Boolean)
                If (Me.EditableField.Equals(value) <> True) Then
                    Me.EditableField = value
                    Me.RaisePropertyChanged("Editable")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property ExchangeAbbrev() As String
            Get
                Return Me.ExchangeAbbrevField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExchangeAbbrevField, value) <> True) Then
                    Me.ExchangeAbbrevField = value
                    Me.RaisePropertyChanged("ExchangeAbbrev")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property ExchangeRate() As String
            Get
                Return Me.ExchangeRateField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExchangeRateField, value) <> True) Then
                    Me.ExchangeRateField = value
                    Me.RaisePropertyChanged("ExchangeRate")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ExportID() As String
            Get
                Return Me.ExportIDField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExportIDField, value) <> True) Then
                    Me.ExportIDField = value
                    Me.RaisePropertyChanged("ExportID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This flag is stored apart from the surcharge values. Setting SurchargeFixedAmount,
        ''' SurchargePercentage or SurchargeThreshold does not turn HasSurcharge on, and turning it
        ''' off does not clear them, so readers must consult the flag themselves.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property HasSurcharge() As Boolean
            Get
                Return Me.HasSurchargeField
            End Get
            Set(ByVal value As Boolean)
                If (Me.HasSurchargeField.Equals(value) <> True) Then
                    Me.HasSurchargeField = value
                    Me.RaisePropertyChanged("HasSurcharge")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property IsForeign() As Boolean
            Get
                Return Me.IsForeignField
            End Get
            Set(ByVal value As Boolean)
                If (Me.IsForeignField.Equals(value) <> True) Then
                    Me.IsForeignField = value
                    Me.RaisePropertyChanged("IsForeign")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property LocalName() As String
            Get
                Return Me.LocalNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.LocalNameField, value) <> True) Then
                    Me.LocalNameField = value
                    Me.RaisePropertyChanged("LocalName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property LookupTypeID() As Integer
            Get
                Return Me.LookupTypeIDField
            End Get
            Set(ByVal value As Integer)
                If (Me.LookupTypeIDField.Equals(value) <> True) Then
                    Me.LookupTypeIDField = value
                    Me.RaisePropertyChanged("LookupTypeID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional on both paths, so data without it yields zero. Nothing here keeps ordinals
        ''' unique across TenderType instances, so two entries can share one, and any sort on it
        ''' needs its own tie-break.
        ''' </summary>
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
        ''' The comparison uses the enum's underlying Integer. A cast value such as CType(5,
        ''' OverageBehavior) is therefore stored and raised like any other even though it names no
        ''' member, and it will then fail to serialize through the data contract serializer.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property OverTenderDefault() As TenderType.OverageBehavior
            Get
                Return Me.OverTenderDefaultField
            End Get
            Set(ByVal value As TenderType.OverageBehavior)
                If (Me.OverTenderDefaultField.Equals(value) <> True) Then
                    Me.OverTenderDefaultField = value
                    Me.RaisePropertyChanged("OverTenderDefault")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
            Public Property ProviderName() As String
            Get
                Return Me.ProviderNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                    Me.ProviderNameField = value
                    Me.RaisePropertyChanged("ProviderName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property RefMode() As TenderType.ReferenceMode
            Get
                Return Me.RefModeField
            End Get
            Set(ByVal value As TenderType.ReferenceMode)
                If (Me.RefModeField.Equals(value) <> True) Then
                    Me.RefModeField = value
                    Me.RaisePropertyChanged("RefMode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property RefPrompt() As String
            Get
                Return Me.RefPromptField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.RefPromptField, value) <> True) Then
                    Me.RefPromptField = value
                    Me.RaisePropertyChanged("RefPrompt")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property ShowOnAllGuestChecks() As Boolean
            Get
                Return Me.ShowOnAllGuestChecksField
            End Get
            Set(ByVal value As Boolean)
                If (Me.ShowOnAllGuestChecksField.Equals(value) <> True) Then
                    Me.ShowOnAllGuestChecksField = value
                    Me.RaisePropertyChanged("ShowOnAllGuestChecks")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property SurchargeFixedAmount() As Decimal
            Get
                Return Me.SurchargeFixedAmountField
            End Get
            Set(ByVal value As Decimal)
                If (Me.SurchargeFixedAmountField.Equals(value) <> True) Then
                    Me.SurchargeFixedAmountField = value
                    Me.RaisePropertyChanged("SurchargeFixedAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property SurchargeName() As String
            Get
                Return Me.SurchargeNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.SurchargeNameField, value) <> True) Then
                    Me.SurchargeNameField = value
                    Me.RaisePropertyChanged("SurchargeName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property SurchargePercentage() As Single
            Get
                Return Me.SurchargePercentageField
            End Get
            Set(ByVal value As Single)
                ' Single.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0, unlike the =
                ' operator, under which NaN never equals itself. Assigning NaN over a stored NaN
                ' raises nothing, and assigning -0.0 over 0.0 keeps the positive zero without an
                ' event.
                If (Me.SurchargePercentageField.Equals(value) <> True) Then
                    Me.SurchargePercentageField = value
                    Me.RaisePropertyChanged("SurchargePercentage")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property SurchargeThreshold() As Decimal
            Get
                Return Me.SurchargeThresholdField
            End Get
            Set(ByVal value As Decimal)
                If (Me.SurchargeThresholdField.Equals(value) <> True) Then
                    Me.SurchargeThresholdField = value
                    Me.RaisePropertyChanged("SurchargeThreshold")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property TenderTypeName() As String
            Get
                Return Me.TenderTypeNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.TenderTypeNameField, value) <> True) Then
                    Me.TenderTypeNameField = value
                    Me.RaisePropertyChanged("TenderTypeName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional on both paths, so a TenderType read from data that lacks this member comes back
        ''' with Visible False, not True. Absent optional strings likewise come back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Visible() As Boolean
            Get
                Return Me.VisibleField
            End Get
            Set(ByVal value As Boolean)
                If (Me.VisibleField.Equals(value) <> True) Then
                    Me.VisibleField = value
                    Me.RaisePropertyChanged("Visible")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property WorkstationAddInName() As String
            Get
                Return Me.WorkstationAddInNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.WorkstationAddInNameField, value) <> True) Then
                    Me.WorkstationAddInNameField = value
                    Me.RaisePropertyChanged("WorkstationAddInName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Its contract name is qualified with the enclosing class, so the type appears in the
        ''' contract as TenderType.OverageBehavior. Each member carries EnumMember with no Value, so
        ''' the data contract serializer writes the member name. Renaming a member changes that wire
        ''' form, while renumbering changes only formatter streams, which store the Integer.
        ''' </summary>
        <System.Runtime.Serialization.DataContractAttribute(Name:="TenderType.OverageBehavior", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
        Public Enum OverageBehavior As Integer

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Change = 1

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Tip = 2

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Cash = 3
        End Enum

        ''' <summary>
        ''' Follows the same wire rules as OverageBehavior. None is 1, not 0, so a new TenderType's
        ''' RefMode is an undefined zero rather than None until it is assigned. Code testing RefMode
        ''' = None on such an instance gets False.
        ''' </summary>
        <System.Runtime.Serialization.DataContractAttribute(Name:="TenderType.ReferenceMode", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
        Public Enum ReferenceMode As Integer

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            None = 1

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Numeric = 2

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Alphanumeric = 3

            <System.Runtime.Serialization.EnumMemberAttribute()> _
            Lookup = 4
        End Enum
    End Class
    ''' <summary>
    ''' Holds settings for one table area together with its Tables collection. Every backing field
    ''' is OptionalField and every DataMember omits IsRequired, so both serializers accept data
    ''' missing any member and fill it with zero, False or Nothing. Members carry no Order, so the
    ''' data contract serializer writes them alphabetically rather than in declaration order.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="TableArea", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> Public Class TableArea
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ActiveField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AlwaysRenameOnCollisionField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AreaNameField As String

        ''' <summary>
        ''' AutoGratuityRate and ManualGratuity are kept apart: neither setter reads or changes the
        ''' other, and no range is placed on the rate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AutoGratuityRateField As Decimal

        ''' <summary>
        ''' CustomerBehavior and NameBehavior share the SectionNameBehavior type but are independent
        ''' fields. When a load omits either, it holds that enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerBehaviorField As SectionNameBehavior

        ''' <summary>
        ''' Stored independently of Tables: assigning or filling Tables leaves HasTables unchanged.
        ''' It can therefore be True while Tables is Nothing or empty, or False while tables exist.
        ''' Whoever edits the collection must also update this flag if readers rely on it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HasTablesField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IDField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ManualGratuityField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NameBehaviorField As SectionNameBehavior

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrdinalField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PrintCCPreauthWithDeliveryField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PrintsInRedField As Boolean

        ''' <summary>
        ''' An Integer with no unit fixed here and no range check, so negative values are stored as
        ''' given. UsesPromiseTime is a separate flag that this value does not switch.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PromiseTimeOffsetField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RequireTicketHeadcountField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RevenueCenterIDField As Integer

        ''' <summary>
        ''' SetAvailableAutomatically and SetToAvailableTime are independent. Turning the flag off
        ''' leaves the time value in place, and neither setter checks the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SetAvailableAutomaticallyField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SetToAvailableTimeField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SnapToGridField As Boolean

        ''' <summary>
        ''' This class never creates the collection, so it is Nothing on a new instance and after
        ''' any load that omits it. Check for Nothing before enumerating Tables.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TablesField As TableCollection

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private UpdateExpectedTimeOnCommitField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private UseDirtyStatusField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private UsesPromiseTimeField As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set(ByVal value As Boolean)
                If (Me.ActiveField.Equals(value) <> True) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AlwaysRenameOnCollision() As Boolean
            Get
                Return Me.AlwaysRenameOnCollisionField
            End Get
            Set(ByVal value As Boolean)
                If (Me.AlwaysRenameOnCollisionField.Equals(value) <> True) Then
                    Me.AlwaysRenameOnCollisionField = value
                    Me.RaisePropertyChanged("AlwaysRenameOnCollision")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AreaName() As String
            Get
                Return Me.AreaNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.AreaNameField, value) <> True) Then
                    Me.AreaNameField = value
                    Me.RaisePropertyChanged("AreaName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AutoGratuityRate() As Decimal
            Get
                Return Me.AutoGratuityRateField
            End Get
            Set(ByVal value As Decimal)
                If (Me.AutoGratuityRateField.Equals(value) <> True) Then
                    Me.AutoGratuityRateField = value
                    Me.RaisePropertyChanged("AutoGratuityRate")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CustomerBehavior() As SectionNameBehavior
            Get
                Return Me.CustomerBehaviorField
            End Get
            Set(ByVal value As SectionNameBehavior)
                If (Me.CustomerBehaviorField.Equals(value) <> True) Then
                    Me.CustomerBehaviorField = value
                    Me.RaisePropertyChanged("CustomerBehavior")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HasTables() As Boolean
            Get
                Return Me.HasTablesField
            End Get
            Set(ByVal value As Boolean)
                If (Me.HasTablesField.Equals(value) <> True) Then
                    Me.HasTablesField = value
                    Me.RaisePropertyChanged("HasTables")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ManualGratuity() As Boolean
            Get
                Return Me.ManualGratuityField
            End Get
            Set(ByVal value As Boolean)
                If (Me.ManualGratuityField.Equals(value) <> True) Then
                    Me.ManualGratuityField = value
                    Me.RaisePropertyChanged("ManualGratuity")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property NameBehavior() As SectionNameBehavior
            Get
                Return Me.NameBehaviorField
            End Get
            Set(ByVal value As SectionNameBehavior)
                If (Me.NameBehaviorField.Equals(value) <> True) Then
                    Me.NameBehaviorField = value
                    Me.RaisePropertyChanged("NameBehavior")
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

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PrintCCPreauthWithDelivery() As Boolean
            Get
                Return Me.PrintCCPreauthWithDeliveryField
            End Get
            Set(ByVal value As Boolean)
                If (Me.PrintCCPreauthWithDeliveryField.Equals(value) <> True) Then
                    Me.PrintCCPreauthWithDeliveryField = value
                    Me.RaisePropertyChanged("PrintCCPreauthWithDelivery")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PrintsInRed() As Boolean
            Get
                Return Me.PrintsInRedField
            End Get
            Set(ByVal value As Boolean)
                If (Me.PrintsInRedField.Equals(value) <> True) Then
                    Me.PrintsInRedField = value
                    Me.RaisePropertyChanged("PrintsInRed")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PromiseTimeOffset() As Integer
            Get
                Return Me.PromiseTimeOffsetField
            End Get
            Set(ByVal value As Integer)
                If (Me.PromiseTimeOffsetField.Equals(value) <> True) Then
                    Me.PromiseTimeOffsetField = value
                    Me.RaisePropertyChanged("PromiseTimeOffset")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RequireTicketHeadcount() As Boolean
            Get
                Return Me.RequireTicketHeadcountField
            End Get
            Set(ByVal value As Boolean)
                If (Me.RequireTicketHeadcountField.Equals(value) <> True) Then
                    Me.RequireTicketHeadcountField = value
                    Me.RaisePropertyChanged("RequireTicketHeadcount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RevenueCenterID() As Integer
            Get
                Return Me.RevenueCenterIDField
            End Get
            Set(ByVal value As Integer)
                If (Me.RevenueCenterIDField.Equals(value) <> True) Then
                    Me.RevenueCenterIDField = value
                    Me.RaisePropertyChanged("RevenueCenterID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property SetAvailableAutomatically() As Boolean
            Get
                Return Me.SetAvailableAutomaticallyField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SetAvailableAutomaticallyField.Equals(value) <> True) Then
                    Me.SetAvailableAutomaticallyField = value
                    Me.RaisePropertyChanged("SetAvailableAutomatically")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property SetToAvailableTime() As Integer
            Get
                Return Me.SetToAvailableTimeField
            End Get
            Set(ByVal value As Integer)
                If (Me.SetToAvailableTimeField.Equals(value) <> True) Then
                    Me.SetToAvailableTimeField = value
                    Me.RaisePropertyChanged("SetToAvailableTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property SnapToGrid() As Boolean
            Get
                Return Me.SnapToGridField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SnapToGridField.Equals(value) <> True) Then
                    Me.SnapToGridField = value
                    Me.RaisePropertyChanged("SnapToGrid")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter compares references, so adding, removing or editing tables inside the current
        ''' TableCollection raises nothing here; only assigning a different collection instance
        ''' raises Tables. Assigning the same instance back to force a refresh is also silently
        ''' ignored.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Tables() As TableCollection
            Get
                Return Me.TablesField
            End Get
            Set(ByVal value As TableCollection)
                If (Object.ReferenceEquals(Me.TablesField, value) <> True) Then
                    Me.TablesField = value
                    Me.RaisePropertyChanged("Tables")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property UpdateExpectedTimeOnCommit() As Boolean
            Get
                Return Me.UpdateExpectedTimeOnCommitField
            End Get
            Set(ByVal value As Boolean)
                If (Me.UpdateExpectedTimeOnCommitField.Equals(value) <> True) Then
                    Me.UpdateExpectedTimeOnCommitField = value
                    Me.RaisePropertyChanged("UpdateExpectedTimeOnCommit")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property UseDirtyStatus() As Boolean
            Get
                Return Me.UseDirtyStatusField
            End Get
            Set(ByVal value As Boolean)
                If (Me.UseDirtyStatusField.Equals(value) <> True) Then
                    Me.UseDirtyStatusField = value
                    Me.RaisePropertyChanged("UseDirtyStatus")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property UsesPromiseTime() As Boolean
            Get
                Return Me.UsesPromiseTimeField
            End Get
            Set(ByVal value As Boolean)
                If (Me.UsesPromiseTimeField.Equals(value) <> True) Then
                    Me.UsesPromiseTimeField = value
                    Me.RaisePropertyChanged("UsesPromiseTime")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one table's state: status flags, seat count, a status-change time, a name and an area
    ''' identifier. Its setters use the parameterless Set form, whose implicit value parameter takes
    ''' the property's type, so they behave like the typed setters in the other classes. Every
    ''' member is optional on both serialization paths, so loads missing any of them still succeed
    ''' with default values.
    ''' </summary>
    <System.Serializable(), _
            System.Runtime.Serialization.DataContractAttribute(Name:="Table", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"), _
            System.Diagnostics.DebuggerStepThroughAttribute(), _
            System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> Public Class Table
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ActiveField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IDField As String

        ''' <summary>
        ''' IsClosed, IsDirty and IsOccupied are separate flags with no rule linking them here, so a
        ''' table can be both closed and occupied. Changing any of them leaves StatusChangeTime
        ''' untouched, so whoever changes status must also set the time if it should follow.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IsClosedField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IsDirtyField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IsOccupiedField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrdinalField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SeatsField As Integer

        ''' <summary>
        ''' Defaults to DateTime.MinValue when never set or when absent on load. A reader cannot
        ''' tell "never changed" from a real time without testing for MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private StatusChangeTimeField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TableNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private areaIDField As String

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> True) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                ' Here the identity test is reached through MyBase. Unless DataObject declares its
                ' own ReferenceEquals, this resolves to the shared Object.ReferenceEquals, giving
                ' the same instance-based rule as the other String setters.
                If (MyBase.ReferenceEquals(Me.IDField, value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IsClosed() As Boolean
            Get
                Return Me.IsClosedField
            End Get
            Set
                If (Me.IsClosedField.Equals(value) <> True) Then
                    Me.IsClosedField = value
                    Me.RaisePropertyChanged("IsClosed")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IsDirty() As Boolean
            Get
                Return Me.IsDirtyField
            End Get
            Set
                If (Me.IsDirtyField.Equals(value) <> True) Then
                    Me.IsDirtyField = value
                    Me.RaisePropertyChanged("IsDirty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IsOccupied() As Boolean
            Get
                Return Me.IsOccupiedField
            End Get
            Set
                If (Me.IsOccupiedField.Equals(value) <> True) Then
                    Me.IsOccupiedField = value
                    Me.RaisePropertyChanged("IsOccupied")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                If (Me.OrdinalField.Equals(value) <> True) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No range check: zero or negative seat counts are stored and raised as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Seats() As Integer
            Get
                Return Me.SeatsField
            End Get
            Set
                If (Me.SeatsField.Equals(value) <> True) Then
                    Me.SeatsField = value
                    Me.RaisePropertyChanged("Seats")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property StatusChangeTime() As Date
            Get
                Return Me.StatusChangeTimeField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Replacing a Local time with a
                ' Utc value carrying the same ticks therefore counts as no change: the old Kind
                ' stays and no event fires. A Utc and a Local reading of the same instant differ
                ' in ticks whenever the local offset is nonzero, so that case does count as a
                ' change.
                If (Me.StatusChangeTimeField.Equals(value) <> True) Then
                    Me.StatusChangeTimeField = value
                    Me.RaisePropertyChanged("StatusChangeTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TableName() As String
            Get
                Return Me.TableNameField
            End Get
            Set
                If (MyBase.ReferenceEquals(Me.TableNameField, value) <> True) Then
                    Me.TableNameField = value
                    Me.RaisePropertyChanged("TableName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds an area identifier as a string. Nothing here checks it against any TableArea.ID,
        ''' including that of the area whose Tables collection holds this table, so the two can
        ''' disagree. DataMember is given no Name, so the lowercase property name is also the
        ''' member's contract name, and renaming it changes the wire form.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property areaID() As String
            Get
                Return Me.areaIDField
            End Get
            Set
                If (MyBase.ReferenceEquals(Me.areaIDField, value) <> True) Then
                    Me.areaIDField = value
                    Me.RaisePropertyChanged("areaID")
                End If
            End Set
        End Property
    End Class

End Namespace
