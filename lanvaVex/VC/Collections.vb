Option Strict On

Imports System
Imports System.Collections.Generic
Imports System.Runtime.Serialization

Namespace VC

    ''' <summary>
    ''' A list of Address objects that adds no members, so ordering, duplicates and Nothing entries
    ''' behave exactly as in List(Of Address); the collection contract writes one Address element
    ''' per entry in the shared contract namespace.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Address")> _
    Public Class AddressCollection
        Inherits System.Collections.Generic.List(Of Address)
    End Class

    ''' <summary>
    ''' Holds AreaSet objects; the serializer writes one AreaSet element per entry in list order, so
    ''' the receiver rebuilds the same sequence the sender built.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="AreaSet")> _
    Public Class AreaSetCollection
        Inherits System.Collections.Generic.List(Of AreaSet)
    End Class

    ''' <summary>
    ''' Sequence of CashDrawerTransaction entries; adding, removing or sorting all go through the
    ''' base List, and the serializer writes whatever order is left when the message is sent.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="CashDrawerTransaction")> _
    Public Class CashDrawerTransactionCollection
        Inherits System.Collections.Generic.List(Of CashDrawerTransaction)
    End Class

    ''' <summary>
    ''' Category list whose items go on the wire as Category elements; the class name can change in
    ''' code, but changing ItemName or the namespace changes the element names the other side must
    ''' match.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Category")> _
    Public Class CategoryCollection
        Inherits System.Collections.Generic.List(Of Category)
    End Class

    ''' <summary>
    ''' CategorySet container; SerializableAttribute lets serializers that honour it handle the
    ''' list, while the collection contract controls the data-contract form.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="CategorySet")> _
    Public Class CategorySetCollection
        Inherits System.Collections.Generic.List(Of CategorySet)
    End Class

    ''' <summary>
    ''' Course list; an empty instance is written as a wrapper with no children, and because List
    ''' accepts Nothing, a null entry is written as a nil element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Course")> _
    Public Class CourseCollection
        Inherits System.Collections.Generic.List(Of Course)
    End Class

    ''' <summary>
    ''' Cover list; it declares no constructor, so the implicit parameterless one is the only way to
    ''' create it, and it starts empty.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Cover")> _
    Public Class CoverCollection
        Inherits System.Collections.Generic.List(Of Cover)
    End Class

    ''' <summary>
    ''' List of DataProviderDescription, the DataObject-derived contract declared with the other
    ''' data contracts; each entry is written under the DataProviderDescription element name.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="DataProviderDescription")> _
    Public Class DataProviderDescriptionCollection
        Inherits System.Collections.Generic.List(Of DataProviderDescription)
    End Class

    ''' <summary>
    ''' DwPropertyBase list; because DwProperty derives from DwPropertyBase, a DwProperty instance
    ''' can also be added here.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="DwPropertyBase")> _
    Public Class DwPropertyBaseCollection
        Inherits System.Collections.Generic.List(Of DwPropertyBase)
    End Class

    ''' <summary>
    ''' Job list with no validation of its own: the same Job reference added twice stays in the list
    ''' twice and is written twice.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Job")> _
    Public Class JobCollection
        Inherits System.Collections.Generic.List(Of Job)
    End Class

    ''' <summary>
    ''' KeyPair list; members such as Find or Contains scan from the first entry, because no index
    ''' is kept beside the inherited storage.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="KeyPair")> _
    Public Class KeyPairCollection
        Inherits System.Collections.Generic.List(Of KeyPair)
    End Class

    ''' <summary>
    ''' LoggableEvent list written as repeated LoggableEvent elements; as a plain List it gives no
    ''' protection against concurrent writers.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="LoggableEvent")> _
    Public Class LoggableEventCollection
        Inherits System.Collections.Generic.List(Of LoggableEvent)
    End Class

    ''' <summary>
    ''' LoggableEventDefinition list; ItemName is fixed here, so renaming the element type in code
    ''' leaves the element name on the wire unchanged.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="LoggableEventDefinition")> _
    Public Class LoggableEventDefinitionCollection
        Inherits System.Collections.Generic.List(Of LoggableEventDefinition)
    End Class

    ''' <summary>
    ''' Membership list; on receipt the list is rebuilt by adding entries one by one, so they arrive
    ''' in the order they were written.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Membership")> _
    Public Class MembershipCollection
        Inherits System.Collections.Generic.List(Of Membership)
    End Class

    ''' <summary>
    ''' Message list written as a sequence of Message elements; Clear, RemoveAll and the other
    ''' editing members all come from the base List unchanged.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Message")> _
    Public Class MessageCollection
        Inherits System.Collections.Generic.List(Of Message)
    End Class

    ''' <summary>
    ''' ParameterValue list; where a member of this type holds Nothing rather than an empty list, it
    ''' is written as a nil element instead of an empty wrapper.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="ParameterValue")> _
    Public Class ParameterValueCollection
        Inherits System.Collections.Generic.List(Of ParameterValue)
    End Class

    ''' <summary>
    ''' Preference list; the serialized form has no separate length field, the count is simply the
    ''' number of Preference elements written.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Preference")> _
    Public Class PreferenceCollection
        Inherits System.Collections.Generic.List(Of Preference)
    End Class

    ''' <summary>
    ''' PrintQueueSettings list; the item name keeps the type name exactly, so each entry is a
    ''' PrintQueueSettings element even when the list holds one.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="PrintQueueSettings")> _
    Public Class PrintQueueSettingsCollection
        Inherits System.Collections.Generic.List(Of PrintQueueSettings)
    End Class

    ''' <summary>
    ''' RelatedColumns list written as RelatedColumns elements; the order on the wire is insertion
    ''' order unless a caller rearranges it with the inherited Sort or Reverse.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="RelatedColumns")> _
    Public Class RelatedColumnsCollection
        Inherits System.Collections.Generic.List(Of RelatedColumns)
    End Class

    ''' <summary>
    ''' RevenueCenter list; Contains, IndexOf and Remove compare with the element type's Equals,
    ''' which is reference identity unless RevenueCenter overrides it.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="RevenueCenter")> _
    Public Class RevenueCenterCollection
        Inherits System.Collections.Generic.List(Of RevenueCenter)
    End Class

    ''' <summary>
    ''' RevenueClass list; ItemName pins the element name, so it does not follow the element type's
    ''' own contract name if that changes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="RevenueClass")> _
    Public Class RevenueClassCollection
        Inherits System.Collections.Generic.List(Of RevenueClass)
    End Class

    ''' <summary>
    ''' Holds SecurityTemplateInstance objects although the class is called
    ''' SecurityInstanceCollection; the item element name follows ItemName, so each entry is written
    ''' as SecurityTemplateInstance.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SecurityTemplateInstance")> _
    Public Class SecurityInstanceCollection
        Inherits System.Collections.Generic.List(Of SecurityTemplateInstance)
    End Class

    ''' <summary>
    ''' Shift list; since it only inherits, an instance can be passed anywhere a List(Of Shift) or
    ''' IList(Of Shift) is expected.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Shift")> _
    Public Class ShiftCollection
        Inherits System.Collections.Generic.List(Of Shift)
    End Class

    ''' <summary>
    ''' SqlDataProviderRelation list; an empty list and a missing one look different on the wire,
    ''' one as an empty wrapper and the other as nil.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SqlDataProviderRelation")> _
    Public Class SqlDataProviderRelationCollection
        Inherits System.Collections.Generic.List(Of SqlDataProviderRelation)
    End Class

    ''' <summary>
    ''' SqlParameterMapping list; Insert and RemoveAt shift every later entry, which changes the
    ''' order in which the mappings are written.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SqlParameterMapping")> _
    Public Class SqlParameterMappingCollection
        Inherits System.Collections.Generic.List(Of SqlParameterMapping)
    End Class

    ''' <summary>
    ''' List of SqlParameterTarget, the DataObject-derived contract declared with the other data
    ''' contracts, written under the SqlParameterTarget element name.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SqlParameterTarget")> _
    Public Class SqlParameterTargetCollection
        Inherits System.Collections.Generic.List(Of SqlParameterTarget)
    End Class

    ''' <summary>
    ''' SqlStatement list; nothing here checks indexes, so reading outside 0 to Count - 1 throws
    ''' ArgumentOutOfRangeException from the base List.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SqlStatement")> _
    Public Class SqlStatementCollection
        Inherits System.Collections.Generic.List(Of SqlStatement)
    End Class

    ''' <summary>
    ''' SqlStatementParameter list that keeps no state beyond the inherited items and capacity.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="SqlStatementParameter")> _
    Public Class SqlStatementParameterCollection
        Inherits System.Collections.Generic.List(Of SqlStatementParameter)
    End Class

    ''' <summary>
    ''' Surcharge list; it is marked both Serializable and as a collection contract, so serializers
    ''' that honour either attribute can handle it.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Surcharge")> _
    Public Class SurchargeCollection
        Inherits System.Collections.Generic.List(Of Surcharge)
    End Class

    ''' <summary>
    ''' TableArea list whose entries are TableArea elements, kept apart from TableCollection, whose
    ''' entries use the Table element name.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="TableArea")> _
    Public Class TableAreaCollection
        Inherits System.Collections.Generic.List(Of TableArea)
    End Class

    ''' <summary>
    ''' Table list written as Table elements; it differs from the TableArea list only in element
    ''' type and ItemName.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Table")> _
    Public Class TableCollection
        Inherits System.Collections.Generic.List(Of Table)
    End Class

    ''' <summary>
    ''' TaxTableEntry list; enumerating it, whether with For Each or LINQ, yields entries in stored
    ''' order, which is also the order the serializer writes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="TaxTableEntry")> _
    Public Class TaxTableEntryCollection
        Inherits System.Collections.Generic.List(Of TaxTableEntry)
    End Class

    ''' <summary>
    ''' TenderType list; changing it while a For Each is running over it makes the inherited
    ''' enumerator throw InvalidOperationException.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="TenderType")> _
    Public Class TenderTypeCollection
        Inherits System.Collections.Generic.List(Of TenderType)
    End Class

    ''' <summary>
    ''' Ticket list; only the implicit parameterless constructor exists, so callers who know the
    ''' size in advance must set Capacity through the inherited member.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="Ticket")> _
    Public Class TicketCollection
        Inherits System.Collections.Generic.List(Of Ticket)
    End Class

    ''' <summary>
    ''' TicketStatus list written as TicketStatus elements; nothing limits it to one entry per
    ''' status value.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="TicketStatus")> _
    Public Class TicketStatusCollection
        Inherits System.Collections.Generic.List(Of TicketStatus)
    End Class

    ''' <summary>
    ''' User list; like every collection here it adds no behaviour, so all list semantics come from
    ''' List(Of User).
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio", ItemName:="User")> _
    Public Class UserCollection
        Inherits System.Collections.Generic.List(Of User)
    End Class
End Namespace
