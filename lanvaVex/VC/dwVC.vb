' Defines the data contracts this client exchanges with a web service: report summary and
' group-summary layouts, report parameters, table areas, edit results, users, customer records and
' a full menu. Each type keeps private backing fields and exposes them through properties marked
' DataMember. DataContractSerializer reads and writes those properties, while runtime formatters
' enabled by the Serializable attribute read and write the fields directly. Every DataMember
' setter stores a value only when it differs from the current one, then raises PropertyChanged
' with the property's name so listeners such as data bindings can refresh. Unrecognised elements
' are kept in ExtensionData on read and written back on the next write.
Namespace VC


''' <summary>
''' The contract Name equals the class name, so renaming the class alone leaves the XML element name
''' unchanged. The Namespace argument sets the XML namespace of every member element, so both ends
''' of the exchange must use the same value. DebuggerStepThrough makes the debugger step over these
''' trivial members.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsSummaryDescription", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class wsSummaryDescription
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds elements DataContractSerializer read but could not map to any DataMember.
    ''' NonSerialized keeps it out of the field-based serialization that the Serializable attribute
    ''' enables, so those elements survive a data-contract round trip but are dropped by a binary
    ''' one.
    ''' </summary>
    <NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' OptionalField lets a runtime formatter deserialize a stream that lacks this field, leaving
    ''' it Nothing instead of failing. The same holds for every backing field in this file. Those
    ''' formatters match fields by name, so renaming a backing field breaks older streams even
    ''' though the DataMember property name is unchanged.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private BackgroundField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CaptionField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FieldNameField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FontNameField As String

    ''' <summary>
    ''' A Double left unset reads as 0, so a zero size cannot be told apart from one that was never
    ''' sent.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FontSizeField As Double

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FontStyleField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FontWeightField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ForegroundField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FormatStringField As String

    ''' <summary>
    ''' Holds wsGroupSummary contracts, declared below. It stays Nothing rather than an empty array
    ''' when no element was received, so check for Nothing before iterating.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private GroupSummariesField() As wsGroupSummary

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private HorizontalAlignmentField As String

    ''' <summary>
    ''' The setter compares this field with Equals rather than by reference, unlike the String and
    ''' array fields.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SummaryTypeField As wsSummaryTypes

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private VerticalAlignmentField As String

    ''' <summary>
    ''' The serializer fills this when reading and consumes it when writing. The setter neither
    ''' compares values nor raises PropertyChanged, and because it has no DataMember attribute the
    ''' property itself is not a contract member.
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
    ''' DataMember without a Name makes the element name equal the property name, so renaming the
    ''' property changes the wire contract. With no Order given, members are written alphabetically,
    ''' and the declarations here follow that order.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Background() As String
        Get
            Return Me.BackgroundField
        End Get
        Set(ByVal value As String)
            ' ReferenceEquals compares identity, not text. Setting a String built at run time that
            ' reads the same as the stored one, but is a different instance, stores it and raises
            ' the event. Assigning the very same instance, or Nothing over Nothing, does nothing.
            If Not Object.ReferenceEquals(Me.BackgroundField, value) Then
                ' The field is assigned before the event is raised, so a handler that reads
                ' Background sees the new value.
                Me.BackgroundField = value
                ' The literal must match the property name exactly, because listeners look the
                ' property up by this string. A rename has to change both.
                Me.RaisePropertyChanged("Background")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Caption() As String
        Get
            Return Me.CaptionField
        End Get
        Set(ByVal value As String)
            ' An empty string replacing Nothing counts as a change, because the two references
            ' differ.
            If Not Object.ReferenceEquals(Me.CaptionField, value) Then
                Me.CaptionField = value
                Me.RaisePropertyChanged("Caption")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FieldName() As String
        Get
            Return Me.FieldNameField
        End Get
        Set(ByVal value As String)
            ' Repeated writes of the same String instance notify only on the first write.
            If Not Object.ReferenceEquals(Me.FieldNameField, value) Then
                Me.FieldNameField = value
                Me.RaisePropertyChanged("FieldName")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FontName() As String
        Get
            Return Me.FontNameField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.FontNameField, value) Then
                Me.FontNameField = value
                Me.RaisePropertyChanged("FontName")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FontSize() As Double
        Get
            Return Me.FontSizeField
        End Get
        Set(ByVal value As Double)
            ' Double.Equals treats 0.0 and -0.0 as equal, so switching between them stores nothing
            ' and raises nothing. NaN also equals NaN here, so setting NaN twice raises the event
            ' only once.
            If Not FontSizeField.Equals(value) Then
                Me.FontSizeField = value
                Me.RaisePropertyChanged("FontSize")
            End If
        End Set
    End Property
    ''' <summary>
    ''' FontStyle, FontWeight and both alignment properties are plain strings. No setter here checks
    ''' the text against a set of allowed values, so any string, including Nothing, is stored as
    ''' given.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FontStyle() As String
        Get
            Return Me.FontStyleField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.FontStyleField, value) Then
                Me.FontStyleField = value
                Me.RaisePropertyChanged("FontStyle")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FontWeight() As String
        Get
            Return Me.FontWeightField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.FontWeightField, value) Then
                Me.FontWeightField = value
                Me.RaisePropertyChanged("FontWeight")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Like Background, a free-form string. Nothing in this class parses it or checks it as a
    ''' colour.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Foreground() As String
        Get
            Return Me.ForegroundField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.ForegroundField, value) Then
                Me.ForegroundField = value
                Me.RaisePropertyChanged("Foreground")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Stored exactly as given. Nothing here applies it to a value or verifies that it is a valid
    ''' format string.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FormatString() As String
        Get
            Return Me.FormatStringField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.FormatStringField, value) Then
                Me.FormatStringField = value
                Me.RaisePropertyChanged("FormatString")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored array itself. Replacing a slot through the returned array
    ''' changes this object without raising PropertyChanged; only assigning a different array raises
    ''' it.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GroupSummaries() As wsGroupSummary()
        Get
            Return Me.GroupSummariesField
        End Get
        Set(ByVal value() As wsGroupSummary)
            ' A newly built array with exactly the same elements still counts as a change, since
            ' only the array reference is compared.
            If Not Object.ReferenceEquals(Me.GroupSummariesField, value) Then
                Me.GroupSummariesField = value
                Me.RaisePropertyChanged("GroupSummaries")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property HorizontalAlignment() As String
        Get
            Return Me.HorizontalAlignmentField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.HorizontalAlignmentField, value) Then
                Me.HorizontalAlignmentField = value
                Me.RaisePropertyChanged("HorizontalAlignment")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SummaryType() As wsSummaryTypes
        Get
            Return Me.SummaryTypeField
        End Get
        Set(ByVal value As wsSummaryTypes)
            ' Assigning the value already held raises nothing; any other value is stored and
            ' announced.
            If Not SummaryTypeField.Equals(value) Then
                Me.SummaryTypeField = value
                Me.RaisePropertyChanged("SummaryType")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property VerticalAlignment() As String
        Get
            Return Me.VerticalAlignmentField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.VerticalAlignmentField, value) Then
                Me.VerticalAlignmentField = value
                Me.RaisePropertyChanged("VerticalAlignment")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared with the same parameters as PropertyChangedEventHandler so it can implement
    ''' INotifyPropertyChanged.PropertyChanged; obj carries the sender.
    ''' </summary>
    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so derived classes can announce their own properties. RaiseEvent does nothing
    ''' when no handler is attached, so no Nothing check is needed. Handlers run synchronously on
    ''' the setter's thread before the setter returns.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Element type of wsSummaryDescription.GroupSummaries. Its three String members are all compared
''' by reference in their setters.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsGroupSummary", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class wsGroupSummary
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CaptionField As String

    ''' <summary>
    ''' GroupFieldCaption and GroupFieldName are independent. No code here keeps them in step, so
    ''' setting one leaves the other as it was.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private GroupFieldCaptionField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private GroupFieldNameField As String

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Caption() As String
        Get
            Return Me.CaptionField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.CaptionField, value) Then
                Me.CaptionField = value
                Me.RaisePropertyChanged("Caption")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GroupFieldCaption() As String
        Get
            Return Me.GroupFieldCaptionField
        End Get
        Set(ByVal value As String)
            ' A caption that differs only by instance, not by text, still triggers a notification.
            If Not Object.ReferenceEquals(Me.GroupFieldCaptionField, value) Then
                Me.GroupFieldCaptionField = value
                Me.RaisePropertyChanged("GroupFieldCaption")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property GroupFieldName() As String
        Get
            Return Me.GroupFieldNameField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.GroupFieldNameField, value) Then
                Me.GroupFieldNameField = value
                Me.RaisePropertyChanged("GroupFieldName")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same pattern as in wsSummaryDescription; each class has its own event and its own handler
    ''' list.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one report parameter by name, type, help text and multiplicity. ParameterType is a
''' string, so nothing here ties it to an actual .NET type or checks its spelling.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsReportParameter", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class wsReportParameter
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private HelpTextField As String

    ''' <summary>
    ''' When absent from the stream, this field keeps its type's default value; its setter compares
    ''' with Equals.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private MultiplicityField As ParameterMultiplicity

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ParameterNameField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ParameterTypeField As String

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property HelpText() As String
        Get
            Return Me.HelpTextField
        End Get
        Set(ByVal value As String)
            ' Help text of any length, including Nothing, is stored unchanged.
            If Not Object.ReferenceEquals(Me.HelpTextField, value) Then
                Me.HelpTextField = value
                Me.RaisePropertyChanged("HelpText")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Multiplicity() As ParameterMultiplicity
        Get
            Return Me.MultiplicityField
        End Get
        Set(ByVal value As ParameterMultiplicity)
            ' Reassigning the current multiplicity is a no-op and raises no event.
            If Not MultiplicityField.Equals(value) Then
                Me.MultiplicityField = value
                Me.RaisePropertyChanged("Multiplicity")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ParameterName() As String
        Get
            Return Me.ParameterNameField
        End Get
        Set(ByVal value As String)
            ' ParameterName is compared by reference only. Two parameters may carry the same name,
            ' since nothing here enforces uniqueness.
            If Not Object.ReferenceEquals(Me.ParameterNameField, value) Then
                Me.ParameterNameField = value
                Me.RaisePropertyChanged("ParameterName")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ParameterType() As String
        Get
            Return Me.ParameterTypeField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.ParameterTypeField, value) Then
                Me.ParameterTypeField = value
                Me.RaisePropertyChanged("ParameterType")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A Structure, so each assignment, ByVal argument or array read copies all its fields, including
''' the extension data reference and the PropertyChanged handler list. Setting a property on a copy
''' changes only that copy, yet the copy still raises to the handlers the original had when it was
''' copied.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="TableAreaList", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Structure TableAreaList
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Same as the class fields: excluded from runtime-formatter serialization, so binary copies
    ''' lose unknown elements.
    ''' </summary>
    <System.NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ActiveField As Boolean

    ''' <summary>
    ''' Reads 0 when absent, so an unset ID cannot be told apart from an ID of 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AreaIDField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AreaNameField As String

    ''' <summary>
    ''' Nothing here enforces a range or uniqueness; negative or repeated ordinals are stored as
    ''' given.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private OrdinalField As Integer

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Active() As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set(ByVal value As Boolean)
            ' Boolean.Equals makes setting True twice raise the event only once.
            If Not ActiveField.Equals(value) Then
                Me.ActiveField = value
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AreaID() As Integer
        Get
            Return Me.AreaIDField
        End Get
        Set(ByVal value As Integer)
            If Not AreaIDField.Equals(value) Then
                Me.AreaIDField = value
                Me.RaisePropertyChanged("AreaID")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AreaName() As String
        Get
            Return Me.AreaNameField
        End Get
        Set(ByVal value As String)
            ' Same reference test as the class String setters, applied to the copy this call runs
            ' on.
            If Not Object.ReferenceEquals(Me.AreaNameField, value) Then
                Me.AreaNameField = value
                Me.RaisePropertyChanged("AreaName")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Ordinal() As Integer
        Get
            Return Me.OrdinalField
        End Get
        Set(ByVal value As Integer)
            If Not OrdinalField.Equals(value) Then
                Me.OrdinalField = value
                Me.RaisePropertyChanged("Ordinal")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The event's backing delegate is an ordinary field of the structure, so it is copied along
    ''' with the data.
    ''' </summary>
    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Public because a Structure cannot declare Protected members, which lets any caller raise
    ''' PropertyChanged with an arbitrary name. Passing Me boxes a copy, so a handler that changes
    ''' the structure through obj does not change the original.
    ''' </summary>
    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))

    End Sub
End Structure

''' <summary>
''' A Structure reporting whether an edit succeeded, plus its messages. A default instance has
''' Success False and Messages Nothing, so reading Messages.Length on it throws
''' NullReferenceException.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsEditResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Structure wsEditResponse
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' The array is stored exactly as received; its own elements can also be Nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private MessagesField() As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SuccessField As Boolean

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Messages() As String()
        Get
            Return Me.MessagesField
        End Get
        Set(ByVal value() As String)
            ' Adding to or editing the returned array in place raises nothing; only assigning a
            ' new array does.
            If Not Object.ReferenceEquals(Me.MessagesField, value) Then
                Me.MessagesField = value
                Me.RaisePropertyChanged("Messages")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set(ByVal value As Boolean)
            ' Setting Success to its current value raises nothing.
            If Not SuccessField.Equals(value) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Works like TableAreaList.RaisePropertyChanged: the sender handed to handlers is a boxed copy
    ''' of this structure.
    ''' </summary>
    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))

    End Sub
End Structure

''' <summary>
''' Carries three Boolean flags for a user, each defaulting to False when absent from the stream.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUser", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class wsUser
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ActiveField As Boolean

    ''' <summary>
    ''' A missing Admin element reads as False, so an incomplete message yields a non-admin user
    ''' rather than an error.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AdminField As Boolean

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsClockedInField As Boolean

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Active() As Boolean
        Get
            Return Me.ActiveField
        End Get
        Set(ByVal value As Boolean)
            If Not ActiveField.Equals(value) Then
                Me.ActiveField = value
                Me.RaisePropertyChanged("Active")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Admin() As Boolean
        Get
            Return Me.AdminField
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change between True and False raises PropertyChanged.
            If Not AdminField.Equals(value) Then
                Me.AdminField = value
                Me.RaisePropertyChanged("Admin")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IsClockedIn() As Boolean
        Get
            Return Me.IsClockedInField
        End Get
        Set(ByVal value As Boolean)
            ' As with the other flags, setting the same state again is silent.
            If Not IsClockedInField.Equals(value) Then
                Me.IsClockedInField = value
                Me.RaisePropertyChanged("IsClockedIn")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Handlers receive this instance as sender, since this is a class rather than a structure.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Customer record with a numeric Id, names, address, a DateAdded value and a LastEdit string.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsCustomerResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
Public Class wsCustomerResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AddressField As String

    ''' <summary>
    ''' Defaults to Date.MinValue when the element is absent, which callers can test for to detect
    ''' an unset date.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DateAddedField As Date

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FirstNameField As String

    ''' <summary>
    ''' Reads 0 when absent, so 0 cannot be told apart from an unsent Id.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IdField As Integer

    ''' <summary>
    ''' Kept as a String, not a Date; nothing here parses or formats it.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private LastEditField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private LastNameField As String

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Address() As String
        Get
            Return Me.AddressField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.AddressField, value) Then
                Me.AddressField = value
                Me.RaisePropertyChanged("Address")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DateAdded() As Date
        Get
            Return Me.DateAddedField
        End Get
        Set(ByVal value As Date)
            ' Date.Equals compares ticks only and ignores Kind. Assigning the same instant marked
            ' Utc over a Local value is therefore not a change: the old value, with its old Kind,
            ' is kept and no event fires.
            If Not DateAddedField.Equals(value) Then
                Me.DateAddedField = value
                Me.RaisePropertyChanged("DateAdded")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirstName() As String
        Get
            Return Me.FirstNameField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.FirstNameField, value) Then
                Me.FirstNameField = value
                Me.RaisePropertyChanged("FirstName")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Id() As Integer
        Get
            Return Me.IdField
        End Get
        Set(ByVal value As Integer)
            ' Setting the same Id again raises nothing.
            If Not IdField.Equals(value) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LastEdit() As String
        Get
            Return Me.LastEditField
        End Get
        Set(ByVal value As String)
            ' LastEdit is compared by reference like the other String members.
            If Not Object.ReferenceEquals(Me.LastEditField, value) Then
                Me.LastEditField = value
                Me.RaisePropertyChanged("LastEdit")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LastName() As String
        Get
            Return Me.LastNameField
        End Get
        Set(ByVal value As String)
            If Not Object.ReferenceEquals(Me.LastNameField, value) Then
                Me.LastNameField = value
                Me.RaisePropertyChanged("LastName")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A Structure bundling choice sets, choices, discounts, time-sliced item lists, screen categories,
''' their sets and a schema number. Copying it copies only the array and collection references, so
''' two copies share the same arrays and an in-place element change is visible through both.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Name:="FullMenu", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Structure FullMenu
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoiceSetsField() As SimpleChoiceSet

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ChoicesField() As Choice

    ''' <summary>
    ''' Held as a DiscountCollection rather than an array, yet its setter still compares by
    ''' reference.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DiscountsField As DiscountCollection

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ItemsField() As TimeSlicedItemPrototypeList

    ''' <summary>
    ''' A plain Integer that reads 0 when absent; nothing in this structure checks it against
    ''' anything.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SchemaNumberField As Integer

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ScreenCategoriesField() As SimpleScreenCategory

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ScreenCategorySetsField() As SimpleScreenCategorySet

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChoiceSets() As SimpleChoiceSet()
        Get
            Return Me.ChoiceSetsField
        End Get
        Set(ByVal value() As SimpleChoiceSet)
            ' A different array reference is always treated as a change, even when its contents
            ' are the same.
            If Not Object.ReferenceEquals(Me.ChoiceSetsField, value) Then
                Me.ChoiceSetsField = value
                Me.RaisePropertyChanged("ChoiceSets")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Choices() As Choice()
        Get
            Return Me.ChoicesField
        End Get
        Set(ByVal value() As Choice)
            If Not Object.ReferenceEquals(Me.ChoicesField, value) Then
                Me.ChoicesField = value
                Me.RaisePropertyChanged("Choices")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Discounts() As DiscountCollection
        Get
            Return Me.DiscountsField
        End Get
        Set(ByVal value As DiscountCollection)
            If Not Object.ReferenceEquals(Me.DiscountsField, value) Then
                Me.DiscountsField = value
                Me.RaisePropertyChanged("Discounts")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each element is a TimeSlicedItemPrototypeList. Like the other arrays, it stays Nothing in a
    ''' default FullMenu.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Items() As TimeSlicedItemPrototypeList()
        Get
            Return Me.ItemsField
        End Get
        Set(ByVal value() As TimeSlicedItemPrototypeList)
            If Not Object.ReferenceEquals(Me.ItemsField, value) Then
                Me.ItemsField = value
                Me.RaisePropertyChanged("Items")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SchemaNumber() As Integer
        Get
            Return Me.SchemaNumberField
        End Get
        Set(ByVal value As Integer)
            ' Integer Equals means only a different number raises SchemaNumber.
            If Not SchemaNumberField.Equals(value) Then
                Me.SchemaNumberField = value
                Me.RaisePropertyChanged("SchemaNumber")
            End If
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ScreenCategories() As SimpleScreenCategory()
        Get
            Return Me.ScreenCategoriesField
        End Get
        Set(ByVal value() As SimpleScreenCategory)
            If Not Object.ReferenceEquals(Me.ScreenCategoriesField, value) Then
                Me.ScreenCategoriesField = value
                Me.RaisePropertyChanged("ScreenCategories")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Assigning Nothing over a stored array counts as a change and raises the event.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ScreenCategorySets() As SimpleScreenCategorySet()
        Get
            Return Me.ScreenCategorySetsField
        End Get
        Set(ByVal value() As SimpleScreenCategorySet)
            If Not Object.ReferenceEquals(Me.ScreenCategorySetsField, value) Then
                Me.ScreenCategorySetsField = value
                Me.RaisePropertyChanged("ScreenCategorySets")
            End If
        End Set
    End Property

    Public Event PropertyChanged(ByVal obj As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Public for the same Structure reason as in TableAreaList; the event argument carries only
    ''' the property name, not the old or new value.
    ''' </summary>
    Public Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))

    End Sub
End Structure


End Namespace
