' Declares three enums used as data contracts: property subcategories, property editor types and
' property categories. Each enum is given a fixed contract name and namespace. Because every
' member carries EnumMember, DataContractSerializer writes each value by its member name rather
' than its number.
Imports System.Runtime.Serialization

Namespace VC
<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="DwPropertySubcategoryEnum")> _
Public Enum DwPropertySubcategoryEnum
    <EnumMember()> _
    None = 0
    <EnumMember()> _
    GCContents = 1
    <EnumMember()> _
    RcptContents = 2
    <EnumMember()> _
    RcptText = 3
    <EnumMember()> _
    RcptPrinting = 4
    <EnumMember()> _
    RcptItemSorting = 5
    <EnumMember()> _
    PMS = 6
    <EnumMember()> _
    SecurityOptions = 7
    <EnumMember()> _
    CreditProcessingOptions = 8
    <EnumMember()> _
    CreditPrintingOptions = 9
    <EnumMember()> _
    TicketGeneralOptions = 10
    <EnumMember()> _
    TicketTableSelection = 11
    <EnumMember()> _
    TicketGratuities = 12
    <EnumMember()> _
    TicketNaming = 13
    <EnumMember()> _
    TicketReopeningAdmin = 14
    <EnumMember()> _
    TicketReopeningUsers = 15
    <EnumMember()> _
    TicketReopeningGeneral = 16
    <EnumMember()> _
    TimeGeneral = 17
    <EnumMember()> _
    TimeClock = 18
    <EnumMember()> _
    TimeConnetion = 19
    <EnumMember()> _
    GCGeneral = 20
    <EnumMember()> _
    CustomerGeneral = 21
    <EnumMember()> _
    InternationalCurrency = 22
    <EnumMember()> _
    InternationalReporting = 23
    <EnumMember()> _
    UserInterface = 24
    <EnumMember()> _
    Choices = 25
    <EnumMember()> _
    Clockin = 26
    <EnumMember()> _
    ClockinOvertime = 27
    <EnumMember()> _
    Reporting = 28
    <EnumMember()> _
    RevenueGeneral = 29
End Enum

<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="DwPropertyEditorType")> _
Public Enum DwPropertyEditorType

    <EnumMember()> _
    None = 0

    <EnumMember()> _
    Checkbox = 1

    <EnumMember()> _
    InvertedCheckbox = 2

    <EnumMember()> _
    Radiobutton = 3

    <EnumMember()> _
    Dropdown = 4

    <EnumMember()> _
    EditableDropdown = 5

    <EnumMember()> _
    Textbox = 6

    <EnumMember()> _
    MultilineTextbox = 7

    <EnumMember()> _
    DatePicker = 8

    <EnumMember()> _
    TimePicker = 9

    <EnumMember()> _
    DatetimePicker = 10

    <EnumMember()> _
    TimeFromDateTimePicker = 11

    <EnumMember()> _
    ChooseOnePicker = 12

    <EnumMember()> _
    HorizontalChooseOnePicker = 13

    <EnumMember()> _
    Expando = 14

    <EnumMember()> _
    Paragraph = 15
End Enum


<CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", Name:="DwPropertyCategoryEnum")> _
Public Enum DwPropertyCategoryEnum
    <EnumMember()> _
    None = 0
    <EnumMember()> _
    Receipt = 1
    <EnumMember()> _
    Security = 2
    ''' <summary>
    ''' Credit and the members after it have no explicit value, so each takes one more than the
    ''' member before it: Credit = 3, Ticket = 4, through RevenueCenter = 13. Inserting a member
    ''' above them shifts every later number, though the serialized names stay the same.
    ''' </summary>
    <EnumMember()> _
    Credit
    <EnumMember()> _
    Ticket
    <EnumMember()> _
    Time
    <EnumMember()> _
    GiftCard
    <EnumMember()> _
    Customer
    <EnumMember()> _
    International
    <EnumMember()> _
    UserInterface
    <EnumMember()> _
    Choices
    <EnumMember()> _
    ClockIn
    <EnumMember()> _
    Reporting
    ''' <summary>
    ''' This attribute line has no trailing underscore; Visual Basic's implicit line continuation
    ''' after an attribute still binds it to RevenueCenter.
    ''' </summary>
    <EnumMember()>
    RevenueCenter
End Enum
End Namespace
