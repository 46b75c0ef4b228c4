' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' Printers are text files: each printer N is printer<N>.txt in the printer folder, and every
' guest check or receipt printed on it is appended there.
Imports System.Globalization
Imports System.IO
Imports System.Text

Public Class Printers
    Private ReadOnly Folder As String
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public Sub New(ByVal folder As String)
        Me.Folder = folder
    End Sub

    Public Function PathOf(ByVal printerID As Integer) As String
        Return Path.Combine(Folder, "printer" & printerID.ToString(Inv) & ".txt")
    End Function

    Public Sub PrintGuestCheck(ByVal printerID As Integer, ByVal t As BrainTicket, ByVal data As BrainData)
        Dim sb As New StringBuilder()
        sb.AppendLine("==================== GUEST CHECK ====================")
        AppendHeader(sb, t, data)
        For Each seat In t.Seats()
            sb.AppendLine("Seat " & seat.ToString(Inv))
            For Each item In t.Items.Where(Function(i) i.Seat = seat)
                Dim qty As String = item.Quantity.ToString("0.###", Inv)
                Dim hold As String = If(item.Held, " (held)", "")
                sb.AppendLine(Line("  " & qty & " x " & item.Name & hold, item.LineTotal()))
                AppendChoices(sb, item.Categories, "      + ")
                If Not String.IsNullOrEmpty(item.SpecialRequest) Then sb.AppendLine("      * " & item.SpecialRequest)
            Next
        Next
        sb.AppendLine(New String("-"c, 53))
        sb.AppendLine(Line("Subtotal", t.Subtotal()))
        sb.AppendLine(Line("Tax " & (data.TaxRate * 100D).ToString("0.###", Inv) & "%", t.Tax(data.TaxRate)))
        sb.AppendLine(Line("Total", t.Total(data.TaxRate)))
        For Each p In t.Payments
            sb.AppendLine(Line(PaymentLabel(p), p.Amount))
            If p.Tip <> 0D Then sb.AppendLine(Line("  Tip", p.Tip))
        Next
        Dim due As Decimal = t.AmountDue(data.TaxRate)
        sb.AppendLine(Line(If(due < 0D, "Change", "Amount due"), Math.Abs(due)))
        Append(printerID, sb.ToString())
    End Sub

    Public Sub PrintReceipt(ByVal printerID As Integer, ByVal p As BrainPayment, ByVal data As BrainData)
        Dim sb As New StringBuilder()
        sb.AppendLine("====================== RECEIPT ======================")
        AppendHeader(sb, p.Ticket, data)
        sb.AppendLine("Transaction " & p.ID.ToString(Inv) & "  " & p.Time.ToString("yyyy-MM-dd HH:mm:ss", Inv))
        sb.AppendLine(PaymentLabel(p))
        If p.IsCard Then sb.AppendLine("Card ************" & p.CardLast4 & "  Auth " & p.AuthCode)
        If Not String.IsNullOrEmpty(p.RefNumber) Then sb.AppendLine("Ref " & p.RefNumber)
        sb.AppendLine(Line("Ticket total", p.Ticket.Total(data.TaxRate)))
        sb.AppendLine(Line("Amount", p.Amount))
        If p.IsPreAuth Then
            sb.AppendLine("Tip      ____________")
            sb.AppendLine("Total    ____________")
            sb.AppendLine("Signature ___________________________")
        Else
            sb.AppendLine(Line("Tip", p.Tip))
            sb.AppendLine(Line("Total", p.Amount + p.Tip))
        End If
        Append(printerID, sb.ToString())
    End Sub

    Private Shared Sub AppendHeader(ByVal sb As StringBuilder, ByVal t As BrainTicket, ByVal data As BrainData)
        Dim owner As BrainUser = data.FindUser(t.OwnerID)
        sb.AppendLine("Ticket " & t.ID.ToString(Inv) & "   Table " & t.TableName & "   Server " & If(owner Is Nothing, t.OwnerID.ToString(Inv), owner.FullName))
        sb.AppendLine("Opened " & t.CreateTime.ToString("yyyy-MM-dd HH:mm:ss", Inv) & "   Printed " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss", Inv))
    End Sub

    Private Shared Sub AppendChoices(ByVal sb As StringBuilder, ByVal cats As List(Of BrainTicketChoiceCategory), ByVal indent As String)
        For Each cat In cats
            For Each c In cat.Choices
                sb.AppendLine(Line(indent & c.Name, c.Price))
                AppendChoices(sb, c.Categories, "  " & indent)
            Next
        Next
    End Sub

    Private Shared Function PaymentLabel(ByVal p As BrainPayment) As String
        If p.IsPreAuth Then Return "Card pre-authorisation"
        If p.IsCard Then Return "Card sale"
        Return p.TenderType
    End Function

    Private Shared Function Line(ByVal label As String, ByVal amount As Decimal) As String
        Return label.PadRight(43) & amount.ToString("0.00", Inv).PadLeft(10)
    End Function

    Private Sub Append(ByVal printerID As Integer, ByVal text As String)
        Directory.CreateDirectory(Folder)
        File.AppendAllText(PathOf(printerID), text & Environment.NewLine, New UTF8Encoding(False))
    End Sub
End Class
