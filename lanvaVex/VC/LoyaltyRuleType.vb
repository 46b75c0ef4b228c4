' Declares the enumerations exchanged through data contract serialization for loyalty rules,
' parameter multiplicity, print queue separators, report layouts, summary functions, ticket
' display, and the outcome codes of ticket changes and trials. Each type carries a DataContract
' attribute that fixes its wire name and contract namespace. Each member is marked with
' EnumMember, so the serializer writes the member name rather than its number. Three of the types
' (summary functions, ticket change results and trial result codes) sit in a separate API contract
' namespace, so a peer must match that namespace as well as the name. The enums hold no shared
' state and need no call order.
Namespace VC
#Region " ENUM "
''' <summary> Rule Types </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="LoyaltyRuleType")> _
Public Enum LoyaltyRuleType

    ''' <summary>
    ''' Because EnumMember has no Value set, RevenueClass travels as the text RevenueClass. Renaming
    ''' a member breaks peers even if its number stays 0, while renumbering changes only local
    ''' comparisons and storage.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    RevenueClass = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ItemGroup = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    MenuItem = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Discount = 3
End Enum

''' <summary>
''' Enum for ParameterMultiplicity.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="ParameterMultiplicity")> _
    Public Enum ParameterMultiplicity

    ''' <summary>
    ''' The names give a minimum and a maximum count: ZeroOrOne allows 0 or 1, ExactlyOne only 1,
    ''' ZeroOrMore any count, and OneOrMore at least 1.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ZeroOrOne = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ExactlyOne = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ZeroOrMore = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    OneOrMore = 3
End Enum

''' <summary>
''' Print Queue Section Separator Settings.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="PrintQueueSectionSeparatorSettings")> _
    Public Enum PrintQueueSectionSeparatorSettings

    ''' <summary>
    ''' None is 0, so a setting that is never assigned reads as no separator.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    None = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    BlankLine = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    HeavyLine = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    GroupName = 3

    ''' <summary>
    ''' The values are sequential, not bit flags: HeavyLine (2) Or GroupName (3) gives 3, which is
    ''' GroupName alone, so the combined style can only be expressed by this member, 4.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    GroupNameHeavyLine = 4
End Enum

''' <summary>
''' Report layout as general, side by side or master-detail.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="ReportTypes")> _
    Public Enum ReportTypes

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    General = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    SideBySide = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    MasterDetailUsingSubreport = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    MasterDetailUsingDetailReportBand = 3
End Enum

''' <summary>
''' Enum describing summary functions.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01", Name:="wsSummaryTypes")> _
    Public Enum wsSummaryTypes

    ''' <summary>
    ''' Numbering starts at 1, so a variable left at its default of 0 matches no member. The
    ''' serializer accepts only values that have an EnumMember attribute, so such a value fails to
    ''' serialize.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Sum = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Average = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Count = 3

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    GeometricMean = 4

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    HarmonicMean = 5

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Maximum = 6

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Minimum = 7

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    RootMeanSquare = 8

    ''' <summary>
    ''' CorrelationCoefficient and Covariance relate two series of values, unlike the single-series
    ''' functions above.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    CorrelationCoefficient = 9

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Covariance = 10

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Median = 11

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Mode = 12

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    StandardDeviation = 13

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Variance = 14
End Enum

''' <summary>
''' Enum describing whether tickets display as balance due or net.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="TicketSurfaceDisplayMode")> _
    Public Enum TicketSurfaceDisplayMode

    ''' <summary>
    ''' Balance is 0, so it is also the display mode of any unset value.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Balance = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
           Net = 1
End Enum

''' <summary>
''' Enum describing results of a ticket change.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01", Name:="TicketChangeResult")> _
    Public Enum TicketChangeResult

    ''' <summary>
    ''' NoResult is 0, so a result that is never assigned reads as neither success nor any failure
    ''' code; only Success (1) reports a completed change.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    NoResult = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    Success = 1

    ''' <summary>
    ''' InternalException separates an unexpected failure from the not-found codes below, each of
    ''' which names the entity the change could not locate.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    InternalException = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    TicketNotFound = 3

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    TransactionNotFound = 4

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    TicketItemNotFound = 5

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    DiscountNotFound = 6

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    TaxNotFound = 7
End Enum

''' <summary>
''' Enum describing results of trial function.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01", Name:="TrialResultCode")> _
    Public Enum TrialResultCode

    ''' <summary>
    ''' OK is 0, so a code left at its default reads as success; unlike TicketChangeResult, this
    ''' enum has no separate no-result member.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    OK = 0

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    MenuIDNotFound = 1

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ChoiceIDNotFound = 2

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    ChoiceSetIDNotFound = 3

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    DiscountIDNotFound = 4

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    TenderIDNotFound = 5

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    SectionIDNotFound = 6

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    CustomerIDNotFound = 7

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    IllegalTicketName = 8

    <System.Runtime.Serialization.EnumMemberAttribute()> _
    WrongSchema = 9

    ''' <summary>
    ''' Any member added here needs the same EnumMember attribute, since the serializer rejects enum
    ''' values without one.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()> _
    FreshSheetShortfall = 10
End Enum
#End Region
End Namespace
