Option Strict On

Imports System
Imports System.Runtime.Serialization

Namespace VC

    ''' <summary>
    ''' Contract named DataProviderDescription; it declares no DataMember fields of its own, so its
    ''' serialized content is whatever DataObject contributes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DataProviderDescription", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class DataProviderDescription
        Inherits DataObject
    End Class

    ''' <summary>
    ''' SqlParameterTarget contract on DataObject; with no members here, two instances can differ on
    ''' the wire only through inherited data.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="SqlParameterTarget", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class SqlParameterTarget
        Inherits DataObject
    End Class

    ''' <summary>
    ''' Base contract for the property classes; DwProperty extends it, so code holding a
    ''' DwPropertyBase reference may in fact hold a DwProperty.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DwPropertyBase", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class DwPropertyBase
        Inherits DataObject
    End Class

    ''' <summary>
    ''' Derives from DwPropertyBase rather than from DataObject directly, so it carries what both of
    ''' those carry and adds nothing itself.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DwProperty", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class DwProperty
        Inherits DwPropertyBase
    End Class

    ''' <summary>
    ''' FinancialTenderType contract on DataObject; its wire name comes from the Name argument, so
    ''' it does not change if the class is renamed.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="FinancialTenderType", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class FinancialTenderType
        Inherits DataObject
    End Class

    ''' <summary>
    ''' RestaurantInfo contract; like the other DataObject subclasses it is also marked
    ''' Serializable, so both serializer families accept it.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="RestaurantInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class RestaurantInfo
        Inherits DataObject
    End Class

    ''' <summary>
    ''' Unlike the classes above, DOLOChoice derives only from Object and sits in a separate
    ''' versioned contract namespace, so on the wire it is distinct from contracts in the plain
    ''' namespace.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DOLOChoice", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class DOLOChoice
    End Class

    ''' <summary>
    ''' DOLOItem shares that versioned namespace; having no members, it serializes as an empty
    ''' element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DOLOItem", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class DOLOItem
    End Class

    ''' <summary>
    ''' DOLOScreenCategory, another contract with no members in the versioned namespace; an instance
    ''' carries no data beyond its presence.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="DOLOScreenCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class DOLOScreenCategory
    End Class

    ''' <summary>
    ''' wsDwProperty has no inheritance link to DwProperty or DwPropertyBase, and the two sit in
    ''' different namespaces, so a DwProperty cannot be passed where a wsDwProperty is expected.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsDwProperty", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class wsDwProperty
    End Class

    ''' <summary>
    ''' wsDwPropertySubcategory is an empty contract in the versioned namespace.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsDwPropertySubcategory", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class wsDwPropertySubcategory
    End Class

    ''' <summary>
    ''' wsDatabaseConnectionInfo declares no fields, so serializing it sends no connection details.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsDatabaseConnectionInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class wsDatabaseConnectionInfo
    End Class

    ''' <summary>
    ''' wsPrintJob contract with no members, in the versioned namespace.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsPrintJob", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio.API.v01")> _
    Public Class wsPrintJob
    End Class

    ''' <summary>
    ''' Enum contract; the data-contract serializer writes enum values by member name, and only
    ''' members marked EnumMember belong to the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptItemSort", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Enum ReceiptItemSort As Integer
        ''' <summary>
        ''' None is the only contract member and 0 is the default of any unset field, so an
        ''' uninitialised value serializes as None; any other integer cast to this type cannot be
        ''' serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        None = 0
    End Enum

    ''' <summary>
    ''' Same single-member shape as ReceiptItemSort, under the contract name SectionNameBehavior.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="SectionNameBehavior", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Enum SectionNameBehavior As Integer
        ''' <summary>
        ''' Written on the wire as the text None; a field left at its default holds this value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        None = 0
    End Enum

    ''' <summary>
    ''' Integer-backed like the others, so code can treat a value as a plain number while the wire
    ''' carries the member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionFailureReason", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Enum TransactionFailureReason As Integer
        ''' <summary>
        ''' With only None defined, a received value other than None makes deserialization fail
        ''' instead of arriving as a number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        None = 0
    End Enum
End Namespace
