' Defines data contracts that carry license details, license features, and rows of gross-sales and
' tax figures between this program and a web service. DataContractSerializer reads and writes them
' through their DataMember properties. Each class keeps one private backing field per property.
' Each setter compares the incoming value with that field and, only when they differ, stores it
' and calls RaisePropertyChanged so bound listeners refresh. Value-typed properties compare with
' Equals, while string and dictionary properties compare by reference. ExtensionData holds XML
' elements a contract does not declare, so received objects can be sent back without losing them.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace VC
    
    ''' <summary>
    ''' The serializer matches on the contract Name and XML namespace in this attribute, not on the
    ''' VB class name. Renaming the class therefore leaves the wire format alone, but editing Name
    ''' or the namespace stops messages from matching. DebuggerStepThrough makes the debugger step
    ''' over these accessors. Serializable also lets field-based formatters persist the object
    ''' through its private fields rather than its DataMember properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsLicense", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Class wsLicense
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized makes field-based formatters skip this field. Only the data contract
        ''' serializer fills it, through the ExtensionData property, with elements it could not map
        ''' to a member.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read older data that lacks this field,
        ''' leaving it False instead of failing. It repeats on every backing field below for the
        ''' same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowPrintingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CCModuleField As Boolean
        
        ''' <summary>
        ''' String fields start as Nothing rather than as text, and stay Nothing when a message
        ''' omits the element. Code reading these properties has to allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerContactField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerPhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerCityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerContactField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerFaxField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerPhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerPostalField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DealerSTField As String
        
        ''' <summary>
        ''' DemoModeField and IsDemoField are separate fields behind separate properties. Setting
        ''' one never changes the other, and nothing in this class keeps them in step.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DemoModeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DistributorIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormattedRestaurantInfoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GCModuleField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvalidityReasonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsDemoField As Boolean
        
        ''' <summary>
        ''' The deserializer does not run a constructor or initialiser that could set this. A
        ''' license read from a message without this element therefore reports IsValid as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsValidField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LicenseRevisionField As String
        
        ''' <summary>
        ''' Logins defaults to 0 when the element is absent, which looks the same as an explicit 0
        ''' sent by the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LoginsField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PMSModuleField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantCityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantContactField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantCountryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantFaxField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantPhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantPostalField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestaurantSTField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SerialNumberField As String
        
        ''' <summary>
        ''' RaisePropertyChanged calls handlers attached here, passing only the property name. The
        ''' ExtensionData setter never raises this event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' While reading, the serializer stores unrecognised elements here, and it writes them back
        ''' out when this same object is serialized again. This keeps members the service added from
        ''' being dropped on a round trip. The setter has no change check and raises no event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without a Name uses the property name as the element name, so renaming this
        ''' property renames its XML element. With no Order set, DataContractSerializer writes
        ''' members in alphabetical order, which matches the sorted order of the fields above.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowPrinting() As Boolean
            Get
                Return Me.AllowPrintingField
            End Get
            Set
                ' Boolean.Equals compares values. Assigning True when the field already holds True
                ' returns without notifying; only a real flip, such as False to True, stores the
                ' value and raises the event once.
                If (Me.AllowPrintingField.Equals(value) <> true) Then
                    Me.AllowPrintingField = value
                    ' The text passed must match the property name exactly, because listeners look
                    ' the property up by this string.
                    Me.RaisePropertyChanged("AllowPrinting")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CCModule() As Boolean
            Get
                Return Me.CCModuleField
            End Get
            Set
                ' CCModule, GCModule and PMSModule are independent Booleans. Turning one on
                ' neither requires nor changes the others.
                If (Me.CCModuleField.Equals(value) <> true) Then
                    Me.CCModuleField = value
                    Me.RaisePropertyChanged("CCModule")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerContact() As String
            Get
                Return Me.CustomerContactField
            End Get
            Set
                ' ReferenceEquals tests identity, not text. A different String instance with the
                ' same characters, such as one built by concatenation at run time, counts as a
                ' change and raises PropertyChanged. Reassigning the same instance, or Nothing
                ' over Nothing, does not.
                If (Object.ReferenceEquals(Me.CustomerContactField, value) <> true) Then
                    Me.CustomerContactField = value
                    Me.RaisePropertyChanged("CustomerContact")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerEmail() As String
            Get
                Return Me.CustomerEmailField
            End Get
            Set
                ' Nothing and a String instance are never the same reference. Changing from
                ' Nothing to an address, or back to Nothing, therefore always notifies.
                If (Object.ReferenceEquals(Me.CustomerEmailField, value) <> true) Then
                    Me.CustomerEmailField = value
                    Me.RaisePropertyChanged("CustomerEmail")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerName() As String
            Get
                Return Me.CustomerNameField
            End Get
            Set
                ' No trimming, case folding or validation happens here. Whatever string arrives is
                ' stored exactly, including surrounding spaces.
                If (Object.ReferenceEquals(Me.CustomerNameField, value) <> true) Then
                    Me.CustomerNameField = value
                    Me.RaisePropertyChanged("CustomerName")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerPhone() As String
            Get
                Return Me.CustomerPhoneField
            End Get
            Set
                ' Phone and fax values are plain strings. The setter accepts any characters and
                ' applies no number format.
                If (Object.ReferenceEquals(Me.CustomerPhoneField, value) <> true) Then
                    Me.CustomerPhoneField = value
                    Me.RaisePropertyChanged("CustomerPhone")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerAddress() As String
            Get
                Return Me.DealerAddressField
            End Get
            Set
                ' The dealer fields are stored one by one with no link between them. Changing
                ' DealerAddress leaves DealerCity, DealerST and DealerPostal untouched.
                If (Object.ReferenceEquals(Me.DealerAddressField, value) <> true) Then
                    Me.DealerAddressField = value
                    Me.RaisePropertyChanged("DealerAddress")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerCity() As String
            Get
                Return Me.DealerCityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DealerCityField, value) <> true) Then
                    Me.DealerCityField = value
                    Me.RaisePropertyChanged("DealerCity")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerContact() As String
            Get
                Return Me.DealerContactField
            End Get
            Set
                ' Each assignment that passes the identity test raises exactly one
                ' PropertyChanged, named after this property. Setting several dealer fields in a
                ' row raises one event per field, not one combined event.
                If (Object.ReferenceEquals(Me.DealerContactField, value) <> true) Then
                    Me.DealerContactField = value
                    Me.RaisePropertyChanged("DealerContact")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerEmail() As String
            Get
                Return Me.DealerEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DealerEmailField, value) <> true) Then
                    Me.DealerEmailField = value
                    Me.RaisePropertyChanged("DealerEmail")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerFax() As String
            Get
                Return Me.DealerFaxField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DealerFaxField, value) <> true) Then
                    ' Because the test compares references, a listener may receive a
                    ' PropertyChanged for DealerFax even when the visible text did not change.
                    Me.DealerFaxField = value
                    Me.RaisePropertyChanged("DealerFax")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerName() As String
            Get
                Return Me.DealerNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DealerNameField, value) <> true) Then
                    Me.DealerNameField = value
                    Me.RaisePropertyChanged("DealerName")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerPhone() As String
            Get
                Return Me.DealerPhoneField
            End Get
            Set
                ' The event fires after the field is updated. A handler that reads DealerPhone
                ' inside the callback sees the new value.
                If (Object.ReferenceEquals(Me.DealerPhoneField, value) <> true) Then
                    Me.DealerPhoneField = value
                    Me.RaisePropertyChanged("DealerPhone")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerPostal() As String
            Get
                Return Me.DealerPostalField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DealerPostalField, value) <> true) Then
                    Me.DealerPostalField = value
                    Me.RaisePropertyChanged("DealerPostal")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DealerST() As String
            Get
                Return Me.DealerSTField
            End Get
            Set
                ' DealerST is stored as a free string with no length or format check.
                If (Object.ReferenceEquals(Me.DealerSTField, value) <> true) Then
                    Me.DealerSTField = value
                    Me.RaisePropertyChanged("DealerST")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DemoMode() As Boolean
            Get
                Return Me.DemoModeField
            End Get
            Set
                ' The comparison uses Boolean value equality, unlike the reference test applied to
                ' the string properties.
                If (Me.DemoModeField.Equals(value) <> true) Then
                    Me.DemoModeField = value
                    Me.RaisePropertyChanged("DemoMode")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DistributorID() As String
            Get
                Return Me.DistributorIDField
            End Get
            Set
                ' DistributorID is a String, so identifiers differing only in case or leading
                ' zeros are stored as they are and compared only by instance.
                If (Object.ReferenceEquals(Me.DistributorIDField, value) <> true) Then
                    Me.DistributorIDField = value
                    Me.RaisePropertyChanged("DistributorID")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormattedRestaurantInfo() As String
            Get
                Return Me.FormattedRestaurantInfoField
            End Get
            Set
                ' FormattedRestaurantInfo is its own stored string. Setting RestaurantName or the
                ' other restaurant properties does not rebuild it, and setting it does not split
                ' it back into those fields.
                If (Object.ReferenceEquals(Me.FormattedRestaurantInfoField, value) <> true) Then
                    Me.FormattedRestaurantInfoField = value
                    Me.RaisePropertyChanged("FormattedRestaurantInfo")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GCModule() As Boolean
            Get
                Return Me.GCModuleField
            End Get
            Set
                If (Me.GCModuleField.Equals(value) <> true) Then
                    Me.GCModuleField = value
                    Me.RaisePropertyChanged("GCModule")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvalidityReason() As String
            Get
                Return Me.InvalidityReasonField
            End Get
            Set
                ' InvalidityReason is stored independently of IsValid. A valid license may still
                ' carry a reason, and an invalid one may have Nothing here.
                If (Object.ReferenceEquals(Me.InvalidityReasonField, value) <> true) Then
                    Me.InvalidityReasonField = value
                    Me.RaisePropertyChanged("InvalidityReason")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsDemo() As Boolean
            Get
                Return Me.IsDemoField
            End Get
            Set
                ' IsDemo follows the same value-equality rule as the other Booleans. Repeating the
                ' current value is silent.
                If (Me.IsDemoField.Equals(value) <> true) Then
                    Me.IsDemoField = value
                    Me.RaisePropertyChanged("IsDemo")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsValid() As Boolean
            Get
                Return Me.IsValidField
            End Get
            Set
                ' Listeners that gate features on validity see a PropertyChanged here only when
                ' the flag actually flips. If the flag stays False, a new InvalidityReason still
                ' raises its own event.
                If (Me.IsValidField.Equals(value) <> true) Then
                    Me.IsValidField = value
                    Me.RaisePropertyChanged("IsValid")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LicenseRevision() As String
            Get
                Return Me.LicenseRevisionField
            End Get
            Set
                ' LicenseRevision is kept as text, so revisions are not compared numerically
                ' anywhere in this class.
                If (Object.ReferenceEquals(Me.LicenseRevisionField, value) <> true) Then
                    Me.LicenseRevisionField = value
                    Me.RaisePropertyChanged("LicenseRevision")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Logins() As Integer
            Get
                Return Me.LoginsField
            End Get
            Set
                ' Integer.Equals compares values. Going from 5 to 5 is silent, while 5 to 6 stores
                ' 6 and raises "Logins" once. Negative numbers are accepted as well.
                If (Me.LoginsField.Equals(value) <> true) Then
                    Me.LoginsField = value
                    Me.RaisePropertyChanged("Logins")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PMSModule() As Boolean
            Get
                Return Me.PMSModuleField
            End Get
            Set
                If (Me.PMSModuleField.Equals(value) <> true) Then
                    Me.PMSModuleField = value
                    Me.RaisePropertyChanged("PMSModule")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantAddress() As String
            Get
                Return Me.RestaurantAddressField
            End Get
            Set
                ' The restaurant fields mirror the dealer fields and follow the same
                ' identity-based change test, each raising its own event.
                If (Object.ReferenceEquals(Me.RestaurantAddressField, value) <> true) Then
                    Me.RestaurantAddressField = value
                    Me.RaisePropertyChanged("RestaurantAddress")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantCity() As String
            Get
                Return Me.RestaurantCityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantCityField, value) <> true) Then
                    Me.RestaurantCityField = value
                    Me.RaisePropertyChanged("RestaurantCity")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantContact() As String
            Get
                Return Me.RestaurantContactField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantContactField, value) <> true) Then
                    Me.RestaurantContactField = value
                    Me.RaisePropertyChanged("RestaurantContact")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantCountry() As String
            Get
                Return Me.RestaurantCountryField
            End Get
            Set
                ' RestaurantCountry has no counterpart among the dealer fields. The two address
                ' groups are not shaped the same.
                If (Object.ReferenceEquals(Me.RestaurantCountryField, value) <> true) Then
                    Me.RestaurantCountryField = value
                    Me.RaisePropertyChanged("RestaurantCountry")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantEmail() As String
            Get
                Return Me.RestaurantEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantEmailField, value) <> true) Then
                    Me.RestaurantEmailField = value
                    Me.RaisePropertyChanged("RestaurantEmail")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantFax() As String
            Get
                Return Me.RestaurantFaxField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantFaxField, value) <> true) Then
                    Me.RestaurantFaxField = value
                    Me.RaisePropertyChanged("RestaurantFax")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantName() As String
            Get
                Return Me.RestaurantNameField
            End Get
            Set
                ' Assigning Nothing to clear a name counts as a change whenever a name was set,
                ' and notifies listeners.
                If (Object.ReferenceEquals(Me.RestaurantNameField, value) <> true) Then
                    Me.RestaurantNameField = value
                    Me.RaisePropertyChanged("RestaurantName")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantPhone() As String
            Get
                Return Me.RestaurantPhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantPhoneField, value) <> true) Then
                    Me.RestaurantPhoneField = value
                    Me.RaisePropertyChanged("RestaurantPhone")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantPostal() As String
            Get
                Return Me.RestaurantPostalField
            End Get
            Set
                ' Postal codes are strings, so leading zeros survive a round trip.
                If (Object.ReferenceEquals(Me.RestaurantPostalField, value) <> true) Then
                    Me.RestaurantPostalField = value
                    Me.RaisePropertyChanged("RestaurantPostal")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RestaurantST() As String
            Get
                Return Me.RestaurantSTField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RestaurantSTField, value) <> true) Then
                    Me.RestaurantSTField = value
                    Me.RaisePropertyChanged("RestaurantST")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Return Me.SerialNumberField
            End Get
            Set
                ' SerialNumber gets the same identity check. Copying the value from another
                ' license object notifies unless both objects already share the very same string
                ' instance.
                If (Object.ReferenceEquals(Me.SerialNumberField, value) <> true) Then
                    Me.SerialNumberField = value
                    Me.RaisePropertyChanged("SerialNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, RaiseEvent does nothing when no handler is attached, so objects the deserializer
        ''' creates with no listeners can be set without error. Handlers run on the setter's thread
        ''' before the setter returns. If a handler throws, the exception leaves the property
        ''' assignment after the field has already changed. Being Protected lets derived classes
        ''' raise the event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract shares the license contract's XML namespace and describes one feature: an
    ''' identifier, a name, and a map of named string sub-values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsLicenseFeature", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Class wsLicenseFeature
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' This field holds a reference to the dictionary, not a copy, so edits made through any
        ''' other reference show up here too. It stays Nothing until something is assigned or
        ''' deserialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubElementsField As lanvaVex.VC.StringDictionary
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As System.Guid
            Get
                Return Me.IdField
            End Get
            Set
                ' Guid.Equals compares all 128 bits. An equal Guid parsed from a different string
                ' is not a change and raises nothing.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Name is compared by reference like the other strings, so an equal name in a new
                ' instance still notifies.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SubElements() As lanvaVex.VC.StringDictionary
            Get
                Return Me.SubElementsField
            End Get
            Set
                ' Only replacing the dictionary object raises an event. Adding, removing or
                ' editing entries in the current dictionary goes through Dictionary methods that
                ' raise nothing here. A listener that must see such edits needs a new
                ' StringDictionary assigned.
                If (Object.ReferenceEquals(Me.SubElementsField, value) <> true) Then
                    Me.SubElementsField = value
                    Me.RaisePropertyChanged("SubElements")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each contract class has its own copy of this helper and its own event. A handler
        ''' attached to a feature hears nothing from a license.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' CollectionDataContract writes each entry as a "datum" element with "key" and "value"
    ''' children in the contract namespace, so changing ItemName, KeyName or ValueName changes the
    ''' wire shape. The default comparer of Dictionary(Of String, String) is ordinal and
    ''' case-sensitive, so "A" and "a" are different keys. Add throws on an existing key or a
    ''' Nothing key, while the indexer overwrites. Values may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="StringDictionary", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01", ItemName:="datum", KeyName:="key", ValueName:="value"),  _
     System.SerializableAttribute()>  _
    Public Class StringDictionary
        Inherits System.Collections.Generic.Dictionary(Of String, String)
    End Class
    
    ''' <summary>
    ''' Represents one row of gross-sales output: an amount with an optional start and finish time,
    ''' a day-part label and ordinal, and a revenue class and center. Its XML namespace differs from
    ''' the license contracts', and it must stay exactly as the service sends it for rows to
    ''' deserialize into this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="dw_export_financial_gross_salesResult", [Namespace]:="http://schemas.datacontract.org/2004/07/"),  _
     System.SerializableAttribute()>  _
    Public Class dw_export_financial_gross_salesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Decimal keeps the exact value and scale received, with no floating-point rounding.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private amountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private daypartField As String
        
        ''' <summary>
        ''' Being Nullable, the finish time is Nothing when the element is absent or marked nil,
        ''' rather than a default date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_finishField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_startField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private rev_class_nameField As String
        
        ''' <summary>
        ''' revcent_id and revcent_ordinal are plain Integers and read 0 when absent, whereas
        ''' std_day_part_ordinal can be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_idField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_nameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_ordinalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private std_day_part_ordinalField As System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With 1.0 stored,
                ' assigning 1.00 counts as no change, so the field keeps 1.0 with its single
                ' decimal place and no event fires. Assigning 1.01 stores it and notifies.
                If (Me.amountField.Equals(value) <> true) Then
                    Me.amountField = value
                    Me.RaisePropertyChanged("amount")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property daypart() As String
            Get
                Return Me.daypartField
            End Get
            Set
                ' daypart is free text. No code here ties it to std_day_part_ordinal, so the two
                ' can disagree.
                If (Object.ReferenceEquals(Me.daypartField, value) <> true) Then
                    Me.daypartField = value
                    Me.RaisePropertyChanged("daypart")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_finish() As System.Nullable(Of Date)
            Get
                Return Me.dt_finishField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing against
                ' any date as unequal. Two dates compare by Ticks only, so a value differing just
                ' in Kind, Utc versus Local, is ignored and the old Kind stays.
                If (Me.dt_finishField.Equals(value) <> true) Then
                    Me.dt_finishField = value
                    Me.RaisePropertyChanged("dt_finish")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_start() As System.Nullable(Of Date)
            Get
                Return Me.dt_startField
            End Get
            Set
                ' Nothing checks that dt_start precedes dt_finish, and either one may be set while
                ' the other is Nothing.
                If (Me.dt_startField.Equals(value) <> true) Then
                    Me.dt_startField = value
                    Me.RaisePropertyChanged("dt_start")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property rev_class_name() As String
            Get
                Return Me.rev_class_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.rev_class_nameField, value) <> true) Then
                    Me.rev_class_nameField = value
                    Me.RaisePropertyChanged("rev_class_name")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_id() As Integer
            Get
                Return Me.revcent_idField
            End Get
            Set
                ' The revenue center id is compared by value, so re-sending the same id for
                ' another row object raises only on that row's own setter.
                If (Me.revcent_idField.Equals(value) <> true) Then
                    Me.revcent_idField = value
                    Me.RaisePropertyChanged("revcent_id")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_name() As String
            Get
                Return Me.revcent_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.revcent_nameField, value) <> true) Then
                    Me.revcent_nameField = value
                    Me.RaisePropertyChanged("revcent_name")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_ordinal() As Integer
            Get
                Return Me.revcent_ordinalField
            End Get
            Set
                ' The ordinal is stored as given. The class neither sorts rows by it nor requires
                ' it to be unique.
                If (Me.revcent_ordinalField.Equals(value) <> true) Then
                    Me.revcent_ordinalField = value
                    Me.RaisePropertyChanged("revcent_ordinal")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property std_day_part_ordinal() As System.Nullable(Of Integer)
            Get
                Return Me.std_day_part_ordinalField
            End Get
            Set
                ' Moving from Nothing to 0 is a change, because HasValue differs, and it raises
                ' the event. Moving from 0 to 0 does not.
                If (Me.std_day_part_ordinalField.Equals(value) <> true) Then
                    Me.std_day_part_ordinalField = value
                    Me.RaisePropertyChanged("std_day_part_ordinal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification helper as the other contracts, scoped to gross-sales rows.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Represents one row of tax output, shaped like the gross-sales row but carrying tax_name
    ''' where that row carries rev_class_name. The two classes share no base type, so an edit to one
    ''' does not carry over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="dw_export_financial_taxesResult", [Namespace]:="http://schemas.datacontract.org/2004/07/"),  _
     System.SerializableAttribute()>  _
    Public Class dw_export_financial_taxesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private amountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private daypartField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_finishField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_startField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_idField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_nameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_ordinalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private std_day_part_ordinalField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tax_nameField As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                ' Tax amounts follow the same scale-insensitive Decimal comparison as gross sales.
                ' Replacing 2.50 with 2.5 changes nothing and raises nothing.
                If (Me.amountField.Equals(value) <> true) Then
                    Me.amountField = value
                    Me.RaisePropertyChanged("amount")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property daypart() As String
            Get
                Return Me.daypartField
            End Get
            Set
                If (Object.ReferenceEquals(Me.daypartField, value) <> true) Then
                    Me.daypartField = value
                    Me.RaisePropertyChanged("daypart")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_finish() As System.Nullable(Of Date)
            Get
                Return Me.dt_finishField
            End Get
            Set
                ' The finish time uses the same Nullable comparison as the start time, so clearing
                ' it to Nothing notifies only when a date was present.
                If (Me.dt_finishField.Equals(value) <> true) Then
                    Me.dt_finishField = value
                    Me.RaisePropertyChanged("dt_finish")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_start() As System.Nullable(Of Date)
            Get
                Return Me.dt_startField
            End Get
            Set
                If (Me.dt_startField.Equals(value) <> true) Then
                    Me.dt_startField = value
                    Me.RaisePropertyChanged("dt_start")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_id() As Integer
            Get
                Return Me.revcent_idField
            End Get
            Set
                If (Me.revcent_idField.Equals(value) <> true) Then
                    Me.revcent_idField = value
                    Me.RaisePropertyChanged("revcent_id")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_name() As String
            Get
                Return Me.revcent_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.revcent_nameField, value) <> true) Then
                    Me.revcent_nameField = value
                    Me.RaisePropertyChanged("revcent_name")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_ordinal() As Integer
            Get
                Return Me.revcent_ordinalField
            End Get
            Set
                If (Me.revcent_ordinalField.Equals(value) <> true) Then
                    Me.revcent_ordinalField = value
                    Me.RaisePropertyChanged("revcent_ordinal")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property std_day_part_ordinal() As System.Nullable(Of Integer)
            Get
                Return Me.std_day_part_ordinalField
            End Get
            Set
                ' An absent day-part ordinal stays Nothing here instead of turning into 0, which
                ' lets callers tell a missing ordinal from a real zero.
                If (Me.std_day_part_ordinalField.Equals(value) <> true) Then
                    Me.std_day_part_ordinalField = value
                    Me.RaisePropertyChanged("std_day_part_ordinal")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tax_name() As String
            Get
                Return Me.tax_nameField
            End Get
            Set
                ' tax_name is compared by reference, so the same tax label arriving as a new
                ' string instance raises a change event.
                If (Object.ReferenceEquals(Me.tax_nameField, value) <> true) Then
                    Me.tax_nameField = value
                    Me.RaisePropertyChanged("tax_name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raises PropertyChanged for tax rows. Listeners receive the property name text exactly as
        ''' the setters pass it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
