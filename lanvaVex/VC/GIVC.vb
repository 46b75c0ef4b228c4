' Defines seven serializable classes whose values travel by data-contract serialization, each
' holding private backing fields behind properties that the serializer reads and writes by name.
' Every setter follows one pattern: it compares the incoming value with the stored one and, only
' on a difference, stores it and then calls the inherited RaisePropertyChanged with the property's
' own name. Value types (Boolean, Integer, Double, Date, the ParameterMultiplicity enum) are
' compared with Equals. Strings and collections are compared with Object.ReferenceEquals, so equal
' text held in a different instance still counts as a change. The classes contain no logic that
' ties one to another; they link only through collection-typed properties such as
' Person.theAddresses, SqlParameterMapping.SqlParameterTargets and
' SqlDataProviderRelation.RelatedColumnsList.
Namespace VC

	''' <summary>
	''' VoidReason is the one class here whose members are all required: IsRequired:=true makes
	''' DataContractSerializer reject incoming data that lacks Active, ID, Name or Text. None of its
	''' fields carry OptionalField, so formatter-based deserialization also expects all four. When
	''' Serializable and DataContract are both present, DataContractSerializer follows the
	''' DataContract members. The contract Name pins the type name used in serialized data, so
	''' renaming the class does not change it, but renaming a property changes that member's element
	''' name. DebuggerStepThrough makes the debugger step over these property bodies.
	''' </summary>
	<System.Serializable(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="VoidReason", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class VoidReason
		Inherits DataObject

		''' <summary>
		''' The backing fields are the real state. A fresh instance starts with Active False and the
		''' three strings Nothing. Both serializers create instances without running a constructor,
		''' so any field initializer added here would not apply to received objects.
		''' </summary>
		Private ActiveField As Boolean

		''' <summary>
		''' Required means the element must be present, not that it holds text: the setter accepts
		''' Nothing like any other value and runs no format check.
		''' </summary>
		Private IDField As String

		Private NameField As String

		Private TextField As String

		''' <summary>
		''' Because this member is required, the element must appear even when the value is False,
		''' the Boolean default.
		''' </summary>
		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Active() As Boolean
			Get
				' Getters return the stored field with no computation; for reference types the
				' caller gets the very instance held here.
				Return Me.ActiveField
			End Get
			Set
				' Boolean.Equals compares values, so setting True twice in a row stores the value
				' and notifies only once.
				If (Me.ActiveField.Equals(value) <> true) Then
					' The field is written before the notification, so anything reacting to it and
					' reading Active already sees the new value; swapping these two lines would
					' expose the old one.
					Me.ActiveField = value
					' The literal must match the property name exactly; renaming the property
					' without this string makes the reported name point at a member that no longer
					' exists.
					Me.RaisePropertyChanged("Active")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property ID() As String
			Get
				Return Me.IDField
			End Get
			Set
				' ReferenceEquals compares instances, not text: assigning Nothing over Nothing is
				' skipped, but replacing "A" with a runtime-built string that also reads "A"
				' stores it and notifies again.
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
				If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
					Me.NameField = value
					Me.RaisePropertyChanged("Name")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Text() As String
			Get
				Return Me.TextField
			End Get
			Set
				If (Object.ReferenceEquals(Me.TextField, value) <> true) Then
					Me.TextField = value
					Me.RaisePropertyChanged("Text")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' Person mixes two groups whose marks are kept paired. The ten required members (Anniversary,
	''' Birthday, Email, Email2, FName, ID, LName, MembershipID, Notes, Phone) have fields without
	''' OptionalField. The fifteen optional members have fields marked OptionalField and a
	''' DataMember without IsRequired. Moving a member between groups means changing both the field
	''' attribute and the IsRequired flag.
	''' </summary>
	<System.Serializable(),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="Person", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Person
		Inherits DataObject

		''' <summary>
		''' OptionalField lets formatter-based deserialization accept a stream that lacks this
		''' field; it then keeps its default, here False.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private ActiveField As Boolean

		''' <summary>
		''' Date fields default to Date.MinValue. Since Anniversary and Birthday are required, that
		''' default is still written and expected, so an unset date travels as MinValue rather than
		''' being left out.
		''' </summary>
		Private AnniversaryField As Date

		Private BirthdayField As Date

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private CallerIDField As String

		''' <summary>
		''' CurrentIdField, OriginalIdField and SupercededByIdField are Integers kept apart from the
		''' String ID. The class enforces no relation among them, and each reads 0 when absent.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private CurrentIdField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private DateAddedField As Date

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private DateEditedField As Date

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private EditedByUserIdField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private EditedByUserNameField As String

		Private EmailField As String

		Private Email2Field As String

		Private FNameField As String

		Private IDField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsAnonymousField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsChangedField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsDeletedField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsNewField As Boolean

		Private LNameField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private MembershipCardInfoField As String

		Private MembershipIDField As String

		Private NotesField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private OriginalIdField As Integer

		Private PhoneField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private SupercededByIdField As Integer

		''' <summary>
		''' This field holds a reference to the collection object itself. The class never creates
		''' one, so theAddresses is Nothing until it is assigned or received.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private theAddressesField As AddressCollection

		<System.Runtime.Serialization.DataMemberAttribute()>  _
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

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Anniversary() As Date
			Get
				Return Me.AnniversaryField
			End Get
			Set
				' DateTime.Equals compares ticks only and ignores Kind. Replacing a local value
				' with a UTC value of the same ticks therefore counts as no change, and the stored
				' Kind stays as it was.
				If (Me.AnniversaryField.Equals(value) <> true) Then
					Me.AnniversaryField = value
					Me.RaisePropertyChanged("Anniversary")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Birthday() As Date
			Get
				Return Me.BirthdayField
			End Get
			Set
				If (Me.BirthdayField.Equals(value) <> true) Then
					Me.BirthdayField = value
					Me.RaisePropertyChanged("Birthday")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property CallerID() As String
			Get
				Return Me.CallerIDField
			End Get
			Set
				If (Object.ReferenceEquals(Me.CallerIDField, value) <> true) Then
					Me.CallerIDField = value
					Me.RaisePropertyChanged("CallerID")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property CurrentId() As Integer
			Get
				Return Me.CurrentIdField
			End Get
			Set
				' Integer comparison: assigning 0 to a fresh instance raises nothing, because 0 is
				' already the default.
				If (Me.CurrentIdField.Equals(value) <> true) Then
					Me.CurrentIdField = value
					Me.RaisePropertyChanged("CurrentId")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property DateAdded() As Date
			Get
				Return Me.DateAddedField
			End Get
			Set
				' DateAdded and DateEdited are optional, so when missing from incoming data they
				' read Date.MinValue, the same as on a new object.
				If (Me.DateAddedField.Equals(value) <> true) Then
					Me.DateAddedField = value
					Me.RaisePropertyChanged("DateAdded")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property DateEdited() As Date
			Get
				Return Me.DateEditedField
			End Get
			Set
				If (Me.DateEditedField.Equals(value) <> true) Then
					Me.DateEditedField = value
					Me.RaisePropertyChanged("DateEdited")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property EditedByUserId() As Integer
			Get
				Return Me.EditedByUserIdField
			End Get
			Set
				' EditedByUserId and EditedByUserName are stored separately; setting one leaves
				' the other untouched, and nothing here keeps them in step.
				If (Me.EditedByUserIdField.Equals(value) <> true) Then
					Me.EditedByUserIdField = value
					Me.RaisePropertyChanged("EditedByUserId")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property EditedByUserName() As String
			Get
				Return Me.EditedByUserNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.EditedByUserNameField, value) <> true) Then
					Me.EditedByUserNameField = value
					Me.RaisePropertyChanged("EditedByUserName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Email() As String
			Get
				Return Me.EmailField
			End Get
			Set
				' Email and Email2 are independent required strings; neither setter checks format
				' or compares the two.
				If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
					Me.EmailField = value
					Me.RaisePropertyChanged("Email")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Email2() As String
			Get
				Return Me.Email2Field
			End Get
			Set
				If (Object.ReferenceEquals(Me.Email2Field, value) <> true) Then
					Me.Email2Field = value
					Me.RaisePropertyChanged("Email2")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property FName() As String
			Get
				Return Me.FNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.FNameField, value) <> true) Then
					Me.FNameField = value
					Me.RaisePropertyChanged("FName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property ID() As String
			Get
				Return Me.IDField
			End Get
			Set
				' ID here is a String, while CurrentId, OriginalId, SupercededById and
				' Address.PersonID are Integers; nothing in these classes converts between them.
				If (Object.ReferenceEquals(Me.IDField, value) <> true) Then
					Me.IDField = value
					Me.RaisePropertyChanged("ID")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsAnonymous() As Boolean
			Get
				Return Me.IsAnonymousField
			End Get
			Set
				If (Me.IsAnonymousField.Equals(value) <> true) Then
					Me.IsAnonymousField = value
					Me.RaisePropertyChanged("IsAnonymous")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsChanged() As Boolean
			Get
				Return Me.IsChangedField
			End Get
			Set
				If (Me.IsChangedField.Equals(value) <> true) Then
					Me.IsChangedField = value
					Me.RaisePropertyChanged("IsChanged")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsDeleted() As Boolean
			Get
				Return Me.IsDeletedField
			End Get
			Set
				' IsChanged, IsDeleted and IsNew are three independent Booleans; the setters let
				' any combination of them be True at once.
				If (Me.IsDeletedField.Equals(value) <> true) Then
					Me.IsDeletedField = value
					Me.RaisePropertyChanged("IsDeleted")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsNew() As Boolean
			Get
				Return Me.IsNewField
			End Get
			Set
				If (Me.IsNewField.Equals(value) <> true) Then
					Me.IsNewField = value
					Me.RaisePropertyChanged("IsNew")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property LName() As String
			Get
				Return Me.LNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.LNameField, value) <> true) Then
					Me.LNameField = value
					Me.RaisePropertyChanged("LName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property MembershipCardInfo() As String
			Get
				Return Me.MembershipCardInfoField
			End Get
			Set
				' MembershipCardInfo is optional while MembershipID is required; setting one never
				' changes the other.
				If (Object.ReferenceEquals(Me.MembershipCardInfoField, value) <> true) Then
					Me.MembershipCardInfoField = value
					Me.RaisePropertyChanged("MembershipCardInfo")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property MembershipID() As String
			Get
				Return Me.MembershipIDField
			End Get
			Set
				If (Object.ReferenceEquals(Me.MembershipIDField, value) <> true) Then
					Me.MembershipIDField = value
					Me.RaisePropertyChanged("MembershipID")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Notes() As String
			Get
				Return Me.NotesField
			End Get
			Set
				If (Object.ReferenceEquals(Me.NotesField, value) <> true) Then
					Me.NotesField = value
					Me.RaisePropertyChanged("Notes")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property OriginalId() As Integer
			Get
				Return Me.OriginalIdField
			End Get
			Set
				If (Me.OriginalIdField.Equals(value) <> true) Then
					Me.OriginalIdField = value
					Me.RaisePropertyChanged("OriginalId")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
		Public Property Phone() As String
			Get
				Return Me.PhoneField
			End Get
			Set
				' Phone is free text with no format check; Address has its own separate Phone
				' member.
				If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
					Me.PhoneField = value
					Me.RaisePropertyChanged("Phone")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property SupercededById() As Integer
			Get
				Return Me.SupercededByIdField
			End Get
			Set
				If (Me.SupercededByIdField.Equals(value) <> true) Then
					Me.SupercededByIdField = value
					Me.RaisePropertyChanged("SupercededById")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property theAddresses() As AddressCollection
			Get
				Return Me.theAddressesField
			End Get
			Set
				' Assigning the same collection instance is ignored. Adding or removing items
				' inside the collection never passes through this setter, so such edits raise
				' nothing from here.
				If (Object.ReferenceEquals(Me.theAddressesField, value) <> true) Then
					Me.theAddressesField = value
					Me.RaisePropertyChanged("theAddresses")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' In Address every field is OptionalField and no DataMember is required. Incoming data may
	''' carry any subset of its eighteen members, and missing ones stay Nothing, 0 or False.
	''' </summary>
	<System.Serializable(),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="Address", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Address
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private Address1Field As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private Address2Field As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private AddressTypeField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private CityField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private CurrentIdField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IDField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsActiveField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsChangedField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsDeletedField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private IsNewField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private NameField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private NoteField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private OriginalIdField As Integer

		''' <summary>
		''' PersonID is an Integer, while Person.ID is a String; nothing here matches an address to
		''' a person, so the link holds only what callers store.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PersonIDField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PhoneField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PostalCodeField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private StateField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private SupercededByIdField As Integer

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Address1() As String
			Get
				Return Me.Address1Field
			End Get
			Set
				If (Object.ReferenceEquals(Me.Address1Field, value) <> true) Then
					Me.Address1Field = value
					Me.RaisePropertyChanged("Address1")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Address2() As String
			Get
				Return Me.Address2Field
			End Get
			Set
				If (Object.ReferenceEquals(Me.Address2Field, value) <> true) Then
					Me.Address2Field = value
					Me.RaisePropertyChanged("Address2")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property AddressType() As String
			Get
				Return Me.AddressTypeField
			End Get
			Set
				If (Object.ReferenceEquals(Me.AddressTypeField, value) <> true) Then
					Me.AddressTypeField = value
					Me.RaisePropertyChanged("AddressType")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property City() As String
			Get
				Return Me.CityField
			End Get
			Set
				If (Object.ReferenceEquals(Me.CityField, value) <> true) Then
					Me.CityField = value
					Me.RaisePropertyChanged("City")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property CurrentId() As Integer
			Get
				Return Me.CurrentIdField
			End Get
			Set
				If (Me.CurrentIdField.Equals(value) <> true) Then
					Me.CurrentIdField = value
					Me.RaisePropertyChanged("CurrentId")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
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

		''' <summary>
		''' This member is named IsActive here but Active on Person and VoidReason. Code handling
		''' all three must use the matching name, because the serialized element name follows the
		''' property name.
		''' </summary>
		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsActive() As Boolean
			Get
				Return Me.IsActiveField
			End Get
			Set
				If (Me.IsActiveField.Equals(value) <> true) Then
					Me.IsActiveField = value
					Me.RaisePropertyChanged("IsActive")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsChanged() As Boolean
			Get
				Return Me.IsChangedField
			End Get
			Set
				If (Me.IsChangedField.Equals(value) <> true) Then
					Me.IsChangedField = value
					Me.RaisePropertyChanged("IsChanged")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsDeleted() As Boolean
			Get
				Return Me.IsDeletedField
			End Get
			Set
				If (Me.IsDeletedField.Equals(value) <> true) Then
					Me.IsDeletedField = value
					Me.RaisePropertyChanged("IsDeleted")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property IsNew() As Boolean
			Get
				Return Me.IsNewField
			End Get
			Set
				If (Me.IsNewField.Equals(value) <> true) Then
					Me.IsNewField = value
					Me.RaisePropertyChanged("IsNew")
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

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Note() As String
			Get
				Return Me.NoteField
			End Get
			Set
				If (Object.ReferenceEquals(Me.NoteField, value) <> true) Then
					Me.NoteField = value
					Me.RaisePropertyChanged("Note")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property OriginalId() As Integer
			Get
				Return Me.OriginalIdField
			End Get
			Set
				If (Me.OriginalIdField.Equals(value) <> true) Then
					Me.OriginalIdField = value
					Me.RaisePropertyChanged("OriginalId")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property PersonID() As Integer
			Get
				Return Me.PersonIDField
			End Get
			Set
				If (Me.PersonIDField.Equals(value) <> true) Then
					Me.PersonIDField = value
					Me.RaisePropertyChanged("PersonID")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Phone() As String
			Get
				Return Me.PhoneField
			End Get
			Set
				If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
					Me.PhoneField = value
					Me.RaisePropertyChanged("Phone")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property PostalCode() As String
			Get
				Return Me.PostalCodeField
			End Get
			Set
				If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
					Me.PostalCodeField = value
					Me.RaisePropertyChanged("PostalCode")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property State() As String
			Get
				Return Me.StateField
			End Get
			Set
				' State, City and PostalCode are free text; the setters enforce no allowed values
				' or lengths.
				If (Object.ReferenceEquals(Me.StateField, value) <> true) Then
					Me.StateField = value
					Me.RaisePropertyChanged("State")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property SupercededById() As Integer
			Get
				Return Me.SupercededByIdField
			End Get
			Set
				If (Me.SupercededByIdField.Equals(value) <> true) Then
					Me.SupercededByIdField = value
					Me.RaisePropertyChanged("SupercededById")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' All five SqlParameterMapping members are optional and unchecked, so a received instance may
	''' have Nothing for Name and Type alike.
	''' </summary>
	<System.Serializable(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="SqlParameterMapping", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
	Public Class SqlParameterMapping
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private HelpTextField As String

		''' <summary>
		''' An enum field defaults to its underlying value 0 when absent, whether or not
		''' ParameterMultiplicity names a member for 0.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private MultiplicityField As ParameterMultiplicity

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private NameField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private SqlParameterTargetsField As SqlParameterTargetCollection

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private TypeField As String

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property HelpText() As String
			Get
				Return Me.HelpTextField
			End Get
			Set
				If (Object.ReferenceEquals(Me.HelpTextField, value) <> true) Then
					Me.HelpTextField = value
					Me.RaisePropertyChanged("HelpText")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Multiplicity() As ParameterMultiplicity
			Get
				Return Me.MultiplicityField
			End Get
			Set
				' Equals on an enum compares underlying values, so assigning the value already
				' stored raises nothing.
				If (Me.MultiplicityField.Equals(value) <> true) Then
					Me.MultiplicityField = value
					Me.RaisePropertyChanged("Multiplicity")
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

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property SqlParameterTargets() As SqlParameterTargetCollection
			Get
				Return Me.SqlParameterTargetsField
			End Get
			Set
				' The same reference rule as for other collections: a new collection with
				' identical items still notifies, while item changes inside the current one do
				' not.
				If (Object.ReferenceEquals(Me.SqlParameterTargetsField, value) <> true) Then
					Me.SqlParameterTargetsField = value
					Me.RaisePropertyChanged("SqlParameterTargets")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Type() As String
			Get
				Return Me.TypeField
			End Get
			Set
				If (Object.ReferenceEquals(Me.TypeField, value) <> true) Then
					Me.TypeField = value
					Me.RaisePropertyChanged("Type")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' SqlStatementParameter repeats HelpText, Multiplicity, Name and Type from SqlParameterMapping
	''' and adds DataField and SqlParameterBaseName. The two classes share nothing beyond inheriting
	''' DataObject, so a change to a shared member must be made in both.
	''' </summary>
	<System.Serializable(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="SqlStatementParameter", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
	Public Class SqlStatementParameter
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private DataFieldField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private HelpTextField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private MultiplicityField As ParameterMultiplicity

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private NameField As String

		''' <summary>
		''' SqlParameterBaseName is stored apart from Name; no code here derives one from the other.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private SqlParameterBaseNameField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private TypeField As String

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property DataField() As String
			Get
				Return Me.DataFieldField
			End Get
			Set
				If (Object.ReferenceEquals(Me.DataFieldField, value) <> true) Then
					Me.DataFieldField = value
					Me.RaisePropertyChanged("DataField")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property HelpText() As String
			Get
				Return Me.HelpTextField
			End Get
			Set
				If (Object.ReferenceEquals(Me.HelpTextField, value) <> true) Then
					Me.HelpTextField = value
					Me.RaisePropertyChanged("HelpText")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Multiplicity() As ParameterMultiplicity
			Get
				Return Me.MultiplicityField
			End Get
			Set
				If (Me.MultiplicityField.Equals(value) <> true) Then
					Me.MultiplicityField = value
					Me.RaisePropertyChanged("Multiplicity")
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

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property SqlParameterBaseName() As String
			Get
				Return Me.SqlParameterBaseNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.SqlParameterBaseNameField, value) <> true) Then
					Me.SqlParameterBaseNameField = value
					Me.RaisePropertyChanged("SqlParameterBaseName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Type() As String
			Get
				Return Me.TypeField
			End Get
			Set
				If (Object.ReferenceEquals(Me.TypeField, value) <> true) Then
					Me.TypeField = value
					Me.RaisePropertyChanged("Type")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' SqlDataProviderRelation stores four independent values; nothing here checks that the
	''' RelatedColumnsList entries agree with ChildTableName or ParentTableName.
	''' </summary>
	<System.Serializable(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="SqlDataProviderRelation", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class SqlDataProviderRelation
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private ChildTableNameField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private ParentTableNameField As String

		''' <summary>
		''' The collection field starts as Nothing and is never created by this class, so callers
		''' must check for Nothing before iterating.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private RelatedColumnsListField As RelatedColumnsCollection

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private RelationNameField As String

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property ChildTableName() As String
			Get
				Return Me.ChildTableNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.ChildTableNameField, value) <> true) Then
					Me.ChildTableNameField = value
					Me.RaisePropertyChanged("ChildTableName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property ParentTableName() As String
			Get
				Return Me.ParentTableNameField
			End Get
			Set
				If (Object.ReferenceEquals(Me.ParentTableNameField, value) <> true) Then
					Me.ParentTableNameField = value
					Me.RaisePropertyChanged("ParentTableName")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property RelatedColumnsList() As RelatedColumnsCollection
			Get
				Return Me.RelatedColumnsListField
			End Get
			Set
				' Reference comparison again: reassigning the same collection is skipped, and the
				' old collection is not cleared when a new one replaces it.
				If (Object.ReferenceEquals(Me.RelatedColumnsListField, value) <> true) Then
					Me.RelatedColumnsListField = value
					Me.RaisePropertyChanged("RelatedColumnsList")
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
	End Class

	''' <summary>
	''' RelatedColumns pairs a ChildColumn string with a ParentColumn string; both are optional and
	''' unchecked, so either may arrive as Nothing.
	''' </summary>
	<System.Serializable(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="RelatedColumns", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
	Public Class RelatedColumns
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private ChildColumnField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private ParentColumnField As String

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property ChildColumn() As String
			Get
				Return Me.ChildColumnField
			End Get
			Set
				' Each side is set independently, so one side can change while the other keeps its
				' old value; the class never treats the pair as a unit.
				If (Object.ReferenceEquals(Me.ChildColumnField, value) <> true) Then
					Me.ChildColumnField = value
					Me.RaisePropertyChanged("ChildColumn")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property ParentColumn() As String
			Get
				Return Me.ParentColumnField
			End Get
			Set
				If (Object.ReferenceEquals(Me.ParentColumnField, value) <> true) Then
					Me.ParentColumnField = value
					Me.RaisePropertyChanged("ParentColumn")
				End If
			End Set
		End Property
	End Class

	''' <summary>
	''' TableLocation holds Integer XCoOrd and YCoOrd, Double PixelX and PixelY, and a
	''' HasPixelLocation flag. Each setter stores its own value only, so setting PixelX leaves
	''' HasPixelLocation as it was, and keeping the flag consistent with the pixel values is up to
	''' the caller.
	''' </summary>
	<System.Serializable(),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="TableLocation", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class TableLocation
		Inherits DataObject

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private HasPixelLocationField As Boolean

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PageField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PixelXField As Double

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private PixelYField As Double

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private TableScaleField As Double

		''' <summary>
		''' TableShape is free text; no list of allowed values is enforced.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private TableShapeField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private XCoOrdField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()>  _
		Private YCoOrdField As Integer

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property HasPixelLocation() As Boolean
			Get
				Return Me.HasPixelLocationField
			End Get
			Set
				' The flag is independent state: setting it True does not give PixelX or PixelY a
				' value, and both read 0.0 until set.
				If (Me.HasPixelLocationField.Equals(value) <> true) Then
					Me.HasPixelLocationField = value
					Me.RaisePropertyChanged("HasPixelLocation")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property Page() As Integer
			Get
				Return Me.PageField
			End Get
			Set
				' Page is an unconstrained Integer; 0 is both the default and a possible real
				' value, so an absent Page and an explicit 0 look the same after deserialization.
				If (Me.PageField.Equals(value) <> true) Then
					Me.PageField = value
					Me.RaisePropertyChanged("Page")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property PixelX() As Double
			Get
				Return Me.PixelXField
			End Get
			Set
				' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0, so setting
				' NaN over NaN, or -0.0 over 0.0, stores nothing and raises nothing. In the second
				' case the sign of the stored zero is left as it was.
				If (Me.PixelXField.Equals(value) <> true) Then
					Me.PixelXField = value
					Me.RaisePropertyChanged("PixelX")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property PixelY() As Double
			Get
				Return Me.PixelYField
			End Get
			Set
				If (Me.PixelYField.Equals(value) <> true) Then
					Me.PixelYField = value
					Me.RaisePropertyChanged("PixelY")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property TableScale() As Double
			Get
				Return Me.TableScaleField
			End Get
			Set
				' TableScale has no range check: 0 or a negative value is stored as given, and an
				' absent value deserializes as 0.0.
				If (Me.TableScaleField.Equals(value) <> true) Then
					Me.TableScaleField = value
					Me.RaisePropertyChanged("TableScale")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property TableShape() As String
			Get
				Return Me.TableShapeField
			End Get
			Set
				If (Object.ReferenceEquals(Me.TableShapeField, value) <> true) Then
					Me.TableShapeField = value
					Me.RaisePropertyChanged("TableShape")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property XCoOrd() As Integer
			Get
				Return Me.XCoOrdField
			End Get
			Set
				' XCoOrd is an Integer. With Option Strict Off, assigning 2.5 converts by banker's
				' rounding to 2 before this setter runs, so fractional positions belong in PixelX
				' and PixelY.
				If (Me.XCoOrdField.Equals(value) <> true) Then
					Me.XCoOrdField = value
					Me.RaisePropertyChanged("XCoOrd")
				End If
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()>  _
		Public Property YCoOrd() As Integer
			Get
				Return Me.YCoOrdField
			End Get
			Set
				' YCoOrd follows the same Integer rule as XCoOrd and is compared and stored
				' independently of it; setting both to new values raises two separate
				' notifications.
				If (Me.YCoOrdField.Equals(value) <> true) Then
					Me.YCoOrdField = value
					Me.RaisePropertyChanged("YCoOrd")
				End If
			End Set
		End Property
	End Class

End Namespace
