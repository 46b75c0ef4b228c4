Option Strict Off
Option Explicit On


Namespace VC
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsTax", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")>  _
Public Structure wsTax
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ActiveField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AppliesAllField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AppliesGratuityField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FlatFeeAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HideWhenAllLiquorField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IDField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private InclusiveField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsFloridaTaxField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LevelField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NonLiquorField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PerPersonThresholdField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PerPersonThresholdAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PercentField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RCThresholdField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RCThresholdAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RateNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReasonField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RemovedAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RoundingTypeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TotalAmountField As Decimal

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UsesFlatFeeField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private addInDataField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private isProratedInstanceField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private isTicketlevelField As Boolean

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

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AppliesAll() As Boolean
        Get
            Return Me.AppliesAllField
        End Get
        Set
            If (Me.AppliesAllField.Equals(value) <> true) Then
                Me.AppliesAllField = value
                Me.RaisePropertyChanged("AppliesAll")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AppliesGratuity() As Boolean
        Get
            Return Me.AppliesGratuityField
        End Get
        Set
            If (Me.AppliesGratuityField.Equals(value) <> true) Then
                Me.AppliesGratuityField = value
                Me.RaisePropertyChanged("AppliesGratuity")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FlatFeeAmount() As Decimal
        Get
            Return Me.FlatFeeAmountField
        End Get
        Set
            If (Me.FlatFeeAmountField.Equals(value) <> true) Then
                Me.FlatFeeAmountField = value
                Me.RaisePropertyChanged("FlatFeeAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HideWhenAllLiquor() As Boolean
        Get
            Return Me.HideWhenAllLiquorField
        End Get
        Set
            If (Me.HideWhenAllLiquorField.Equals(value) <> true) Then
                Me.HideWhenAllLiquorField = value
                Me.RaisePropertyChanged("HideWhenAllLiquor")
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
    Public Property Inclusive() As Boolean
        Get
            Return Me.InclusiveField
        End Get
        Set
            If (Me.InclusiveField.Equals(value) <> true) Then
                Me.InclusiveField = value
                Me.RaisePropertyChanged("Inclusive")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsFloridaTax() As Boolean
        Get
            Return Me.IsFloridaTaxField
        End Get
        Set
            If (Me.IsFloridaTaxField.Equals(value) <> true) Then
                Me.IsFloridaTaxField = value
                Me.RaisePropertyChanged("IsFloridaTax")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Level() As Integer
        Get
            Return Me.LevelField
        End Get
        Set
            If (Me.LevelField.Equals(value) <> true) Then
                Me.LevelField = value
                Me.RaisePropertyChanged("Level")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NonLiquor() As Boolean
        Get
            Return Me.NonLiquorField
        End Get
        Set
            If (Me.NonLiquorField.Equals(value) <> true) Then
                Me.NonLiquorField = value
                Me.RaisePropertyChanged("NonLiquor")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PerPersonThreshold() As Boolean
        Get
            Return Me.PerPersonThresholdField
        End Get
        Set
            If (Me.PerPersonThresholdField.Equals(value) <> true) Then
                Me.PerPersonThresholdField = value
                Me.RaisePropertyChanged("PerPersonThreshold")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PerPersonThresholdAmount() As Decimal
        Get
            Return Me.PerPersonThresholdAmountField
        End Get
        Set
            If (Me.PerPersonThresholdAmountField.Equals(value) <> true) Then
                Me.PerPersonThresholdAmountField = value
                Me.RaisePropertyChanged("PerPersonThresholdAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Percent() As Decimal
        Get
            Return Me.PercentField
        End Get
        Set
            If (Me.PercentField.Equals(value) <> true) Then
                Me.PercentField = value
                Me.RaisePropertyChanged("Percent")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RCThreshold() As Boolean
        Get
            Return Me.RCThresholdField
        End Get
        Set
            If (Me.RCThresholdField.Equals(value) <> true) Then
                Me.RCThresholdField = value
                Me.RaisePropertyChanged("RCThreshold")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RCThresholdAmount() As Decimal
        Get
            Return Me.RCThresholdAmountField
        End Get
        Set
            If (Me.RCThresholdAmountField.Equals(value) <> true) Then
                Me.RCThresholdAmountField = value
                Me.RaisePropertyChanged("RCThresholdAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RateName() As String
        Get
            Return Me.RateNameField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RateNameField, value) <> true) Then
                Me.RateNameField = value
                Me.RaisePropertyChanged("RateName")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Reason() As String
        Get
            Return Me.ReasonField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ReasonField, value) <> true) Then
                Me.ReasonField = value
                Me.RaisePropertyChanged("Reason")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RemovedAmount() As Decimal
        Get
            Return Me.RemovedAmountField
        End Get
        Set
            If (Me.RemovedAmountField.Equals(value) <> true) Then
                Me.RemovedAmountField = value
                Me.RaisePropertyChanged("RemovedAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RoundingType() As String
        Get
            Return Me.RoundingTypeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RoundingTypeField, value) <> true) Then
                Me.RoundingTypeField = value
                Me.RaisePropertyChanged("RoundingType")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TotalAmount() As Decimal
        Get
            Return Me.TotalAmountField
        End Get
        Set
            If (Me.TotalAmountField.Equals(value) <> true) Then
                Me.TotalAmountField = value
                Me.RaisePropertyChanged("TotalAmount")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UsesFlatFee() As Boolean
        Get
            Return Me.UsesFlatFeeField
        End Get
        Set
            If (Me.UsesFlatFeeField.Equals(value) <> true) Then
                Me.UsesFlatFeeField = value
                Me.RaisePropertyChanged("UsesFlatFee")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property addInData() As String
        Get
            Return Me.addInDataField
        End Get
        Set
            If (Object.ReferenceEquals(Me.addInDataField, value) <> true) Then
                Me.addInDataField = value
                Me.RaisePropertyChanged("addInData")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property isProratedInstance() As Boolean
        Get
            Return Me.isProratedInstanceField
        End Get
        Set
            If (Me.isProratedInstanceField.Equals(value) <> true) Then
                Me.isProratedInstanceField = value
                Me.RaisePropertyChanged("isProratedInstance")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property isTicketlevel() As Boolean
        Get
            Return Me.isTicketlevelField
        End Get
        Set
            If (Me.isTicketlevelField.Equals(value) <> true) Then
                Me.isTicketlevelField = value
                Me.RaisePropertyChanged("isTicketlevel")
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
End Namespace
