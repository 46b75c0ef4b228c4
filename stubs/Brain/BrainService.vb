' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' The operations lanvaVex calls. Every answer is computed from the request, the fixed data
' (BrainData.xml) and the in-memory tickets and payments. One instance serves every call.
Imports System.ServiceModel
Imports lanvaVex.VC

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class BrainService
    Implements IBrain

    Private ReadOnly Data As BrainData
    Private ReadOnly Cards As CardReader
    Private ReadOnly Printer As Printers
    Private ReadOnly Gate As New Object()

    Private ReadOnly Pending As New Dictionary(Of Integer, BrainPending)
    Private ReadOnly Tickets As New Dictionary(Of Integer, BrainTicket)
    Private ReadOnly Transactions As New Dictionary(Of Integer, BrainPayment)
    Private NextPendingID As Integer = 1
    Private NextTicketID As Integer = 1001
    Private NextTransactionID As Integer = 1

    Public Sub New(ByVal data As BrainData, ByVal printer As Printers)
        Me.Data = data
        Me.Printer = printer
        Me.Cards = New CardReader()
    End Sub

#Region "Schema, users, tables, fresh sheet"

    Public Function GetSchema(ByVal request As GetSchemaRequest) As GetSchemaResponse Implements IBrain.GetSchema
        Return New GetSchemaResponse(Data.Schema)
    End Function

    Public Function GetVersion(ByVal request As GetVersionRequest) As GetVersionResponse Implements IBrain.GetVersion
        Return New GetVersionResponse(Data.Version)
    End Function

    Public Function GetAllUsers(ByVal request As GetAllUsersRequest) As GetAllUsersResponse Implements IBrain.GetAllUsers
        SyncLock Gate
            Dim users As New UserCollection()
            For Each u In Data.Users
                users.Add(ToUser(u))
            Next
            Return New GetAllUsersResponse(users)
        End SyncLock
    End Function

    Public Function GetEmployeesClockedIn(ByVal request As GetEmployeesClockedInRequest) As GetEmployeesClockedInResponse Implements IBrain.GetEmployeesClockedIn
        SyncLock Gate
            Dim users As New UserCollection()
            For Each u In Data.Users.Where(Function(x) x.ClockedIn)
                users.Add(ToUser(u))
            Next
            Return New GetEmployeesClockedInResponse(users)
        End SyncLock
    End Function

    Public Function GetJobIDForUser(ByVal request As GetJobIDForUserRequest) As GetJobIDForUserResponse Implements IBrain.GetJobIDForUser
        SyncLock Gate
            Dim u As BrainUser = Data.FindUser(request.iUserID)
            Return New GetJobIDForUserResponse(If(u Is Nothing, -1, u.JobID))
        End SyncLock
    End Function

    Public Function GetTables(ByVal request As GetTablesRequest) As GetTablesResponse Implements IBrain.GetTables
        SyncLock Gate
            Dim tables As New TableCollection()
            For Each t In Data.Tables
                If request.activeOnly AndAlso Not t.Active Then Continue For
                Dim table As New Table()
                table.ID = t.ID.ToString()
                table.TableName = t.TableName
                table.areaID = t.AreaID.ToString()
                table.Active = t.Active
                table.Ordinal = t.ID
                Dim name As String = t.TableName
                table.IsOccupied = Tickets.Values.Any(Function(k) Not k.IsClosed AndAlso k.TableName = name)
                tables.Add(table)
            Next
            Return New GetTablesResponse(tables)
        End SyncLock
    End Function

    ''' <summary>
    ''' The menu items on the fresh sheet, each with its count left as Quantity. bValue True
    ''' includes the sold-out ones (count 0); False gives only those still available.
    ''' </summary>
    Public Function GetFreshSheet(ByVal request As GetFreshSheetRequest) As GetFreshSheetResponse Implements IBrain.GetFreshSheet
        SyncLock Gate
            Dim items As New List(Of MenuItem)
            For Each m In Data.MenuItems.Where(Function(x) x.OnFreshSheet)
                If Not request.bValue AndAlso m.FreshCount <= 0D Then Continue For
                Dim mi As MenuItem = NewMenuItem(m.ID, m.Name, m.Price)
                mi.Quantity = m.FreshCount
                items.Add(mi)
            Next
            Return New GetFreshSheetResponse(items.ToArray())
        End SyncLock
    End Function

#End Region

#Region "Ordering"

    Public Function TrialCommit(ByVal request As TrialCommitRequest) As TrialCommitResponse Implements IBrain.TrialCommit
        SyncLock Gate
            Dim answer As New TrialResponse()
            Dim trial As wsTrialTicket = request.theTrial
            Dim code As TrialResultCode = TrialResultCode.OK
            Dim message As String = ""
            Dim items As List(Of BrainTicketItem) = Nothing

            Dim user As BrainUser = Data.FindUser(request.userid)
            If trial Is Nothing Then
                code = TrialResultCode.IllegalTicketName
                message = "No ticket was sent"
            ElseIf user Is Nothing OrElse Not user.Active Then
                ' The contract has no code for an unknown user; the message says what is wrong.
                code = TrialResultCode.IllegalTicketName
                message = "User " & request.userid & " is not an active user"
            ElseIf trial.SchemaNumber <> 0 AndAlso trial.SchemaNumber <> Data.Schema Then
                code = TrialResultCode.WrongSchema
                message = "Schema " & trial.SchemaNumber & " does not match the service's schema " & Data.Schema
            ElseIf String.IsNullOrWhiteSpace(trial.TicketName) Then
                code = TrialResultCode.IllegalTicketName
                message = "The ticket has no name"
            Else
                items = BuildItems(trial.MenuItems, code, message)
                If items IsNot Nothing AndAlso items.Count = 0 Then
                    code = TrialResultCode.MenuIDNotFound
                    message = "The ticket has no items"
                    items = Nothing
                End If
                If items IsNot Nothing AndAlso Not FreshSheetHolds(items, message) Then
                    code = TrialResultCode.FreshSheetShortfall
                    items = Nothing
                End If
            End If

            answer.Result = code
            If items Is Nothing Then
                answer.PendingID = 0
                answer.Message = message
                Return New TrialCommitResponse(answer)
            End If

            Dim p As New BrainPending()
            p.ID = NextPendingID
            NextPendingID += 1
            p.UserID = request.userid
            p.TableName = trial.TicketName
            p.SectionID = trial.SectionID
            p.Items = items
            Pending(p.ID) = p

            Dim subtotal As Decimal = items.Sum(Function(i) i.LineTotal())
            answer.PendingID = p.ID
            answer.Message = "OK"
            answer.TaxTotal = Money(subtotal * Data.TaxRate)
            answer.TicketTotal = subtotal + answer.TaxTotal
            Return New TrialCommitResponse(answer)
        End SyncLock
    End Function

    Public Function CommitPendingTicketWithNoTransaction(ByVal request As CommitPendingTicketWithNoTransactionRequest) As CommitPendingTicketWithNoTransactionResponse Implements IBrain.CommitPendingTicketWithNoTransaction
        SyncLock Gate
            Dim p As BrainPending = Nothing
            If Not Pending.TryGetValue(request.pendingID, p) Then
                Throw New FaultException("Pending ticket " & request.pendingID & " not found")
            End If
            Dim message As String = ""
            If Not FreshSheetHolds(p.Items, message) Then Throw New FaultException(message)

            Dim t As New BrainTicket()
            t.ID = NextTicketID
            NextTicketID += 1
            t.OwnerID = p.UserID
            t.LastUserID = p.UserID
            t.TableName = p.TableName
            t.SectionID = p.SectionID
            If t.SectionID < 0 Then
                ' No section sent: take the area of the table of that name, if there is one.
                Dim table As BrainTable = Data.FindTableByName(p.TableName)
                If table IsNot Nothing Then t.SectionID = table.AreaID
            End If
            t.CreateTime = Date.Now
            For Each item In p.Items
                t.AddItem(item)
            Next
            TakeFromFreshSheet(p.Items)
            Tickets(t.ID) = t
            Pending.Remove(p.ID)
            Return New CommitPendingTicketWithNoTransactionResponse(t.ID)
        End SyncLock
    End Function

    Public Function addMultipleToTicket(ByVal request As addMultipleToTicketRequest) As addMultipleToTicketResponse Implements IBrain.addMultipleToTicket
        SyncLock Gate
            Dim t As BrainTicket = OpenTicket(request.ticketId)
            If t Is Nothing Then Return New addMultipleToTicketResponse(Change(TicketChangeResult.TicketNotFound, Nothing, 0))

            Dim code As TrialResultCode = TrialResultCode.OK
            Dim message As String = ""
            Dim items As List(Of BrainTicketItem) = Nothing
            If request.changes IsNot Nothing Then items = BuildItems(request.changes.MenuItems, code, message)
            If items Is Nothing OrElse Not FreshSheetHolds(items, message) Then
                ' The change result has no code for an item off the menu or sold out.
                Return New addMultipleToTicketResponse(Change(TicketChangeResult.TicketItemNotFound, t, 0))
            End If
            For Each item In items
                t.AddItem(item)
            Next
            TakeFromFreshSheet(items)
            t.LastUserID = request.userId
            Return New addMultipleToTicketResponse(Change(TicketChangeResult.Success, t, 0))
        End SyncLock
    End Function

    Public Function ReleaseHeldItems(ByVal request As ReleaseHeldItemsRequest) As ReleaseHeldItemsResponse Implements IBrain.ReleaseHeldItems
        SyncLock Gate
            Dim t As BrainTicket = OpenTicket(request.ticketId)
            If t Is Nothing Then Return New ReleaseHeldItemsResponse(Change(TicketChangeResult.TicketNotFound, Nothing, 0))
            Dim ids() As Integer = If(request.ticketItemIdsToRelease, New Integer() {})
            ' All or nothing: every item named must be on the ticket.
            If ids.Any(Function(id) t.FindItem(id) Is Nothing) Then
                Return New ReleaseHeldItemsResponse(Change(TicketChangeResult.TicketItemNotFound, t, 0))
            End If
            For Each id In ids
                t.FindItem(id).Held = False
            Next
            t.LastUserID = request.userId
            Return New ReleaseHeldItemsResponse(Change(TicketChangeResult.Success, t, 0))
        End SyncLock
    End Function

#End Region

#Region "Reading tickets"

    Public Function getTicket(ByVal request As getTicketRequest) As getTicketResponse Implements IBrain.getTicket
        SyncLock Gate
            Return New getTicketResponse(ToWsTicket(KnownTicket(request.id)))
        End SyncLock
    End Function

    Public Function getTicketContents(ByVal request As getTicketContentsRequest) As getTicketContentsResponse Implements IBrain.getTicketContents
        SyncLock Gate
            Dim t As BrainTicket = KnownTicket(request.lTicketID)
            Dim list As New TicketList()
            list.Tickets = New TicketCollection()
            list.Tickets.Add(ToTicket(t))
            list.UserID = t.OwnerID
            Dim owner As BrainUser = Data.FindUser(t.OwnerID)
            list.JobID = If(owner Is Nothing, -1, owner.JobID)
            Return New getTicketContentsResponse(list)
        End SyncLock
    End Function

    Public Function getOpenTicketsByUserId(ByVal request As getOpenTicketsByUserIdRequest) As getOpenTicketsByUserIdResponse Implements IBrain.getOpenTicketsByUserId
        SyncLock Gate
            Return New getOpenTicketsByUserIdResponse(OpenTickets(Function(t) t.OwnerID = request.userid))
        End SyncLock
    End Function

    Public Function getOpenTickets(ByVal request As getOpenTicketsRequest) As getOpenTicketsResponse Implements IBrain.getOpenTickets
        SyncLock Gate
            Return New getOpenTicketsResponse(OpenTickets(Function(t) True))
        End SyncLock
    End Function

    Public Function getOpenTicketsByName(ByVal request As getOpenTicketsByNameRequest) As getOpenTicketsByNameResponse Implements IBrain.getOpenTicketsByName
        SyncLock Gate
            Return New getOpenTicketsByNameResponse(OpenTickets(Function(t) String.Equals(t.TableName, request.input, StringComparison.Ordinal)))
        End SyncLock
    End Function

#End Region

#Region "Payments"

    ''' <summary>
    ''' Records a payment. A negative amount takes one back: the payment named by RefNumber, or
    ''' else the latest one of that tender, for exactly that amount.
    ''' </summary>
    Public Function addTransactionToTicket(ByVal request As addTransactionToTicketRequest) As addTransactionToTicketResponse Implements IBrain.addTransactionToTicket
        SyncLock Gate
            Dim tx As wsTransaction = request.transaction
            Dim t As BrainTicket = Nothing
            If Not Tickets.TryGetValue(request.ticketID, t) Then
                Return New addTransactionToTicketResponse(Change(TicketChangeResult.TicketNotFound, Nothing, 0))
            End If
            If t.IsClosed Then
                ' The change result has no code for a closed ticket.
                Return New addTransactionToTicketResponse(Change(TicketChangeResult.InternalException, t, 0))
            End If

            If tx.PaymentAmount < 0D Then
                Dim back As BrainPayment = FindPaymentToTakeBack(t, tx)
                If back Is Nothing Then Return New addTransactionToTicketResponse(Change(TicketChangeResult.TransactionNotFound, t, 0))
                t.Payments.Remove(back)
                Transactions.Remove(back.ID)
                t.LastUserID = request.userid
                Return New addTransactionToTicketResponse(Change(TicketChangeResult.Success, t, back.ID))
            End If
            If tx.PaymentAmount = 0D AndAlso tx.TipAmount = 0D Then
                Return New addTransactionToTicketResponse(Change(TicketChangeResult.InternalException, t, 0))
            End If

            Dim p As BrainPayment = NewPayment(t, request.userid)
            p.TenderType = If(String.IsNullOrEmpty(tx.TenderType), "Cash", tx.TenderType)
            p.TenderTypeID = tx.TenderTypeID
            p.RefNumber = tx.RefNumber
            p.Amount = Money(tx.PaymentAmount)
            p.Tip = Money(Math.Max(0D, tx.TipAmount))
            Return New addTransactionToTicketResponse(Change(TicketChangeResult.Success, t, p.ID))
        End SyncLock
    End Function

    Public Function GetPublicKey(ByVal request As GetPublicKeyRequest) As GetPublicKeyResponse Implements IBrain.GetPublicKey
        Return New GetPublicKeyResponse(Cards.PublicKeyXml())
    End Function

    ''' <summary>
    ''' A card sale or pre-authorisation (by CardTransactionType: "Sale", or one starting with
    ''' "Pre" such as "PreAuthorize"). The card is decrypted and checked first.
    ''' </summary>
    Public Function AddCardTransaction(ByVal request As AddCardTransactionRequest) As AddCardTransactionResponse Implements IBrain.AddCardTransaction
        SyncLock Gate
            Dim ct As wsCardTransaction = request.theCardTransaction
            Dim echo As wsCardTransaction = ct
            echo.EncryptedCard = Nothing

            Dim kind As String = If(ct.CardTransactionType, "").Trim().ToLowerInvariant()
            Dim isSale As Boolean = kind = "sale"
            Dim isPreAuth As Boolean = kind.StartsWith("pre")
            Dim t As BrainTicket = Nothing
            Tickets.TryGetValue(request.ticketID, t)

            Dim reason As String = ""
            Dim card As CardData = Nothing
            If t Is Nothing Then
                reason = "Ticket " & request.ticketID & " not found"
            ElseIf t.IsClosed Then
                reason = "Ticket " & request.ticketID & " is closed"
            ElseIf Not isSale AndAlso Not isPreAuth Then
                reason = "Unknown card transaction type '" & ct.CardTransactionType & "'"
            ElseIf ct.PaymentAmount <= 0D Then
                reason = "The amount must be above zero"
            ElseIf Money(ct.PaymentAmount) > t.AmountDue(Data.TaxRate) Then
                reason = "Amount " & Money(ct.PaymentAmount).ToString("0.00") & " is more than the " & t.AmountDue(Data.TaxRate).ToString("0.00") & " due"
            Else
                card = Cards.Read(If(ct.EncryptedCard, ""), Date.Today, reason)
            End If
            If card Is Nothing Then
                Return New AddCardTransactionResponse(Declined(reason), echo)
            End If

            Dim p As BrainPayment = NewPayment(t, request.userID)
            p.IsCard = True
            p.IsPreAuth = isPreAuth
            p.TenderType = If(isPreAuth, "Pre", "Sale")
            p.Amount = Money(ct.PaymentAmount)
            p.Tip = If(isPreAuth, 0D, Money(Math.Max(0D, ct.TipAmount)))
            p.CardLast4 = card.Last4
            p.AuthCode = "A" & p.ID.ToString("00000")

            Dim result As New wsCardTransactionResult()
            result.Success = True
            result.TransactionId = p.ID
            result.AuthCode = p.AuthCode
            result.AuthAmount = p.Amount + p.Tip
            result.ResponseWarningPresent = False
            Return New AddCardTransactionResponse(result, echo)
        End SyncLock
    End Function

    ''' <summary>
    ''' Completes a pre-authorisation with its tip. The amount is transactionAmountWithoutTip when
    ''' given (it may not exceed what was authorised), else the authorised amount.
    ''' </summary>
    Public Function FinalizeTipCard(ByVal request As FinalizeTipCardRequest) As FinalizeTipCardResponse Implements IBrain.FinalizeTipCard
        SyncLock Gate
            Dim p As BrainPayment = Nothing
            If Not Transactions.TryGetValue(request.preAuthTransactionId, p) OrElse Not p.IsPreAuth Then
                Return New FinalizeTipCardResponse(Declined("Transaction " & request.preAuthTransactionId & " is not an open pre-authorisation"))
            End If
            Dim amount As Decimal = If(request.transactionAmountWithoutTip > 0D, Money(request.transactionAmountWithoutTip), p.Amount)
            If amount > p.Amount Then
                Return New FinalizeTipCardResponse(Declined("Amount " & amount.ToString("0.00") & " is more than the " & p.Amount.ToString("0.00") & " authorised"))
            End If
            If request.tipAmount < 0D Then
                Return New FinalizeTipCardResponse(Declined("The tip may not be negative"))
            End If
            p.IsPreAuth = False
            p.TenderType = "Sale"
            p.Amount = amount
            p.Tip = Money(request.tipAmount)
            p.Time = Date.Now

            Dim result As New wsCardTransactionResult()
            result.Success = True
            result.TransactionId = p.ID
            result.AuthCode = p.AuthCode
            result.AuthAmount = p.Amount + p.Tip
            Return New FinalizeTipCardResponse(result)
        End SyncLock
    End Function

#End Region

#Region "Printing and closing"

    Public Function MakeGuestCheckForPrinter(ByVal request As MakeGuestCheckForPrinterRequest) As MakeGuestCheckForPrinterResponse Implements IBrain.MakeGuestCheckForPrinter
        SyncLock Gate
            Dim t As BrainTicket = Nothing
            If Not Tickets.TryGetValue(request.ticketId, t) Then Return New MakeGuestCheckForPrinterResponse(False)
            Printer.PrintGuestCheck(request.printerId, t, Data)
            Return New MakeGuestCheckForPrinterResponse(True)
        End SyncLock
    End Function

    Public Function MakeTransactionReceiptForPrinter(ByVal request As MakeTransactionReceiptForPrinterRequest) As MakeTransactionReceiptForPrinterResponse Implements IBrain.MakeTransactionReceiptForPrinter
        SyncLock Gate
            Dim p As BrainPayment = Nothing
            If Not Transactions.TryGetValue(request.transactionId, p) Then Return New MakeTransactionReceiptForPrinterResponse(False)
            Printer.PrintReceipt(request.printerId, p, Data)
            Return New MakeTransactionReceiptForPrinterResponse(True)
        End SyncLock
    End Function

    Public Function CloseTicket(ByVal request As CloseTicketRequest) As CloseTicketResponse Implements IBrain.CloseTicket
        SyncLock Gate
            Dim t As BrainTicket = Nothing
            If Not Tickets.TryGetValue(request.ticketId, t) Then Throw New FaultException("Ticket " & request.ticketId & " not found")
            If t.IsClosed Then Throw New FaultException("Ticket " & request.ticketId & " is already closed")
            t.IsClosed = True
            t.CloseTime = Date.Now
            t.LastUserID = request.user_id
            Return New CloseTicketResponse()
        End SyncLock
    End Function

#End Region

#Region "Helpers"

    ''' <summary>A ticket that exists, open or closed; a fault otherwise.</summary>
    Private Function KnownTicket(ByVal id As Integer) As BrainTicket
        Dim t As BrainTicket = Nothing
        If Not Tickets.TryGetValue(id, t) Then Throw New FaultException("Ticket " & id & " not found")
        Return t
    End Function

    ''' <summary>An open ticket, or Nothing.</summary>
    Private Function OpenTicket(ByVal id As Integer) As BrainTicket
        Dim t As BrainTicket = Nothing
        If Tickets.TryGetValue(id, t) AndAlso Not t.IsClosed Then Return t
        Return Nothing
    End Function

    Private Function OpenTickets(ByVal filter As Func(Of BrainTicket, Boolean)) As wsTicket()
        Return Tickets.Values.Where(Function(t) Not t.IsClosed AndAlso filter(t)).OrderBy(Function(t) t.ID).Select(Function(t) ToWsTicket(t)).ToArray()
    End Function

    Private Function NewPayment(ByVal t As BrainTicket, ByVal userID As Integer) As BrainPayment
        Dim p As New BrainPayment()
        p.ID = NextTransactionID
        NextTransactionID += 1
        p.Ticket = t
        p.UserID = userID
        p.Time = Date.Now
        t.Payments.Add(p)
        t.LastUserID = userID
        Transactions(p.ID) = p
        Return p
    End Function

    Private Shared Function FindPaymentToTakeBack(ByVal t As BrainTicket, ByVal tx As wsTransaction) As BrainPayment
        Dim amount As Decimal = Money(-tx.PaymentAmount)
        Dim candidates = t.Payments.Where(Function(p) Not p.IsCard AndAlso p.Amount = amount).ToList()
        Dim refID As Integer
        If Integer.TryParse(tx.RefNumber, refID) Then
            Dim named As BrainPayment = candidates.FirstOrDefault(Function(p) p.ID = refID)
            If named IsNot Nothing Then Return named
        End If
        If tx.TenderTypeID <> 0 Then
            candidates = candidates.Where(Function(p) p.TenderTypeID = tx.TenderTypeID).ToList()
        ElseIf Not String.IsNullOrEmpty(tx.TenderType) Then
            candidates = candidates.Where(Function(p) String.Equals(p.TenderType, tx.TenderType, StringComparison.OrdinalIgnoreCase)).ToList()
        End If
        Return candidates.LastOrDefault()
    End Function

    Private Shared Function Declined(ByVal reason As String) As wsCardTransactionResult
        Dim r As New wsCardTransactionResult()
        r.Success = False
        r.ResponseWarning = reason
        r.ResponseWarningPresent = True
        Return r
    End Function

    Private Function Change(ByVal result As TicketChangeResult, ByVal t As BrainTicket, ByVal transactionID As Integer) As wsTicketChangeResult
        Dim c As New wsTicketChangeResult()
        c.Result = result
        c.NewTransactionID = transactionID
        If t IsNot Nothing Then
            c.ID = t.ID
            c.Ticket = ToWsTicket(t)
        End If
        Return c
    End Function

    ''' <summary>
    ''' Checks the sent items against the menu and choice categories and prices them from the
    ''' menu. Returns Nothing, with code and message naming the first unknown one, on failure.
    ''' </summary>
    Private Function BuildItems(ByVal sent() As wsTrialMenuItem, ByRef code As TrialResultCode, ByRef message As String) As List(Of BrainTicketItem)
        Dim items As New List(Of BrainTicketItem)
        If sent Is Nothing Then Return items
        For Each s In sent
            If s Is Nothing Then Continue For
            Dim m As BrainMenuItem = Data.FindMenuItem(s.ItemID)
            Dim label As String = "Menu item " & s.ItemID & If(String.IsNullOrEmpty(s.Name), "", " (" & s.Name & ")")
            If m Is Nothing Then
                code = TrialResultCode.MenuIDNotFound
                message = label & " is not on the menu"
                Return Nothing
            End If
            If s.Quantity <= 0D Then
                code = TrialResultCode.MenuIDNotFound
                message = label & " has quantity " & s.Quantity & ", not above zero"
                Return Nothing
            End If
            Dim item As New BrainTicketItem()
            item.MenuItemID = m.ID
            item.Name = m.Name
            item.Price = m.Price
            item.Quantity = s.Quantity
            item.Seat = s.CoverIndex
            item.Held = s.HeldManually
            item.CourseGroupID = s.CourseGroupId
            item.CourseID = s.CourseId
            item.SpecialRequest = s.SpecialRequest
            Dim cats As List(Of BrainTicketChoiceCategory) = BuildChoices(s.ChoiceCategories, label, code, message)
            If cats Is Nothing Then Return Nothing
            item.Categories = cats
            items.Add(item)
        Next
        Return items
    End Function

    Private Function BuildChoices(ByVal sent() As wsTrialChoiceCategory, ByVal label As String, ByRef code As TrialResultCode, ByRef message As String) As List(Of BrainTicketChoiceCategory)
        Dim cats As New List(Of BrainTicketChoiceCategory)
        If sent Is Nothing Then Return cats
        For Each sc In sent
            If sc Is Nothing Then Continue For
            Dim known As BrainChoiceCategory = Data.FindChoiceCategory(sc.ChoiceCatId)
            If known Is Nothing Then
                code = TrialResultCode.ChoiceSetIDNotFound
                message = label & ": choice category " & sc.ChoiceCatId & " does not exist"
                Return Nothing
            End If
            ' Choices of one category sent separately are kept together.
            Dim cat As BrainTicketChoiceCategory = cats.FirstOrDefault(Function(c) c.ID = known.ID)
            If cat Is Nothing Then
                cat = New BrainTicketChoiceCategory()
                cat.ID = known.ID
                cat.Name = known.Name
                cats.Add(cat)
            End If
            For Each ch In If(sc.Choices, New wsTrialChoice() {})
                If ch Is Nothing Then Continue For
                Dim kc As BrainChoice = known.FindChoice(ch.ChoiceId)
                If kc Is Nothing Then
                    code = TrialResultCode.ChoiceIDNotFound
                    message = label & ": choice " & ch.ChoiceId & " is not in choice category " & known.ID & " (" & known.Name & ")"
                    Return Nothing
                End If
                Dim choice As New BrainTicketChoice()
                choice.ID = kc.ID
                choice.Name = kc.Name
                choice.Price = kc.Price
                Dim subCats As List(Of BrainTicketChoiceCategory) = BuildChoices(ch.ChoiceCategories, label, code, message)
                If subCats Is Nothing Then Return Nothing
                choice.Categories = subCats
                cat.Choices.Add(choice)
            Next
        Next
        Return cats
    End Function

    ''' <summary>True when the fresh sheet has enough of every item; else message says which.</summary>
    Private Function FreshSheetHolds(ByVal items As List(Of BrainTicketItem), ByRef message As String) As Boolean
        For Each g In items.GroupBy(Function(i) i.MenuItemID)
            Dim m As BrainMenuItem = Data.FindMenuItem(g.Key)
            Dim wanted As Decimal = g.Sum(Function(i) i.Quantity)
            If m.OnFreshSheet AndAlso wanted > m.FreshCount Then
                message = "Menu item " & m.ID & " (" & m.Name & ") is short on the fresh sheet: " & wanted & " wanted, " & m.FreshCount & " left"
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub TakeFromFreshSheet(ByVal items As List(Of BrainTicketItem))
        For Each i In items
            Dim m As BrainMenuItem = Data.FindMenuItem(i.MenuItemID)
            If m.OnFreshSheet Then m.FreshCount -= i.Quantity
        Next
    End Sub

#End Region

#Region "To the VC types"

    Private Shared Function ToUser(ByVal u As BrainUser) As User
        Dim user As New User()
        user.ID = u.ID.ToString()
        user.username = u.UserName
        user.first_name = u.FirstName
        user.last_name = u.LastName
        user.login = u.Login
        user.SecurityTemplateID = u.SecurityTemplateID
        user.active = u.Active
        user.ClockedIn = u.ClockedIn
        Return user
    End Function

    Private Function ToWsTicket(ByVal t As BrainTicket) As wsTicket
        Dim rate As Decimal = Data.TaxRate
        Dim w As New wsTicket()
        w.ID = t.ID.ToString()
        w.Name = t.TableName
        w.TableName = t.TableName
        w.SectionId = t.SectionID
        w.OwnerID = t.OwnerID
        w.UserID = t.OwnerID
        Dim owner As BrainUser = Data.FindUser(t.OwnerID)
        If owner IsNot Nothing Then w.UserName = owner.UserName
        w.CreateTime = t.CreateTime
        w.CloseTime = t.CloseTime
        w.Status = If(t.IsClosed, "Closed", "Open")
        w.CoverCount = t.Seats().Count
        w.ManualHold = t.Items.Any(Function(i) i.Held)
        w.Subtotal = t.Subtotal()
        w.RealSubtotal = w.Subtotal
        w.OldSubtotal = w.Subtotal
        w.TaxTotal = t.Tax(rate)
        w.RealTaxTotal = w.TaxTotal
        w.DiscountTotal = 0D
        w.DiscountFactor = 1D
        w.Discounts = New wsDiscount() {}
        Dim grat As New Gratuity()
        grat.Amount = 0D
        grat.Percent = 0D
        w.Gratuity = grat
        w.GratuityAmount = 0D
        w.Total = t.Total(rate)
        w.Payments = t.Payments.Select(Function(p) ToWsPayment(p)).ToArray()
        w.PaymentTotal = t.PaymentTotal()
        w.PreauthTotal = t.PreauthTotal()
        w.AmountDue = t.AmountDue(rate)
        Return w
    End Function

    Private Shared Function ToWsPayment(ByVal p As BrainPayment) As wsPayment
        Dim w As New wsPayment()
        w.ID = p.ID
        w.TenderType = p.TenderType
        w.TenderedAmount = p.Amount
        w.GratuityAmount = p.Tip
        w.PaymentTime = p.Time
        Return w
    End Function

    Private Function ToTicket(ByVal t As BrainTicket) As Ticket
        Dim rate As Decimal = Data.TaxRate
        Dim k As New Ticket()
        k.ID = t.ID.ToString()
        k.TableName = t.TableName
        k.SectionId = t.SectionID
        k.OwnerID = t.OwnerID
        k.UserID = t.LastUserID
        Dim owner As BrainUser = Data.FindUser(t.OwnerID)
        If owner IsNot Nothing Then k.UserName = owner.UserName
        k.CreateTime = t.CreateTime
        k.CloseTime = t.CloseTime
        k.IsClosed = t.IsClosed
        k.ManualHold = t.Items.Any(Function(i) i.Held)
        k.Subtotal = t.Subtotal()
        k.RealSubtotal = k.Subtotal
        k.TaxTotal = t.Tax(rate)
        k.RealTaxTotal = k.TaxTotal
        k.Total = t.Total(rate)
        k.PaymentTotal = t.PaymentTotal()
        k.PreauthTotal = t.PreauthTotal()
        Dim grat As New Gratuity()
        k.Gratuity = grat
        k.Seats = New CoverCollection()
        For Each seat In t.Seats()
            Dim cover As New Cover()
            cover.Id = t.ID & "-" & seat
            cover.Index = seat
            cover.TicketItems = New MenuItemCollection()
            For Each item In t.Items.Where(Function(i) i.Seat = seat)
                cover.TicketItems.Add(ToMenuItem(item))
            Next
            k.Seats.Add(cover)
        Next
        k.ActiveSeatcount = k.Seats.Count
        k.CoverCount = k.Seats.Count
        Return k
    End Function

    Private Shared Function NewMenuItem(ByVal id As Integer, ByVal name As String, ByVal price As Decimal) As MenuItem
        Dim mi As New MenuItem()
        mi.ID = id.ToString()
        mi.ItemName = name
        mi.Description = name
        mi.MenuDescription = name
        mi.SKU = ""
        mi.Active = True
        mi.Price = price
        mi.DisplayPrice = price
        mi.DefaultQuantity = 1D
        Return mi
    End Function

    Private Shared Function ToMenuItem(ByVal item As BrainTicketItem) As MenuItem
        Dim mi As MenuItem = NewMenuItem(item.MenuItemID, item.Name, item.Price)
        mi.TIID = item.TIID.ToString()
        mi.Quantity = item.Quantity
        mi.RealQty = item.Quantity
        mi.PriceXQuantity = item.LineTotal()
        mi.ExpandedPrice = item.LineTotal()
        mi.SpecialRequest = item.SpecialRequest
        mi.HoldStatus = If(item.Held, 1, 0)
        mi.CourseGroupID = item.CourseGroupID
        mi.ActualCourseID = item.CourseID
        mi.ChoiceCats = ToChoiceCats(item.Categories, item.Quantity)
        Return mi
    End Function

    Private Shared Function ToChoiceCats(ByVal cats As List(Of BrainTicketChoiceCategory), ByVal quantity As Decimal) As ChoiceCategoryCollection
        Dim result As New ChoiceCategoryCollection()
        For Each cat In cats
            Dim cc As New ChoiceCategory()
            cc.ID = cat.ID.ToString()
            cc.CategoryName = cat.Name
            cc.Active = True
            cc.Choices = New ChoiceCollection()
            For Each c In cat.Choices
                Dim ch As New Choice()
                ch.ID = c.ID.ToString()
                ch.ChoiceName = c.Name
                ch.Price = c.Price
                ch.Quantity = quantity
                ch.Active = True
                ' Always a collection, even an empty one: the program reads its Count.
                ch.ChoiceCategories = ToChoiceCats(c.Categories, quantity)
                cc.Choices.Add(ch)
            Next
            result.Add(cc)
        Next
        Return result
    End Function

#End Region

End Class
