' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' The in-memory state: pending tickets, tickets with their items, and payments. Every figure
' of a ticket is computed here from its items and payments.

''' <summary>A choice made on a ticket item, with the categories chosen under it.</summary>
Public Class BrainTicketChoice
    Public ID As Integer
    Public Name As String
    Public Price As Decimal
    Public Categories As New List(Of BrainTicketChoiceCategory)

    ''' <summary>This choice's price plus the prices of every choice under it.</summary>
    Public Function TotalPrice() As Decimal
        Return Price + Categories.Sum(Function(cat) cat.TotalPrice())
    End Function
End Class

Public Class BrainTicketChoiceCategory
    Public ID As Integer
    Public Name As String
    Public Choices As New List(Of BrainTicketChoice)

    Public Function TotalPrice() As Decimal
        Return Choices.Sum(Function(c) c.TotalPrice())
    End Function
End Class

Public Class BrainTicketItem
    ''' <summary>The item's number on its ticket (TIID), from 1 up.</summary>
    Public TIID As Integer
    Public MenuItemID As Integer
    Public Name As String
    ''' <summary>The menu price of one, without choices.</summary>
    Public Price As Decimal
    Public Quantity As Decimal
    Public Seat As Integer
    Public Held As Boolean
    Public CourseGroupID As Integer
    Public CourseID As Integer
    Public SpecialRequest As String
    Public Categories As New List(Of BrainTicketChoiceCategory)

    ''' <summary>The price of one with all its choices.</summary>
    Public Function UnitPrice() As Decimal
        Return Price + Categories.Sum(Function(cat) cat.TotalPrice())
    End Function

    Public Function LineTotal() As Decimal
        Return Money(UnitPrice() * Quantity)
    End Function
End Class

Public Class BrainPending
    Public ID As Integer
    Public UserID As Integer
    Public TableName As String
    Public SectionID As Integer
    Public Items As New List(Of BrainTicketItem)
End Class

Public Class BrainPayment
    ''' <summary>The transaction ID: the same number names the payment on its ticket.</summary>
    Public ID As Integer
    Public Ticket As BrainTicket
    Public UserID As Integer
    Public TenderType As String
    Public TenderTypeID As Integer
    Public RefNumber As String
    Public Amount As Decimal
    Public Tip As Decimal
    Public Time As Date
    Public IsCard As Boolean
    ''' <summary>A card pre-authorisation not yet completed by FinalizeTipCard.</summary>
    Public IsPreAuth As Boolean
    Public CardLast4 As String
    Public AuthCode As String
End Class

Public Class BrainTicket
    Public ID As Integer
    Public OwnerID As Integer
    Public LastUserID As Integer
    Public TableName As String
    Public SectionID As Integer
    Public CreateTime As Date
    Public CloseTime As Date
    Public IsClosed As Boolean
    Public Items As New List(Of BrainTicketItem)
    Public Payments As New List(Of BrainPayment)
    Private NextTIID As Integer = 1

    Public Sub AddItem(ByVal item As BrainTicketItem)
        item.TIID = NextTIID
        NextTIID += 1
        Items.Add(item)
    End Sub

    Public Function FindItem(ByVal tiid As Integer) As BrainTicketItem
        Return Items.FirstOrDefault(Function(i) i.TIID = tiid)
    End Function

    Public Function Subtotal() As Decimal
        Dim sum As Decimal = 0D
        For Each i In Items
            sum += i.LineTotal()
        Next
        Return sum
    End Function

    Public Function Tax(ByVal rate As Decimal) As Decimal
        Return Money(Subtotal() * rate)
    End Function

    Public Function Total(ByVal rate As Decimal) As Decimal
        Return Subtotal() + Tax(rate)
    End Function

    ''' <summary>Settled payments (cash, other tenders, card sales), without tips.</summary>
    Public Function PaymentTotal() As Decimal
        Return Payments.Where(Function(p) Not p.IsPreAuth).Sum(Function(p) p.Amount)
    End Function

    ''' <summary>Card pre-authorisations not yet completed.</summary>
    Public Function PreauthTotal() As Decimal
        Return Payments.Where(Function(p) p.IsPreAuth).Sum(Function(p) p.Amount)
    End Function

    Public Function TipTotal() As Decimal
        Return Payments.Sum(Function(p) p.Tip)
    End Function

    ''' <summary>What is still owed; negative when more was tendered (change due).</summary>
    Public Function AmountDue(ByVal rate As Decimal) As Decimal
        Return Total(rate) - PaymentTotal() - PreauthTotal()
    End Function

    ''' <summary>The seat numbers in use, in order.</summary>
    Public Function Seats() As List(Of Integer)
        Return Items.Select(Function(i) i.Seat).Distinct().OrderBy(Function(s) s).ToList()
    End Function
End Class

Public Module MoneyMath
    ''' <summary>Rounds to cents, halves away from zero.</summary>
    Public Function Money(ByVal value As Decimal) As Decimal
        Return Math.Round(value, 2, MidpointRounding.AwayFromZero)
    End Function
End Module
