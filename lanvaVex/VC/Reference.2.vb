' Defines serializable data contracts for SQL data-provider definitions, SQL statements, ticket
' statuses, work shifts, messages, print-queue settings and tax tables exchanged with a service
' peer. Each class inherits DataObject and exposes its stored values through properties whose
' setters write the backing field and then call the inherited RaisePropertyChanged with the
' property's own name, but only when the new value differs from the old. String and collection
' members are compared by reference; numbers, flags, dates, Guids and the two settings-typed
' members of PrintQueueSettings are compared with Equals. DataContract and DataMember drive the
' DataContractSerializer, while Serializable and OptionalField govern the classic formatter path.
' No class here validates, converts or computes one value from another.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' Name and Namespace are set explicitly, so renaming the Visual Basic class leaves the
    ''' contract unchanged. Changing either string stops the type matching the peer's Dalbelio
    ''' contract. RaisePropertyChanged comes from DataObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RelationalSqlDataProvider", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class RelationalSqlDataProvider
        Inherits lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' OptionalField lets the classic formatter read a stream that lacks this field without
        ''' raising an error, leaving the field Nothing. Each field of this class carries it,
        ''' matching the non-required DataMember on each property, so both serializer paths accept a
        ''' peer that sends only some of the members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatasetDescriptionField As String
        
        ''' <summary>
        ''' A Guid is a value type, so when the field is absent from a stream it keeps the
        ''' structure's default instead of Nothing. Callers therefore cannot tell an absent Guid
        ''' from one sent at that default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GuidField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SqlParametersMapField As lanvaVex.VC.SqlParameterMappingCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SqlRelationsField As lanvaVex.VC.SqlDataProviderRelationCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SqlStatementsField As lanvaVex.VC.SqlStatementCollection
        
        ''' <summary>
        ''' DataMember without IsRequired lets the DataContractSerializer read a message with no
        ''' DatasetDescription element. EmitDefaultValue is left at its default of True, so the
        ''' element is still written when the value is Nothing. With no Order given, members go on
        ''' the wire in ordinal name order after any members of the base contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DatasetDescription() As String
            Get
                Return Me.DatasetDescriptionField
            End Get
            Set
                ' Strings are compared by reference, not by content. If the field holds "Orders"
                ' and a separately built string with the same text is assigned, ReferenceEquals is
                ' False, so the field is replaced and a notification fires anyway. Assigning
                ' Nothing while the field is already Nothing gives True, so nothing happens.
                If (Object.ReferenceEquals(Me.DatasetDescriptionField, value) <> true) Then
                    Me.DatasetDescriptionField = value
                    ' The field is assigned before the notification, so a handler that reads
                    ' DatasetDescription sees the new value. The string passed must match the
                    ' property name exactly; a misspelled name would notify about a property that
                    ' bindings never look up.
                    Me.RaisePropertyChanged("DatasetDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Guid() As System.Guid
            Get
                Return Me.GuidField
            End Get
            Set
                ' Guid.Equals compares the full value, so assigning a different Guid instance with
                ' identical contents is treated as no change and raises no notification.
                If (Me.GuidField.Equals(value) <> true) Then
                    Me.GuidField = value
                    Me.RaisePropertyChanged("Guid")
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
        ''' Collections are compared by reference, so only assigning a different collection instance
        ''' fires SqlParametersMap. Adding to or removing from the collection already held raises
        ''' nothing from this class. Replacing it with a new instance of identical contents still
        ''' fires.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SqlParametersMap() As lanvaVex.VC.SqlParameterMappingCollection
            Get
                Return Me.SqlParametersMapField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SqlParametersMapField, value) <> true) Then
                    Me.SqlParametersMapField = value
                    Me.RaisePropertyChanged("SqlParametersMap")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the relation collection as received or assigned; this class never builds, copies
        ''' or checks it, and the field stays Nothing until set or deserialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SqlRelations() As lanvaVex.VC.SqlDataProviderRelationCollection
            Get
                Return Me.SqlRelationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SqlRelationsField, value) <> true) Then
                    Me.SqlRelationsField = value
                    Me.RaisePropertyChanged("SqlRelations")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' SqlStatements follows the same reference rule as the other collections: swapping in a
        ''' new collection notifies, while editing the held one does not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SqlStatements() As lanvaVex.VC.SqlStatementCollection
            Get
                Return Me.SqlStatementsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SqlStatementsField, value) <> true) Then
                    Me.SqlStatementsField = value
                    Me.RaisePropertyChanged("SqlStatements")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one SQL command text together with its parameter collection, a schema definition
    ''' string and a table name. The contract Name and Namespace are fixed strings, so they, not the
    ''' class name, decide what the peer matches on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SqlStatement", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class SqlStatement
        Inherits lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' The command text is stored exactly as given; nothing here parses it, binds Parameters to
        ''' it or checks it against TableName or SchemaDefinition.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommandTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParametersField As lanvaVex.VC.SqlStatementParameterCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDefinitionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TableNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CommandText() As String
            Get
                Return Me.CommandTextField
            End Get
            Set
                ' Reference comparison means reassigning the same string object is silent, while
                ' assigning an equal but distinct string raises CommandText again.
                If (Object.ReferenceEquals(Me.CommandTextField, value) <> true) Then
                    Me.CommandTextField = value
                    Me.RaisePropertyChanged("CommandText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Parameters is held by reference; a caller that edits the held collection must raise its
        ''' own notification if listeners need to know, because this setter only sees
        ''' whole-collection replacement.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Parameters() As lanvaVex.VC.SqlStatementParameterCollection
            Get
                Return Me.ParametersField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ParametersField, value) <> true) Then
                    Me.ParametersField = value
                    Me.RaisePropertyChanged("Parameters")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The schema definition is carried as a single string; its format is neither checked nor
        ''' interpreted by this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SchemaDefinition() As String
            Get
                Return Me.SchemaDefinitionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaDefinitionField, value) <> true) Then
                    Me.SchemaDefinitionField = value
                    Me.RaisePropertyChanged("SchemaDefinition")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TableName() As String
            Get
                Return Me.TableNameField
            End Get
            Set
                ' As with the other string members, an equal string built at runtime still counts
                ' as a change and raises TableName.
                If (Object.ReferenceEquals(Me.TableNameField, value) <> true) Then
                    Me.TableNameField = value
                    Me.RaisePropertyChanged("TableName")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one ticket status with an active flag, numeric ID, display name and ordinal. All
    ''' four members are optional on both serializer paths, so a message may carry any subset of
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TicketStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class TicketStatus
        Inherits lanvaVex.VC.DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActiveField As Boolean
        
        ''' <summary>
        ''' IDField is an Integer, so when the element is absent it stays 0; callers cannot tell an
        ''' absent ID from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Nothing here enforces that Ordinal values are unique, ordered or non-negative; any
        ''' Integer is accepted and stored.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                ' Boolean.Equals makes the check value-based: setting Active to True when it is
                ' already True raises nothing, and only a flip from True to False or back
                ' notifies.
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Integer comparison is by value, so assigning 5 when ID is already 5 is silent,
                ' while 5 to 6 stores the new value and raises ID.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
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
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                If (Me.OrdinalField.Equals(value) <> true) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one work shift, mixing required and optional members: ten carry IsRequired on the
    ''' contract and have no OptionalField on their field, nine are optional on both. Hours,
    ''' overtime hours, pay, tips and duration are stored as sent; the class computes none of them
    ''' from the dates or rates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Shift", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class Shift
        Inherits lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' No OptionalField here: on the classic formatter path the stream must contain this field,
        ''' matching IsRequired on CCTips for the DataContractSerializer. Keep the two in step when
        ''' making a member optional or required.
        ''' </summary>
        Private CCTipsField As Decimal
        
        Private CashTipsField As Decimal
        
        ''' <summary>
        ''' Optional on both paths; when CumulativeHours is absent the field stays 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CumulativeHoursField As Decimal
        
        ''' <summary>
        ''' EndDateField is required on both paths, like StartDateField. Nothing in this class
        ''' checks that EndDate falls after StartDate.
        ''' </summary>
        Private EndDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HoursField As Decimal
        
        ''' <summary>
        ''' Shift identifiers are strings here, while Message and TicketStatus use Integer ids;
        ''' values are stored as given without parsing.
        ''' </summary>
        Private IDField As String
        
        Private JobIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private JobNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OTHoursField As Decimal
        
        Private OvertimeRateField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayField As Decimal
        
        Private PayRateField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShiftDurationField As String
        
        Private StartDateField As Date
        
        ''' <summary>
        ''' TotalPay is carried as a String while Pay and the rates are Decimal; no conversion or
        ''' consistency check between them exists in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPayField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalTipsField As Decimal
        
        Private UserIDField As String
        
        Private UserNameField As String
        
        ''' <summary>
        ''' editingUserIDField is an Integer while UserIDField is a String; the two are stored
        ''' independently and nothing here relates them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private editingUserIDField As Integer
        
        ''' <summary>
        ''' IsRequired makes the DataContractSerializer throw a SerializationException when reading
        ''' a Shift whose message lacks the CCTips element. On writing, the element is emitted even
        ''' when the value is 0, because EmitDefaultValue is left at True.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CCTips() As Decimal
            Get
                Return Me.CCTipsField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale, so with CCTips holding
                ' 2.50 an assignment of 2.5 counts as no change. The field keeps 2.50 and no
                ' notification fires.
                If (Me.CCTipsField.Equals(value) <> true) Then
                    Me.CCTipsField = value
                    Me.RaisePropertyChanged("CCTips")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CashTips() As Decimal
            Get
                Return Me.CashTipsField
            End Get
            Set
                If (Me.CashTipsField.Equals(value) <> true) Then
                    Me.CashTipsField = value
                    Me.RaisePropertyChanged("CashTips")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CumulativeHours is optional; a reader that omits it leaves 0, which also means "absent"
        ''' to code that reads this object.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CumulativeHours() As Decimal
            Get
                Return Me.CumulativeHoursField
            End Get
            Set
                If (Me.CumulativeHoursField.Equals(value) <> true) Then
                    Me.CumulativeHoursField = value
                    Me.RaisePropertyChanged("CumulativeHours")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required on both paths; a message without EndDate fails to deserialize under the
        ''' DataContractSerializer.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property EndDate() As Date
            Get
                Return Me.EndDateField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind, so replacing a local time
                ' with a UTC time of the same ticks is treated as no change, and the stored Kind
                ' stays as it was.
                If (Me.EndDateField.Equals(value) <> true) Then
                    Me.EndDateField = value
                    Me.RaisePropertyChanged("EndDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Hours is optional and independent of StartDate and EndDate; setting either date does not
        ''' update Hours, and setting Hours does not move the dates.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hours() As Decimal
            Get
                Return Me.HoursField
            End Get
            Set
                If (Me.HoursField.Equals(value) <> true) Then
                    Me.HoursField = value
                    Me.RaisePropertyChanged("Hours")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ID is required on the contract but typed String, so it may still hold Nothing in memory;
        ''' the setter accepts Nothing like any other string.
        ''' </summary>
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
        
        ''' <summary>
        ''' JobID is required, while JobName is optional; the two are stored separately and nothing
        ''' here looks one up from the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property JobID() As String
            Get
                Return Me.JobIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.JobIDField, value) <> true) Then
                    Me.JobIDField = value
                    Me.RaisePropertyChanged("JobID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        ''' <summary>
        ''' OTHours is optional and independent of Hours and OvertimeRate; no overtime split is
        ''' computed here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OTHours() As Decimal
            Get
                Return Me.OTHoursField
            End Get
            Set
                If (Me.OTHoursField.Equals(value) <> true) Then
                    Me.OTHoursField = value
                    Me.RaisePropertyChanged("OTHours")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' OvertimeRate is required on both paths, while OTHours, which it would multiply, is
        ''' optional; a Shift can therefore arrive with a rate but no overtime hours, which then
        ''' read as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property OvertimeRate() As Decimal
            Get
                Return Me.OvertimeRateField
            End Get
            Set
                If (Me.OvertimeRateField.Equals(value) <> true) Then
                    Me.OvertimeRateField = value
                    Me.RaisePropertyChanged("OvertimeRate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Pay is optional and stored as given; it is not derived from Hours and PayRate, so a
        ''' caller that changes either rate must set Pay itself if it needs to stay consistent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Pay() As Decimal
            Get
                Return Me.PayField
            End Get
            Set
                If (Me.PayField.Equals(value) <> true) Then
                    Me.PayField = value
                    Me.RaisePropertyChanged("Pay")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal comparison means 15 and 15.00 are equal here; an assignment that only
        ''' changes the scale raises nothing and keeps the old scale.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property PayRate() As Decimal
            Get
                Return Me.PayRateField
            End Get
            Set
                If (Me.PayRateField.Equals(value) <> true) Then
                    Me.PayRateField = value
                    Me.RaisePropertyChanged("PayRate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ShiftDuration is text, independent of StartDate and EndDate; its format is not checked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShiftDuration() As String
            Get
                Return Me.ShiftDurationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ShiftDurationField, value) <> true) Then
                    Me.ShiftDurationField = value
                    Me.RaisePropertyChanged("ShiftDuration")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property StartDate() As Date
            Get
                Return Me.StartDateField
            End Get
            Set
                ' Same tick-only comparison as EndDate: a change of Kind alone neither updates the
                ' field nor notifies.
                If (Me.StartDateField.Equals(value) <> true) Then
                    Me.StartDateField = value
                    Me.RaisePropertyChanged("StartDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TotalPay uses reference comparison like the other strings, so reassigning an equal total
        ''' built as a new string raises TotalPay again.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPay() As String
            Get
                Return Me.TotalPayField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TotalPayField, value) <> true) Then
                    Me.TotalPayField = value
                    Me.RaisePropertyChanged("TotalPay")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TotalTips is optional and not summed from CCTips and CashTips here; the three values are
        ''' stored independently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalTips() As Decimal
            Get
                Return Me.TotalTipsField
            End Get
            Set
                If (Me.TotalTipsField.Equals(value) <> true) Then
                    Me.TotalTipsField = value
                    Me.RaisePropertyChanged("TotalTips")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UserID is required; a message without it fails to deserialize, whereas a present but
        ''' empty value is accepted as is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UserID() As String
            Get
                Return Me.UserIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserIDField, value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name as written, so the wire element is
        ''' editingUserID with a lowercase first letter. Under ordinal ordering that name sorts
        ''' after the capitalized names, so it is the last Shift member on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property editingUserID() As Integer
            Get
                Return Me.editingUserIDField
            End Get
            Set
                If (Me.editingUserIDField.Equals(value) <> true) Then
                    Me.editingUserIDField = value
                    Me.RaisePropertyChanged("editingUserID")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one message with sender id, recipient string, text, send time, read flag and two
    ''' ids. FromID and Text are required on both serializer paths; the other five are optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Message", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class Message
        Inherits lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' No OptionalField: the classic formatter requires FromIDField in the stream, matching
        ''' IsRequired on FromID.
        ''' </summary>
        Private FromIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasBeenReadField As Boolean
        
        ''' <summary>
        ''' The message's own ID is a String and optional, while FromID and MessageCoreID are
        ''' Integers; a message can deserialize with no ID at all.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageCoreIDField As Integer
        
        Private TextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeSentField As Date
        
        ''' <summary>
        ''' Recipients are carried as one string; nothing here splits or validates it, so its layout
        ''' is whatever sender and reader agree on.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToIDsField As String
        
        ''' <summary>
        ''' Reading a message without a FromID element throws a SerializationException under the
        ''' DataContractSerializer; a value of 0 is still written and read normally.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FromID() As Integer
            Get
                Return Me.FromIDField
            End Get
            Set
                If (Me.FromIDField.Equals(value) <> true) Then
                    Me.FromIDField = value
                    Me.RaisePropertyChanged("FromID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasBeenRead() As Boolean
            Get
                Return Me.HasBeenReadField
            End Get
            Set
                ' HasBeenRead is compared by value, so marking an already read message as read
                ' raises no notification.
                If (Me.HasBeenReadField.Equals(value) <> true) Then
                    Me.HasBeenReadField = value
                    Me.RaisePropertyChanged("HasBeenRead")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageCoreID() As Integer
            Get
                Return Me.MessageCoreIDField
            End Get
            Set
                If (Me.MessageCoreIDField.Equals(value) <> true) Then
                    Me.MessageCoreIDField = value
                    Me.RaisePropertyChanged("MessageCoreID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Text is required on the contract, so the element must be present when reading; the
        ''' setter itself accepts Nothing and an empty string alike.
        ''' </summary>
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
        
        ''' <summary>
        ''' TimeSent is optional; when absent it keeps the Date default. The setter's tick-only
        ''' Equals ignores Kind, as with the Shift dates.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TimeSent() As Date
            Get
                Return Me.TimeSentField
            End Get
            Set
                If (Me.TimeSentField.Equals(value) <> true) Then
                    Me.TimeSentField = value
                    Me.RaisePropertyChanged("TimeSent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToIDs() As String
            Get
                Return Me.ToIDsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ToIDsField, value) <> true) Then
                    Me.ToIDsField = value
                    Me.RaisePropertyChanged("ToIDs")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the settings for one print queue: identity and adoption data, a failover printer id,
    ''' layout values such as Width and padding, and a set of print flags. Every member is optional
    ''' on both serializer paths, so a peer that sends fewer or more settings still deserializes,
    ''' with missing flags left False and missing numbers left 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrintQueueSettings", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class PrintQueueSettings
        Inherits lanvaVex.VC.DataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActiveField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdoptionAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdoptionMachineField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CutBetweenField As Boolean
        
        ''' <summary>
        ''' FailoverPrinterId is a plain Integer; nothing here checks that it names an existing
        ''' printer or differs from this queue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FailoverPrinterIdField As Integer
        
        ''' <summary>
        ''' This class spells the key Id, unlike the ID used in TicketStatus, Shift and Message; the
        ''' element name follows the property name as written, so the spelling must match the peer.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndicateMultiPrintField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAdoptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsLockedField As Boolean
        
        ''' <summary>
        ''' ItemPaddingLength is stored without a range check; negative or very large values are
        ''' accepted as is.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemPaddingLengthField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PadItemField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintBarcodeField As Boolean
        
        ''' <summary>
        ''' The field's type is declared elsewhere in VC; when absent from a stream it keeps that
        ''' type's default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintCustomerInfoLevelField As lanvaVex.VC.CustomerInfoLevel
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintFootersField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintGuestCountField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintHeadersField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintIndividualSlipsPerLineItemField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintNofNField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintSeatPositionField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintVoidsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintsToLocalReceiptPrinterField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RollupChoicesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RollupQtyField As Boolean
        
        ''' <summary>
        ''' SectionSeparator holds a separate settings type declared elsewhere in VC; this class
        ''' stores it and does not read its contents.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SectionSeparatorField As lanvaVex.VC.PrintQueueSectionSeparatorSettings
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeparatorsInRedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowSectionNameField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SmallFontField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SortField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UseAlternateKPrintField As Boolean
        
        ''' <summary>
        ''' Width is an Integer with no range check; when the element is absent it stays 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidthField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                ' Value comparison on Boolean: re-applying the same flag is silent, so a handler
                ' only runs on a real change.
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdoptionAddress() As String
            Get
                Return Me.AdoptionAddressField
            End Get
            Set
                ' The adoption address is stored as a plain string; nothing here parses or checks
                ' it.
                If (Object.ReferenceEquals(Me.AdoptionAddressField, value) <> true) Then
                    Me.AdoptionAddressField = value
                    Me.RaisePropertyChanged("AdoptionAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdoptionMachine() As String
            Get
                Return Me.AdoptionMachineField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdoptionMachineField, value) <> true) Then
                    Me.AdoptionMachineField = value
                    Me.RaisePropertyChanged("AdoptionMachine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CutBetween() As Boolean
            Get
                Return Me.CutBetweenField
            End Get
            Set
                If (Me.CutBetweenField.Equals(value) <> true) Then
                    Me.CutBetweenField = value
                    Me.RaisePropertyChanged("CutBetween")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FailoverPrinterId() As Integer
            Get
                Return Me.FailoverPrinterIdField
            End Get
            Set
                If (Me.FailoverPrinterIdField.Equals(value) <> true) Then
                    Me.FailoverPrinterIdField = value
                    Me.RaisePropertyChanged("FailoverPrinterId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set
                ' Id uses reference comparison, so an equal Id built as a new string still counts
                ' as a change and notifies.
                If (Object.ReferenceEquals(Me.IdField, value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndicateMultiPrint() As Boolean
            Get
                Return Me.IndicateMultiPrintField
            End Get
            Set
                If (Me.IndicateMultiPrintField.Equals(value) <> true) Then
                    Me.IndicateMultiPrintField = value
                    Me.RaisePropertyChanged("IndicateMultiPrint")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAdopted() As Boolean
            Get
                Return Me.IsAdoptedField
            End Get
            Set
                ' IsAdopted is not tied to AdoptionAddress or AdoptionMachine; setting one does
                ' not update the others.
                If (Me.IsAdoptedField.Equals(value) <> true) Then
                    Me.IsAdoptedField = value
                    Me.RaisePropertyChanged("IsAdopted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsLocked() As Boolean
            Get
                Return Me.IsLockedField
            End Get
            Set
                If (Me.IsLockedField.Equals(value) <> true) Then
                    Me.IsLockedField = value
                    Me.RaisePropertyChanged("IsLocked")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemPaddingLength() As Integer
            Get
                Return Me.ItemPaddingLengthField
            End Get
            Set
                ' Integer comparison by value: setting 4 when the field already holds 4 is silent,
                ' while 4 to 6 stores the value and raises ItemPaddingLength.
                If (Me.ItemPaddingLengthField.Equals(value) <> true) Then
                    Me.ItemPaddingLengthField = value
                    Me.RaisePropertyChanged("ItemPaddingLength")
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
        Public Property PadItem() As Boolean
            Get
                Return Me.PadItemField
            End Get
            Set
                If (Me.PadItemField.Equals(value) <> true) Then
                    Me.PadItemField = value
                    Me.RaisePropertyChanged("PadItem")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintBarcode() As Boolean
            Get
                Return Me.PrintBarcodeField
            End Get
            Set
                If (Me.PrintBarcodeField.Equals(value) <> true) Then
                    Me.PrintBarcodeField = value
                    Me.RaisePropertyChanged("PrintBarcode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintCustomerInfoLevel() As lanvaVex.VC.CustomerInfoLevel
            Get
                Return Me.PrintCustomerInfoLevelField
            End Get
            Set
                ' This member is compared with Equals rather than by reference, so whatever
                ' equality CustomerInfoLevel provides decides whether a notification fires.
                If (Me.PrintCustomerInfoLevelField.Equals(value) <> true) Then
                    Me.PrintCustomerInfoLevelField = value
                    Me.RaisePropertyChanged("PrintCustomerInfoLevel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintFooters() As Boolean
            Get
                Return Me.PrintFootersField
            End Get
            Set
                If (Me.PrintFootersField.Equals(value) <> true) Then
                    Me.PrintFootersField = value
                    Me.RaisePropertyChanged("PrintFooters")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintGuestCount() As Boolean
            Get
                Return Me.PrintGuestCountField
            End Get
            Set
                If (Me.PrintGuestCountField.Equals(value) <> true) Then
                    Me.PrintGuestCountField = value
                    Me.RaisePropertyChanged("PrintGuestCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintHeaders() As Boolean
            Get
                Return Me.PrintHeadersField
            End Get
            Set
                If (Me.PrintHeadersField.Equals(value) <> true) Then
                    Me.PrintHeadersField = value
                    Me.RaisePropertyChanged("PrintHeaders")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintIndividualSlipsPerLineItem() As Boolean
            Get
                Return Me.PrintIndividualSlipsPerLineItemField
            End Get
            Set
                If (Me.PrintIndividualSlipsPerLineItemField.Equals(value) <> true) Then
                    Me.PrintIndividualSlipsPerLineItemField = value
                    Me.RaisePropertyChanged("PrintIndividualSlipsPerLineItem")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintNofN() As Boolean
            Get
                Return Me.PrintNofNField
            End Get
            Set
                If (Me.PrintNofNField.Equals(value) <> true) Then
                    Me.PrintNofNField = value
                    Me.RaisePropertyChanged("PrintNofN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintSeatPosition() As Boolean
            Get
                Return Me.PrintSeatPositionField
            End Get
            Set
                If (Me.PrintSeatPositionField.Equals(value) <> true) Then
                    Me.PrintSeatPositionField = value
                    Me.RaisePropertyChanged("PrintSeatPosition")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintVoids() As Boolean
            Get
                Return Me.PrintVoidsField
            End Get
            Set
                If (Me.PrintVoidsField.Equals(value) <> true) Then
                    Me.PrintVoidsField = value
                    Me.RaisePropertyChanged("PrintVoids")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintsToLocalReceiptPrinter() As Boolean
            Get
                Return Me.PrintsToLocalReceiptPrinterField
            End Get
            Set
                If (Me.PrintsToLocalReceiptPrinterField.Equals(value) <> true) Then
                    Me.PrintsToLocalReceiptPrinterField = value
                    Me.RaisePropertyChanged("PrintsToLocalReceiptPrinter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RollupChoices() As Boolean
            Get
                Return Me.RollupChoicesField
            End Get
            Set
                If (Me.RollupChoicesField.Equals(value) <> true) Then
                    Me.RollupChoicesField = value
                    Me.RaisePropertyChanged("RollupChoices")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RollupQty() As Boolean
            Get
                Return Me.RollupQtyField
            End Get
            Set
                If (Me.RollupQtyField.Equals(value) <> true) Then
                    Me.RollupQtyField = value
                    Me.RaisePropertyChanged("RollupQty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SectionSeparator() As lanvaVex.VC.PrintQueueSectionSeparatorSettings
            Get
                Return Me.SectionSeparatorField
            End Get
            Set
                ' Like PrintCustomerInfoLevel, SectionSeparator is compared with Equals, not
                ' ReferenceEquals, so the equality defined by PrintQueueSectionSeparatorSettings
                ' decides whether an assignment counts as a change.
                If (Me.SectionSeparatorField.Equals(value) <> true) Then
                    Me.SectionSeparatorField = value
                    Me.RaisePropertyChanged("SectionSeparator")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SeparatorsInRed() As Boolean
            Get
                Return Me.SeparatorsInRedField
            End Get
            Set
                If (Me.SeparatorsInRedField.Equals(value) <> true) Then
                    Me.SeparatorsInRedField = value
                    Me.RaisePropertyChanged("SeparatorsInRed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowSectionName() As Boolean
            Get
                Return Me.ShowSectionNameField
            End Get
            Set
                If (Me.ShowSectionNameField.Equals(value) <> true) Then
                    Me.ShowSectionNameField = value
                    Me.RaisePropertyChanged("ShowSectionName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SmallFont() As Boolean
            Get
                Return Me.SmallFontField
            End Get
            Set
                If (Me.SmallFontField.Equals(value) <> true) Then
                    Me.SmallFontField = value
                    Me.RaisePropertyChanged("SmallFont")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sort() As String
            Get
                Return Me.SortField
            End Get
            Set
                ' Sort is a free string; nothing here checks it against any known sort order.
                If (Object.ReferenceEquals(Me.SortField, value) <> true) Then
                    Me.SortField = value
                    Me.RaisePropertyChanged("Sort")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UseAlternateKPrint() As Boolean
            Get
                Return Me.UseAlternateKPrintField
            End Get
            Set
                If (Me.UseAlternateKPrintField.Equals(value) <> true) Then
                    Me.UseAlternateKPrintField = value
                    Me.RaisePropertyChanged("UseAlternateKPrint")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Width() As Integer
            Get
                Return Me.WidthField
            End Get
            Set
                ' Width accepts any Integer, including 0 and negatives, and notifies only when the
                ' value actually changes.
                If (Me.WidthField.Equals(value) <> true) Then
                    Me.WidthField = value
                    Me.RaisePropertyChanged("Width")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a named tax table as a collection of entries. Both members are optional on both
    ''' serializer paths; nothing here looks up, orders or checks the entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TaxTable", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Class TaxTable
        Inherits lanvaVex.VC.DataObject
        
        ''' <summary>
        ''' The entries collection stays Nothing until it is set or deserialized; readers of Entries
        ''' must allow for that.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntriesField As lanvaVex.VC.TaxTableEntryCollection
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Entries() As lanvaVex.VC.TaxTableEntryCollection
            Get
                Return Me.EntriesField
            End Get
            Set
                ' Only replacing the Entries collection with a different instance raises a
                ' notification; adding, removing or editing entries in the held collection raises
                ' nothing from this class.
                If (Object.ReferenceEquals(Me.EntriesField, value) <> true) Then
                    Me.EntriesField = value
                    Me.RaisePropertyChanged("Entries")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Name is compared by reference, so assigning an equal but separately built string
                ' raises Name again, while reassigning the same string object is silent.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
    End Class
    
End Namespace
