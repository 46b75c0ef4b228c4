' Handles XML order-payment requests for the main form by calling the ticket service through
' dalbelio and returning XML strings as replies. GetAddCalculateOrderPay reads the last child of a
' request, looks up its pay definition in DefpayCollection, and sends it to a cash, card or
' tip-finalize call according to its payflag. GetRetrieveOrderPay fetches the ticket and turns it
' into a result document of OrderPay rows. When auto-post is on and nothing is owed, it first
' calls GetPostOrder, which closes the ticket and may print it. Two modifier lookups query
' ModifierGroupItem through the shared m_conBasedata connection, m_cmdSelect command and
' m_readerSelect reader.
Imports System.Xml
Imports lanvaVex.VC
Imports System.ServiceModel
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Fields"
#End Region
#Region "XML"

#Region "order payments"

    ''' <summary>
    ''' Applies one payment action to ticket strSourceOrderID and returns whether the service call
    ''' reported success. The chosen printer comes back through iPrinter. Failures come back through
    ''' strErrorMessage, either from the Send2 calls or from the catch block below.
    ''' </summary>
    Private Function GetAddCalculateOrderPay(ByVal element_SourceRoot As XmlElement, ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String, ByRef strErrorMessage As String, ByRef strSuccessString As String, ByRef iPrinter As Integer) As Boolean
        Dim s_Payflag As String = ""
        Dim s_payDefID As String = ""
        Dim s_paymentTypeID As String = ""
        Dim s_paymentSubTypeID As String = ""
        Dim bGood As Boolean
        Dim i_RefNumber As Integer
        Dim i_SelectIndex As Integer
        Dim child As System.Xml.XmlNode
        Dim children As System.Xml.XmlNodeList
        Dim s_RefNumber As String
        Dim s_CC As String
        Dim s_ccExpDate As String
        Dim s_CVC2 As String
        Dim s_Operation As String
        Dim ordertip As String
        Dim s_payValue As String

        Dim DefPay As Paydefs
        Dim sPayAmt As String
        Dim sTenderType As String
        Dim i_printer As String
        Try
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("a AddCalculateOrderPay ID=" & strSourceOrderID)
            End If

            children = element_SourceRoot.ChildNodes
            ' An empty request returns False without setting strErrorMessage, so callers get no
            ' message in this case.
            If children.Count = 0 Then
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("01 AddCalculateOrderPay ID= nodes count=0")
                End If
                Return False
            End If
            sPayAmt = "0"
            ordertip = "0"
            s_CVC2 = ""
            bGood = False
            i_printer = ""
            s_payValue = ""
            sTenderType = ""
            i_SelectIndex = 0
            i_RefNumber = 0
            ' Only the last child node is read. If a request carries three payment elements, only
            ' the third is acted on.
            child = children.Item(children.Count - 1)
            s_Payflag = GetMyAttribute(child.Attributes("payflag"))
            s_payDefID = GetMyAttribute(child.Attributes("id"))
            s_RefNumber = GetMyAttribute(child.Attributes("index"))
            sPayAmt = GetMyAttribute(child.Attributes("value"))
            s_CC = GetMyAttribute(child.Attributes("ccnumber"))
            s_ccExpDate = GetMyAttribute(child.Attributes("ccexpdate"))
            s_CVC2 = GetMyAttribute(child.Attributes("ccsc"))
            i_printer = GetMyAttribute(child.Attributes("printer"))
            ' An empty printer attribute falls back to the global GPrintID. A non-empty one is
            ' converted to a number, and if that conversion throws, the catch block handles it.
            If i_printer = "" Then
                i_SelectIndex = GPrintID
            Else
                i_SelectIndex = WSConvert.ToInt32(i_printer)
            End If
            ' iPrinter is set before any payment path runs, so the caller receives the printer
            ' index even when the payment itself fails.
            iPrinter = i_SelectIndex
            If s_Payflag = "Add" Then
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("0 addTransactionToTicket s_PayFlag=" & s_Payflag & ",s_payDefID=" & s_payDefID)
                End If
                ' An Add with no id uses pay definition 1000. GetRetrieveOrderPay writes that same
                ' id on cash rows.
                If s_payDefID = "" Then
                    s_payDefID = CStr(1000)
                End If
            End If
            ' Takes the first definition whose PayDefID equals the requested id. If nothing
            ' matches, the value, display name and type ids stay empty strings.
            For Each DefPay In DefpayCollection
                If DefPay.PayDefID = s_payDefID Then
                    s_payValue = DefPay.PayValue
                    sTenderType = DefPay.DisplayName
                    s_paymentTypeID = CStr(DefPay.PaymentTypeID)
                    s_paymentSubTypeID = CStr(DefPay.PaymentSubTypeID)
                    Exit For
                End If
            Next
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("b AddCalculateOrderPay payflag=" & s_Payflag & " DefpayCollection.Count=" & DefpayCollection.Count.ToString & " TenderTypeID=" & s_payValue & ",TenderType=" & sTenderType & ",Payment=" & sPayAmt & ",RefNumber=" & s_RefNumber)
            End If
            ' For Add, an unknown or empty definition falls back to the global cash tender id and
            ' name, and a missing index becomes reference "1". An Add with nothing resolved is
            ' therefore recorded as a cash payment.
            If s_Payflag = "Add" Then
                If s_payValue = "" Then
                    s_payValue = GsPayCashID
                End If
                If sTenderType = "" Then
                    sTenderType = GsPayCash
                End If
                If s_RefNumber = "" Then
                    s_RefNumber = "1"
                End If
                bGood = Send2CashPayment(s_payValue, s_RefNumber, sTenderType, sPayAmt, strSourceOrderID, strEmp, strErrorMessage)
            ElseIf s_Payflag = "Remove" Then
                ' Remove reuses the cash path with a negated amount: "12.50" becomes "-12.5" and
                ' an empty value becomes "0". Tender value, name and reference are not defaulted
                ' here, so they are whatever the lookup and the request supplied.
                If sPayAmt = "" Then
                    sPayAmt = CStr(0)
                Else
                    sPayAmt = CStr(CDbl(sPayAmt) * (-1.0))
                End If
                bGood = Send2CashPayment(s_payValue, s_RefNumber, sTenderType, sPayAmt, strSourceOrderID, strEmp, strErrorMessage)
            ElseIf s_Payflag = "CreditCardSale" Then
                ' Card sale and pre-authorization both pass reference 0 and the card fields
                ' exactly as read. An empty or non-numeric value attribute makes CDec throw, which
                ' ends in the catch block with a False result.
                s_Operation = "Sale"
                ordertip = CStr(0)
                bGood = Send2Payment(i_SelectIndex, s_CC, s_CVC2, s_ccExpDate, s_Operation, CDec(sPayAmt), i_RefNumber, strSourceOrderID, strEmp, strErrorMessage)
            ElseIf s_Payflag = "CreditCardPreAuth" Then
                s_Operation = "PreAuthorize"
                ordertip = CStr(0)
                bGood = Send2Payment(i_SelectIndex, s_CC, s_CVC2, s_ccExpDate, s_Operation, CDec(sPayAmt), i_RefNumber, strSourceOrderID, strEmp, strErrorMessage)
            ElseIf s_Payflag = "CreditCardForce" Then
                ' A force finalizes a tip on an existing payment, identified by the index
                ' attribute. Both amounts go through Single before Decimal, so only about seven
                ' significant digits survive.
                ordertip = GetMyAttribute(child.Attributes("tips"))
                bGood = Send2FinalizeTip(WSConvert.ToInt32(s_RefNumber), CDec(WSConvert.ToSingle(sPayAmt)), CDec(WSConvert.ToSingle(ordertip)), strErrorMessage)
            End If
            ' A payflag outside the five handled values leaves bGood False and sets no error
            ' message.
            Return bGood
        Catch ex As Exception
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("GetAddCalculateOrderPay Exception" & s_Payflag & s_paymentTypeID & s_paymentSubTypeID & ex.Message)
            End If
            ' The message joins flag, type id, subtype id and exception text with no separators. A
            ' failed Add with no matching definition gives "Add" followed directly by the
            ' exception text.
            strErrorMessage = s_Payflag & s_paymentTypeID & s_paymentSubTypeID & ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the payment summary for a ticket as an XML string in strSuccessString. The root is
    ''' RetrieveOrderPayResult when IsRetrieve is set and CalculateOrderPayResult otherwise. For a
    ''' calculate call, it may also auto-post the ticket when nothing is due.
    ''' </summary>
    Private Function GetRetrieveOrderPay(ByVal iprinter As Integer, ByVal IsRetrieve As Boolean, ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String, ByRef strErrorMessage As String, ByRef strSuccessString As String) As Boolean
        Dim strStep As String = ""

        Try

            Dim strPosted As String = "No"
            Dim stramtdue As String = ""
            Dim xDoc As XmlDeclaration
            Dim dom As XmlDocument

            Dim root As XmlElement
            Dim el As XmlElement
            Dim ch As XmlElement
            Dim objTicket As wsTicket
            Dim ticketResponse As getTicketResponse
            Dim strRootElement As String
            Dim xTrans As Decimal
            Dim request As getTicketRequest
            request = New getTicketRequest

            ' An empty order id returns False without a message.
            If strSourceOrderID = "" Then Return False
            request.id = WSConvert.ToInt32(strSourceOrderID)
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 getTicket ID=" & strSourceOrderID)
            End If
            ' strStep names the service call in progress, so an exception thrown inside getTicket
            ' is reported as "dalbelio.getTicket <message>". It is cleared once the call returns.
            strStep = "dalbelio.getTicket"
            ticketResponse = dalbelio.getTicket(request)
            strStep = ""
            objTicket = ticketResponse.getTicketResult
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 getTicket,ID=" & objTicket.ID & ",Total=" & objTicket.Total.ToString)
            End If

            ' Auto-post only happens on calculate calls, with GAutoPost on and AmountDue at or
            ' below zero. A failed post aborts the whole reply. The ticket was fetched before the
            ' post, so the rows below show the amounts read before closing. Only the posted
            ' attribute reflects the post, and the success string GetPostOrder wrote is
            ' overwritten at the end.
            If GAutoPost = True AndAlso objTicket.AmountDue <= 0 AndAlso IsRetrieve = False Then
                If GetPostOrder(CStr(iprinter), strSourceOrderID, strEmp, strSourceDevice, strErrorMessage, strSuccessString) = False Then
                    Return False
                Else
                    strPosted = "Yes"
                End If
            End If
            dom = New XmlDocument
            If IsRetrieve Then
                strRootElement = "RetrieveOrderPayResult"
            Else
                strRootElement = "CalculateOrderPayResult"
            End If

            root = dom.CreateElement(strRootElement)
            el = Nothing
            ch = Nothing
            xDoc = Nothing

            root.SetAttribute("device", strSourceDevice)
            root.SetAttribute("success", "Yes")
            root.SetAttribute("order", strSourceOrderID)
            root.SetAttribute("emp", strEmp)
            root.SetAttribute("posted", strPosted)


            ' Subtotal (id 1, seqno 10) and Total (id 2, seqno 300) rows are always written, even
            ' for an empty ticket.
            el = dom.CreateElement("OrderPay")
            el.SetAttribute("id", 1)
            el.SetAttribute("index", 1)
            el.SetAttribute("tid", 1)
            el.SetAttribute("subtid", 1)
            el.SetAttribute("seqno", 10)
            el.SetAttribute("dn1", "Subtotal")
            el.SetAttribute("amount", objTicket.Subtotal)
            el.SetAttribute("remove", "No")

            root.AppendChild(el)
            el = dom.CreateElement("OrderPay")
            el.SetAttribute("id", 2)
            el.SetAttribute("index", 1)
            el.SetAttribute("tid", 1)
            el.SetAttribute("subtid", 2)
            el.SetAttribute("seqno", 300)
            el.SetAttribute("dn1", "Total")
            el.SetAttribute("amount", objTicket.Total)
            el.SetAttribute("remove", "No")

            root.AppendChild(el)

            ' A discount row is written only when the absolute discount total exceeds 0.01. Its
            ' index and seqno come from the discount count: two discounts give index 2 and seqno
            ' 102.
            If Math.Abs(objTicket.DiscountTotal) > 0.01 Then
                el = dom.CreateElement("OrderPay")
                el.SetAttribute("id", 5)
                el.SetAttribute("index", objTicket.Discounts.Length)
                el.SetAttribute("tid", 2)
                el.SetAttribute("subtid", 2)
                el.SetAttribute("seqno", 100 + objTicket.Discounts.Length)
                el.SetAttribute("dn1", "Tkt. Discounts")
                el.SetAttribute("amount", objTicket.DiscountTotal)
                el.SetAttribute("remove", "No")
                root.AppendChild(el)
            End If
            ' The gratuity percent is sent as a fraction, so a Percent of 18 becomes rate 0.18.
            ' Amounts of 0.01 or less in either direction are omitted.
            If Math.Abs(objTicket.Gratuity.Amount) > 0.01 Then
                el = dom.CreateElement("OrderPay")
                el.SetAttribute("id", -1)
                el.SetAttribute("index", 1)
                el.SetAttribute("tid", 2)
                el.SetAttribute("subtid", 4)
                el.SetAttribute("seqno", 250)
                el.SetAttribute("dn1", "Gratuity")
                el.SetAttribute("rate", objTicket.Gratuity.Percent / 100D)
                el.SetAttribute("amount", objTicket.Gratuity.Amount)
                el.SetAttribute("remove", "No")
                root.AppendChild(el)
            End If

            ' The tax row is written unconditionally, so a zero TaxTotal still appears with amount
            ' 0.
            el = dom.CreateElement("OrderPay")
            el.SetAttribute("id", -1)
            el.SetAttribute("index", 1)
            el.SetAttribute("tid", 2)
            el.SetAttribute("subtid", 4)
            el.SetAttribute("seqno", 260)
            el.SetAttribute("dn1", "Total Taxes")
            el.SetAttribute("amount", objTicket.TaxTotal)
            el.SetAttribute("remove", "No")
            root.AppendChild(el)
            xTrans = 0D

            ' Each payment becomes one row whose id, subtid and seqno depend on the lower-cased
            ' tender type. cash gives 1000/1/700. sale or pre gives 1001/2/701. card or external
            ' gives 1002/9/702.
            If objTicket.Payments.Length > 0 Then
                For count As Integer = 0 To objTicket.Payments.Length - 1
                    el = dom.CreateElement("OrderPay")
                    If objTicket.Payments(count).TenderType.ToLower = "cash" Then
                        el.SetAttribute("id", "1000")
                    ElseIf objTicket.Payments(count).TenderType.ToLower = "sale" Or objTicket.Payments(count).TenderType.ToLower = "pre" Then
                        el.SetAttribute("id", "1001")
                    ElseIf objTicket.Payments(count).TenderType.ToLower = "card" Or objTicket.Payments(count).TenderType.ToLower = "external" Then
                        el.SetAttribute("id", "1002")
                    Else
                        ' Any other tender type gets the negated loop position as its id. A "gift"
                        ' payment in position 2 gets id -2 and seqno 704, while one in position 0
                        ' gets id 0 and seqno 702.
                        el.SetAttribute("id", count * -1)
                    End If
                    el.SetAttribute("index", objTicket.Payments(count).ID)
                    el.SetAttribute("tid", 3)
                    If objTicket.Payments(count).TenderType.ToLower = "sale" Or objTicket.Payments(count).TenderType.ToLower = "pre" Then
                        el.SetAttribute("subtid", 2)
                        el.SetAttribute("seqno", 701)
                        el.SetAttribute("remove", "No")
                        If objTicket.Payments(count).TenderType.ToLower = "sale" Then
                            ' ccauthstatus separates a completed sale (0) from a pre-authorization
                            ' (1) for the same id 1001.
                            el.SetAttribute("ccauthstatus", "0")
                        ElseIf objTicket.Payments(count).TenderType.ToLower = "pre" Then
                            el.SetAttribute("ccauthstatus", "1")
                        End If
                    ElseIf objTicket.Payments(count).TenderType.ToLower = "cash" Then
                        el.SetAttribute("subtid", 1)
                        el.SetAttribute("seqno", 700)
                        el.SetAttribute("remove", "No")
                    ElseIf objTicket.Payments(count).TenderType.ToLower = "card" Or objTicket.Payments(count).TenderType.ToLower = "external" Then
                        el.SetAttribute("subtid", 9)
                        el.SetAttribute("seqno", 702)
                        el.SetAttribute("remove", "No")
                    Else
                        el.SetAttribute("subtid", 1)
                        el.SetAttribute("seqno", 702 + count)
                        el.SetAttribute("remove", "No")
                    End If
                    el.SetAttribute("dn1", objTicket.Payments(count).TenderType)
                    el.SetAttribute("amount", objTicket.Payments(count).TenderedAmount)

                    root.AppendChild(el)
                    ' A payment with a positive gratuity gets a separate Tip row right after it,
                    ' unless its type is tip, card or external.
                    If objTicket.Payments(count).GratuityAmount > 0 Then
                        If objTicket.Payments(count).TenderType.ToLower <> "tip" And objTicket.Payments(count).TenderType.ToLower <> "card" And objTicket.Payments(count).TenderType.ToLower <> "external" Then
                            el = dom.CreateElement("OrderPay")
                            el.SetAttribute("id", -1000)
                            el.SetAttribute("index", 1)
                            el.SetAttribute("tid", 4)
                            el.SetAttribute("subtid", 2)
                            el.SetAttribute("seqno", 1000)
                            el.SetAttribute("remove", "No")
                            el.SetAttribute("dn1", "Tip")
                            el.SetAttribute("amount", objTicket.Payments(count).GratuityAmount)
                            root.AppendChild(el)
                        End If

                    End If
                Next
            End If
            ' A positive balance gives an AmountDue row. Zero or negative is kept as text for the
            ' Change row that follows. For example, AmountDue 12.5 writes a due row, -5.25 writes
            ' a Change row of -5.25, and exactly 0 writes neither.
            If objTicket.AmountDue <= 0 Then
                stramtdue = CStr(objTicket.AmountDue)
            Else
                el = dom.CreateElement("OrderPay")
                el.SetAttribute("id", 4)
                el.SetAttribute("index", 1)
                el.SetAttribute("tid", 4)
                el.SetAttribute("subtid", 5)
                el.SetAttribute("seqno", 900)
                el.SetAttribute("dn1", "AmountDue")
                el.SetAttribute("amount", objTicket.AmountDue)
                el.SetAttribute("remove", "No")
                root.AppendChild(el)
            End If
            ' The non-empty test is true only when AmountDue was zero or negative, so this adds a
            ' Change row only for a negative balance.
            If stramtdue <> "" And WSConvert.ToSingle(stramtdue) <> 0 Then
                el = dom.CreateElement("OrderPay")
                el.SetAttribute("id", -1000)
                el.SetAttribute("index", 1)
                el.SetAttribute("tid", 4)
                el.SetAttribute("subtid", 1)
                el.SetAttribute("seqno", 1000)
                el.SetAttribute("remove", "No")
                el.SetAttribute("dn1", "Change")
                el.SetAttribute("amount", stramtdue)
                root.AppendChild(el)

            End If
            ' The declaration is inserted after the root is appended, so InnerXml starts with it.
            dom.AppendChild(root)

            xDoc = dom.CreateXmlDeclaration("1.0", Nothing, Nothing)
            dom.InsertBefore(xDoc, root)
            strSuccessString = dom.InnerXml
            Return True
        Catch ex As Exception
            ' strStep is empty unless the failure happened inside getTicket, so most messages
            ' start with a space.
            strErrorMessage = strStep & " " & ex.Message
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("GetAddCalculateOrderPay Exception" & ex.Message)
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Closes ticket strSourceOrderID for user strEmp through the service. Then, if print-on-post
    ''' is enabled, it prints the ticket or receipt copies. It returns a PostOrderResult string in
    ''' strSuccessString. Only a failure to close returns False.
    ''' </summary>
    Private Function GetPostOrder(ByVal sprinter As String, ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String, ByRef strErrorMessage As String, ByRef strSuccessString As String) As Boolean
        Dim strStep As String = ""

        Try

            Dim bDjState As Boolean
            Dim xDoc As XmlDeclaration
            Dim dom As XmlDocument
            Dim root As XmlElement
            Dim iPrinter As Integer
            bDjState = False
            Dim request As CloseTicketRequest
            request = New CloseTicketRequest
            Dim response As CloseTicketResponse
            Dim iticketID As Integer
            Dim ireport As Integer
            Dim ipage As Integer
            ' Both ids are converted before the service call. A conversion failure lands in the
            ' outer catch and is reported as "GetPostOrder:" plus the message.
            request.user_id = WSConvert.ToInt32(strEmp)
            request.ticketId = WSConvert.ToInt32(strSourceOrderID)
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 CloseTicket TicketID=" & strSourceOrderID)
            End If
            strStep = "dalbelio.CloseTicket"
            response = dalbelio.CloseTicket(request)
            strStep = ""
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 CloseTicket Done")
            End If
            ' Printing sits in its own Try so that a printing fault only sets strErrorMessage and
            ' logs it. The post still counts as successful.
            Try

                If bGNeedPrintOnPost Then
                    iticketID = WSConvert.ToInt32(strSourceOrderID)
                    Try
                        ' A printer string that fails conversion falls back to GPrintID.
                        If sprinter = "" Then
                            iPrinter = WSConvert.ToInt32(sprinter)
                        Else
                            iPrinter = WSConvert.ToInt32(sprinter)
                        End If
                    Catch ex As Exception
                        iPrinter = GPrintID
                    End Try

                    ' If CheckPrintTypefromDWPayment returns True, ipage decides what is printed.
                    ' With 0, the whole ticket is printed once through GetPrint. Otherwise the
                    ' receipt ireport is printed iticketPostCopies times, and a count of 0 or less
                    ' prints nothing.
                    If CheckPrintTypefromDWPayment(CInt(strSourceOrderID), strErrorMessage, ireport, ipage) Then

                        If ipage = 0 Then
                            GetPrint(CInt(strSourceOrderID), iPrinter, strErrorMessage)
                        Else
                            For i As Integer = 1 To iticketPostCopies
                                GetPrintReceipt(ireport, iPrinter, strErrorMessage)
                            Next
                        End If
                    End If
                End If

            Catch ex As Exception
                strErrorMessage = strStep & " " & ex.Message
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("PrintOnPost Catch Exception:" & ex.Message)
                End If
            End Try

            ' success stays "Yes" even after a print failure. Any text in strErrorMessage,
            ' including text the caller passed in, is added as a message attribute.
            dom = New XmlDocument

            root = dom.CreateElement("PostOrderResult")

            root.SetAttribute("device", strSourceDevice)
            root.SetAttribute("success", "Yes")
            If strErrorMessage <> "" Then root.SetAttribute("message", strErrorMessage)
            dom.AppendChild(root)
            xDoc = dom.CreateXmlDeclaration("1.0", Nothing, Nothing)
            dom.InsertBefore(xDoc, root)
            strSuccessString = dom.InnerXml
            Return True
        Catch ex As Exception
            strErrorMessage = "GetPostOrder:" & ex.Message
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw(strErrorMessage)
            End If
            Return False
        End Try
    End Function
#End Region


#End Region

#Region "modifier not use"
    ''' <summary>
    ''' Looks up a modifier item whose ItemID and ModifierGroupID both carry a "c" prefix. It
    ''' returns 1 with the two display names filled in, -1 when no row matches, and 0 on a query
    ''' exception.
    ''' </summary>
    Private Function GetModItemC(ByVal ModGroupID As String, ByVal ModItemId As String, ByRef Name1 As String, ByRef Name2 As String) As Integer
        Try
            If Me.m_conBasedata.State = ConnectionState.Closed Then
                Me.m_conBasedata.Open()
            End If
            Try
                m_cmdSelect.Parameters.Clear()
                ' OleDb binds "?" parameters by position, so the ItemID value must be added before
                ' the group value.
                m_cmdSelect.CommandText = "select ItemID,ModifierGroupID,DisplayName1,DisplayName2 from ModifierGroupItem where (ItemID=?) and (ModifierGroupID=?)"
                m_cmdSelect.Parameters.AddWithValue("?", "c" & ModItemId)
                m_cmdSelect.Parameters.AddWithValue("?", "c" & ModGroupID)
                m_readerSelect = m_cmdSelect.ExecuteReader()
                If m_readerSelect.Read Then
                    ' CStr throws on a DBNull column. That exception is caught below and the
                    ' lookup returns 0.
                    Name1 = CStr(m_readerSelect.Item("DisplayName1"))
                    Name2 = CStr(m_readerSelect.Item("DisplayName2"))
                    Return 1
                Else
                    Return -1
                End If
            Catch ex As Exception
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("GetModItemC: Catch Exception:" & ex.Message)
                End If
                Return 0
            End Try
        Finally
            ' The Finally block runs after every Return above. Closing the reader has its own Try
            ' so that a fault there does not replace the return value. The connection is closed on
            ' every exit, so callers cannot expect m_conBasedata to stay open.
            Try
                Me.m_readerSelect.Close()
            Catch ex As Exception
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("GetModItemC: Catch Exception:" & ex.Message)
                End If
            End Try
            If Me.m_cmdSelect IsNot Nothing Then Me.m_cmdSelect.Parameters.Clear()
            Me.m_conBasedata.Close()
        End Try
    End Function
    ''' <summary>
    ''' Looks for the item under group ModGroupID, trying ItemID "0"+id first and then "1"+id. It
    ''' returns 0 or 1 for whichever form matched first and -1 when neither exists. The group id is
    ''' used without a prefix.
    ''' </summary>
    Private Function GetModItem(ByVal ModGroupID As String, ByVal ModItemId As String) As Integer
        Try
            If Me.m_conBasedata.State = ConnectionState.Closed Then
                Me.m_conBasedata.Open()
            End If
            Try
                m_cmdSelect.Parameters.Clear()
                m_cmdSelect.CommandText = "select ItemID,ModifierGroupID from ModifierGroupItem where (ItemID=?) and (ModifierGroupID=?)"
                m_cmdSelect.Parameters.AddWithValue("?", "0" & ModItemId)
                m_cmdSelect.Parameters.AddWithValue("?", ModGroupID)
                m_readerSelect = m_cmdSelect.ExecuteReader()
                If m_readerSelect.Read Then
                    Return 0
                End If
                ' The first reader must be closed before the command runs again, because an OleDb
                ' connection serves only one open reader at a time.
                m_readerSelect.Close()
                m_cmdSelect.Parameters.Clear()
                m_cmdSelect.CommandText = "select ItemID,ModifierGroupID from ModifierGroupItem where (ItemID=?) and (ModifierGroupID=?)"
                m_cmdSelect.Parameters.AddWithValue("?", "1" & ModItemId)
                m_cmdSelect.Parameters.AddWithValue("?", ModGroupID)
                m_readerSelect = m_cmdSelect.ExecuteReader()
                If m_readerSelect.Read Then
                    Return 1
                Else
                    Return -1
                End If
            Catch ex As Exception
                ' A query exception also returns 0, the same value as a match on the "0"-prefixed
                ' form.
                Return 0
            End Try
        Finally
            ' As in GetModItemC, the reader and connection are closed after every return, and
            ' errors from closing the reader are discarded here without logging.
            Try
                Me.m_readerSelect.Close()
            Catch ex As Exception
            End Try
            If Me.m_cmdSelect IsNot Nothing Then Me.m_cmdSelect.Parameters.Clear()
            Me.m_conBasedata.Close()
        End Try
    End Function
#End Region

#Region "Menu"
#End Region

End Class
