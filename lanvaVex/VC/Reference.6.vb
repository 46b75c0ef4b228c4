' Declares the XML wire types for exchanging messages with a WCF service. There are three
' data-contract row classes and a set of message-contract request and response wrappers. Each row
' class carries an amount, a count, optional start and finish times, a revenue-center id, name and
' ordinal, a daypart label with an optional ordinal, and one kind string whose name differs per
' class. Row setters store a value only when it differs and then raise PropertyChanged, and
' elements the row does not know are kept in ExtensionData and written back out. Each request
' class is sent as one wrapped body element, and the reply is read into the matching response
' class, whose single field holds the result. Instances share no state; the only order the code
' needs is that a request's fields are set before it is sent.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' Row record whose kind string is all_discounts_type. The DataContractSerializer reads and
    ''' writes it under the contract name and namespace given in the attribute, so renaming the VB
    ''' class leaves the XML unchanged but editing Name does not. Serializable also allows
    ''' binary-formatter serialization of its private fields. DebuggerStepThrough makes the debugger
    ''' step over its accessors. Every data property follows one pattern: compare, assign, notify.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="dw_export_financial_discountsResult", [Namespace]:="http://schemas.datacontract.org/2004/07/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class dw_export_financial_discountsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements that the serializer read but could not map to any member.
        ''' NonSerialized keeps the binary formatter from writing it, so unknown elements survive
        ''' only a DataContractSerializer round trip, not a binary one.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and each following field lets the binary formatter read a stream
        ''' that lacks the field without throwing. A missing field is left at its default, which is
        ''' Nothing for strings.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private all_discounts_typeField As String
        
        ''' <summary>
        ''' Decimal rather than floating point, so amounts keep exact decimal digits. A missing
        ''' amount element leaves 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private amountField As Decimal
        
        ''' <summary>
        ''' A missing count element leaves 0, which cannot be told apart from a real zero count,
        ''' unlike the Nullable members below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private countField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private daypartField As String
        
        ''' <summary>
        ''' Nullable, so a missing or nil element reads as Nothing rather than Date's default value.
        ''' dt_startField below works the same way.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_finishField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dt_startField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' revcent_id and revcent_ordinal are plain Integers, so, like count, they read as 0 when
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_idField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_nameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private revcent_ordinalField As Integer
        
        ''' <summary>
        ''' The only Nullable Integer in the row. Code reading it must check HasValue first, because
        ''' Value throws InvalidOperationException when it holds Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private std_day_part_ordinalField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Required by IExtensibleDataObject. The serializer fills it while reading and writes its
        ''' contents back while writing, so a row received with extra elements and sent back keeps
        ''' them. It is not a DataMember itself.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigned with no equality check and no PropertyChanged, unlike the data
                ' properties, so replacing extension data raises no event.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name or Order. The element name is the property name exactly, so
        ''' renaming the property changes the XML. Members are written in alphabetical order of
        ''' those names, not in declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property all_discounts_type() As String
            Get
                ' Returns the field as stored; it is Nothing until set or read from XML.
                Return Me.all_discounts_typeField
            End Get
            Set
                ' Strings are compared by reference, not by text. Setting a different String
                ' instance with the same characters, such as text built at runtime that matches
                ' the current value, still counts as a change: the field is replaced and
                ' PropertyChanged fires. Setting Nothing when the field already holds Nothing
                ' raises nothing.
                If (Object.ReferenceEquals(Me.all_discounts_typeField, value) <> true) Then
                    Me.all_discounts_typeField = value
                    ' Raised only after the field is assigned, so a handler that reads
                    ' all_discounts_type sees the new value.
                    Me.RaisePropertyChanged("all_discounts_type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If the field holds 1.0
                ' and value is 1.00, Equals returns True, so nothing is assigned, no event fires,
                ' and the getter keeps returning 1.0 with one decimal place.
                If (Me.amountField.Equals(value) <> true) Then
                    Me.amountField = value
                    Me.RaisePropertyChanged("amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                ' Integer equality: setting 5 when 5 is stored does nothing and raises no event.
                If (Me.countField.Equals(value) <> true) Then
                    Me.countField = value
                    Me.RaisePropertyChanged("count")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property daypart() As String
            Get
                Return Me.daypartField
            End Get
            Set
                ' Same reference test as all_discounts_type, so equal text in a different String
                ' instance is still treated as a change.
                If (Object.ReferenceEquals(Me.daypartField, value) <> true) Then
                    Me.daypartField = value
                    Me.RaisePropertyChanged("daypart")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_finish() As System.Nullable(Of Date)
            Get
                Return Me.dt_finishField
            End Get
            Set
                ' Nullable(Of Date).Equals treats Nothing against Nothing as equal, so clearing an
                ' already empty value raises nothing. Nothing against a date, in either direction,
                ' is a change. Date equality compares ticks only, so a value with the same ticks
                ' but a different Kind counts as equal, and the stored Kind is kept.
                If (Me.dt_finishField.Equals(value) <> true) Then
                    Me.dt_finishField = value
                    Me.RaisePropertyChanged("dt_finish")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_start() As System.Nullable(Of Date)
            Get
                Return Me.dt_startField
            End Get
            Set
                ' Same rules as dt_finish. Nothing here checks that dt_start comes before
                ' dt_finish.
                If (Me.dt_startField.Equals(value) <> true) Then
                    Me.dt_startField = value
                    Me.RaisePropertyChanged("dt_start")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_id() As Integer
            Get
                Return Me.revcent_idField
            End Get
            Set
                ' Integer comparison, as for count.
                If (Me.revcent_idField.Equals(value) <> true) Then
                    Me.revcent_idField = value
                    Me.RaisePropertyChanged("revcent_id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property revcent_name() As String
            Get
                Return Me.revcent_nameField
            End Get
            Set
                ' Reference comparison, as for the other string members.
                If (Object.ReferenceEquals(Me.revcent_nameField, value) <> true) Then
                    Me.revcent_nameField = value
                    Me.RaisePropertyChanged("revcent_name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property std_day_part_ordinal() As System.Nullable(Of Integer)
            Get
                Return Me.std_day_part_ordinalField
            End Get
            Set
                ' Nullable(Of Integer).Equals: setting 3 over Nothing fires the event, while
                ' Nothing over Nothing does not.
                If (Me.std_day_part_ordinalField.Equals(value) <> true) Then
                    Me.std_day_part_ordinalField = value
                    Me.RaisePropertyChanged("std_day_part_ordinal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The INotifyPropertyChanged event. Each setter raises it with its own property name, and
        ''' bindings use that string to find the property, so the string and the property name must
        ''' change together.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise it runs every handler
            ' synchronously on the setter's thread before the setter returns. An exception from a
            ' handler propagates out of the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same row layout and setter rules as dw_export_financial_discountsResult, with auto_grat_type
    ''' as the kind string. The contract name in the attribute makes it a separate XML type from the
    ''' other row classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="dw_export_auto_gratuitiesResult", [Namespace]:="http://schemas.datacontract.org/2004/07/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class dw_export_auto_gratuitiesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private amountField As Decimal
        
        ''' <summary>
        ''' Because member order is alphabetical, auto_grat_type is written second, after amount.
        ''' The first class, by contrast, writes all_discounts_type before amount.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private auto_grat_typeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private countField As Integer
        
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
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                If (Me.amountField.Equals(value) <> true) Then
                    Me.amountField = value
                    Me.RaisePropertyChanged("amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property auto_grat_type() As String
            Get
                Return Me.auto_grat_typeField
            End Get
            Set
                ' Reference comparison, as for the other string members, so a new String instance
                ' with equal text still raises the event.
                If (Object.ReferenceEquals(Me.auto_grat_typeField, value) <> true) Then
                    Me.auto_grat_typeField = value
                    Me.RaisePropertyChanged("auto_grat_type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                If (Me.countField.Equals(value) <> true) Then
                    Me.countField = value
                    Me.RaisePropertyChanged("count")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_finish() As System.Nullable(Of Date)
            Get
                Return Me.dt_finishField
            End Get
            Set
                If (Me.dt_finishField.Equals(value) <> true) Then
                    Me.dt_finishField = value
                    Me.RaisePropertyChanged("dt_finish")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property std_day_part_ordinal() As System.Nullable(Of Integer)
            Get
                Return Me.std_day_part_ordinalField
            End Get
            Set
                If (Me.std_day_part_ordinalField.Equals(value) <> true) Then
                    Me.std_day_part_ordinalField = value
                    Me.RaisePropertyChanged("std_day_part_ordinal")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Third row class, with the same members and setter rules and a kind string named type. Its
    ''' contract name keeps it a separate XML type even though its shape nearly matches the other
    ''' two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="dw_export_financial_transactionsResult", [Namespace]:="http://schemas.datacontract.org/2004/07/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class dw_export_financial_transactionsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private amountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private countField As Integer
        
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
        
        ''' <summary>
        ''' Named type, so in alphabetical member order it is written last, after
        ''' std_day_part_ordinal.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private typeField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                If (Me.amountField.Equals(value) <> true) Then
                    Me.amountField = value
                    Me.RaisePropertyChanged("amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                If (Me.countField.Equals(value) <> true) Then
                    Me.countField = value
                    Me.RaisePropertyChanged("count")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dt_finish() As System.Nullable(Of Date)
            Get
                Return Me.dt_finishField
            End Get
            Set
                If (Me.dt_finishField.Equals(value) <> true) Then
                    Me.dt_finishField = value
                    Me.RaisePropertyChanged("dt_finish")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property std_day_part_ordinal() As System.Nullable(Of Integer)
            Get
                Return Me.std_day_part_ordinalField
            End Get
            Set
                If (Me.std_day_part_ordinalField.Equals(value) <> true) Then
                    Me.std_day_part_ordinalField = value
                    Me.RaisePropertyChanged("std_day_part_ordinal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB accepts a property named type here, and the element on the wire is named type in
        ''' lower case.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.typeField, value) <> true) Then
                    Me.typeField = value
                    Me.RaisePropertyChanged("type")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped message: the body is a single element named getCustomAttrOfDalbelioObject in the
    ''' tempuri namespace. That name and namespace must match the operation the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjectRequest
        
        ''' <summary>
        ''' The only body member, written as an obj element inside the wrapper. Order 0 matters only
        ''' when a message has several members. The operation's serializer writes the DataObject's
        ''' content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public obj As DataObject
        
        ''' <summary>
        ''' Leaves obj as Nothing; set it before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal obj As DataObject)
            MyBase.New
            ' Stores the reference it is given without copying the DataObject, so changes made to
            ' that object before sending appear in the message.
            Me.obj = obj
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for getCustomAttrOfDalbelioObject. The wrapper element name is the operation
    ''' name plus Response, and the result element inside it is read into the field below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioObjectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioObjectResponse
        
        ''' <summary>
        ''' The element name is the field name. If the reply lacks that element, the field stays
        ''' Nothing, so callers check it before enumerating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getCustomAttrOfDalbelioObjectResult As DwPropertyBaseCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getCustomAttrOfDalbelioObjectResult As DwPropertyBaseCollection)
            MyBase.New
            Me.getCustomAttrOfDalbelioObjectResult = getCustomAttrOfDalbelioObjectResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getCustomAttrOfDalbelioPreference. Like the object variant, its reply carries a
    ''' DwPropertyBaseCollection, but the request sends a category enum instead of an object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioPreference", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioPreferenceRequest
        
        ''' <summary>
        ''' An enum is a value type, so it is never Nothing. The parameterless constructor leaves it
        ''' at the enum's zero value, and that value is sent unless the field is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public category As DwPropertyCategoryEnum
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal category As DwPropertyCategoryEnum)
            MyBase.New
            Me.category = category
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply shape matches getCustomAttrOfDalbelioObjectResponse except for the wrapper and
    ''' result element names, which the serializer matches by exact name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getCustomAttrOfDalbelioPreferenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getCustomAttrOfDalbelioPreferenceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getCustomAttrOfDalbelioPreferenceResult As DwPropertyBaseCollection
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getCustomAttrOfDalbelioPreferenceResult As DwPropertyBaseCollection)
            MyBase.New
            Me.getCustomAttrOfDalbelioPreferenceResult = getCustomAttrOfDalbelioPreferenceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named TestResponse that holds a single DwProperty in TestResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public TestResult As DwProperty
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TestResult As DwProperty)
            MyBase.New
            Me.TestResult = TestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding an array of wsPrintJob. The array is the content of the result element, with
    ''' each job as one child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPrintJobsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllPrintJobsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAllPrintJobsResult() As wsPrintJob
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllPrintJobsResult() As wsPrintJob)
            MyBase.New
            ' Stores the caller's array itself, so changing its elements afterwards changes what
            ' the response holds.
            Me.GetAllPrintJobsResult = GetAllPrintJobsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as GetAllPrintJobsResponse; only the wrapper and result element names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAvailableJobsforAllQueuesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAvailableJobsforAllQueuesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAvailableJobsforAllQueuesResult() As wsPrintJob
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableJobsforAllQueuesResult() As wsPrintJob)
            MyBase.New
            Me.GetAvailableJobsforAllQueuesResult = GetAvailableJobsforAllQueuesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request that names one queue by string. The value is sent exactly as given, with no trimming
    ''' and no check for Nothing or empty text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAvailableJobsinQueue", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAvailableJobsinQueueRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public QueueName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal QueueName As String)
            MyBase.New
            Me.QueueName = QueueName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetAvailableJobsinQueue. The array field stays Nothing if the result element is
    ''' missing, so check it before reading Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAvailableJobsinQueueResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAvailableJobsinQueueResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAvailableJobsinQueueResult() As wsPrintJob
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableJobsinQueueResult() As wsPrintJob)
            MyBase.New
            Me.GetAvailableJobsinQueueResult = GetAvailableJobsinQueueResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one job id. NotifyPrintJobHandledRequest has an identical body, so only the
    ''' wrapper name decides which operation the message reaches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RequestHandlePrintJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RequestHandlePrintJobRequest
        
        ''' <summary>
        ''' Integer job id; the parameterless constructor leaves it at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public jobID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal jobID As Integer)
            MyBase.New
            Me.jobID = jobID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RequestHandlePrintJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RequestHandlePrintJobResponse
        
        ''' <summary>
        ''' Boolean result; it holds False when the parameterless constructor is used and nothing
        ''' assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public RequestHandlePrintJobResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RequestHandlePrintJobResult As Boolean)
            MyBase.New
            Me.RequestHandlePrintJobResult = RequestHandlePrintJobResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single jobID body as RequestHandlePrintJobRequest, under a different wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NotifyPrintJobHandled", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class NotifyPrintJobHandledRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public jobID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal jobID As Integer)
            MyBase.New
            Me.jobID = jobID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the wrapper element is sent empty and the constructor has nothing to
    ''' set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTenderTypeList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTenderTypeListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinancialTenderTypeListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinancialTenderTypeListResponse
        
        ''' <summary>
        ''' Array of FinancialTenderType, stored by reference as in the print-job responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFinancialTenderTypeListResult() As FinancialTenderType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinancialTenderTypeListResult() As FinancialTenderType)
            MyBase.New
            Me.GetFinancialTenderTypeListResult = GetFinancialTenderTypeListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has two body members, so Order fixes their sequence inside the wrapper: targetDate first,
    ''' then IgnoreTimeofDay. Swapping the Order values changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StartOfDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StartOfDayRequest
        
        ''' <summary>
        ''' Date is a value type, so the parameterless constructor leaves it at Date's default
        ''' value, which is sent unless the field is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public targetDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public IgnoreTimeofDay As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both members; the parameter order matches Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal targetDate As Date, ByVal IgnoreTimeofDay As Boolean)
            MyBase.New
            Me.targetDate = targetDate
            Me.IgnoreTimeofDay = IgnoreTimeofDay
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StartOfDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StartOfDayResponse
        
        ''' <summary>
        ''' Single Date result, read from the StartOfDayResult element inside the reply wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public StartOfDayResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StartOfDayResult As Date)
            MyBase.New
            Me.StartOfDayResult = StartOfDayResult
        End Sub
    End Class
End Namespace
