' Defines the data shapes exchanged with a remote service through the DataContractSerializer: a
' card transaction with its amounts, the result of committing a pending ticket with a card, the
' card result it nests, a trial response with totals, and a voided ticket item. Each type pairs
' private fields with DataMember properties, so the serializer reads and writes through the
' accessors, and each setter raises PropertyChanged only when the new value differs from the
' stored one. Elements in a received message that no property maps to are kept in ExtensionData so
' they can be written back unchanged. Four types are structures and one is a class, which decides
' whether edits and change events follow copies or a shared instance.
Namespace VC
    
    ''' <summary>
    ''' Name and Namespace fix the wire contract, so renaming this structure leaves what the service
    ''' sees unchanged, while editing either string breaks the match. As a Structure, every
    ''' assignment or ByVal pass copies all fields, including the handler list behind
    ''' PropertyChanged. DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsCardTransaction", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Structure wsCardTransaction
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds message elements that no property here maps to. NonSerialized keeps it out of the
        ''' binary path that SerializableAttribute enables, while the data contract path fills and
        ''' reads it through IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field and
        ''' leave it at its default, here Nothing; the same holds for each optional field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTransactionTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptedCardField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExchangeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExchangeRateField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsForeignField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        ''' <summary>
        ''' The setter raises no change event, unlike the DataMember properties, and
        ''' Browsable(False) hides it from property grids. The serializer sets it after reading
        ''' unknown elements and reads it when writing, so setting it to Nothing drops those
        ''' elements from any message sent from this value.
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
        Public Property CardTransactionType() As String
            Get
                Return Me.CardTransactionTypeField
            End Get
            Set
                ' ReferenceEquals compares instances, not text: assigning a new String with the
                ' same characters still stores it and raises the event, while assigning the same
                ' instance, or Nothing over Nothing, does neither.
                If (Object.ReferenceEquals(Me.CardTransactionTypeField, value) <> true) Then
                    Me.CardTransactionTypeField = value
                    ' The field is written before the event fires, so a handler reading the sender
                    ' already sees the new value.
                    Me.RaisePropertyChanged("CardTransactionType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EncryptedCard() As String
            Get
                Return Me.EncryptedCardField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EncryptedCardField, value) <> true) Then
                    Me.EncryptedCardField = value
                    Me.RaisePropertyChanged("EncryptedCard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExchangeAmount() As Decimal
            Get
                Return Me.ExchangeAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale: with 5.0 stored,
                ' assigning 5.00 counts as equal, so the field keeps 5.0 and no event is raised.
                If (Me.ExchangeAmountField.Equals(value) <> true) Then
                    Me.ExchangeAmountField = value
                    Me.RaisePropertyChanged("ExchangeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.ExchangeRateField
            End Get
            Set
                ' A rate of 0 is also what an omitted member yields; no property here relates the
                ' rate to ExchangeAmount or PaymentAmount.
                If (Me.ExchangeRateField.Equals(value) <> true) Then
                    Me.ExchangeRateField = value
                    Me.RaisePropertyChanged("ExchangeRate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsForeign() As Boolean
            Get
                Return Me.IsForeignField
            End Get
            Set
                ' Boolean.Equals makes assigning the flag it already holds a no-op, so listeners
                ' hear only real flips.
                If (Me.IsForeignField.Equals(value) <> true) Then
                    Me.IsForeignField = value
                    Me.RaisePropertyChanged("IsForeign")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentAmount() As Decimal
            Get
                Return Me.PaymentAmountField
            End Get
            Set
                ' There is no sign or range check, so a negative amount is stored and announced
                ' like any other.
                If (Me.PaymentAmountField.Equals(value) <> true) Then
                    Me.PaymentAmountField = value
                    Me.RaisePropertyChanged("PaymentAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxAmount() As Decimal
            Get
                Return Me.TaxAmountField
            End Get
            Set
                ' Stored on its own; the structure computes no total from PaymentAmount, TaxAmount
                ' and TipAmount.
                If (Me.TaxAmountField.Equals(value) <> true) Then
                    Me.TaxAmountField = value
                    Me.RaisePropertyChanged("TaxAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipAmount() As Decimal
            Get
                Return Me.TipAmountField
            End Get
            Set
                If (Me.TipAmountField.Equals(value) <> true) Then
                    Me.TipAmountField = value
                    Me.RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with the hidden field PropertyChangedEvent; in a structure that
        ''' field is copied with the value, so handlers added to one copy also fire from copies made
        ''' afterwards, but not from copies made before.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public here, so code outside the structure can raise the event under any name. Passing
        ''' Me as sender boxes the structure, so a handler receives a copy taken after the field was
        ''' updated, and changing that sender leaves the caller's variable as it was.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed between the Nothing
            ' check and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in the order they were added,
                ' before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    ''' <summary>
    ''' The nested CardTransactionResult is itself a structure, so its getter returns a copy; to
    ''' change one of its members, read it into a variable, edit that, and assign it back, which
    ''' raises CardTransactionResult once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsCommitPendingTicketWithCardResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Structure wsCommitPendingTicketWithCardResult
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' When the message omits it, this holds a wsCardTransactionResult with every field at its
        ''' default, never Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTransactionResultField As wsCardTransactionResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketIdField As Integer
        
        ''' <summary>
        ''' Kept apart from the TransactionId inside CardTransactionResult; nothing here keeps the
        ''' two in step.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As Integer
        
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
        Public Property CardTransactionResult() As wsCardTransactionResult
            Get
                Return Me.CardTransactionResultField
            End Get
            Set
                ' Equals on a structure compares field by field, here including AuthCode and
                ' ResponseWarning by text, the extension data and the handler list, so a copy
                ' matching in all of them is ignored, while one that differs only in attached
                ' handlers still counts as a change and is stored.
                If (Me.CardTransactionResultField.Equals(value) <> true) Then
                    Me.CardTransactionResultField = value
                    Me.RaisePropertyChanged("CardTransactionResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketId() As Integer
            Get
                Return Me.TicketIdField
            End Get
            Set
                ' Integer.Equals is plain value equality, so assigning 0 to a TicketId left at its
                ' default raises nothing.
                If (Me.TicketIdField.Equals(value) <> true) Then
                    Me.TicketIdField = value
                    Me.RaisePropertyChanged("TicketId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As Integer
            Get
                Return Me.TransactionIdField
            End Get
            Set
                If (Me.TransactionIdField.Equals(value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local snapshot of the handler list as in wsCardTransaction, so removing the
            ' last handler mid-call cannot cause a Nothing invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    ''' <summary>
    ''' Carries an authorization outcome as separate fields; the warning text and its presence flag
    ''' are independent, so nothing stops ResponseWarningPresent being True with ResponseWarning
    ''' Nothing, or the reverse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsCardTransactionResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Structure wsCardTransactionResult
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResponseWarningField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResponseWarningPresentField As Boolean
        
        ''' <summary>
        ''' False is both the default and what an omitted element yields, so a message missing this
        ''' element reads the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As Integer
        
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
        Public Property AuthAmount() As Decimal
            Get
                Return Me.AuthAmountField
            End Get
            Set
                If (Me.AuthAmountField.Equals(value) <> true) Then
                    Me.AuthAmountField = value
                    Me.RaisePropertyChanged("AuthAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthCode() As String
            Get
                Return Me.AuthCodeField
            End Get
            Set
                ' Unlike the whole-structure Equals in wsCommitPendingTicketWithCardResult, this
                ' test is by instance, so an equal but distinct string raises the event.
                If (Object.ReferenceEquals(Me.AuthCodeField, value) <> true) Then
                    Me.AuthCodeField = value
                    Me.RaisePropertyChanged("AuthCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ResponseWarning() As String
            Get
                Return Me.ResponseWarningField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResponseWarningField, value) <> true) Then
                    Me.ResponseWarningField = value
                    Me.RaisePropertyChanged("ResponseWarning")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ResponseWarningPresent() As Boolean
            Get
                Return Me.ResponseWarningPresentField
            End Get
            Set
                ' Changing ResponseWarning does not update this flag, and changing this flag does
                ' not touch ResponseWarning; each raises only its own event.
                If (Me.ResponseWarningPresentField.Equals(value) <> true) Then
                    Me.ResponseWarningPresentField = value
                    Me.RaisePropertyChanged("ResponseWarningPresent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As Integer
            Get
                Return Me.TransactionIdField
            End Get
            Set
                ' A TransactionId of 0 from an omitted element is indistinguishable here from a
                ' sent 0.
                If (Me.TransactionIdField.Equals(value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    ''' <summary>
    ''' Bundles a message, a pending id, a TrialResultCode result and two totals; the totals are
    ''' stored as received and nothing here relates TaxTotal to TicketTotal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TrialResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Structure TrialResponse
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PendingIDField As Integer
        
        ''' <summary>
        ''' When the message omits it, this keeps the default value of TrialResultCode.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField As TrialResultCode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxTotalField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketTotalField As Decimal
        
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
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                ' As in the other string setters, the test is by reference, so a fresh string with
                ' the same text counts as a change.
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PendingID() As Integer
            Get
                Return Me.PendingIDField
            End Get
            Set
                If (Me.PendingIDField.Equals(value) <> true) Then
                    Me.PendingIDField = value
                    Me.RaisePropertyChanged("PendingID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Result() As TrialResultCode
            Get
                Return Me.ResultField
            End Get
            Set
                ' Whether a new Result counts as a change is decided by Equals on TrialResultCode,
                ' so a value that compares equal to the stored one is not stored.
                If (Me.ResultField.Equals(value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxTotal() As Decimal
            Get
                Return Me.TaxTotalField
            End Get
            Set
                If (Me.TaxTotalField.Equals(value) <> true) Then
                    Me.TaxTotalField = value
                    Me.RaisePropertyChanged("TaxTotal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketTotal() As Decimal
            Get
                Return Me.TicketTotalField
            End Get
            Set
                ' Decimal comparison ignores scale here too, so 12.50 over a stored 12.5 leaves
                ' the field and the event untouched.
                If (Me.TicketTotalField.Equals(value) <> true) Then
                    Me.TicketTotalField = value
                    Me.RaisePropertyChanged("TicketTotal")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Structure
    
    ''' <summary>
    ''' Unlike the structures above, this is a Class: instances are shared by reference, a variable
    ''' can be Nothing, and handlers attached to an instance fire for changes made through any
    ''' reference to it. Inherits Object is the default base and adds nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsTicketItemVoid", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01"),  _
     System.SerializableAttribute()>  _
    Public Class wsTicketItemVoid
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' DiscountAmount, GrossPrice, NetPrice, Price, Quantity and TaxAmount are stored
        ''' independently; no property derives one from the others, so any consistency among them is
        ''' left to the caller.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GrossPriceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MenuItemIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetPriceField As Decimal
        
        ''' <summary>
        ''' Holds Date.MinValue when the message omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalAddTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PriceField As Decimal
        
        ''' <summary>
        ''' Quantity is Decimal, so fractional amounts such as 0.5 are held exactly rather than
        ''' rounded.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QuantityField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TicketItemIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VoidReasonIdField As Integer
        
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
        Public Property DiscountAmount() As Decimal
            Get
                Return Me.DiscountAmountField
            End Get
            Set
                If (Me.DiscountAmountField.Equals(value) <> true) Then
                    Me.DiscountAmountField = value
                    Me.RaisePropertyChanged("DiscountAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeId() As Integer
            Get
                Return Me.EmployeeIdField
            End Get
            Set
                If (Me.EmployeeIdField.Equals(value) <> true) Then
                    Me.EmployeeIdField = value
                    Me.RaisePropertyChanged("EmployeeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GrossPrice() As Decimal
            Get
                Return Me.GrossPriceField
            End Get
            Set
                If (Me.GrossPriceField.Equals(value) <> true) Then
                    Me.GrossPriceField = value
                    Me.RaisePropertyChanged("GrossPrice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemName() As String
            Get
                Return Me.ItemNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ItemNameField, value) <> true) Then
                    Me.ItemNameField = value
                    Me.RaisePropertyChanged("ItemName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MenuItemId() As Integer
            Get
                Return Me.MenuItemIdField
            End Get
            Set
                If (Me.MenuItemIdField.Equals(value) <> true) Then
                    Me.MenuItemIdField = value
                    Me.RaisePropertyChanged("MenuItemId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetPrice() As Decimal
            Get
                Return Me.NetPriceField
            End Get
            Set
                If (Me.NetPriceField.Equals(value) <> true) Then
                    Me.NetPriceField = value
                    Me.RaisePropertyChanged("NetPrice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginalAddTime() As Date
            Get
                Return Me.OriginalAddTimeField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind: replacing a Local time with a
                ' Utc time of the same ticks counts as equal, so the stored Kind stays as it was
                ' and no event is raised.
                If (Me.OriginalAddTimeField.Equals(value) <> true) Then
                    Me.OriginalAddTimeField = value
                    Me.RaisePropertyChanged("OriginalAddTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return Me.PriceField
            End Get
            Set
                If (Me.PriceField.Equals(value) <> true) Then
                    Me.PriceField = value
                    Me.RaisePropertyChanged("Price")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set
                ' With 2 stored, assigning 2.0 counts as equal under Decimal.Equals, so nothing
                ' changes and no event fires.
                If (Me.QuantityField.Equals(value) <> true) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxAmount() As Decimal
            Get
                Return Me.TaxAmountField
            End Get
            Set
                If (Me.TaxAmountField.Equals(value) <> true) Then
                    Me.TaxAmountField = value
                    Me.RaisePropertyChanged("TaxAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketId() As Integer
            Get
                Return Me.TicketIdField
            End Get
            Set
                If (Me.TicketIdField.Equals(value) <> true) Then
                    Me.TicketIdField = value
                    Me.RaisePropertyChanged("TicketId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TicketItemId() As Integer
            Get
                Return Me.TicketItemIdField
            End Get
            Set
                If (Me.TicketItemIdField.Equals(value) <> true) Then
                    Me.TicketItemIdField = value
                    Me.RaisePropertyChanged("TicketItemId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VoidReasonId() As Integer
            Get
                Return Me.VoidReasonIdField
            End Get
            Set
                ' Integer ids here and above are not checked against any list; 0 results both from
                ' omission and from an explicit value.
                If (Me.VoidReasonIdField.Equals(value) <> true) Then
                    Me.VoidReasonIdField = value
                    Me.RaisePropertyChanged("VoidReasonId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In a class the hidden PropertyChangedEvent field belongs to the one instance, so
        ''' handlers stay attached however many references share it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected here, unlike the Public version in the structures, so only this class and
        ''' classes derived from it can raise the event; the sender is this instance itself rather
        ''' than a copy.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' An exception thrown by a handler propagates out of the property setter after the
                ' field has already been written, so the new value stays stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
