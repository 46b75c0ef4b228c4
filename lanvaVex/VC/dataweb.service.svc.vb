Option Strict On
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Activation

Namespace VC
#Region " Core Types "

    ''' <summary>
    ''' Data contract exchanged with the till's service. Its name is the class name inside the
    ''' namespace given here, so renaming either one stops the two sides from matching. No member
    ''' sets an Order, so members travel in alphabetical order of their names, whatever order they
    ''' are declared in.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyTicketEvaluation
        Inherits DataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream without this field. The field
        ''' then keeps its default: Nothing for arrays and strings, zero for numbers, Guid.Empty for
        ''' Guids, False for Booleans.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderSummariesField() As LoyaltyProviderPointsSummary

        ''' <summary>
        ''' Backs RuleEvaluations. Each element carries its own EvaluatedDetailID, and nothing here
        ''' requires those IDs to be distinct or this array to match ProviderSummaries in length or
        ''' order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RuleEvaluationsField() As LoyaltyTicketTypeRuleEvaluation

        ''' <summary>
        ''' TicketGUIDField and TicketIDField are stored independently. Nothing here checks that
        ''' they name the same ticket, or that either matches the TicketId inside each
        ''' ProviderSummaries element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketGUIDField As Guid

        ''' <summary>
        ''' A missing TicketID element leaves 0. The setter treats 0 as an ordinary value, so a
        ''' later explicit 0 raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketIDField As Integer

        ''' <summary>
        ''' The serializer reads and writes this property, not the backing field. The setter
        ''' therefore runs during deserialization and raises a change notification for any incoming
        ''' value other than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderSummaries() As LoyaltyProviderPointsSummary()
            Get
                Return Me.ProviderSummariesField
            End Get
            Set(value As LoyaltyProviderPointsSummary())
                ' This is a reference comparison. A new array with the same elements still counts
                ' as a change, while editing elements of the current array in place raises
                ' nothing.
                If (Object.ReferenceEquals(Me.ProviderSummariesField, value) <> True) Then
                    Me.ProviderSummariesField = value
                    Me.RaisePropertyChanged("ProviderSummaries")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RuleEvaluations() As LoyaltyTicketTypeRuleEvaluation()
            Get
                ' Returns the live array, not a copy, so a caller writing into its slots changes
                ' this object's contents without the setter running.
                Return Me.RuleEvaluationsField
            End Get
            Set(value As LoyaltyTicketTypeRuleEvaluation())
                ' Assigning Nothing when the field is already Nothing raises nothing, but clearing
                ' a populated array to Nothing does raise "RuleEvaluations". Nothing and a
                ' zero-length array are different references, so switching between them also
                ' raises.
                If (Object.ReferenceEquals(Me.RuleEvaluationsField, value) <> True) Then
                    Me.RuleEvaluationsField = value
                    Me.RaisePropertyChanged("RuleEvaluations")
                End If
            End Set
        End Property

        ''' <summary>
        ''' If the element is missing from a message, this stays Guid.Empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketGUID() As Guid
            Get
                Return Me.TicketGUIDField
            End Get
            Set(value As Guid)
                ' Guid.Equals compares the full 128-bit value, so assigning a separately parsed
                ' Guid with the same digits counts as no change and raises nothing.
                If (Me.TicketGUIDField.Equals(value) <> True) Then
                    Me.TicketGUIDField = value
                    Me.RaisePropertyChanged("TicketGUID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The wire name is TicketID. LoyaltyProviderPointsSummary spells its member TicketId, and
        ''' element names are case-sensitive, so bringing the two spellings into line changes one
        ''' contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketID() As Integer
            Get
                Return Me.TicketIDField
            End Get
            Set(value As Integer)
                ' Setting TicketID from 0 to 0 is no change. Setting it from 0 to 42 stores 42 and
                ' raises "TicketID", a literal that matches the property's exact casing.
                If (Me.TicketIDField.Equals(value) <> True) Then
                    Me.TicketIDField = value
                    Me.RaisePropertyChanged("TicketID")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The point amounts are Decimal here but Integer in LoyaltyProviderRule.Points. A summary can
    ''' hold fractional points that a rule cannot.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyProviderPointsSummary
        Inherits DataObject

        ''' <summary>
        ''' DBId, TicketId and ProviderAddinKey are three separate keys held side by side. Nothing
        ''' here checks them against each other or against the evaluation that holds this summary.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DBIdField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PointsEarnedField As Decimal

        ''' <summary>
        ''' PointsSpent is kept apart from PointsEarned, and nothing here derives a net figure from
        ''' them. For earned 12.5 and spent 4, the 8.5 difference exists only if a caller computes
        ''' it. Negative amounts are stored as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PointsSpentField As Decimal

        ''' <summary>
        ''' A missing element leaves Guid.Empty. The setter treats Guid.Empty as an ordinary value,
        ''' so a later assignment of Guid.Empty raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderAddinKeyField As Guid

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketIdField As Integer

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DBId() As Integer
            Get
                Return Me.DBIdField
            End Get
            Set(value As Integer)
                If (Me.DBIdField.Equals(value) <> True) Then
                    Me.DBIdField = value
                    Me.RaisePropertyChanged("DBId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PointsEarned() As Decimal
            Get
                Return Me.PointsEarnedField
            End Get
            Set(value As Decimal)
                ' Decimal.Equals compares value, not scale. Changing 5.0 to 5.00 counts as no
                ' change, raises nothing and keeps the stored 5.0.
                If (Me.PointsEarnedField.Equals(value) <> True) Then
                    Me.PointsEarnedField = value
                    Me.RaisePropertyChanged("PointsEarned")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PointsSpent() As Decimal
            Get
                Return Me.PointsSpentField
            End Get
            Set(value As Decimal)
                If (Me.PointsSpentField.Equals(value) <> True) Then
                    Me.PointsSpentField = value
                    Me.RaisePropertyChanged("PointsSpent")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderAddinKey() As Guid
            Get
                Return Me.ProviderAddinKeyField
            End Get
            Set(value As Guid)
                If (Me.ProviderAddinKeyField.Equals(value) <> True) Then
                    Me.ProviderAddinKeyField = value
                    Me.RaisePropertyChanged("ProviderAddinKey")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderName() As String
            Get
                ' Returns the stored reference, which is Nothing when the element was nil or
                ' absent.
                Return Me.ProviderNameField
            End Get
            Set(value As String)
                ' A string with equal text held in a different instance still counts as a change
                ' and raises a notification.
                If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                    Me.ProviderNameField = value
                    Me.RaisePropertyChanged("ProviderName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The spelling TicketId is part of the contract. It differs from TicketID in
        ''' LoyaltyTicketEvaluation.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketId() As Integer
            Get
                Return Me.TicketIdField
            End Get
            Set(value As Integer)
                ' Integer value comparison, unlike the reference comparison on ProviderName:
                ' assigning an equal number never raises "TicketId".
                If (Me.TicketIdField.Equals(value) <> True) Then
                    Me.TicketIdField = value
                    Me.RaisePropertyChanged("TicketId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds per-unit prices and a Quantity exactly as given. Nothing here multiplies them or
    ''' checks NetPriceEach against GrossPriceEach.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyTicketTypeRuleEvaluation
        Inherits DataObject

        ''' <summary>
        ''' EvaluatedDetailID and EvaluatedDetailItem are set separately. Nothing checks that the
        ''' item text belongs to that ID, and either one can change without the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private EvaluatedDetailIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private EvaluatedDetailItemField As String

        ''' <summary>
        ''' No sign check is made, so a negative or zero price is stored as given. Zero is also what
        ''' a missing element leaves, so the two cases read the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private GrossPriceEachField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NetPriceEachField As Decimal

        ''' <summary>
        ''' Backs ProviderRuleEvaluations. Nothing requires each element's Rule to appear in
        ''' Rule.ProviderRules, or the array to be non-empty or free of Nothing slots.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderRuleEvaluationsField() As LoyaltyProviderRuleEvaluation

        ''' <summary>
        ''' Quantity is Decimal, so fractional quantities can be carried.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private QuantityField As Decimal

        ''' <summary>
        ''' Rule.ProviderRules and the rules inside ProviderRuleEvaluations can point to the same
        ''' LoyaltyProviderRule objects. The contracts are not marked IsReference, so each reference
        ''' is written out in full and comes back as a separate copy. After a round trip, editing
        ''' one copy leaves the others unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RuleField As LoyaltyTypeRule

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property EvaluatedDetailID() As Integer
            Get
                Return Me.EvaluatedDetailIDField
            End Get
            Set(value As Integer)
                If (Me.EvaluatedDetailIDField.Equals(value) <> True) Then
                    Me.EvaluatedDetailIDField = value
                    Me.RaisePropertyChanged("EvaluatedDetailID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property EvaluatedDetailItem() As String
            Get
                Return Me.EvaluatedDetailItemField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.EvaluatedDetailItemField, value) <> True) Then
                    Me.EvaluatedDetailItemField = value
                    Me.RaisePropertyChanged("EvaluatedDetailItem")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property GrossPriceEach() As Decimal
            Get
                Return Me.GrossPriceEachField
            End Get
            Set(value As Decimal)
                If (Me.GrossPriceEachField.Equals(value) <> True) Then
                    Me.GrossPriceEachField = value
                    Me.RaisePropertyChanged("GrossPriceEach")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property NetPriceEach() As Decimal
            Get
                Return Me.NetPriceEachField
            End Get
            Set(value As Decimal)
                If (Me.NetPriceEachField.Equals(value) <> True) Then
                    Me.NetPriceEachField = value
                    Me.RaisePropertyChanged("NetPriceEach")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderRuleEvaluations() As LoyaltyProviderRuleEvaluation()
            Get
                Return Me.ProviderRuleEvaluationsField
            End Get
            Set(value As LoyaltyProviderRuleEvaluation())
                If (Object.ReferenceEquals(Me.ProviderRuleEvaluationsField, value) <> True) Then
                    Me.ProviderRuleEvaluationsField = value
                    Me.RaisePropertyChanged("ProviderRuleEvaluations")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set(value As Decimal)
                ' Decimal value comparison: Quantity 1 to 1.0 is no change and keeps the stored 1,
                ' while 1 to 1.5 stores 1.5 and raises "Quantity". Zero and negative quantities
                ' are accepted.
                If (Me.QuantityField.Equals(value) <> True) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Rule() As LoyaltyTypeRule
            Get
                ' Returns the LoyaltyTypeRule object itself, so in memory a change made through it
                ' shows on every evaluation holding that same reference.
                Return Me.RuleField
            End Get
            Set(value As LoyaltyTypeRule)
                ' Only replacing the Rule object raises "Rule". Editing properties of the current
                ' Rule raises notifications from that object instead.
                If (Object.ReferenceEquals(Me.RuleField, value) <> True) Then
                    Me.RuleField = value
                    Me.RaisePropertyChanged("Rule")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs one provider rule with a point total. TotalPoints is stored as given; nothing
    ''' recomputes it when Rule or Rule.Points changes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyProviderRuleEvaluation
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RuleField As LoyaltyProviderRule

        ''' <summary>
        ''' TotalPoints is Decimal, unlike the Integer LoyaltyProviderRule.Points, so a total of 7.5
        ''' can sit beside a rule whose Points is 5.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TotalPointsField As Decimal

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Rule() As LoyaltyProviderRule
            Get
                Return Me.RuleField
            End Get
            Set(value As LoyaltyProviderRule)
                ' Assigning Nothing clears the rule and raises "Rule" only if a rule was held.
                ' TotalPoints keeps its value either way.
                If (Object.ReferenceEquals(Me.RuleField, value) <> True) Then
                    Me.RuleField = value
                    Me.RaisePropertyChanged("Rule")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TotalPoints() As Decimal
            Get
                Return Me.TotalPointsField
            End Get
            Set(value As Decimal)
                If (Me.TotalPointsField.Equals(value) <> True) Then
                    Me.TotalPointsField = value
                    Me.RaisePropertyChanged("TotalPoints")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Points is Integer, so a rule cannot carry fractional points.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyProviderRule
        Inherits DataObject

        ''' <summary>
        ''' AddinKey, ProviderName and LoyaltyID describe the provider independently. Nothing here
        ''' checks that they agree with each other or with a Membership's AddinKey and ProviderName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AddinKeyField As Guid

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IsPointPerDollarField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private LoyaltyIDField As String

        ''' <summary>
        ''' Under Option Strict On, a Decimal such as TotalPoints cannot be assigned here without an
        ''' explicit conversion. CInt(7.5D) gives 8 by banker's rounding, CInt(6.5D) gives 6, and
        ''' values beyond Integer range throw OverflowException.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PointsField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderNameField As String

        ''' <summary>
        ''' If the element is missing, RuleActive reads False, which cannot be told apart from an
        ''' explicit False. IsPointPerDollar behaves the same way.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RuleActiveField As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AddinKey() As Guid
            Get
                Return Me.AddinKeyField
            End Get
            Set(value As Guid)
                If (Me.AddinKeyField.Equals(value) <> True) Then
                    Me.AddinKeyField = value
                    Me.RaisePropertyChanged("AddinKey")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IsPointPerDollar() As Boolean
            Get
                Return Me.IsPointPerDollarField
            End Get
            Set(value As Boolean)
                ' During deserialization an incoming False matches the default, so it stores
                ' nothing new and raises nothing. An incoming True raises "IsPointPerDollar".
                If (Me.IsPointPerDollarField.Equals(value) <> True) Then
                    Me.IsPointPerDollarField = value
                    Me.RaisePropertyChanged("IsPointPerDollar")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property LoyaltyID() As String
            Get
                Return Me.LoyaltyIDField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.LoyaltyIDField, value) <> True) Then
                    Me.LoyaltyIDField = value
                    Me.RaisePropertyChanged("LoyaltyID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Points() As Integer
            Get
                Return Me.PointsField
            End Get
            Set(value As Integer)
                ' Integer value comparison: 10 to 10 is silent, and 10 to -10 stores -10 with no
                ' sign check.
                If (Me.PointsField.Equals(value) <> True) Then
                    Me.PointsField = value
                    Me.RaisePropertyChanged("Points")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderName() As String
            Get
                Return Me.ProviderNameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                    Me.ProviderNameField = value
                    Me.RaisePropertyChanged("ProviderName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RuleActive() As Boolean
            Get
                Return Me.RuleActiveField
            End Get
            Set(value As Boolean)
                ' RuleActive is only stored and raised here. Nothing in this class skips a rule or
                ' zeroes its Points when RuleActive is False.
                If (Me.RuleActiveField.Equals(value) <> True) Then
                    Me.RuleActiveField = value
                    Me.RaisePropertyChanged("RuleActive")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' If RuleType is missing from a message, it keeps the enum's zero value, whether or not that
    ''' value is a named member.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class LoyaltyTypeRule
        Inherits DataObject

        ''' <summary>
        ''' LocalID and RelatedGlobalID are separate identifiers. Nothing here links or validates
        ''' them, and a missing RelatedGlobalID reads as Guid.Empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private LocalIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private NameField As String

        ''' <summary>
        ''' Backs ProviderRules. Its elements may be the same objects held by
        ''' LoyaltyProviderRuleEvaluation.Rule elsewhere in memory, and a slot may be Nothing, since
        ''' nothing here filters the contents.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderRulesField() As LoyaltyProviderRule

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RelatedGlobalIDField As Guid

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RuleTypeField As LoyaltyRuleType

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property LocalID() As Integer
            Get
                Return Me.LocalIDField
            End Get
            Set(value As Integer)
                If (Me.LocalIDField.Equals(value) <> True) Then
                    Me.LocalIDField = value
                    Me.RaisePropertyChanged("LocalID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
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

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderRules() As LoyaltyProviderRule()
            Get
                Return Me.ProviderRulesField
            End Get
            Set(value As LoyaltyProviderRule())
                ' Swapping in a new array raises "ProviderRules" only on this LoyaltyTypeRule.
                ' Evaluations that reference individual rules from the old array keep those rules.
                If (Object.ReferenceEquals(Me.ProviderRulesField, value) <> True) Then
                    Me.ProviderRulesField = value
                    Me.RaisePropertyChanged("ProviderRules")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RelatedGlobalID() As Guid
            Get
                Return Me.RelatedGlobalIDField
            End Get
            Set(value As Guid)
                If (Me.RelatedGlobalIDField.Equals(value) <> True) Then
                    Me.RelatedGlobalIDField = value
                    Me.RaisePropertyChanged("RelatedGlobalID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property RuleType() As LoyaltyRuleType
            Get
                Return Me.RuleTypeField
            End Get
            Set(value As LoyaltyRuleType)
                ' Enum comparison by underlying value: assigning the current RuleType again raises
                ' nothing, and any other value is stored and raised.
                If (Me.RuleTypeField.Equals(value) <> True) Then
                    Me.RuleTypeField = value
                    Me.RaisePropertyChanged("RuleType")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Customer and CustomerID are independent members. Setting one neither fills nor checks the
    ''' other, so a message may carry an ID with Customer left as Nothing, and nothing here confirms
    ''' the two refer to the same customer.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
  Public Class Membership
        Inherits DataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private AddinKeyField As Guid

        ''' <summary>
        ''' Customer holds a Person reference. Replacing it with a different Person carrying the
        ''' same data still raises "Customer", because the setter compares references.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerField As Person

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerIDField As Integer

        ''' <summary>
        ''' CustomerMembershipId, CustomerID and MemberId are three distinct identifiers of
        ''' differing types. Nothing here derives one from another or checks that they agree.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerMembershipIdField As Integer

        ''' <summary>
        ''' If the element is missing, this reads False, the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IsPrototypeField As Boolean

        ''' <summary>
        ''' MemberId is text, unlike the Integer IDs beside it. It stays Nothing when the element is
        ''' missing, and Nothing is stored like any other value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MemberIdField As String

        ''' <summary>
        ''' PointsBalance is Decimal, so a balance can hold fractional points.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PointsBalanceField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ProviderNameField As String

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property AddinKey() As Guid
            Get
                Return Me.AddinKeyField
            End Get
            Set(value As Guid)
                If (Me.AddinKeyField.Equals(value) <> True) Then
                    Me.AddinKeyField = value
                    Me.RaisePropertyChanged("AddinKey")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Customer() As Person
            Get
                Return Me.CustomerField
            End Get
            Set(value As Person)
                If (Object.ReferenceEquals(Me.CustomerField, value) <> True) Then
                    Me.CustomerField = value
                    Me.RaisePropertyChanged("Customer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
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

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CustomerMembershipId() As Integer
            Get
                Return Me.CustomerMembershipIdField
            End Get
            Set(value As Integer)
                If (Me.CustomerMembershipIdField.Equals(value) <> True) Then
                    Me.CustomerMembershipIdField = value
                    Me.RaisePropertyChanged("CustomerMembershipId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property IsPrototype() As Boolean
            Get
                Return Me.IsPrototypeField
            End Get
            Set(value As Boolean)
                ' IsPrototype is only stored and raised here. Nothing in this class behaves
                ' differently when it is True.
                If (Me.IsPrototypeField.Equals(value) <> True) Then
                    Me.IsPrototypeField = value
                    Me.RaisePropertyChanged("IsPrototype")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property MemberId() As String
            Get
                Return Me.MemberIdField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.MemberIdField, value) <> True) Then
                    Me.MemberIdField = value
                    Me.RaisePropertyChanged("MemberId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PointsBalance() As Decimal
            Get
                Return Me.PointsBalanceField
            End Get
            Set(value As Decimal)
                ' A negative or fractional balance is stored as given. Nothing here checks
                ' PointsBalance against any PointsEarned or PointsSpent totals.
                If (Me.PointsBalanceField.Equals(value) <> True) Then
                    Me.PointsBalanceField = value
                    Me.RaisePropertyChanged("PointsBalance")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ProviderName() As String
            Get
                Return Me.ProviderNameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ProviderNameField, value) <> True) Then
                    Me.ProviderNameField = value
                    Me.RaisePropertyChanged("ProviderName")
                End If
            End Set
        End Property
    End Class

#End Region

End Namespace
