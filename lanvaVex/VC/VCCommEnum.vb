' Enumerations exchanged as data contracts, such as ticket status, card type and cash-drawer
' transaction type. DataContract gives each enum its wire name and namespace. EnumMember on every
' value makes DataContractSerializer write the member name, not the number. Compatibility
' therefore rests on member names and contract names, while the numbers matter only to code that
' casts or compares integers. Option Strict On blocks implicit narrowing, so an integer must be
' cast explicitly to one of these types.
Option Strict On
Option Explicit On


Namespace VC
    
    '''<summary>
    '''Type of ticket status.
    '''  Created /Seated /Ordered /Finished /PartiallyPaid /FullyPaid /Closed /NoTicket
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CalculatedTicketStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum CalculatedTicketStatus
        
        ''' <summary>
        ''' Created is 0, so a CalculatedTicketStatus field that was never assigned reads as
        ''' Created, not NoTicket.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Created = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Seated = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ordered = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Finished = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PartiallyPaid = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FullyPaid = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Closed = 6
        
        ''' <summary>
        ''' NoTicket is 7, after Closed. Any integer outside 0 to 7 cast into this type throws when
        ''' serialized, because only members marked with EnumMember may be written.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NoTicket = 7
    End Enum
    
    ''' <summary>
    ''' The VB name CardCardType differs from the contract name Card.CardType. Serialization uses
    ''' the Name in the attribute, so renaming the enum only affects local code, but changing that
    ''' Name stops it matching the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Card.CardType", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum CardCardType
        
        ''' <summary>
        ''' Unknown is 0, the value an unset card type field holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MasterCard = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VISA = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        JCB = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Diners = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EnRoute = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Amex = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        CarteBlanche = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Discover = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Interac = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Other = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Debit = 11
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CashDrawerTransType", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum CashDrawerTransType
        
        ''' <summary>
        ''' NOTSET is 0, so an unassigned drawer transaction type serializes as NOTSET rather than
        ''' failing.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NOTSET = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NoSale = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        CashIn = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        CashOut = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DrawerRemove = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DrawerCount = 5
    End Enum
    
    '''<summary>
    '''Type of the constraint.
    '''  LengthRange /Numeric /ValueRange /GreaterOrEqualValue /DateTimeValue /Required
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ConstraintType", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum ConstraintType
        
        ''' <summary>
        ''' LengthRange is 0 and so is the default; a constraint whose type was never set reads as a
        ''' length range.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LengthRange = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Numeric = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValueRange = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        GreaterOrEqualValue = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DateTimeValue = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Required = 5
    End Enum
    
    ''' <summary>
    ''' Only two levels exist, None (0, the default) and All (1), so no partial level can be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomerInfoLevel", [Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")>  _
    Public Enum CustomerInfoLevel
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        All = 1
    End Enum
    
End Namespace
