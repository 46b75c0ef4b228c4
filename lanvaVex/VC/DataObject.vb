' Defines the root data contract that the service's types share. DataContractSerializer reads and
' writes it under the contract name "DataObject". Its KnownType list lets any listed derived type
' travel wherever a DataObject is declared. IExtensibleDataObject keeps members this client does
' not model, so they survive a round trip. Both data members raise PropertyChanged only when the
' setter detects a change, which suits data binding.
Imports System
Imports System.Diagnostics
Imports System.Runtime.Serialization

Namespace VC
	
	''' <summary>
	''' The serializer accepts a derived instance in a DataObject slot only if its type appears in
	''' this list. Deserializing an unlisted subtype fails. The Name and Namespace fix the XML
	''' contract name, so changing either breaks matching with the service's messages.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Job)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(PrintQueueSettings)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(DataRequest)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(ParameterDescription)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(DataProviderDescription)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(postalLookupResponse)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Cover)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Membership)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyTypeRule)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyProviderRule)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyProviderRuleEvaluation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyTicketTypeRuleEvaluation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyProviderPointsSummary)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoyaltyTicketEvaluation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(GuestCheckPrint)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Ticket)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TicketList)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Gratuity)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(GiftCardFailure)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TransactionResponse)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(CardTransaction)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Surcharge)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Payment)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SecurityTemplate)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(FavoriteReport)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(ParameterValue)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoggableEventDefinition)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(KeyPair)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Preference)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Workstation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(LoggableEvent)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(ExtendedData)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Table)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableArea)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TenderType)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(AreaSet)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TaxTableEntry)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TaxTable)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Course)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Shift)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TicketStatus)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SqlStatement)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(RelationalSqlDataProvider)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(TableLocation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(RelatedColumns)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SqlDataProviderRelation)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SqlStatementParameter)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SqlParameterTarget)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SqlParameterMapping)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Address)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Person)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(VoidReason)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(DiscountSet)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(SecurityTemplateInstance)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Security)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(User)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Message)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(CourseGroup)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(RevenueCenter)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(CategorySet)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(RevenueCenterSource)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(RevenueClass)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(ItemGroup)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(CashDrawerTransaction)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(VoidInstance)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(GiftCard)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(MemberOffer)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Discount)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Choice)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(ChoiceCategory)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(MenuItem)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(CategoryMap)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Category)),  _
	 System.Runtime.Serialization.KnownTypeAttribute(GetType(Tax)),  _
	 System.Runtime.Serialization.DataContractAttribute(Name:="DataObject", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
	Public Class DataObject
		Inherits Object
		Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' The field is excluded from [Serializable] runtime serialization. Data-contract extension
		''' data is carried through the ExtensionData property instead.
		''' </summary>
		<NonSerialized()>  _
		Private extensionDataField As ExtensionDataObject
		
		''' <summary>
		''' Under runtime serialization, a stream that lacks this field still deserializes and
		''' leaves the field at its default.
		''' </summary>
		<OptionalFieldAttribute()>  _
		Private ArbitraryLabelField As String
		
		<OptionalFieldAttribute()>  _
		Private InstanceGuidField As System.Guid
		
		''' <summary>
		''' The serializer stores members it received but cannot map here. It writes them back when
		''' this object is serialized again, so a field added by the service is not lost on update.
		''' </summary>
		Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
			Get
				Return Me.extensionDataField
			End Get
			Set
				Me.extensionDataField = value
			End Set
		End Property
		
		''' <summary>
		''' With EmitDefaultValue off, a label that is Nothing is left out of the XML.
		''' </summary>
		<DataMemberAttribute(EmitDefaultValue:=false)>  _
		Public Property ArbitraryLabel() As String
			Get
				Return Me.ArbitraryLabelField
			End Get
			Set
				' ReferenceEquals compares identity, not text. Assigning an equal but distinct
				' string still raises the event. Assigning the same instance, or Nothing over
				' Nothing, does not.
				If (Object.ReferenceEquals(Me.ArbitraryLabelField, value) <> true) Then
					Me.ArbitraryLabelField = value
					Me.RaisePropertyChanged("ArbitraryLabel")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Guid.Empty is the default, so an unset InstanceGuid is omitted from the XML.
		''' </summary>
		<DataMemberAttribute(EmitDefaultValue:=false)>  _
		Public Property InstanceGuid() As System.Guid
			Get
				Return Me.InstanceGuidField
			End Get
			Set
				' Guid.Equals compares values, so assigning the same GUID again raises no event.
				If (Me.InstanceGuidField.Equals(value) <> true) Then
					Me.InstanceGuidField = value
					Me.RaisePropertyChanged("InstanceGuid")
				End If
			End Set
		End Property
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Protected, so derived contracts can raise the event for their own properties. With no
		''' handlers attached, RaiseEvent does nothing.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
