Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace VC
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SimpleScreenCategorySet", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
    Partial Public Structure SimpleScreenCategorySet
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds data members the data contract serializer read but this structure does not
        ''' declare, so they are written back on the next serialization instead of being dropped.
        ''' NonSerialized keeps it out of the formatter-based serialization that the Serializable
        ''' attribute enables.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it Nothing instead of failing. The data contract serializer is unaffected,
        ''' because its data members are not required unless marked so.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MembersField() As SimpleScreenCategorySetMember
        
        ''' <summary>
        ''' A Name missing from the payload deserializes as Nothing, not as an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Integer field: a payload that omits the member leaves it at 0, so 0 cannot be told apart
        ''' from "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScreenCategorySetIDField As Integer
        
        ''' <summary>
        ''' Browsable(false) hides this from designers and property grids. Unlike the other setters,
        ''' this one neither compares values nor raises PropertyChanged, so replacing the extension
        ''' data is invisible to listeners.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The data contract serializer writes members with no explicit Order alphabetically by
        ''' name. Renaming a property therefore changes both its element name and its position in
        ''' the payload.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Members() As SimpleScreenCategorySetMember()
            Get
                Return Me.MembersField
            End Get
            Set
                ' The test compares references, not contents. Assigning a new array with identical
                ' elements raises PropertyChanged. Writing into an element of the current array,
                ' such as Members(0).Ordinal = 2, changes that element in place and never reaches
                ' this setter.
                If (Object.ReferenceEquals(Me.MembersField, value) <> true) Then
                    ' The array is stored as given, not copied. Later changes the caller makes to
                    ' that array show through this property without any notification.
                    Me.MembersField = value
                    Me.RaisePropertyChanged("Members")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name uses the same reference test as Members. A string with the same text but a
        ''' different instance counts as a change.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Example: Name = "A" twice raises one event, because identical literals share an
                ' interned instance. Name = New String("A"c, 1) after that raises again even
                ' though the text is unchanged. Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    ' The field is written before RaisePropertyChanged runs, so a handler that
                    ' reads Name sees the new value.
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Value-type property: the setter compares values, so only a real change notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ScreenCategorySetID() As Integer
            Get
                Return Me.ScreenCategorySetIDField
            End Get
            Set
                ' Integer.Equals compares values. Setting 7, then 7 again, raises once.
                If (Me.ScreenCategorySetIDField.Equals(value) <> true) Then
                    Me.ScreenCategorySetIDField = value
                    Me.RaisePropertyChanged("ScreenCategorySetID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In a structure the handler list is part of the value. Copying the structure copies the
        ''' subscriptions present at that moment. This happens on assignment, when passing ByVal,
        ''' and when reading it from an array or property. Handlers added to one copy afterwards are
        ''' not seen by the other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public, not Protected, because a Structure cannot declare Protected members. Any caller
        ''' can therefore raise a notification with any name, even one that matches no property.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the event's hidden backing delegate into a local. A handler removed on another
            ' thread between the check and the call then cannot turn the invoke into a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Passing Me as the Object sender boxes a copy of the structure. A handler that
                ' casts sender back gets a snapshot, and changing that snapshot does not change
                ' the instance that raised the event.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SimpleScreenCategorySetMember", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
    Partial Public Structure SimpleScreenCategorySetMember
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown incoming data members for round-tripping. It is excluded from
        ''' formatter-based serialization as in SimpleScreenCategorySet.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Default 0 when absent. Nothing here stops two members of one set from carrying the same
        ''' Ordinal, or from skipping numbers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
        ''' <summary>
        ''' Plain integer key with no range check. A missing member reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScreenCategoryIDField As Integer
        
        ''' <summary>
        ''' Hidden from property grids. Replacing it raises no notification.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When this structure sits in a SimpleScreenCategorySet.Members array, setting Ordinal
        ''' through the array element changes that element in place. Only handlers attached to that
        ''' element are told. The owning set raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                ' Value comparison. Assigning the current Ordinal again is a no-op and raises no
                ' event.
                If (Me.OrdinalField.Equals(value) <> true) Then
                    ' The store happens before notification, so handlers read the updated Ordinal.
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-compare-then-notify pattern as Ordinal.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ScreenCategoryID() As Integer
            Get
                Return Me.ScreenCategoryIDField
            End Get
            Set
                ' Setting ScreenCategoryID to 0 on a freshly created member raises nothing,
                ' because 0 is already the default.
                If (Me.ScreenCategoryIDField.Equals(value) <> true) Then
                    Me.ScreenCategoryIDField = value
                    Me.RaisePropertyChanged("ScreenCategoryID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is a structure, each copy carries its own snapshot of subscribers.
        ''' Subscribing to a copy obtained from a property getter does not subscribe the stored
        ''' original.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public for the same reason as in SimpleScreenCategorySet. Structures cannot hold
        ''' Protected members.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy of the delegate guards the null check against concurrent
            ' unsubscription.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is a boxed copy of this structure taken after the field was updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsReport", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class wsReport
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stores unrecognized data members for round-trip. As a class, it is shared by every
        ''' reference to this report instead of being copied.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CategoryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSetIdentifierStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSetNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameField As String
        
        ''' <summary>
        ''' Reference to a wsFlexReport, which can itself list child wsReport objects. A report can
        ''' therefore be the root of a tree of any depth the data supplies.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FlexReportField As wsFlexReport
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FullNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocalNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Array of parameter objects. Its contents can change without this report raising any
        ''' notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportParametersField() As wsReportParameter
        
        ''' <summary>
        ''' Typed as ReportTypes. A missing member deserializes to that type's default value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportTypeField As ReportTypes
        
        ''' <summary>
        ''' Browsable(false) keeps it off designers. The setter bypasses change tracking entirely.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The data contract serializer emits these members in alphabetical order when no Order is
        ''' given. Category is written first, and a rename can move a member within the payload.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Category() As String
            Get
                Return Me.CategoryField
            End Get
            Set
                ' Reference comparison on strings. Equal text held in a different instance still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.CategoryField, value) <> true) Then
                    Me.CategoryField = value
                    Me.RaisePropertyChanged("Category")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataSetIdentifierString() As String
            Get
                Return Me.DataSetIdentifierStringField
            End Get
            Set
                ' Stored and compared as an opaque string. No parsing or validation happens here.
                If (Object.ReferenceEquals(Me.DataSetIdentifierStringField, value) <> true) Then
                    Me.DataSetIdentifierStringField = value
                    Me.RaisePropertyChanged("DataSetIdentifierString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataSetName() As String
            Get
                Return Me.DataSetNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataSetNameField, value) <> true) Then
                    Me.DataSetNameField = value
                    Me.RaisePropertyChanged("DataSetName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Filename is kept as plain text, with no path checks in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Filename() As String
            Get
                Return Me.FilenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameField, value) <> true) Then
                    Me.FilenameField = value
                    Me.RaisePropertyChanged("Filename")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holding a wsFlexReport, whose ChildReports holds more wsReport objects, makes the
        ''' serializer walk the whole nested structure when this report is serialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FlexReport() As wsFlexReport
            Get
                Return Me.FlexReportField
            End Get
            Set
                ' Only replacing the wsFlexReport instance notifies. Changing a property of the
                ' current FlexReport raises that object's own PropertyChanged, not this report's.
                If (Object.ReferenceEquals(Me.FlexReportField, value) <> true) Then
                    Me.FlexReportField = value
                    Me.RaisePropertyChanged("FlexReport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FullName() As String
            Get
                Return Me.FullNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FullNameField, value) <> true) Then
                    Me.FullNameField = value
                    Me.RaisePropertyChanged("FullName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LocalName() As String
            Get
                Return Me.LocalNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocalNameField, value) <> true) Then
                    Me.LocalNameField = value
                    Me.RaisePropertyChanged("LocalName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reference comparison: resizing or rebuilding the parameter array into a new instance
        ''' notifies, but editing elements in place does not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportParameters() As wsReportParameter()
            Get
                Return Me.ReportParametersField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportParametersField, value) <> true) Then
                    Me.ReportParametersField = value
                    Me.RaisePropertyChanged("ReportParameters")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ReportType is compared with Equals rather than by reference, so only a differing value
        ''' notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportType() As ReportTypes
            Get
                Return Me.ReportTypeField
            End Get
            Set
                ' Value check: assigning the value already held leaves the field untouched and
                ' raises no event.
                If (Me.ReportTypeField.Equals(value) <> true) Then
                    ' The store precedes notification so listeners observe the new ReportType.
                    Me.ReportTypeField = value
                    Me.RaisePropertyChanged("ReportType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the structures above, this is a class, so every reference shares one subscriber
        ''' list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected is allowed here because this is a class, so only this type and derived types
        ''' can raise notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the backing delegate before the null check so a concurrent unsubscribe cannot
            ' leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this same instance, not a copy, so handlers see later changes too.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsFlexReport", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Partial Public Class wsFlexReport
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds data members not declared on this class for round-trip through the data contract
        ''' serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Array of filter settings, each naming a field and its allowed values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AutoFilterSettingsField() As wsAutoFilterSetting
        
        ''' <summary>
        ''' Each child is a full wsReport that can carry its own FlexReport, so reports nest
        ''' recursively. The depth is set only by the data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChildReportsField() As wsReport
        
        ''' <summary>
        ''' Columns and Groups share the wsReportColumn type. The same column description can appear
        ''' in either list, or in both as separate objects.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColumnsField() As wsReportColumn
        
        ''' <summary>
        ''' Free-form string. Its format is not interpreted by this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatagridSettingsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilterModeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupsField() As wsReportColumn
        
        ''' <summary>
        ''' A payload without IsStandardReport deserializes as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsStandardReportField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelationNameField As String
        
        ''' <summary>
        ''' Array of summary descriptions. It is Nothing when the member is absent, not an empty
        ''' array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SummaryDescriptionsField() As wsSummaryDescription
        
        ''' <summary>
        ''' Hidden from designers. No change notification is raised when it is replaced.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference-compared array property. It notifies only when a different array instance is
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AutoFilterSettings() As wsAutoFilterSetting()
            Get
                Return Me.AutoFilterSettingsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AutoFilterSettingsField, value) <> true) Then
                    Me.AutoFilterSettingsField = value
                    Me.RaisePropertyChanged("AutoFilterSettings")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning the same ChildReports array after adding to it raises nothing. To notify,
        ''' assign a new array instance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ChildReports() As wsReport()
            Get
                Return Me.ChildReportsField
            End Get
            Set
                ' ReferenceEquals also treats Nothing over Nothing as unchanged.
                If (Object.ReferenceEquals(Me.ChildReportsField, value) <> true) Then
                    Me.ChildReportsField = value
                    Me.RaisePropertyChanged("ChildReports")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Changes to individual column objects notify through each wsReportColumn, not through
        ''' this array property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Columns() As wsReportColumn()
            Get
                Return Me.ColumnsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ColumnsField, value) <> true) Then
                    Me.ColumnsField = value
                    Me.RaisePropertyChanged("Columns")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Data is a single string that can be large. The reference check avoids a text comparison,
        ''' at the cost of notifying when equal text arrives in a new instance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As String
            Get
                Return Me.DataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataField, value) <> true) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DatagridSettings() As String
            Get
                Return Me.DatagridSettingsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatagridSettingsField, value) <> true) Then
                    Me.DatagridSettingsField = value
                    Me.RaisePropertyChanged("DatagridSettings")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FilterMode() As String
            Get
                Return Me.FilterModeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilterModeField, value) <> true) Then
                    Me.FilterModeField = value
                    Me.RaisePropertyChanged("FilterMode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Groups is independent of Columns. Nothing here keeps the two lists consistent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Groups() As wsReportColumn()
            Get
                Return Me.GroupsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupsField, value) <> true) Then
                    Me.GroupsField = value
                    Me.RaisePropertyChanged("Groups")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean value property with value comparison.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsStandardReport() As Boolean
            Get
                Return Me.IsStandardReportField
            End Get
            Set
                ' Boolean.Equals: setting True twice raises one event.
                If (Me.IsStandardReportField.Equals(value) <> true) Then
                    ' Assignment precedes notification, so handlers read the new flag.
                    Me.IsStandardReportField = value
                    Me.RaisePropertyChanged("IsStandardReport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelationName() As String
            Get
                Return Me.RelationNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RelationNameField, value) <> true) Then
                    Me.RelationNameField = value
                    Me.RaisePropertyChanged("RelationName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Array of summary objects, change-tracked by reference only.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SummaryDescriptions() As wsSummaryDescription()
            Get
                Return Me.SummaryDescriptionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SummaryDescriptionsField, value) <> true) Then
                    Me.SummaryDescriptionsField = value
                    Me.RaisePropertyChanged("SummaryDescriptions")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Class event: subscribers are shared by all references to this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by every setter above. A derived class can use it for its own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy protects the invocation against a handler being removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsAutoFilterSetting", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class wsAutoFilterSetting
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown incoming members for round-trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' FieldName is a plain string with no validation in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeNameField As String
        
        ''' <summary>
        ''' A String array whose elements can be Nothing. Deserialization leaves the array Nothing
        ''' when the member is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValuesField() As String
        
        ''' <summary>
        ''' Hidden from property grids, with no change tracking.
        ''' </summary>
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
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TypeName is stored as text and never resolved to a type here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TypeName() As String
            Get
                Return Me.TypeNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeNameField, value) <> true) Then
                    Me.TypeNameField = value
                    Me.RaisePropertyChanged("TypeName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing Values with a new array notifies. Setting Values(0) on the current array does
        ''' not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Values() As String()
            Get
                Return Me.ValuesField
            End Get
            Set
                ' Same instance or Nothing over Nothing is treated as unchanged.
                If (Object.ReferenceEquals(Me.ValuesField, value) <> true) Then
                    Me.ValuesField = value
                    Me.RaisePropertyChanged("Values")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are shared across references because this is a class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected notification helper used by every setter of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsReportColumn", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Partial Public Class wsReportColumn
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps data members this class does not declare so they survive a read-modify-write
        ''' cycle.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Colours, fonts and alignments are kept as strings and never parsed or checked here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BackgroundField As String
        
        ''' <summary>
        ''' Delete is a flag on the column itself. This class never removes anything when it is set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeleteField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontNameField As String
        
        ''' <summary>
        ''' Double field. A payload without FontSize reads as 0.0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontSizeField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontStyleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontWeightField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ForegroundField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HorizontalAlignmentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VerticalAlignmentField As String
        
        ''' <summary>
        ''' A payload without Visible deserializes to False, so such a column reads as hidden.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VisibleField As Boolean
        
        ''' <summary>
        ''' Width defaults to 0.0, with no lower or upper bound enforced.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidthField As Double
        
        ''' <summary>
        ''' Hidden from designers and excluded from change notification.
        ''' </summary>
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
        Public Property Background() As String
            Get
                Return Me.BackgroundField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BackgroundField, value) <> true) Then
                    Me.BackgroundField = value
                    Me.RaisePropertyChanged("Background")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean value compare: toggling Delete from False to True raises one event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Delete() As Boolean
            Get
                Return Me.DeleteField
            End Get
            Set
                ' Assigning False to a new column raises nothing, since False is already the
                ' default.
                If (Me.DeleteField.Equals(value) <> true) Then
                    Me.DeleteField = value
                    Me.RaisePropertyChanged("Delete")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontName() As String
            Get
                Return Me.FontNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FontNameField, value) <> true) Then
                    Me.FontNameField = value
                    Me.RaisePropertyChanged("FontName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FontSize uses Double.Equals, whose results differ from a plain "=" test for some values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontSize() As Double
            Get
                Return Me.FontSizeField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0. Setting NaN
                ' twice raises once, and assigning -0.0 over 0.0 neither stores it nor notifies.
                If (Me.FontSizeField.Equals(value) <> true) Then
                    ' The new size is stored before listeners are told, so they read the updated
                    ' value.
                    Me.FontSizeField = value
                    Me.RaisePropertyChanged("FontSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontStyle() As String
            Get
                Return Me.FontStyleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FontStyleField, value) <> true) Then
                    Me.FontStyleField = value
                    Me.RaisePropertyChanged("FontStyle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontWeight() As String
            Get
                Return Me.FontWeightField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FontWeightField, value) <> true) Then
                    Me.FontWeightField = value
                    Me.RaisePropertyChanged("FontWeight")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Foreground() As String
            Get
                Return Me.ForegroundField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ForegroundField, value) <> true) Then
                    Me.ForegroundField = value
                    Me.RaisePropertyChanged("Foreground")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormatString() As String
            Get
                Return Me.FormatStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormatStringField, value) <> true) Then
                    Me.FormatStringField = value
                    Me.RaisePropertyChanged("FormatString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' HorizontalAlignment and VerticalAlignment are independent strings. Nothing here ties
        ''' them to each other or to a fixed set of values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HorizontalAlignment() As String
            Get
                Return Me.HorizontalAlignmentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HorizontalAlignmentField, value) <> true) Then
                    Me.HorizontalAlignmentField = value
                    Me.RaisePropertyChanged("HorizontalAlignment")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Title is reference-compared like the other strings. Equal text in a new instance still
        ''' notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Title() As String
            Get
                Return Me.TitleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TypeName() As String
            Get
                Return Me.TypeNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeNameField, value) <> true) Then
                    Me.TypeNameField = value
                    Me.RaisePropertyChanged("TypeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VerticalAlignment() As String
            Get
                Return Me.VerticalAlignmentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VerticalAlignmentField, value) <> true) Then
                    Me.VerticalAlignmentField = value
                    Me.RaisePropertyChanged("VerticalAlignment")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Value-compared Boolean. It notifies only on an actual change.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.VisibleField
            End Get
            Set
                ' Setting Visible = False on a freshly created column is a no-op, since the field
                ' already holds False.
                If (Me.VisibleField.Equals(value) <> true) Then
                    Me.VisibleField = value
                    Me.RaisePropertyChanged("Visible")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width follows the same Double.Equals rules as FontSize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Width() As Double
            Get
                Return Me.WidthField
            End Get
            Set
                ' Example: 120.0 then 120.0 raises once; NaN then NaN also raises once; -0.0 after
                ' 0.0 raises nothing and keeps 0.0.
                If (Me.WidthField.Equals(value) <> true) Then
                    ' Assignment precedes notification, so listeners read the new width.
                    Me.WidthField = value
                    Me.RaisePropertyChanged("Width")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are shared by every reference to this column object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper called by each setter after it has stored the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local so concurrent unsubscription cannot leave a null
            ' delegate between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this same column instance, so handlers see any later changes to
                ' it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
