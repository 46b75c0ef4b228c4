Option Strict On
Option Explicit On


Namespace VC
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExtendedData", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class ExtendedData
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private addinKeyField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private binaryDataField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private objectKeyField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private stringDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private stringKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private updatedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private xmlDataField As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property addinKey() As System.Guid
            Get
                Return Me.addinKeyField
            End Get
            Set
                If (Me.addinKeyField.Equals(value) <> True) Then
                    Me.addinKeyField = value
                    Me.RaisePropertyChanged("addinKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property binaryData() As Byte()
            Get
                Return Me.binaryDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.binaryDataField, value) <> True) Then
                    Me.binaryDataField = value
                    Me.RaisePropertyChanged("binaryData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property objectKey() As System.Guid
            Get
                Return Me.objectKeyField
            End Get
            Set
                If (Me.objectKeyField.Equals(value) <> True) Then
                    Me.objectKeyField = value
                    Me.RaisePropertyChanged("objectKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property stringData() As String
            Get
                Return Me.stringDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.stringDataField, value) <> True) Then
                    Me.stringDataField = value
                    Me.RaisePropertyChanged("stringData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property stringKey() As String
            Get
                Return Me.stringKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.stringKeyField, value) <> True) Then
                    Me.stringKeyField = value
                    Me.RaisePropertyChanged("stringKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property updated() As Date
            Get
                Return Me.updatedField
            End Get
            Set
                If (Me.updatedField.Equals(value) <> True) Then
                    Me.updatedField = value
                    Me.RaisePropertyChanged("updated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property xmlData() As System.Xml.Linq.XElement
            Get
                Return Me.xmlDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.xmlDataField, value) <> True) Then
                    Me.xmlDataField = value
                    Me.RaisePropertyChanged("xmlData")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LoggableEvent", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class LoggableEvent
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EventWhatField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EventWhenField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EventWhereField As Workstation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EventWhoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RecordedWhenField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedGuidField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedNotesField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedObjectXMLField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedParentGuidField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketGuidField As System.Guid
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EventWhat() As String
            Get
                Return Me.EventWhatField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EventWhatField, value) <> True) Then
                    Me.EventWhatField = value
                    Me.RaisePropertyChanged("EventWhat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EventWhen() As Date
            Get
                Return Me.EventWhenField
            End Get
            Set
                If (Me.EventWhenField.Equals(value) <> True) Then
                    Me.EventWhenField = value
                    Me.RaisePropertyChanged("EventWhen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EventWhere() As Workstation
            Get
                Return Me.EventWhereField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EventWhereField, value) <> True) Then
                    Me.EventWhereField = value
                    Me.RaisePropertyChanged("EventWhere")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EventWho() As Integer
            Get
                Return Me.EventWhoField
            End Get
            Set
                If (Me.EventWhoField.Equals(value) <> True) Then
                    Me.EventWhoField = value
                    Me.RaisePropertyChanged("EventWho")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                If (Me.IDField.Equals(value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RecordedWhen() As Date
            Get
                Return Me.RecordedWhenField
            End Get
            Set
                If (Me.RecordedWhenField.Equals(value) <> True) Then
                    Me.RecordedWhenField = value
                    Me.RaisePropertyChanged("RecordedWhen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedAmount() As Decimal
            Get
                Return Me.RelatedAmountField
            End Get
            Set
                If (Me.RelatedAmountField.Equals(value) <> True) Then
                    Me.RelatedAmountField = value
                    Me.RaisePropertyChanged("RelatedAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedGuid() As System.Guid
            Get
                Return Me.RelatedGuidField
            End Get
            Set
                If (Me.RelatedGuidField.Equals(value) <> True) Then
                    Me.RelatedGuidField = value
                    Me.RaisePropertyChanged("RelatedGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedID() As Integer
            Get
                Return Me.RelatedIDField
            End Get
            Set
                If (Me.RelatedIDField.Equals(value) <> True) Then
                    Me.RelatedIDField = value
                    Me.RaisePropertyChanged("RelatedID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedNotes() As String
            Get
                Return Me.RelatedNotesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RelatedNotesField, value) <> True) Then
                    Me.RelatedNotesField = value
                    Me.RaisePropertyChanged("RelatedNotes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedObjectXML() As String
            Get
                Return Me.RelatedObjectXMLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RelatedObjectXMLField, value) <> True) Then
                    Me.RelatedObjectXMLField = value
                    Me.RaisePropertyChanged("RelatedObjectXML")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedParentGuid() As System.Guid
            Get
                Return Me.RelatedParentGuidField
            End Get
            Set
                If (Me.RelatedParentGuidField.Equals(value) <> True) Then
                    Me.RelatedParentGuidField = value
                    Me.RaisePropertyChanged("RelatedParentGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketGuid() As System.Guid
            Get
                Return Me.TicketGuidField
            End Get
            Set
                If (Me.TicketGuidField.Equals(value) <> True) Then
                    Me.TicketGuidField = value
                    Me.RaisePropertyChanged("TicketGuid")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Workstation", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class Workstation
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BrainAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfigurationXMLStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IPAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevenueCenterIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SerialNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WSLicenseField As wsLicense
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BrainAddress() As String
            Get
                Return Me.BrainAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BrainAddressField, value) <> True) Then
                    Me.BrainAddressField = value
                    Me.RaisePropertyChanged("BrainAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConfigurationXMLString() As String
            Get
                Return Me.ConfigurationXMLStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ConfigurationXMLStringField, value) <> True) Then
                    Me.ConfigurationXMLStringField = value
                    Me.RaisePropertyChanged("ConfigurationXMLString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IPAddress() As String
            Get
                Return Me.IPAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IPAddressField, value) <> True) Then
                    Me.IPAddressField = value
                    Me.RaisePropertyChanged("IPAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Location() As String
            Get
                Return Me.LocationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocationField, value) <> True) Then
                    Me.LocationField = value
                    Me.RaisePropertyChanged("Location")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevenueCenterID() As Integer
            Get
                Return Me.RevenueCenterIDField
            End Get
            Set
                If (Me.RevenueCenterIDField.Equals(value) <> True) Then
                    Me.RevenueCenterIDField = value
                    Me.RaisePropertyChanged("RevenueCenterID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Return Me.SerialNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SerialNumberField, value) <> True) Then
                    Me.SerialNumberField = value
                    Me.RaisePropertyChanged("SerialNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WSLicense() As wsLicense
            Get
                Return Me.WSLicenseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WSLicenseField, value) <> True) Then
                    Me.WSLicenseField = value
                    Me.RaisePropertyChanged("WSLicense")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Preference", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Preference
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueField, value) <> True) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KeyPair", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class KeyPair
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private theKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private theValueField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property theKey() As String
            Get
                Return Me.theKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.theKeyField, value) <> True) Then
                    Me.theKeyField = value
                    Me.RaisePropertyChanged("theKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property theValue() As String
            Get
                Return Me.theValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.theValueField, value) <> True) Then
                    Me.theValueField = value
                    Me.RaisePropertyChanged("theValue")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LoggableEventDefinition", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class LoggableEventDefinition
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CanonicalNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisplayNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogLevelField As LoggableEventDefinition.LogMode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RetentionTimeHoursField As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CanonicalName() As String
            Get
                Return Me.CanonicalNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CanonicalNameField, value) <> True) Then
                    Me.CanonicalNameField = value
                    Me.RaisePropertyChanged("CanonicalName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DisplayName() As String
            Get
                Return Me.DisplayNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DisplayNameField, value) <> True) Then
                    Me.DisplayNameField = value
                    Me.RaisePropertyChanged("DisplayName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                If (Me.IDField.Equals(value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LogLevel() As LoggableEventDefinition.LogMode
            Get
                Return Me.LogLevelField
            End Get
            Set
                If (Me.LogLevelField.Equals(value) <> True) Then
                    Me.LogLevelField = value
                    Me.RaisePropertyChanged("LogLevel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RetentionTimeHours() As Decimal
            Get
                Return Me.RetentionTimeHoursField
            End Get
            Set
                If (Me.RetentionTimeHoursField.Equals(value) <> True) Then
                    Me.RetentionTimeHoursField = value
                    Me.RaisePropertyChanged("RetentionTimeHours")
                End If
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="LoggableEventDefinition.LogMode", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
        Public Enum LogMode
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            NoLogging = 0
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            NoXml = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            Full = 2
        End Enum
    End Class
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ParameterValue", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class ParameterValue
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CultureSpecificParameterValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CultureSpecificParameterValue() As String
            Get
                Return Me.CultureSpecificParameterValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CultureSpecificParameterValueField, value) <> True) Then
                    Me.CultureSpecificParameterValueField = value
                    Me.RaisePropertyChanged("CultureSpecificParameterValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValueField, value) <> True) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FavoriteReport", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class FavoriteReport
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AbsoluteEndTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AbsoluteStartTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastOpenTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelativeDateRangeSpanField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelativeDateRangeTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportCategoryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportFileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RevenueCenterIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AbsoluteEndTime() As Date
            Get
                Return Me.AbsoluteEndTimeField
            End Get
            Set
                If (Me.AbsoluteEndTimeField.Equals(value) <> True) Then
                    Me.AbsoluteEndTimeField = value
                    Me.RaisePropertyChanged("AbsoluteEndTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AbsoluteStartTime() As Date
            Get
                Return Me.AbsoluteStartTimeField
            End Get
            Set
                If (Me.AbsoluteStartTimeField.Equals(value) <> True) Then
                    Me.AbsoluteStartTimeField = value
                    Me.RaisePropertyChanged("AbsoluteStartTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastOpenTime() As Date
            Get
                Return Me.LastOpenTimeField
            End Get
            Set
                If (Me.LastOpenTimeField.Equals(value) <> True) Then
                    Me.LastOpenTimeField = value
                    Me.RaisePropertyChanged("LastOpenTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelativeDateRangeSpan() As Long
            Get
                Return Me.RelativeDateRangeSpanField
            End Get
            Set
                If (Me.RelativeDateRangeSpanField.Equals(value) <> True) Then
                    Me.RelativeDateRangeSpanField = value
                    Me.RaisePropertyChanged("RelativeDateRangeSpan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelativeDateRangeType() As String
            Get
                Return Me.RelativeDateRangeTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RelativeDateRangeTypeField, value) <> True) Then
                    Me.RelativeDateRangeTypeField = value
                    Me.RaisePropertyChanged("RelativeDateRangeType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportCategory() As String
            Get
                Return Me.ReportCategoryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportCategoryField, value) <> True) Then
                    Me.ReportCategoryField = value
                    Me.RaisePropertyChanged("ReportCategory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportFileName() As String
            Get
                Return Me.ReportFileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportFileNameField, value) <> True) Then
                    Me.ReportFileNameField = value
                    Me.RaisePropertyChanged("ReportFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportId() As Integer
            Get
                Return Me.ReportIdField
            End Get
            Set
                If (Me.ReportIdField.Equals(value) <> True) Then
                    Me.ReportIdField = value
                    Me.RaisePropertyChanged("ReportId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportName() As String
            Get
                Return Me.ReportNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportNameField, value) <> True) Then
                    Me.ReportNameField = value
                    Me.RaisePropertyChanged("ReportName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportType() As String
            Get
                Return Me.ReportTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportTypeField, value) <> True) Then
                    Me.ReportTypeField = value
                    Me.RaisePropertyChanged("ReportType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RevenueCenterId() As Integer
            Get
                Return Me.RevenueCenterIdField
            End Get
            Set
                If (Me.RevenueCenterIdField.Equals(value) <> True) Then
                    Me.RevenueCenterIdField = value
                    Me.RaisePropertyChanged("RevenueCenterId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return Me.UserIdField
            End Get
            Set
                If (Me.UserIdField.Equals(value) <> True) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
    End Class
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SecurityTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class SecurityTemplate
        Inherits DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstancesField As SecurityInstanceCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Instances() As SecurityInstanceCollection
            Get
                Return Me.InstancesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InstancesField, value) <> True) Then
                    Me.InstancesField = value
                    Me.RaisePropertyChanged("Instances")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateID() As Integer
            Get
                Return Me.TemplateIDField
            End Get
            Set
                If (Me.TemplateIDField.Equals(value) <> True) Then
                    Me.TemplateIDField = value
                    Me.RaisePropertyChanged("TemplateID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateName() As String
            Get
                Return Me.TemplateNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TemplateNameField, value) <> True) Then
                    Me.TemplateNameField = value
                    Me.RaisePropertyChanged("TemplateName")
                End If
            End Set
        End Property
    End Class
    
End Namespace
