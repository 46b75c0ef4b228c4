Imports System.Threading
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Permissions
Imports System.Collections.ObjectModel
Imports JRO
Imports AxWSBRIDGELib

Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

Imports lanvaVex.VC


Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads each Order element under the root and sends it to the point-of-sale web service. "New"
    ''' creates a ticket through TrialCommit followed by CommitPendingTicketWithNoTransaction.
    ''' "Modified" releases items flagged action "D" and adds items flagged "New" through
    ''' addMultipleToTicket. On success strDescOrderID holds the resulting ticket id. On failure it
    ''' returns False with strErrorMessage set, and every failure path also writes to the dw log
    ''' when EnableLogdw is on.
    ''' </summary>
    Private Function GetSendOrder(ByVal element_SourceRoot As XmlElement, _
                                  ByVal strSourceEmpID As String, _
                                  ByRef strDescOrderID As String, _
                                  ByRef strErrorMessage As String) As Boolean
        ' Declared outside the Try so that both the inner and outer Catch blocks can read it. It
        ' holds a service call name only while that call runs, and it is empty everywhere else.
        Dim strFoundWhere As String = ""

        Try

            ' One ticket object serves every Order element in the root. CustomerID, SchemaNumber,
            ' TicketName, SectionID, ExpectedTime and MenuItems are all assigned again for each
            ' order before it is sent.
            Dim ticket As New wsTrialTicket
            ' Holds the new items of the current order only. It is cleared at the start of each
            ' Order and then copied into ticket.MenuItems.
            Dim menu_items As New Collection(Of wsTrialMenuItem)

            ' Only direct children of the root are scanned, and any child not named Order is
            ' skipped.
            Dim xmlNodeList_1 As XmlNodeList = element_SourceRoot.ChildNodes
            Dim Nodelist_1 As XmlNodeList
            Dim Nodelist_2 As XmlNodeList

            ' Collects the item indexes to release as strings. They become integers only when the
            ' release request is built.
            Dim myValue_array As New Specialized.StringCollection()

            Dim strNewFlag As String = ""
            Dim iEmp As Integer = 0
            Dim strTable As String = 0
            Dim strTableID As String = ""
            Dim strSectionID As String = ""
            Dim strPax As String = ""
            Dim strVIPID As String = ""

            Dim strNewItemFlag As String = ""
            Dim strNewProcessFlag As String = ""

            Dim i_itemNum As Single = 0

            Dim iCover As Integer = 0
            Dim strID As String = ""
            Dim i_Default_Seat As Integer = -1
            Dim iItemID As Integer = 0
            Dim iMenuItemsIDX As Integer = 0

            Dim node_1 As XmlNode
            For Each node_1 In xmlNodeList_1
                If node_1.Name = "Order" Then

                    strNewFlag = GetMyAttribute(node_1.Attributes("flag"))
                    ' iEmp feeds only the ReleaseHeldItems request. The ticket service calls use
                    ' strSourceEmpID instead.
                    iEmp = WSConvert.ToInt32(GetMyAttribute(node_1.Attributes("emp")))

                    strTable = GetMyAttribute(node_1.Attributes("table"))
                    strSectionID = GetMyAttribute(node_1.Attributes("section"))

                    ExchangeTable(False, strTable, strSectionID, strErrorMessage)

                    ' For Modified and NoChange orders the id attribute is the existing ticket's
                    ' id. The New path never sends it.
                    strTableID = GetMyAttribute(node_1.Attributes("id"))

                    strPax = GetMyAttribute(node_1.Attributes("cover"))

                    strVIPID = GetMyAttribute(node_1.Attributes("vipid"))

                    ' Both collections are shared across Order elements. Without clearing them, an
                    ' order would resend the previous order's new items and release indexes.
                    menu_items.Clear()
                    myValue_array.Clear()

                    Try
                        ' Only "New" and "Modified" go on to build a ticket. "NoChange" succeeds
                        ' at once with the order id, and "Append" or any other flag fails. An
                        ' early Return here also stops any later Order elements in the same root.
                        Select Case strNewFlag
                            Case "New" 'new ticket
                            Case "Append"
                                strErrorMessage = "Not support appending item(s) to ticket"
                                Return False
                            Case "Modified"
                                strDescOrderID = strTableID
                            Case "NoChange" 'voided (Modified)
                                strDescOrderID = strTableID
                                Return True
                            Case Else
                                strErrorMessage = "Not support appending item(s) to ticket"
                                Return False
                        End Select

                    Catch ex As Exception
                        ' The rethrow sends control to the outer Catch, where strFoundWhere is
                        ' still empty.
                        Throw New Exception(ex.Message)
                    End Try

                    ticket.CustomerID = WSConvert.ToInt32(strVIPID)

                    ' Every ticket is stamped with the schema number held by this form.
                    ticket.SchemaNumber = m_iGSchema

                    If strTable = "" Then
                        ' A missing table name becomes "PDA #" followed by the current date and
                        ' time, formatted in the current culture.
                        strTable = "PDA #" & Now
                    End If

                    ticket.TicketName = strTable

                    If strSectionID = "" Then
                        ' -1 is sent when the order carries no section.
                        ticket.SectionID = -1
                    Else
                        ticket.SectionID = WSConvert.ToInt32(strSectionID)
                    End If

                    'ExpectedTime
                    ticket.ExpectedTime = Now()

                    iMenuItemsIDX = -1

                    Dim item_seat As Integer = 0
                    Dim strVoidID As String = ""

                    Nodelist_1 = node_1.ChildNodes
                    ' Children of the Order other than OrderItem are skipped. So are OrderItem
                    ' elements whose flag is neither New nor Modified with action D.
                    For Each node_2 As XmlNode In Nodelist_1
                        If node_2.Name = "OrderItem" Then

                            strNewItemFlag = GetMyAttribute(node_2.Attributes("flag"))
                            strNewProcessFlag = GetMyAttribute(node_2.Attributes("action"))

                            Try
                                ' CInt throws on a missing or non-numeric seat. The error is
                                ' swallowed, and item_seat is then 0.
                                item_seat = CInt(GetMyAttribute(node_2.Attributes("seat")))
                            Catch ex As Exception
                                item_seat = 0
                            End Try

                            ' Only items already on the ticket with action "D" are collected for
                            ' release. They are used only when the order flag is "Modified".
                            If strNewItemFlag = "Modified" And strNewProcessFlag = "D" Then
                                strVoidID = GetMyAttribute(node_2.Attributes("index"))

                                If item_seat > 0 Then
                                    ' The index arrives with the seat number in front, so as many
                                    ' leading characters as the seat has digits are cut off. For
                                    ' example, seat 2 with index "25" gives "5", and seat 12 with
                                    ' index "123" gives "3". With seat 0 or below the index is
                                    ' used as it is.
                                    strVoidID = strVoidID.Remove(0, item_seat.ToString.Length)
                                End If

                                ' Indexes are kept in the order their D items appear, and that is
                                ' the order in which they are sent.
                                myValue_array.Add(strVoidID)

                            End If

                            ' The two flag checks are separate tests. Because one flag cannot be
                            ' both Modified and New, an item lands in at most one branch. A
                            ' Modified item with an action other than D, or an item with any other
                            ' flag, adds nothing.
                            If strNewItemFlag = "New" Then
                                Dim menu_item As New wsTrialMenuItem()

                                iMenuItemsIDX = iMenuItemsIDX + 1
                                menu_item.ItemID = WSConvert.ToInt32(GetMyAttribute(node_2.Attributes("id")))
                                menu_item.Name = GetMyAttribute(node_2.Attributes("dn1"))
                                ' Action "H" holds the new item manually. Every other action sends
                                ' it unheld.
                                If strNewProcessFlag = "H" Then
                                    menu_item.HeldManually = True
                                Else
                                    menu_item.HeldManually = False
                                End If

                                i_itemNum = WSConvert.ToSingle(GetMyAttribute(node_2.Attributes("qty")))
                                ' A zero, negative or very small quantity is sent as 1. The
                                ' adjusted value is also what GetModifier receives.
                                If (i_itemNum < 0.001) Then
                                    i_itemNum = 1
                                End If
                                menu_item.Quantity = i_itemNum

                                ' CoverIndex reads the seat attribute again through WSConvert. The
                                ' item_seat value parsed above is not used for new items.
                                menu_item.CoverIndex = WSConvert.ToInt32(GetMyAttribute(node_2.Attributes("seat")))

                                ' Unlike the WSConvert calls, CInt throws on an empty or
                                ' non-numeric course. That ends the whole call through the outer
                                ' Catch with a False result.
                                menu_item.CourseId = CInt(GetMyAttribute(node_2.Attributes("course")))

                                ' The remark attribute travels as the item's special request text.
                                menu_item.SpecialRequest = GetMyAttribute(node_2.Attributes("remark"))

                                menu_item.Price = WSConvert.ToSingle(GetMyAttribute(node_2.Attributes("price")))

                                Nodelist_2 = node_2.ChildNodes
                                ' Items with no child nodes skip GetModifier, so their
                                ' ChoiceCategories stay as a newly created wsTrialMenuItem leaves
                                ' them.
                                If Nodelist_2.Count > 0 Then
                                    ' GetModifier is given the item, its ChoiceCategories, every
                                    ' child node of the OrderItem, and the adjusted quantity.
                                    GetModifier(menu_item, menu_item.ChoiceCategories, Nodelist_2, i_itemNum)
                                End If

                                menu_items.Add(menu_item)
                            End If

                        End If
                    Next

                    Dim iMenuItem As Integer

                    ' The count fixes the array size. For example, three New items give slots 0 to
                    ' 2.
                    Dim iNumMenuItems As Integer = menu_items.Count
                    Dim my_MenuItems(iNumMenuItems - 1) As wsTrialMenuItem
                    ' With no new items this gives an upper bound of -1, which is an empty array,
                    ' not Nothing.
                    ReDim ticket.MenuItems(iNumMenuItems - 1)

                    iMenuItem = 0
                    ' Items are placed in the order their OrderItem elements appeared, starting at
                    ' slot 0, so iMenuItem ends equal to iNumMenuItems.
                    For Each item In menu_items
                        ticket.MenuItems(iMenuItem) = New wsTrialMenuItem

                        Dim trialMenuItem As New wsTrialMenuItem
                        trialMenuItem = item
                        ticket.MenuItems(iMenuItem) = trialMenuItem

                        iMenuItem = iMenuItem + 1
                    Next


                    ' Voided items are released on the existing ticket before any new items are
                    ' added. If this call throws, strFoundWhere is still empty, so the outer Catch
                    ' reports ": message" and addMultipleToTicket is never reached.
                    If (strNewFlag = "Modified") AndAlso (myValue_array.Count > 0) Then

                        ' There is one slot per collected index, in collection order. For example,
                        ' the strings "5" and "3" become {5, 3}.
                        Dim iValueArray(myValue_array.Count - 1) As Integer
                        Dim vNum As Integer = 0
                        For Each va In myValue_array
                            iValueArray(vNum) = WSConvert.ToInt32(va)
                            vNum = vNum + 1
                        Next

                        ' The employee here is the order's emp attribute, not strSourceEmpID, and
                        ' the ticket id is strDescOrderID, which the "Modified" case set to the
                        ' order's id attribute.
                        Dim request_ReleaseHeldItems As _
                        New ReleaseHeldItemsRequest(iEmp, _
                                                     WSConvert.ToInt32(strDescOrderID), _
                                                     iValueArray)

                        Dim response_ReleaseHeldItems As ReleaseHeldItemsResponse
                        response_ReleaseHeldItems = dalbelio.ReleaseHeldItems(request_ReleaseHeldItems)

                    End If

                    ' After the ReDim above the array always exists, so an order with no new items
                    ' lands in the empty branch and makes no ticket call. Any held-item release
                    ' has already run by then.
                    If ticket.MenuItems Is Nothing Or (ticket.MenuItems.Length = 0) Then

                    Else
                        ' New orders go through a trial and then a commit, while Modified orders
                        ' add to the existing ticket. Only these two flags reach this point,
                        ' because the Select returned for every other flag.
                        If strNewFlag = "New" Then
                            'Create New Order
                            Dim request_TrialCommit As New TrialCommitRequest(WSConvert.ToInt32(strSourceEmpID), ticket)

                            ' Failures of the two service calls are caught here, not by the outer
                            ' Catch. Their message carries the call name followed by a colon with
                            ' no space.
                            Try

                                ' Log lines start with 0 before a service call, 1 after it
                                ' returns, and 3 on an error.
                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 TrialCommit TicketName=" & ticket.TicketName)
                                End If

                                ' strFoundWhere names the call in flight so the Catch can prefix
                                ' the error with it. It is cleared after success so a later
                                ' failure is not blamed on this call.
                                strFoundWhere = "dalbelio.TrialCommit"
                                Dim response_TrialCommit As TrialCommitResponse = dalbelio.TrialCommit(request_TrialCommit)
                                strFoundWhere = ""


                                ' The PendingID from this trial is the only link between the trial
                                ' and the commit step below.
                                Dim trial_Response As TrialResponse = response_TrialCommit.TrialCommitResult
                                Dim iPendingID As Integer = trial_Response.PendingID

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 TrialCommit PendingID=" & iPendingID.ToString)
                                End If


                                ' A PendingID of 0 means the trial was not accepted. Its Message
                                ' is returned as the error and nothing is committed.
                                If (trial_Response.PendingID = 0) Then
                                    ' This path returns False without a level 3 log line. The
                                    ' level 1 line above has already recorded PendingID=0.
                                    strErrorMessage = trial_Response.Message
                                    Return False
                                End If

                                ' Only the pending id from the trial is sent. The committed
                                ' ticket's result then replaces strDescOrderID.
                                Dim request_CommitPendingTicket As New CommitPendingTicketWithNoTransactionRequest()
                                request_CommitPendingTicket.pendingID = iPendingID

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 CommitPendingTicketWithNoTransaction pendingID=" & iPendingID.ToString)
                                End If


                                strFoundWhere = "dalbelio.CommitPendingTicketWithNoTransaction"
                                Dim response_CommitPendingTicket As CommitPendingTicketWithNoTransactionResponse = dalbelio.CommitPendingTicketWithNoTransaction(request_CommitPendingTicket)
                                strFoundWhere = ""

                                ' The commit result, converted with ToString, becomes the order id
                                ' handed back to the caller.
                                strDescOrderID = response_CommitPendingTicket.CommitPendingTicketWithNoTransactionResult.ToString

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 CommitPendingTicketWithNoTransaction Result=" & strDescOrderID)
                                End If
                            Catch ex As Exception
                                ' For example, a failure inside TrialCommit yields
                                ' "dalbelio.TrialCommit:" followed by the exception message. A
                                ' failure after the calls, with strFoundWhere already cleared,
                                ' yields ":" and the message.
                                strErrorMessage = strFoundWhere & ":" & ex.Message

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("3 " & strErrorMessage)
                                End If

                                ' Returning here ends the loop, so later Order elements in the
                                ' root are not sent.
                                Return False
                            End Try
                        ElseIf strNewFlag = "Modified" Then

                            ' Adding uses strSourceEmpID and the order's id attribute as the
                            ' ticket, and the returned ticket ID becomes strDescOrderID.
                            Dim request_addMultipleToTicketRequest As New addMultipleToTicketRequest(WSConvert.ToInt32(strSourceEmpID), WSConvert.ToInt32(strTableID), ticket)

                            Try

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 addMultipleToTicket ID=" & strTableID)
                                End If

                                strFoundWhere = "dalbelio.addMultipleToTicket"
                                ' addMultipleToTicket receives the whole ticket, whose MenuItems
                                ' hold only this order's New items.
                                Dim response_addMultipleToTicketResponse As addMultipleToTicketResponse = dalbelio.addMultipleToTicket(request_addMultipleToTicketRequest)
                                strFoundWhere = ""

                                ' The ID of the ticket in the response replaces the value that the
                                ' Select copied from the order's id attribute.
                                strDescOrderID = response_addMultipleToTicketResponse.addMultipleToTicketResult.ID.ToString

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 addMultipleToTicket ID=" & strDescOrderID)
                                End If
                            Catch ex As Exception

                                ' This Catch joins the name and message with a space, unlike the
                                ' colon in the New path. For example, the result is
                                ' "dalbelio.addMultipleToTicket " followed by the message.
                                strErrorMessage = strFoundWhere & " " & ex.Message

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("3 " & strErrorMessage)
                                End If

                                Return False
                            End Try
                        End If

                    End If

                End If
            Next

        Catch ex As Exception
            ' Reached by failures outside the two inner Try blocks, such as a non-numeric course,
            ' a failing ReleaseHeldItems call, or the rethrow from the Select. strFoundWhere is
            ' empty for these, so the message starts with ": ".
            strErrorMessage = strFoundWhere & ": " & ex.Message

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("3 " & strErrorMessage)
            End If

            Return False
        End Try

        ' Reached after every Order is sent, and also when the root has no Order children, in
        ' which case strDescOrderID keeps whatever value the caller passed. With several orders,
        ' it holds the last order's result.
        Return True
    End Function


    ''' <summary>
    ''' Follows the same flow as GetSendOrder. The difference is that modifiers are built here one
    ''' ModifierItem at a time into a local array through GetModifier1, and that array is then
    ''' copied into ChoiceCategories.
    ''' </summary>
    Private Function GetSendOrder1(ByVal element_SourceRoot As XmlElement, _
                                ByVal strSourceEmpID As String, _
                                ByRef strDescOrderID As String, _
                                ByRef strErrorMessage As String) As Boolean
        ' It is set only around the three ticket service calls below. ReleaseHeldItems runs while
        ' it is empty.
        Dim strFoundWhere As String = ""

        Try

            Dim ticket As New wsTrialTicket
            Dim menu_items As New Collection(Of wsTrialMenuItem)

            Dim xmlNodeList_1 As XmlNodeList = element_SourceRoot.ChildNodes
            Dim Nodelist_1 As XmlNodeList
            Dim Nodelist_2 As XmlNodeList

            Dim myValue_array As New Specialized.StringCollection()

            Dim strNewFlag As String = ""
            Dim iEmp As Integer = 0
            Dim strTable As String = 0
            Dim strTableID As String = ""
            Dim strSectionID As String = ""
            Dim strPax As String = ""
            Dim strVIPID As String = ""

            Dim strNewItemFlag As String = ""
            Dim strNewProcessFlag As String = ""

            Dim i_itemNum As Single = 0

            Dim iCover As Integer = 0
            Dim strID As String = ""
            Dim i_Default_Seat As Integer = -1
            Dim iItemID As Integer = 0
            Dim iMenuItemsIDX As Integer = 0

            Dim node_1 As XmlNode
            For Each node_1 In xmlNodeList_1
                If node_1.Name = "Order" Then

                    strNewFlag = GetMyAttribute(node_1.Attributes("flag"))
                    iEmp = WSConvert.ToInt32(GetMyAttribute(node_1.Attributes("emp")))

                    strTable = GetMyAttribute(node_1.Attributes("table"))
                    strSectionID = GetMyAttribute(node_1.Attributes("section"))

                    ExchangeTable(False, strTable, strSectionID, strErrorMessage)

                    strTableID = GetMyAttribute(node_1.Attributes("id"))

                    strPax = GetMyAttribute(node_1.Attributes("cover"))

                    strVIPID = GetMyAttribute(node_1.Attributes("vipid"))

                    menu_items.Clear()
                    myValue_array.Clear()

                    Try
                        Select Case strNewFlag
                            Case "New" 'new ticket
                            Case "Append"
                                strErrorMessage = "Not support appending item(s) to ticket"
                                Return False
                            Case "Modified"
                                strDescOrderID = strTableID
                            Case "NoChange" 'voided (Modified)
                                strDescOrderID = strTableID
                                Return True
                            Case Else
                                strErrorMessage = "Not support appending item(s) to ticket"
                                Return False
                        End Select

                    Catch ex As Exception
                        ' The message is stored before the rethrow, but the outer Catch then
                        ' overwrites strErrorMessage with ": " and the same message.
                        strErrorMessage = ex.Message
                        Throw New Exception(ex.Message)
                    End Try

                    ticket.CustomerID = WSConvert.ToInt32(strVIPID)

                    ticket.SchemaNumber = m_iGSchema

                    If strTable = "" Then
                        strTable = "PDA #" & Now
                    End If

                    ticket.TicketName = strTable

                    If strSectionID = "" Then
                        ticket.SectionID = -1
                    Else
                        ticket.SectionID = WSConvert.ToInt32(strSectionID)
                    End If

                    'ExpectedTime
                    ticket.ExpectedTime = Now()

                    iMenuItemsIDX = -1

                    Dim item_seat As Integer = 0
                    Dim strVoidID As String = ""

                    Nodelist_1 = node_1.ChildNodes
                    For Each node_2 As XmlNode In Nodelist_1
                        If node_2.Name = "OrderItem" Then

                            strNewItemFlag = GetMyAttribute(node_2.Attributes("flag"))
                            strNewProcessFlag = GetMyAttribute(node_2.Attributes("action"))

                            Try
                                ' item_seat is parsed for every OrderItem, yet it is read only in
                                ' the release branch below.
                                item_seat = CInt(GetMyAttribute(node_2.Attributes("seat")))
                            Catch ex As Exception
                                item_seat = 0
                            End Try

                            If strNewItemFlag = "Modified" And strNewProcessFlag = "D" Then
                                strVoidID = GetMyAttribute(node_2.Attributes("index"))

                                If item_seat > 0 Then
                                    ' String.Remove throws when the index has fewer characters
                                    ' than the seat has digits, for example seat 12 with index
                                    ' "4", or any seat above 0 with an empty index. The exception
                                    ' ends the whole call through the outer Catch.
                                    strVoidID = strVoidID.Remove(0, item_seat.ToString.Length)
                                End If

                                myValue_array.Add(strVoidID)

                            End If

                            If strNewItemFlag = "New" Then
                                Dim menu_item As New wsTrialMenuItem()

                                iMenuItemsIDX = iMenuItemsIDX + 1
                                menu_item.ItemID = WSConvert.ToInt32(GetMyAttribute(node_2.Attributes("id")))
                                menu_item.Name = GetMyAttribute(node_2.Attributes("dn1"))
                                If strNewProcessFlag = "H" Then
                                    menu_item.HeldManually = True
                                Else
                                    menu_item.HeldManually = False
                                End If

                                ' Quantities of 0.001 or more are kept as they are. So "0.5" stays
                                ' 0.5, while "0.0005" and "0" both become 1.
                                i_itemNum = WSConvert.ToSingle(GetMyAttribute(node_2.Attributes("qty")))
                                If (i_itemNum < 0.001) Then
                                    i_itemNum = 1
                                End If
                                menu_item.Quantity = i_itemNum

                                menu_item.CoverIndex = WSConvert.ToInt32(GetMyAttribute(node_2.Attributes("seat")))

                                menu_item.CourseId = CInt(GetMyAttribute(node_2.Attributes("course")))

                                menu_item.SpecialRequest = GetMyAttribute(node_2.Attributes("remark"))

                                menu_item.Price = WSConvert.ToSingle(GetMyAttribute(node_2.Attributes("price")))

                                Nodelist_2 = node_2.ChildNodes
                                ' Modifiers are built only when the OrderItem has child nodes.
                                ' Otherwise ChoiceCategories is not assigned here.
                                If Nodelist_2.Count > 0 Then

                                    ' iCount counts every child node, including any comment or
                                    ' text nodes the document holds. That is why it can exceed the
                                    ' number of ModifierItem elements.
                                    Dim iCount As Integer = Nodelist_2.Count

                                    ' The array is sized to every child node, not only
                                    ' ModifierItem ones. When other child nodes are present, the
                                    ' trailing slots stay Nothing and are copied as Nothing.
                                    Dim choiceCategories(iCount - 1) As wsTrialChoiceCategory

                                    Dim iRow As Integer = 0

                                    ' iRow advances only on ModifierItem nodes, so modifiers take
                                    ' slots from 0 without gaps. For children ModifierItem,
                                    ' comment, ModifierItem with iCount 3, slots 0 and 1 are
                                    ' handed out and slot 2 is not.
                                    For Each node_3 As XmlNode In Nodelist_2
                                        If (node_3.Name = "ModifierItem") Then
                                            ' GetModifier1 receives the whole child list rather
                                            ' than node_3, together with the item, the adjusted
                                            ' quantity, and the slot for this modifier.
                                            GetModifier1(menu_item, Nodelist_2, i_itemNum, choiceCategories(iRow))
                                            iRow = iRow + 1
                                        End If
                                    Next

                                    ' A new array of the same length replaces anything
                                    ' ChoiceCategories held before, so the item ends with exactly
                                    ' iCount entries.
                                    menu_item.ChoiceCategories = New wsTrialChoiceCategory(iCount - 1) {}

                                    Dim myChoiceCategory As New wsTrialChoiceCategory

                                    ' Index i runs over every slot, including unfilled ones, in
                                    ' the same order as the local array. For iCount 3 it copies
                                    ' slots 0, 1 and 2.
                                    For i = 0 To iCount - 1
                                        menu_item.ChoiceCategories(i) = New wsTrialChoiceCategory
                                        myChoiceCategory = choiceCategories(i)
                                        menu_item.ChoiceCategories(i) = myChoiceCategory
                                    Next
                                End If

                                menu_items.Add(menu_item)
                            End If

                        End If
                    Next

                    Dim iMenuItem As Integer

                    Dim iNumMenuItems As Integer = menu_items.Count
                    Dim my_MenuItems(iNumMenuItems - 1) As wsTrialMenuItem
                    ' The ReDim runs for every Order, so MenuItems never carries items from an
                    ' earlier order in the same root.
                    ReDim ticket.MenuItems(iNumMenuItems - 1)

                    iMenuItem = 0
                    For Each item In menu_items
                        ticket.MenuItems(iMenuItem) = New wsTrialMenuItem

                        Dim trialMenuItem As New wsTrialMenuItem
                        trialMenuItem = item
                        ticket.MenuItems(iMenuItem) = trialMenuItem

                        iMenuItem = iMenuItem + 1
                    Next


                    ' The release step needs both a Modified order and at least one collected
                    ' index. A New order that contains D items skips it.
                    If (strNewFlag = "Modified") AndAlso (myValue_array.Count > 0) Then

                        Dim iValueArray(myValue_array.Count - 1) As Integer
                        Dim vNum As Integer = 0
                        For Each va In myValue_array
                            iValueArray(vNum) = WSConvert.ToInt32(va)
                            vNum = vNum + 1
                        Next

                        ' The release request carries the order's emp value, the ticket id taken
                        ' from the id attribute, and the integer indexes.
                        Dim request_ReleaseHeldItems As _
                        New ReleaseHeldItemsRequest(iEmp, _
                                                     WSConvert.ToInt32(strDescOrderID), _
                                                     iValueArray)

                        Dim response_ReleaseHeldItems As ReleaseHeldItemsResponse
                        response_ReleaseHeldItems = dalbelio.ReleaseHeldItems(request_ReleaseHeldItems)

                    End If

                    ' An order that only releases items ends here with no further call, and the
                    ' loop moves on to the next Order.
                    If ticket.MenuItems Is Nothing Or (ticket.MenuItems.Length = 0) Then

                    Else
                        If strNewFlag = "New" Then
                            'Create New Order
                            Dim request_TrialCommit As New TrialCommitRequest(WSConvert.ToInt32(strSourceEmpID), ticket)

                            Try

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 TrialCommit TicketName=" & ticket.TicketName)
                                End If

                                ' Set just before the call and cleared right after it, so the name
                                ' reaches the Catch only if the call itself throws.
                                strFoundWhere = "dalbelio.TrialCommit"
                                Dim response_TrialCommit As TrialCommitResponse = dalbelio.TrialCommit(request_TrialCommit)
                                strFoundWhere = ""


                                Dim trial_Response As TrialResponse = response_TrialCommit.TrialCommitResult
                                Dim iPendingID As Integer = trial_Response.PendingID

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 TrialCommit PendingID=" & iPendingID.ToString)
                                End If


                                ' The check comes after logging, so a rejected trial still leaves
                                ' its level 1 log line.
                                If (trial_Response.PendingID = 0) Then
                                    strErrorMessage = trial_Response.Message
                                    Return False
                                End If

                                Dim request_CommitPendingTicket As New CommitPendingTicketWithNoTransactionRequest()
                                request_CommitPendingTicket.pendingID = iPendingID

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 CommitPendingTicketWithNoTransaction pendingID=" & iPendingID.ToString)
                                End If


                                strFoundWhere = "dalbelio.CommitPendingTicketWithNoTransaction"
                                Dim response_CommitPendingTicket As CommitPendingTicketWithNoTransactionResponse = dalbelio.CommitPendingTicketWithNoTransaction(request_CommitPendingTicket)
                                strFoundWhere = ""

                                ' strDescOrderID changes only after a commit succeeds. A failed
                                ' commit leaves the value it held before this order.
                                strDescOrderID = response_CommitPendingTicket.CommitPendingTicketWithNoTransactionResult.ToString

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 CommitPendingTicketWithNoTransaction Result=" & strDescOrderID)
                                End If
                            Catch ex As Exception
                                ' The text is the call name, a colon and the exception message. An
                                ' error that happens after a call returns leaves the name empty,
                                ' so the text starts with the colon.
                                strErrorMessage = strFoundWhere & ":" & ex.Message

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("3 " & strErrorMessage)
                                End If

                                Return False
                            End Try
                        ElseIf strNewFlag = "Modified" Then

                            ' The ticket id sent here is the order's id attribute converted to an
                            ' integer, while the employee is the caller's strSourceEmpID.
                            Dim request_addMultipleToTicketRequest As New addMultipleToTicketRequest(WSConvert.ToInt32(strSourceEmpID), WSConvert.ToInt32(strTableID), ticket)

                            Try

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("0 addMultipleToTicket ID=" & strTableID)
                                End If

                                strFoundWhere = "dalbelio.addMultipleToTicket"
                                Dim response_addMultipleToTicketResponse As addMultipleToTicketResponse = dalbelio.addMultipleToTicket(request_addMultipleToTicketRequest)
                                strFoundWhere = ""

                                strDescOrderID = response_addMultipleToTicketResponse.addMultipleToTicketResult.ID.ToString

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("1 addMultipleToTicket ID=" & strDescOrderID)
                                End If
                            Catch ex As Exception

                                strErrorMessage = strFoundWhere & " " & ex.Message

                                If ConfigSettings.mSettings.EnableLogdw Then
                                    SaveErrorToLogdw("3 " & strErrorMessage)
                                End If

                                Return False
                            End Try
                        End If

                    End If

                End If
            Next

        Catch ex As Exception
            strErrorMessage = strFoundWhere & ": " & ex.Message

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("3 " & strErrorMessage)
            End If

            Return False
        End Try

        ' Returning True here means every Order child was handled, or there were none.
        Return True
    End Function


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handles clicks on the form surface with an empty body, so such clicks cause nothing.
    ''' </summary>
    Private Sub FrmMain_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    ''' <summary>
    ''' Despite the handler's name, this menu item asks whether to exit rather than opening
    ''' settings. The settings dialog is opened by ConfigurationToolStripMenuItem_Click below.
    ''' </summary>
    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        ' After a Yes answer, disposing the form closes it.
        If MessageBox.Show("Do you want to exit?", "Dalbelio Bridge", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Gives today's date combined with the time of day held in DefDate.
    ''' </summary>
    Private Function GetmyDate(ByVal DefDate As TimeSpan) As Date
        ' Now is read once so that the month, day and year all come from the same instant.
        Dim myDate As Date = Now()
        Dim myDates As String() = {myDate.Month, "/", myDate.Day, "/", myDate.Year, " ", DefDate.ToString}
        ' The text is built as month/day/year followed by the TimeSpan, for example month 3, day 5
        ' and 14:30 give "3/5/<year> 14:30:00". It is then parsed to Date with the invariant
        ' culture, which reads the month first.
        GetmyDate = Date.Parse(String.Concat(myDates), Globalization.CultureInfo.InvariantCulture)
    End Function


    ''' <summary>
    ''' Loads the current convert settings into FrmSettings. On OK it parses them back, writes them
    ''' to the configuration file, and applies them.
    ''' </summary>
    Private Sub ConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationToolStripMenuItem.Click
        Dim frm As New FrmSettings
        ' The custom format hh\:mm shows only the hours and minutes of the TimeSpan, with the
        ' colon escaped. For example, 14:30:45 shows as "14:30", and any whole days are not shown.
        frm.TBCallConvertDataTimer1.Text = ConfigSettings.mSettings.CallConvertDataTimer.ToString("hh\:mm")
        frm.TBForceConvertatTime.Text = ConfigSettings.mSettings.ForceConvertatTime.ToString("hh\:mm")
        frm.TBDeclineConvertFromTime.Text = ConfigSettings.mSettings.DeclineConvertFromTime.ToString("hh\:mm")
        frm.TBDeclineConvertToTime.Text = ConfigSettings.mSettings.DeclineConvertToTime.ToString("hh\:mm")
        frm.TBAutoExitTime1.Text = ConfigSettings.mSettings.AutoExitTime.ToString("hh\:mm")
        frm.EnableLog.Checked = ConfigSettings.mSettings.EnableLog
        frm.EnableHold.Checked = ConfigSettings.mSettings.EnableHold
        ' Any result other than OK leaves every setting untouched.
        If frm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Return

        ' Fields are assigned one at a time. If a later Parse throws, the settings parsed before
        ' it are already changed in memory, while nothing is written to the file and
        ' ApplyConvertSettings does not run.
        Try
            ' TimeSpan.Parse reads "14:30" as 14 hours 30 minutes. Values saved as the form showed
            ' them therefore carry zero seconds, which the exact match in CheckTimer_Tick depends
            ' on.
            ConfigSettings.mSettings.CallConvertDataTimer = TimeSpan.Parse(frm.TBCallConvertDataTimer1.Text.Trim)
            ConfigSettings.mSettings.ForceConvertatTime = TimeSpan.Parse(frm.TBForceConvertatTime.Text.Trim)
            ConfigSettings.mSettings.DeclineConvertFromTime = TimeSpan.Parse(frm.TBDeclineConvertFromTime.Text.Trim)
            ConfigSettings.mSettings.DeclineConvertToTime = TimeSpan.Parse(frm.TBDeclineConvertToTime.Text.Trim)
            ConfigSettings.mSettings.AutoExitTime = TimeSpan.Parse(frm.TBAutoExitTime1.Text.Trim)
            ConfigSettings.mSettings.EnableLog = frm.EnableLog.Checked
            ConfigSettings.mSettings.EnableHold = frm.EnableHold.Checked

            ' Each entry is "name,value". A TimeSpan prints as hh:mm:ss and a Boolean as True or
            ' False, for example "AutoExitTime,23:00:00" and "EnableLog,True".
            Dim m_Settings As New Specialized.StringCollection
            m_Settings.Add("CallConvertDataTimer," & ConfigSettings.mSettings.CallConvertDataTimer.ToString)
            m_Settings.Add("ForceConvertatTime," & ConfigSettings.mSettings.ForceConvertatTime.ToString)
            m_Settings.Add("DeclineConvertFromTime," & ConfigSettings.mSettings.DeclineConvertFromTime.ToString)
            m_Settings.Add("DeclineConvertToTime," & ConfigSettings.mSettings.DeclineConvertToTime.ToString)
            m_Settings.Add("AutoExitTime," & ConfigSettings.mSettings.AutoExitTime.ToString)
            m_Settings.Add("EnableLog," & ConfigSettings.mSettings.EnableLog.ToString)
            m_Settings.Add("EnableHold," & ConfigSettings.mSettings.EnableHold.ToString)
            ' The path is the running application's configuration file, as reported by the current
            ' AppDomain.
            ConfigSettings.WriteSetting(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, m_Settings)
            ' Runs only after the write, so the new settings are applied only once they were saved
            ' without error.
            ApplyConvertSettings()
        Catch ex As Exception
            ' Errors here go to SaveErrorToLog, not the dw log, and they are also shown to the
            ' user.
            SaveErrorToLog(ex.Message)
            MessageBox.Show(ex.Message, "Dalbelio Bridge", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The About box shows the form's title and the text of Label3 on separate lines.
        MessageBox.Show(Me.Text & vbCrLf & Label3.Text, "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    ''' <summary>
    ''' On each tick it compares the current hour and minute with ForceConvertatTime and runs
    ''' CallCheckSchema when they match.
    ''' </summary>
    Private Sub CheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTimer.Tick

        Dim msg As String = ""
        Dim timespanNow As TimeSpan
        Dim datenow As DateTime = Now()
        ' Seconds are dropped, so every tick that falls inside the configured minute matches.
        ' ForceConvertatTime has to carry zero seconds, or it never matches.
        timespanNow = New TimeSpan(datenow.Hour, Now.Minute, 0)

        ' With EnableForceCall off, the tick does nothing.
        If ConfigSettings.mSettings.EnableForceCall Then
            If timespanNow = ConfigSettings.mSettings.ForceConvertatTime Then
                ' Only results -1 and -2 are logged. Any other result is treated as needing no
                ' action.
                Dim iResult As Integer = CallCheckSchema(msg)
                If iResult = -1 Then
                    SaveErrorToLog(msg)
                ElseIf iResult = -2 Then
                    SaveErrorToLog(msg)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Counts ticks on the timer's own Tag only while gEnableKick is set. Nothing here reads or
    ''' resets the count.
    ''' </summary>
    Private Sub AutoConvertTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoConvertTimer.Tick
        If Me.gEnableKick Then
            ' Tag holds the tick count. While Tag is Nothing, the late-bound addition gives 1 on
            ' the first tick.
            Me.AutoConvertTimer.Tag = Me.AutoConvertTimer.Tag + 1
        End If
    End Sub
End Class
