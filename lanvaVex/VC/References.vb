' Defines the data contracts for a user, that user's security record, security template entries,
' jobs and discount sets. Each contract keeps its data in private backing fields and exposes them
' through public properties marked as data members. A data-contract serializer reads and writes
' these properties under their contract names. Because each class is also marked Serializable,
' formatter-based serialization works on the fields instead, and optional-field markings decide
' which fields may be absent. Every setter compares the incoming value with the stored one, stores
' it only when they differ, and then calls the inherited RaisePropertyChanged with the property's
' own name. User refers to a Security object, and Security in turn holds a
' SecurityInstanceCollection.
Imports System.Runtime.Serialization

Namespace VC
    
    ''' <summary>
    ''' Contract for one person, mapped under the name User in a fixed contract namespace; that name
    ''' and namespace pair, not the class name, must match the other side. Members with no Order are
    ''' written base class first, then in ordinal order of their names. That order puts ClockInTime,
    ''' ID, SSN and Security ahead of lower-case names such as active and username, so renaming a
    ''' property moves its element as well as renaming it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="User", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Public Class User
        Inherits Global.lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' The optional-field marking lets a formatter stream that lacks this field still
        ''' deserialize, leaving Nothing here. The clock-in moment is kept as text, and nothing in
        ''' this class parses it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClockInTimeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClockedInField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClockedInAsDishwasherField As Boolean
        
        ''' <summary>
        ''' When this field is absent from a formatter stream it stays 0, which cannot be told apart
        ''' from a stream that sent 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrentTimesheetIdField As Integer
        
        ''' <summary>
        ''' This field has no optional-field marking, so a formatter stream without it fails to
        ''' deserialize. The matching property is also required on the data-contract side, so ID
        ''' must be present in both paths.
        ''' </summary>
        Private IDField As String
        
        ''' <summary>
        ''' Kept as plain text with no format check in this class, and required in both
        ''' serialization paths, like ID.
        ''' </summary>
        Private SSNField As String
        
        ''' <summary>
        ''' Reference to a separate Security object. When the stream omits it, the user has no
        ''' security record and readers of Security get Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurityField As lanvaVex.VC.Security
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurityTemplateIDField As Integer
        
        ''' <summary>
        ''' Required in both paths, so a missing active flag stops deserialization instead of
        ''' quietly defaulting to False.
        ''' </summary>
        Private activeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private adminField As Boolean
        
        ''' <summary>
        ''' Every date on this class (birthday, hire, review, termination and the two card expiries)
        ''' is a String. No parsing, ordering or validity check happens here, so any text is
        ''' accepted.
        ''' </summary>
        Private birthdayField As String
        
        ''' <summary>
        ''' Optional in both paths. Input without it leaves Nothing, so code that reads the swipe
        ''' value must handle Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cardswipeField As String
        
        Private cityField As String
        
        Private emailField As String
        
        Private emergency_phoneField As String
        
        Private employ_idField As String
        
        Private first_nameField As String
        
        Private health_card_expireField As String
        
        Private hire_dateField As String
        
        Private last_nameField As String
        
        Private liquor_card_expireField As String
        
        Private loginField As String
        
        Private middle_nameField As String
        
        Private payroll_idField As String
        
        Private phone1Field As String
        
        Private phone2Field As String
        
        Private postalField As String
        
        Private review_dateField As String
        
        Private stateField As String
        
        Private streetField As String
        
        Private street2Field As String
        
        Private term_dateField As String
        
        Private usernameField As String
        
        ''' <summary>
        ''' Optional data member: when the element is missing, the serializer never calls this
        ''' setter and the field keeps Nothing. When the element is present, data-contract
        ''' deserialization does go through the setter, so change notifications fire while the
        ''' object is being filled.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClockInTime() As String
            Get
                Return Me.ClockInTimeField
            End Get
            Set
                ' This is a reference test, not string equality. Assigning a different String
                ' instance with the same text, such as one built at run time, still counts as a
                ' change and notifies. Assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.ClockInTimeField, value) <> true) Then
                    ' The field is stored before the notification, so a handler that reads
                    ' ClockInTime back sees the new value rather than the old one.
                    Me.ClockInTimeField = value
                    ' The property name is passed as a plain literal that the compiler does not
                    ' check, so it must be edited by hand whenever the property is renamed.
                    Me.RaisePropertyChanged("ClockInTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Boolean member; input that omits it leaves False, the same as an explicit
        ''' False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClockedIn() As Boolean
            Get
                Return Me.ClockedInField
            End Get
            Set
                ' Equals on a Boolean compares values, unlike the reference test used by the
                ' String members, so writing the same flag again never notifies.
                If (Me.ClockedInField.Equals(value) <> true) Then
                    Me.ClockedInField = value
                    Me.RaisePropertyChanged("ClockedIn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because it is optional, a missing value and a sent False both read as False afterwards.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClockedInAsDishwasher() As Boolean
            Get
                Return Me.ClockedInAsDishwasherField
            End Get
            Set
                If (Me.ClockedInAsDishwasherField.Equals(value) <> true) Then
                    Me.ClockedInAsDishwasherField = value
                    Me.RaisePropertyChanged("ClockedInAsDishwasher")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' When the element is absent this stays 0. A sender that omits the member and one that
        ''' sends 0 therefore look the same to readers of this property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrentTimesheetId() As Integer
            Get
                Return Me.CurrentTimesheetIdField
            End Get
            Set
                If (Me.CurrentTimesheetIdField.Equals(value) <> true) Then
                    Me.CurrentTimesheetIdField = value
                    Me.RaisePropertyChanged("CurrentTimesheetId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes the data-contract serializer throw a SerializationException when the ID
        ''' element is missing on input. With the default EmitDefaultValue, the element is always
        ''' written on output, as a nil element when the value is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                ' Two IDs with the same text held in separate String instances count as different
                ' here. Reloading a user with freshly built strings therefore raises ID even
                ' though the visible value did not change.
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like ID, so every incoming User must carry an SSN element, although that
        ''' element may be nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SSN() As String
            Get
                Return Me.SSNField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SSNField, value) <> true) Then
                    Me.SSNField = value
                    Me.RaisePropertyChanged("SSN")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the whole Security object notifies through this property, but edits made
        ''' inside the current Security object do not pass through this setter. Only Security's own
        ''' setters report those edits.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Security() As lanvaVex.VC.Security
            Get
                Return Me.SecurityField
            End Get
            Set
                ' Nothing over Nothing counts as no change; switching between Nothing and an
                ' object, or between two distinct objects, raises Security.
                If (Object.ReferenceEquals(Me.SecurityField, value) <> true) Then
                    Me.SecurityField = value
                    Me.RaisePropertyChanged("Security")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer template number kept separately from the Security object; nothing in this
        ''' class keeps it in step with Security.ID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecurityTemplateID() As Integer
            Get
                Return Me.SecurityTemplateIDField
            End Get
            Set
                If (Me.SecurityTemplateIDField.Equals(value) <> true) Then
                    Me.SecurityTemplateIDField = value
                    Me.RaisePropertyChanged("SecurityTemplateID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case contract name is used exactly as written, so the element is named active
        ''' and the other side must match that case.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                If (Me.activeField.Equals(value) <> true) Then
                    Me.activeField = value
                    Me.RaisePropertyChanged("active")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional flag: input without it leaves False, so a missing admin element reads as not
        ''' admin.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property admin() As Boolean
            Get
                Return Me.adminField
            End Get
            Set
                If (Me.adminField.Equals(value) <> true) Then
                    Me.adminField = value
                    Me.RaisePropertyChanged("admin")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required string: the element must appear in the input even though its content is never
        ''' checked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                If (Object.ReferenceEquals(Me.birthdayField, value) <> true) Then
                    Me.birthdayField = value
                    Me.RaisePropertyChanged("birthday")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cardswipe() As String
            Get
                Return Me.cardswipeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cardswipeField, value) <> true) Then
                    Me.cardswipeField = value
                    Me.RaisePropertyChanged("cardswipe")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cityField, value) <> true) Then
                    Me.cityField = value
                    Me.RaisePropertyChanged("city")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No address validation is done; any text, including an empty string, is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.emailField, value) <> true) Then
                    Me.emailField = value
                    Me.RaisePropertyChanged("email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other required contact members, a missing element fails the deserialization
        ''' of the whole User, not just this one value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property emergency_phone() As String
            Get
                Return Me.emergency_phoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.emergency_phoneField, value) <> true) Then
                    Me.emergency_phoneField = value
                    Me.RaisePropertyChanged("emergency_phone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separately from ID and payroll_id; no rule here links the three identifiers or
        ''' keeps them equal.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property employ_id() As String
            Get
                Return Me.employ_idField
            End Get
            Set
                If (Object.ReferenceEquals(Me.employ_idField, value) <> true) Then
                    Me.employ_idField = value
                    Me.RaisePropertyChanged("employ_id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property first_name() As String
            Get
                Return Me.first_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.first_nameField, value) <> true) Then
                    Me.first_nameField = value
                    Me.RaisePropertyChanged("first_name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The expiry date is text, so any comparison with a current date needs a conversion first.
        ''' Nothing in this class does that conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property health_card_expire() As String
            Get
                Return Me.health_card_expireField
            End Get
            Set
                If (Object.ReferenceEquals(Me.health_card_expireField, value) <> true) Then
                    Me.health_card_expireField = value
                    Me.RaisePropertyChanged("health_card_expire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property hire_date() As String
            Get
                Return Me.hire_dateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.hire_dateField, value) <> true) Then
                    Me.hire_dateField = value
                    Me.RaisePropertyChanged("hire_date")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property last_name() As String
            Get
                Return Me.last_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.last_nameField, value) <> true) Then
                    Me.last_nameField = value
                    Me.RaisePropertyChanged("last_name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property liquor_card_expire() As String
            Get
                Return Me.liquor_card_expireField
            End Get
            Set
                If (Object.ReferenceEquals(Me.liquor_card_expireField, value) <> true) Then
                    Me.liquor_card_expireField = value
                    Me.RaisePropertyChanged("liquor_card_expire")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' login and username are separate required strings; setting one does not update the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property login() As String
            Get
                Return Me.loginField
            End Get
            Set
                If (Object.ReferenceEquals(Me.loginField, value) <> true) Then
                    Me.loginField = value
                    Me.RaisePropertyChanged("login")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property middle_name() As String
            Get
                Return Me.middle_nameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.middle_nameField, value) <> true) Then
                    Me.middle_nameField = value
                    Me.RaisePropertyChanged("middle_name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property payroll_id() As String
            Get
                Return Me.payroll_idField
            End Get
            Set
                If (Object.ReferenceEquals(Me.payroll_idField, value) <> true) Then
                    Me.payroll_idField = value
                    Me.RaisePropertyChanged("payroll_id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' phone1 and phone2 are both required, so a user with only one number must still send a
        ''' phone2 element, either nil or empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property phone1() As String
            Get
                Return Me.phone1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.phone1Field, value) <> true) Then
                    Me.phone1Field = value
                    Me.RaisePropertyChanged("phone1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.phone2Field, value) <> true) Then
                    Me.phone2Field = value
                    Me.RaisePropertyChanged("phone2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property postal() As String
            Get
                Return Me.postalField
            End Get
            Set
                If (Object.ReferenceEquals(Me.postalField, value) <> true) Then
                    Me.postalField = value
                    Me.RaisePropertyChanged("postal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property review_date() As String
            Get
                Return Me.review_dateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.review_dateField, value) <> true) Then
                    Me.review_dateField = value
                    Me.RaisePropertyChanged("review_date")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.stateField, value) <> true) Then
                    Me.stateField = value
                    Me.RaisePropertyChanged("state")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property street() As String
            Get
                Return Me.streetField
            End Get
            Set
                If (Object.ReferenceEquals(Me.streetField, value) <> true) Then
                    Me.streetField = value
                    Me.RaisePropertyChanged("street")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The second street line is also required, so a one-line address still needs a street2
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property street2() As String
            Get
                Return Me.street2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.street2Field, value) <> true) Then
                    Me.street2Field = value
                    Me.RaisePropertyChanged("street2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required, so a user with no termination date must still carry the element, either nil or
        ''' empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property term_date() As String
            Get
                Return Me.term_dateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.term_dateField, value) <> true) Then
                    Me.term_dateField = value
                    Me.RaisePropertyChanged("term_date")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last User member in ordinal wire order, because lower-case u sorts after every other
        ''' name on this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.usernameField, value) <> true) Then
                    Me.usernameField = value
                    Me.RaisePropertyChanged("username")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contract for a user's security record: an Integer ID, a PIN string and a collection of
    ''' instances. All three members are optional in both paths, so an empty Security element
    ''' deserializes to ID 0 with Nothing for the PIN and the collection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Security", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Public Class Security
        Inherits Global.lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' Unlike User.ID, which is a String, this identifier is an Integer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        ''' <summary>
        ''' The collection is held by reference. The setter notifies only when a different
        ''' collection object is assigned, so adding to or removing from the current collection is
        ''' not reported here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstancesField As lanvaVex.VC.SecurityInstanceCollection
        
        ''' <summary>
        ''' Keeping the PIN as a String preserves leading zeros that a numeric type would drop; for
        ''' example, 0042 stays four characters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPinField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Integer Equals is a value test, so setting ID to the number it already holds
                ' raises nothing.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Instances() As lanvaVex.VC.SecurityInstanceCollection
            Get
                Return Me.InstancesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InstancesField, value) <> true) Then
                    Me.InstancesField = value
                    Me.RaisePropertyChanged("Instances")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The PIN is stored as given; no check on length or characters is made before assignment.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserPin() As String
            Get
                Return Me.UserPinField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserPinField, value) <> true) Then
                    Me.UserPinField = value
                    Me.RaisePropertyChanged("UserPin")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one entry of a security template: names for display and for XML, a description, an
    ''' Integer action code and two flags. Every member is optional in both serialization paths, so
    ''' any subset may arrive and the rest keep Nothing, False or 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SecurityTemplateInstance", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Public Class SecurityTemplateInstance
        Inherits Global.lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' When this is missing on input it reads as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowNoPINField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisplayNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsManagementField As Boolean
        
        ''' <summary>
        ''' The action code is a raw Integer, and no enumeration in this file limits which values it
        ''' may take.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateActionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnbrandedNameField As String
        
        ''' <summary>
        ''' Stored independently of DisplayName and UnbrandedName; setting one of these names does
        ''' not change the others.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XmlNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowNoPIN() As Boolean
            Get
                Return Me.AllowNoPINField
            End Get
            Set
                If (Me.AllowNoPINField.Equals(value) <> true) Then
                    Me.AllowNoPINField = value
                    Me.RaisePropertyChanged("AllowNoPIN")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DisplayName() As String
            Get
                Return Me.DisplayNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DisplayNameField, value) <> true) Then
                    Me.DisplayNameField = value
                    Me.RaisePropertyChanged("DisplayName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsManagement() As Boolean
            Get
                Return Me.IsManagementField
            End Get
            Set
                If (Me.IsManagementField.Equals(value) <> true) Then
                    Me.IsManagementField = value
                    Me.RaisePropertyChanged("IsManagement")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer, including a negative or unrecognized code, is stored and sent back
        ''' unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateAction() As Integer
            Get
                Return Me.TemplateActionField
            End Get
            Set
                If (Me.TemplateActionField.Equals(value) <> true) Then
                    Me.TemplateActionField = value
                    Me.RaisePropertyChanged("TemplateAction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UnbrandedName() As String
            Get
                Return Me.UnbrandedNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnbrandedNameField, value) <> true) Then
                    Me.UnbrandedNameField = value
                    Me.RaisePropertyChanged("UnbrandedName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XmlName() As String
            Get
                Return Me.XmlNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.XmlNameField, value) <> true) Then
                    Me.XmlNameField = value
                    Me.RaisePropertyChanged("XmlName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contract for a job: its pay rates, Integer identifiers of related sets, and many feature
    ''' flags. Members with no optional-field marking and with IsRequired, such as Active,
    ''' BasePayRate and JobName, must appear in every incoming Job. The optional members fall back
    ''' to False, 0 or Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Job", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Public Class Job
        Inherits Global.lanvaVex.VC.DataObject
        
        Private ActiveField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllTicketsField As Boolean
        
        ''' <summary>
        ''' A mode carried as free text. No list of allowed values is checked, and the setter
        ''' compares the text by reference.
        ''' </summary>
        Private AllTicketsModeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllTicketsSectionRestrictField As Boolean
        
        Private AllowDeliveryModeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowDiscountedHoldField As Boolean
        
        Private AllowFastPayField As Boolean
        
        Private AllowHidePreauthsField As Boolean
        
        Private AllowHoldField As Boolean
        
        Private AutologoutOverrideField As Boolean
        
        Private BartenderField As Boolean
        
        ''' <summary>
        ''' Decimal avoids binary rounding, so a rate such as 12.35 is stored exactly as sent.
        ''' </summary>
        Private BasePayRateField As Decimal
        
        Private BlindField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClockoutAllowedField As Boolean
        
        ''' <summary>
        ''' Required in both paths, so a 0 here was sent explicitly and was not filled in for a
        ''' missing element.
        ''' </summary>
        Private DefaultSectionIdField As Integer
        
        Private DescriptionField As String
        
        ''' <summary>
        ''' This is an Integer, while DiscountSet.ID further down is a String, so matching a job to
        ''' its discount set needs a conversion between the two types.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountSetIDField As Integer
        
        Private IDField As String
        
        Private JobNameField As String
        
        Private LastClosedModeField As String
        
        Private NoTipsOnClockoutField As Boolean
        
        ''' <summary>
        ''' Stored independently of BasePayRate; no ratio between the two rates is computed or
        ''' enforced here.
        ''' </summary>
        Private OvertimePayRateField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaidHourlyField As Boolean
        
        ''' <summary>
        ''' Like ScreenCatSetID and TableAreaSetID, this optional Integer is 0 when absent, so 0
        ''' cannot signal a real identifier distinct from "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevenueCenterIDField As Integer
        
        ''' <summary>
        ''' Optional text. Absence leaves Nothing, which is not the same as an empty string for the
        ''' setter's reference test or for any caller that compares it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScreenCatSetIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeesStatusField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TableAreaSetIDField As Integer
        
        Private TransferOnBarcodeField As Boolean
        
        Private TransferPrintsPacketField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UseHostModeField As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' AllTickets and AllTicketsSectionRestrict are independent; setting AllTickets to False
        ''' does not clear the restriction flag.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllTickets() As Boolean
            Get
                Return Me.AllTicketsField
            End Get
            Set
                If (Me.AllTicketsField.Equals(value) <> true) Then
                    Me.AllTicketsField = value
                    Me.RaisePropertyChanged("AllTickets")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AllTicketsMode() As String
            Get
                Return Me.AllTicketsModeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AllTicketsModeField, value) <> true) Then
                    Me.AllTicketsModeField = value
                    Me.RaisePropertyChanged("AllTicketsMode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllTicketsSectionRestrict() As Boolean
            Get
                Return Me.AllTicketsSectionRestrictField
            End Get
            Set
                If (Me.AllTicketsSectionRestrictField.Equals(value) <> true) Then
                    Me.AllTicketsSectionRestrictField = value
                    Me.RaisePropertyChanged("AllTicketsSectionRestrict")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AllowDeliveryMode() As Boolean
            Get
                Return Me.AllowDeliveryModeField
            End Get
            Set
                If (Me.AllowDeliveryModeField.Equals(value) <> true) Then
                    Me.AllowDeliveryModeField = value
                    Me.RaisePropertyChanged("AllowDeliveryMode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowDiscountedHold() As Boolean
            Get
                Return Me.AllowDiscountedHoldField
            End Get
            Set
                If (Me.AllowDiscountedHoldField.Equals(value) <> true) Then
                    Me.AllowDiscountedHoldField = value
                    Me.RaisePropertyChanged("AllowDiscountedHold")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AllowFastPay() As Boolean
            Get
                Return Me.AllowFastPayField
            End Get
            Set
                If (Me.AllowFastPayField.Equals(value) <> true) Then
                    Me.AllowFastPayField = value
                    Me.RaisePropertyChanged("AllowFastPay")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AllowHidePreauths() As Boolean
            Get
                Return Me.AllowHidePreauthsField
            End Get
            Set
                If (Me.AllowHidePreauthsField.Equals(value) <> true) Then
                    Me.AllowHidePreauthsField = value
                    Me.RaisePropertyChanged("AllowHidePreauths")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AllowHold() As Boolean
            Get
                Return Me.AllowHoldField
            End Get
            Set
                If (Me.AllowHoldField.Equals(value) <> true) Then
                    Me.AllowHoldField = value
                    Me.RaisePropertyChanged("AllowHold")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AutologoutOverride() As Boolean
            Get
                Return Me.AutologoutOverrideField
            End Get
            Set
                If (Me.AutologoutOverrideField.Equals(value) <> true) Then
                    Me.AutologoutOverrideField = value
                    Me.RaisePropertyChanged("AutologoutOverride")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Bartender() As Boolean
            Get
                Return Me.BartenderField
            End Get
            Set
                If (Me.BartenderField.Equals(value) <> true) Then
                    Me.BartenderField = value
                    Me.RaisePropertyChanged("Bartender")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required: input without a BasePayRate element is rejected rather than defaulted to 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property BasePayRate() As Decimal
            Get
                Return Me.BasePayRateField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. Changing 12.5 to 12.50
                ' therefore counts as no change, raises nothing, and keeps the stored 12.5 with
                ' its single decimal place.
                If (Me.BasePayRateField.Equals(value) <> true) Then
                    Me.BasePayRateField = value
                    Me.RaisePropertyChanged("BasePayRate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Blind() As Boolean
            Get
                Return Me.BlindField
            End Get
            Set
                If (Me.BlindField.Equals(value) <> true) Then
                    Me.BlindField = value
                    Me.RaisePropertyChanged("Blind")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional, so a Job deserialized without this element reports False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClockoutAllowed() As Boolean
            Get
                Return Me.ClockoutAllowedField
            End Get
            Set
                If (Me.ClockoutAllowedField.Equals(value) <> true) Then
                    Me.ClockoutAllowedField = value
                    Me.RaisePropertyChanged("ClockoutAllowed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DefaultSectionId() As Integer
            Get
                Return Me.DefaultSectionIdField
            End Get
            Set
                If (Me.DefaultSectionIdField.Equals(value) <> true) Then
                    Me.DefaultSectionIdField = value
                    Me.RaisePropertyChanged("DefaultSectionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DiscountSetID() As Integer
            Get
                Return Me.DiscountSetIDField
            End Get
            Set
                If (Me.DiscountSetIDField.Equals(value) <> true) Then
                    Me.DiscountSetIDField = value
                    Me.RaisePropertyChanged("DiscountSetID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property JobName() As String
            Get
                Return Me.JobNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.JobNameField, value) <> true) Then
                    Me.JobNameField = value
                    Me.RaisePropertyChanged("JobName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LastClosedMode() As String
            Get
                Return Me.LastClosedModeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastClosedModeField, value) <> true) Then
                    Me.LastClosedModeField = value
                    Me.RaisePropertyChanged("LastClosedMode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and independent of ClockoutAllowed; neither flag changes the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NoTipsOnClockout() As Boolean
            Get
                Return Me.NoTipsOnClockoutField
            End Get
            Set
                If (Me.NoTipsOnClockoutField.Equals(value) <> true) Then
                    Me.NoTipsOnClockoutField = value
                    Me.RaisePropertyChanged("NoTipsOnClockout")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property OvertimePayRate() As Decimal
            Get
                Return Me.OvertimePayRateField
            End Get
            Set
                If (Me.OvertimePayRateField.Equals(value) <> true) Then
                    Me.OvertimePayRateField = value
                    Me.RaisePropertyChanged("OvertimePayRate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaidHourly() As Boolean
            Get
                Return Me.PaidHourlyField
            End Get
            Set
                If (Me.PaidHourlyField.Equals(value) <> true) Then
                    Me.PaidHourlyField = value
                    Me.RaisePropertyChanged("PaidHourly")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevenueCenterID() As Integer
            Get
                Return Me.RevenueCenterIDField
            End Get
            Set
                If (Me.RevenueCenterIDField.Equals(value) <> true) Then
                    Me.RevenueCenterIDField = value
                    Me.RaisePropertyChanged("RevenueCenterID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Role() As String
            Get
                Return Me.RoleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RoleField, value) <> true) Then
                    Me.RoleField = value
                    Me.RaisePropertyChanged("Role")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ScreenCatSetID() As Integer
            Get
                Return Me.ScreenCatSetIDField
            End Get
            Set
                If (Me.ScreenCatSetIDField.Equals(value) <> true) Then
                    Me.ScreenCatSetIDField = value
                    Me.RaisePropertyChanged("ScreenCatSetID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SeesStatus() As Boolean
            Get
                Return Me.SeesStatusField
            End Get
            Set
                If (Me.SeesStatusField.Equals(value) <> true) Then
                    Me.SeesStatusField = value
                    Me.RaisePropertyChanged("SeesStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TableAreaSetID() As Integer
            Get
                Return Me.TableAreaSetIDField
            End Get
            Set
                If (Me.TableAreaSetIDField.Equals(value) <> true) Then
                    Me.TableAreaSetIDField = value
                    Me.RaisePropertyChanged("TableAreaSetID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TransferOnBarcode and TransferPrintsPacket are separate required flags; both must appear
        ''' in the input.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TransferOnBarcode() As Boolean
            Get
                Return Me.TransferOnBarcodeField
            End Get
            Set
                If (Me.TransferOnBarcodeField.Equals(value) <> true) Then
                    Me.TransferOnBarcodeField = value
                    Me.RaisePropertyChanged("TransferOnBarcode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TransferPrintsPacket() As Boolean
            Get
                Return Me.TransferPrintsPacketField
            End Get
            Set
                If (Me.TransferPrintsPacketField.Equals(value) <> true) Then
                    Me.TransferPrintsPacketField = value
                    Me.RaisePropertyChanged("TransferPrintsPacket")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional: when it is missing it reads as False, the same as a sent False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UseHostMode() As Boolean
            Get
                Return Me.UseHostModeField
            End Get
            Set
                If (Me.UseHostModeField.Equals(value) <> true) Then
                    Me.UseHostModeField = value
                    Me.RaisePropertyChanged("UseHostMode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized under the contract name Job.LoginSetting. Each member carries EnumMember
        ''' without a Value, so it travels as its member name (ListView, for example) rather than
        ''' the number 2. Renaming a member changes the text on the wire, and a value outside these
        ''' five members cannot be serialized.
        ''' </summary>
        <System.Runtime.Serialization.DataContractAttribute(Name:="Job.LoginSetting", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Enum LoginSetting As Integer
            
            ''' <summary>
            ''' Zero is the default of any unassigned LoginSetting variable or field, so an
            ''' uninitialized value reads as NotSet.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            NotSet = 0
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            NormalLogin = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            ListView = 2
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            NoAutoLogout = 3
            
            ''' <summary>
            ''' The highest defined value. Any number above 4, and any negative number, falls
            ''' outside the contract.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            Dishwasher = 4
        End Enum
    End Class
    
    ''' <summary>
    ''' The smallest contract here: an ID and a name, both required on input and both required in
    ''' formatter streams. Both are Strings, so their setters notify for any new String instance,
    ''' even when its text is unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DiscountSet", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.SerializableAttribute()>  _
    Public Class DiscountSet
        Inherits Global.lanvaVex.VC.DataObject
        
        Private IDField As String
        
        Private NameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As String
            Get
                Return Me.IDField
            End Get
            Set
                ' Nothing replaced by Nothing raises nothing, but Nothing replaced by an empty
                ' string does raise ID, because the two are different references.
                If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' The same reference test applies to the name: assigning a String built separately
                ' from the stored one notifies even when the two hold identical text.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
    End Class
    
End Namespace
