Option Strict On

Namespace VC
    ''' <summary>
    ''' Nothing here checks that Index matches a position in any list or that Ids are unique across
    ''' covers.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Dalbelio")> _
    Public Class Cover
        Inherits DataObject

        ''' <summary>
        ''' Backs Id. Id's setter compares by reference, so a different String instance with the
        ''' same text still replaces this field and raises "Id".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IdField As String

        ''' <summary>
        ''' Backs Index. No range is enforced: a negative value is stored as given, and a missing
        ''' element leaves 0, which reads the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IndexField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SelectedField As Boolean

        ''' <summary>
        ''' TicketItems is Nothing if the element is missing. Adding or removing items in place
        ''' raises no notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TicketItemsField As MenuItemCollection

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Id() As String
            Get
                Return Me.IdField
            End Get
            Set(value As String)
                ' Assigning Nothing while the field already holds Nothing makes ReferenceEquals
                ' return True, so nothing is stored or raised; clearing a held Id to Nothing does
                ' raise "Id".
                If (Object.ReferenceEquals(Me.IdField, value) <> True) Then
                    Me.IdField = value
                    ' Each setter passes its own property name as a string literal, so renaming a
                    ' property also means changing the literal it raises.
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Index() As Integer
            Get
                Return Me.IndexField
            End Get
            Set(value As Integer)
                ' Value comparison: setting Index from 2 to 2 does nothing, while setting it from
                ' 2 to 5 stores 5 and raises "Index" once.
                If (Me.IndexField.Equals(value) <> True) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property

        ''' <summary>
        ''' If the element is missing, Selected reads False, the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Selected() As Boolean
            Get
                Return Me.SelectedField
            End Get
            Set(value As Boolean)
                If (Me.SelectedField.Equals(value) <> True) Then
                    Me.SelectedField = value
                    Me.RaisePropertyChanged("Selected")
                End If
            End Set
        End Property

        ''' <summary>
        ''' As a data member, this property rather than TicketItemsField is what the data contract
        ''' serializer reads and writes, and a Nothing value is written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property TicketItems() As MenuItemCollection
            Get
                Return Me.TicketItemsField
            End Get
            Set(value As MenuItemCollection)
                If (Object.ReferenceEquals(Me.TicketItemsField, value) <> True) Then
                    Me.TicketItemsField = value
                    Me.RaisePropertyChanged("TicketItems")
                End If
            End Set
        End Property
    End Class
End Namespace
