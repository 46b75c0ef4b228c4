' Defines the data contract classes for cash drawer transactions, item groups, revenue classes,
' revenue center sources, category sets, revenue centers, course groups and courses, all deriving
' from DataObject. Each class keeps private backing fields behind public properties marked as data
' members, so DataContractSerializer reads and writes values through the properties, using the
' contract name and namespace in each class's attributes. Every setter stores a value only when it
' differs from the current one, then passes the property's name to the inherited
' RaisePropertyChanged. Value types are compared with Equals; strings and the course collection
' are compared by reference.
Namespace VC
''' <summary>
''' Serializable lets field-based formatters handle the type by its private field names, while the
''' DataContract name and namespace set how DataContractSerializer identifies it. Changing either
''' stops this type from matching data already written under the current contract.
''' </summary>
<System.Serializable()>
<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="CashDrawerTransaction",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
Public Class CashDrawerTransaction
    Inherits DataObject

    ''' <summary>
    ''' Every field in this class carries OptionalField. A field-based formatter reading data that
    ''' lacks one of them leaves it at its default instead of failing: 0 for numbers, False, Nothing
    ''' for strings, or the zero Date.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AdjustedAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AlreadyCountedField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private DrawerNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private EmployeeIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private EmployeeNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IDField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private TimestampField As Date

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private TransIDField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private TransTypeField As CashDrawerTransType

    
    ''' <summary>
    ''' No Name is given to DataMember, so the wire name is the property name itself. Renaming the
    ''' property renames the element in serialized data. Without an Order, DataContractSerializer
    ''' writes members alphabetically after base class members, so declaration order here does not
    ''' matter.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AdjustedAmount As Decimal
        Get
            Return Me.AdjustedAmountField
        End Get
        Set
            ' Decimal.Equals compares numeric value, not scale. If the field holds 5.0 and 5.00 is
            ' assigned, the test sees no change, so the field keeps 5.0 and no notification is
            ' raised.
            If (Me.AdjustedAmountField.Equals(value) <> True) Then
                Me.AdjustedAmountField = value
                ' The string passed must stay identical to the property name. A rename that leaves
                ' the literal behind would report the change under a name no longer on the class.
                Me.RaisePropertyChanged("AdjustedAmount")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AlreadyCounted As Boolean
        Get
            Return Me.AlreadyCountedField
        End Get
        Set
            ' Booleans compare by value, so assigning True twice in a row stores it and notifies
            ' only on the first assignment.
            If (Me.AlreadyCountedField.Equals(value) <> True) Then
                Me.AlreadyCountedField = value
                Me.RaisePropertyChanged("AlreadyCounted")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Amount As Decimal
        Get
            Return Me.AmountField
        End Get
        Set
            ' Nothing here links Amount to AdjustedAmount. Each has its own field and its own
            ' notification, so code that needs the two consistent must set both itself.
            If (Me.AmountField.Equals(value) <> True) Then
                Me.AmountField = value
                Me.RaisePropertyChanged("Amount")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DrawerName As String
        Get
            Return Me.DrawerNameField
        End Get
        Set
            ' ReferenceEquals compares string instances, not text. A different String object
            ' holding the same characters still replaces the field and raises notification.
            ' Assigning Nothing when the field is already Nothing does nothing.
            If (Object.ReferenceEquals(Me.DrawerNameField, value) <> True) Then
                Me.DrawerNameField = value
                Me.RaisePropertyChanged("DrawerName")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EmployeeID As Integer
        Get
            Return Me.EmployeeIDField
        End Get
        Set
            ' Integer comparison is by value. An EmployeeID never assigned or absent from incoming
            ' data stays 0.
            If (Me.EmployeeIDField.Equals(value) <> True) Then
                Me.EmployeeIDField = value
                Me.RaisePropertyChanged("EmployeeID")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EmployeeName As String
        Get
            Return Me.EmployeeNameField
        End Get
        Set
            ' EmployeeName is stored apart from EmployeeID, and nothing in this class keeps the
            ' two matching.
            If (Object.ReferenceEquals(Me.EmployeeNameField, value) <> True) Then
                Me.EmployeeNameField = value
                Me.RaisePropertyChanged("EmployeeName")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            ' ID is a String while TransID is an Integer; the class treats them as two unrelated
            ' identifiers with separate notifications.
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Timestamp As Date
        Get
            Return Me.TimestampField
        End Get
        Set
            ' Date.Equals compares ticks only and ignores Kind. Assigning a value with the same
            ' ticks but a different Kind counts as unchanged, so the field keeps its old Kind and
            ' nothing is raised.
            If (Me.TimestampField.Equals(value) <> True) Then
                Me.TimestampField = value
                Me.RaisePropertyChanged("Timestamp")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TransID As Integer
        Get
            Return Me.TransIDField
        End Get
        Set
            ' A TransID left unset or missing from incoming data reads as 0, the same as an
            ' explicit 0.
            If (Me.TransIDField.Equals(value) <> True) Then
                Me.TransIDField = value
                Me.RaisePropertyChanged("TransID")
            End If
        End Set
    End Property

    
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TransType As CashDrawerTransType
        Get
            Return Me.TransTypeField
        End Get
        Set
            ' Equals on the enum compares underlying values. A TransType never assigned holds the
            ' underlying value 0, whether or not the enum names that value.
            If (Me.TransTypeField.Equals(value) <> True) Then
                Me.TransTypeField = value
                Me.RaisePropertyChanged("TransType")
            End If
        End Set
    End Property
End Class

''' <summary>
''' ItemGroup mixes required and optional members. Description, DollarAmount and ID carry
''' IsRequired, while CourseGroupID, ExportID and PreferredCourseID may be absent from incoming
''' data.
''' </summary>
<System.Serializable()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="ItemGroup",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
<System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class ItemGroup
    Inherits DataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private CourseGroupIDField As Integer

    ''' <summary>
    ''' This field has no OptionalField, so a field-based formatter expects it in the data. The
    ''' matching property is IsRequired, so DataContractSerializer throws a SerializationException
    ''' when Description is missing on read.
    ''' </summary>
    Private DescriptionField As String

    Private DollarAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private ExportIDField As String

    Private IDField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private PreferredCourseIDField As Integer

    ''' <summary>
    ''' CourseGroupID and PreferredCourseID are plain integers that default to 0. Nothing here
    ''' checks that the preferred course belongs to the referenced group.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CourseGroupID As Integer
        Get
            Return Me.CourseGroupIDField
        End Get
        Set
            If (Me.CourseGroupIDField.Equals(value) <> True) Then
                Me.CourseGroupIDField = value
                Me.RaisePropertyChanged("CourseGroupID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsRequired only demands that the element be present on read. A present but empty or nil
    ''' Description is still accepted and stored as given.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Description As String
        Get
            Return Me.DescriptionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.DescriptionField, value) <> True) Then
                Me.DescriptionField = value
                Me.RaisePropertyChanged("Description")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property DollarAmount As Decimal
        Get
            Return Me.DollarAmountField
        End Get
        Set
            ' As with the other Decimal setters, 10.5 and 10.50 count as equal, so assigning one
            ' over the other changes neither the stored scale nor raises notification.
            If (Me.DollarAmountField.Equals(value) <> True) Then
                Me.DollarAmountField = value
                Me.RaisePropertyChanged("DollarAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ExportID As String
        Get
            Return Me.ExportIDField
        End Get
        Set
            ' ExportID is optional on the wire and stays Nothing when absent. Assigning a new
            ' String object with the same text still counts as a change.
            If (Object.ReferenceEquals(Me.ExportIDField, value) <> True) Then
                Me.ExportIDField = value
                Me.RaisePropertyChanged("ExportID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            ' ID is required on read, but the setter itself accepts Nothing or any string without
            ' checking.
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PreferredCourseID As Integer
        Get
            Return Me.PreferredCourseIDField
        End Get
        Set
            ' Like CourseGroupID, this integer defaults to 0 when the element is absent from
            ' incoming data.
            If (Me.PreferredCourseIDField.Equals(value) <> True) Then
                Me.PreferredCourseIDField = value
                Me.RaisePropertyChanged("PreferredCourseID")
            End If
        End Set
    End Property
End Class

''' <summary>
''' In RevenueClass, ExportID, IsGiftCard and IsIncludedInFavorites are optional. Every other member
''' is required, so incoming data missing any of them fails to deserialize.
''' </summary>
<System.Serializable()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="RevenueClass",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
<System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class RevenueClass
    Inherits DataObject

    Private DescriptionField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private ExportIDField As String

    ''' <summary>
    ''' FavoritesCount is stored independently of IsIncludedInFavorites. Neither setter updates the
    ''' other, so a count and a False flag can coexist.
    ''' </summary>
    Private FavoritesCountField As Integer

    Private IDField As String

    ''' <summary>
    ''' IncludeInGratuityCalculations is a required Boolean. Data that omits it fails on read rather
    ''' than defaulting to False.
    ''' </summary>
    Private IncludeInGratuityCalculationsField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsGiftCardField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsIncludedInFavoritesField As Boolean

    Private IsLiquorField As Boolean

    Private IsNonSalesField As Boolean

    Private IsTipOutField As Boolean

    ''' <summary>
    ''' TipOutPercent is stored separately from IsTipOut, with no range check. A value such as 150
    ''' or -5 is kept exactly as given, whatever IsTipOut holds.
    ''' </summary>
    Private TipOutPercentField As Decimal

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Description As String
        Get
            Return Me.DescriptionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.DescriptionField, value) <> True) Then
                Me.DescriptionField = value
                Me.RaisePropertyChanged("Description")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ExportID As String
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

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property FavoritesCount As Integer
        Get
            Return Me.FavoritesCountField
        End Get
        Set
            ' Integer comparison means assigning the current count again raises nothing. Only a
            ' different number replaces the field and notifies.
            If (Me.FavoritesCountField.Equals(value) <> True) Then
                Me.FavoritesCountField = value
                Me.RaisePropertyChanged("FavoritesCount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            ' ID follows the reference-comparison rule for strings. Note that this class spells it
            ' ID while RevenueCenter and RevenueCenterSource use Id, and data member names are
            ' case-sensitive on the wire.
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property IncludeInGratuityCalculations As Boolean
        Get
            Return Me.IncludeInGratuityCalculationsField
        End Get
        Set
            ' Value comparison on a Boolean: each real flip from False to True or back raises one
            ' notification.
            If (Me.IncludeInGratuityCalculationsField.Equals(value) <> True) Then
                Me.IncludeInGratuityCalculationsField = value
                Me.RaisePropertyChanged("IncludeInGratuityCalculations")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsGiftCard As Boolean
        Get
            Return Me.IsGiftCardField
        End Get
        Set
            ' IsGiftCard is optional, so data written without it reads back as False.
            If (Me.IsGiftCardField.Equals(value) <> True) Then
                Me.IsGiftCardField = value
                Me.RaisePropertyChanged("IsGiftCard")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsIncludedInFavorites As Boolean
        Get
            Return Me.IsIncludedInFavoritesField
        End Get
        Set
            ' Setting this flag does not touch FavoritesCount. Any relation between them is kept
            ' outside this class.
            If (Me.IsIncludedInFavoritesField.Equals(value) <> True) Then
                Me.IsIncludedInFavoritesField = value
                Me.RaisePropertyChanged("IsIncludedInFavorites")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property IsLiquor As Boolean
        Get
            Return Me.IsLiquorField
        End Get
        Set
            ' IsLiquor is required on read. Its setter stores the flag with no dependency on other
            ' members.
            If (Me.IsLiquorField.Equals(value) <> True) Then
                Me.IsLiquorField = value
                Me.RaisePropertyChanged("IsLiquor")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property IsNonSales As Boolean
        Get
            Return Me.IsNonSalesField
        End Get
        Set
            ' IsNonSales follows the same required, value-compared Boolean pattern as IsLiquor.
            If (Me.IsNonSalesField.Equals(value) <> True) Then
                Me.IsNonSalesField = value
                Me.RaisePropertyChanged("IsNonSales")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property IsTipOut As Boolean
        Get
            Return Me.IsTipOutField
        End Get
        Set
            ' Changing IsTipOut leaves TipOutPercent as it was; callers that turn tip-out off must
            ' clear the percentage themselves if they need it zeroed.
            If (Me.IsTipOutField.Equals(value) <> True) Then
                Me.IsTipOutField = value
                Me.RaisePropertyChanged("IsTipOut")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property TipOutPercent As Decimal
        Get
            Return Me.TipOutPercentField
        End Get
        Set
            ' Decimal equality by value applies here too: 2.5 replacing 2.50 is treated as
            ' unchanged.
            If (Me.TipOutPercentField.Equals(value) <> True) Then
                Me.TipOutPercentField = value
                Me.RaisePropertyChanged("TipOutPercent")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Every member of RevenueCenterSource is optional, so a payload with none of them deserializes
''' into an instance holding only defaults.
''' </summary>
<System.Serializable()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="RevenueCenterSource",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
<System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class RevenueCenterSource
    Inherits DataObject

    ''' <summary>
    ''' The member is named Id with this casing, so its wire element is Id, not ID.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IntrinsicField As Boolean

    ''' <summary>
    ''' IsChanged and IsNew are ordinary data members. Setting other properties does not set
    ''' IsChanged, so anything relying on it must assign it explicitly.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsChangedField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsNewField As Boolean

    ''' <summary>
    ''' Ordinal defaults to 0 when absent, so several instances read without it all share the value
    ''' 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private OrdinalField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private SourceNameField As String

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Id As String
        Get
            Return Me.IdField
        End Get
        Set
            If (Object.ReferenceEquals(Me.IdField, value) <> True) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Intrinsic As Boolean
        Get
            Return Me.IntrinsicField
        End Get
        Set
            ' Intrinsic is a value-compared Boolean like the others and defaults to False when
            ' missing.
            If (Me.IntrinsicField.Equals(value) <> True) Then
                Me.IntrinsicField = value
                Me.RaisePropertyChanged("Intrinsic")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsChanged As Boolean
        Get
            Return Me.IsChangedField
        End Get
        Set
            ' Assigning IsChanged raises its own notification, separate from the notification of
            ' whichever property was edited.
            If (Me.IsChangedField.Equals(value) <> True) Then
                Me.IsChangedField = value
                Me.RaisePropertyChanged("IsChanged")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsNew As Boolean
        Get
            Return Me.IsNewField
        End Get
        Set
            If (Me.IsNewField.Equals(value) <> True) Then
                Me.IsNewField = value
                Me.RaisePropertyChanged("IsNew")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ordinal As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set
            ' Ordinal values are not checked for uniqueness or range; duplicates and negatives are
            ' stored as given.
            If (Me.OrdinalField.Equals(value) <> True) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SourceName As String
        Get
            Return Me.SourceNameField
        End Get
        Set
            ' SourceName follows the reference-comparison rule; Nothing stays Nothing without
            ' notification.
            If (Object.ReferenceEquals(Me.SourceNameField, value) <> True) Then
                Me.SourceNameField = value
                Me.RaisePropertyChanged("SourceName")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Both CategorySet members are required, so data missing either ID or Name fails to deserialize.
''' </summary>
<System.Serializable()>
<System.Diagnostics.DebuggerStepThroughAttribute()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="CategorySet",
                                                     [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
Public Class CategorySet
    Inherits DataObject

    Private IDField As String

    Private NameField As String

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            ' A string ID set to a new instance with the same text still raises notification.
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Name As String
        Get
            Return Me.NameField
        End Get
        Set
            ' Name is required on read, but the setter accepts any value, including Nothing.
            If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
End Class

''' <summary>
''' In RevenueCenter, Active, Id and Name are required. IsChanged, IsNew, MixingProhibit and Ordinal
''' are optional and default when absent.
''' </summary>
<System.Serializable()>
<System.Diagnostics.DebuggerStepThroughAttribute()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="RevenueCenter",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
Public Class RevenueCenter
    Inherits DataObject

    ''' <summary>
    ''' ActiveField has no OptionalField, matching the IsRequired on Active, so both serializers
    ''' expect it in incoming data.
    ''' </summary>
    Private ActiveField As Boolean

    Private IdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsChangedField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private IsNewField As Boolean

    ''' <summary>
    ''' MixingProhibit is optional and reads back as False when the data lacks it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private MixingProhibitField As Boolean

    Private NameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private OrdinalField As Integer

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Active As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set
            ' Value comparison: assigning Active its current value does nothing.
            If (Me.ActiveField.Equals(value) <> True) Then
                Me.ActiveField = value
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Id As String
        Get
            Return Me.IdField
        End Get
        Set
            ' This Id is spelled with the same casing as in RevenueCenterSource, unlike the ID
            ' members of the other classes.
            If (Object.ReferenceEquals(Me.IdField, value) <> True) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsChanged As Boolean
        Get
            Return Me.IsChangedField
        End Get
        Set
            ' As in RevenueCenterSource, IsChanged is not updated by the other setters here.
            If (Me.IsChangedField.Equals(value) <> True) Then
                Me.IsChangedField = value
                Me.RaisePropertyChanged("IsChanged")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsNew As Boolean
        Get
            Return Me.IsNewField
        End Get
        Set
            If (Me.IsNewField.Equals(value) <> True) Then
                Me.IsNewField = value
                Me.RaisePropertyChanged("IsNew")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property MixingProhibit As Boolean
        Get
            Return Me.MixingProhibitField
        End Get
        Set
            ' MixingProhibit is stored with no check against other members.
            If (Me.MixingProhibitField.Equals(value) <> True) Then
                Me.MixingProhibitField = value
                Me.RaisePropertyChanged("MixingProhibit")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Name As String
        Get
            Return Me.NameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ordinal As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set
            ' Ordinal is optional and not validated; two centers may hold the same number.
            If (Me.OrdinalField.Equals(value) <> True) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property
End Class

''' <summary>
''' In CourseGroup, Courses is the only optional member; Active, ID, IsMagic and Name are required
''' on read.
''' </summary>
<System.Serializable()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="CourseGroup",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
<System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class CourseGroup
    Inherits DataObject

    Private ActiveField As Boolean

    ''' <summary>
    ''' CoursesField stays Nothing until a collection is assigned or deserialized, so code reading
    ''' Courses must allow for Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private CoursesField As CourseCollection

    Private IDField As String

    Private IsMagicField As Boolean

    Private NameField As String

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Active As Boolean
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

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Courses As CourseCollection
        Get
            Return Me.CoursesField
        End Get
        Set
            ' The collection is compared by reference. Adding or removing items in the same
            ' CourseCollection never passes through this setter, so no Courses notification comes
            ' from here. Only assigning a different collection object raises one.
            If (Object.ReferenceEquals(Me.CoursesField, value) <> True) Then
                Me.CoursesField = value
                Me.RaisePropertyChanged("Courses")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property IsMagic As Boolean
        Get
            Return Me.IsMagicField
        End Get
        Set
            ' IsMagic is a required Boolean; data that omits it fails on read rather than
            ' defaulting to False.
            If (Me.IsMagicField.Equals(value) <> True) Then
                Me.IsMagicField = value
                Me.RaisePropertyChanged("IsMagic")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Name As String
        Get
            Return Me.NameField
        End Get
        Set
            ' Name follows the same reference comparison as the other string setters.
            If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property
End Class

''' <summary>
''' In Course, Active, AutoAdvance, ID and Name are required, while Ordinal is optional.
''' </summary>
<System.Serializable()>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="Course",
                                                    [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>
<System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class Course
    Inherits DataObject

    Private ActiveField As Boolean

    Private AutoAdvanceField As Boolean

    Private IDField As String

    Private NameField As String

    ''' <summary>
    ''' Ordinal carries OptionalField and defaults to 0 when absent, so courses read without it
    ''' cannot be told apart by this value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private OrdinalField As Integer

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Active As Boolean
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

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property AutoAdvance As Boolean
        Get
            Return Me.AutoAdvanceField
        End Get
        Set
            ' AutoAdvance is stored apart from Active; nothing here prevents an inactive course
            ' from having AutoAdvance set.
            If (Me.AutoAdvanceField.Equals(value) <> True) Then
                Me.AutoAdvanceField = value
                Me.RaisePropertyChanged("AutoAdvance")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property ID As String
        Get
            Return Me.IDField
        End Get
        Set
            ' A new String instance with the same text counts as a change and is stored, raising
            ' ID notification.
            If (Object.ReferenceEquals(Me.IDField, value) <> True) Then
                Me.IDField = value
                Me.RaisePropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
    Public Property Name As String
        Get
            Return Me.NameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NameField, value) <> True) Then
                Me.NameField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ordinal As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set
            ' No range or uniqueness check is made; the integer is stored and notified only when
            ' it differs from the current value.
            If (Me.OrdinalField.Equals(value) <> True) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property
End Class
End Namespace
