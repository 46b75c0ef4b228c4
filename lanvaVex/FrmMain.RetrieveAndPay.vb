Imports System.ServiceModel
Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml
Imports System.Configuration.ConfigurationSettings
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Collections.Specialized
Imports System.Xml.Serialization

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns open tickets fetched from the dalbelio service into a RetrieveOrderResult XML string,
    ''' and sends card, tip and tender payments back to that service. GetRetrieveOrder gathers
    ''' ticket IDs, then builds Order, OrderItem and nested ModifierItem elements, recursing through
    ''' GetCatChoice for choice categories. Send2Payment first reads the ticket tax through
    ''' GetTicketTax. It then wraps the card in a TripleDES payload from GetEncryptedCard, whose key
    ''' and IV are RSA-encrypted, and records the outcome in the form-level GCopies, GTransactionID
    ''' and GCreditSlipPrintid. Send2FinalizeTip adds a tip to an earlier card transaction by its
    ''' ID, and Send2CashPayment posts any other tender, capped at the amount due.
    ''' </summary>
    Private Function GetCatChoice(ByRef document_Return As XmlDocument, ByRef element_Item1 As XmlElement, ByRef ChoiceCats() As VC.ChoiceCategory, ByRef nModifyIndex As Integer) As Boolean

        ' Walks each choice of each category in order. nModifyIndex is ByRef, so numbering carries
        ' across recursive calls and back to the caller's item. For example, after a course
        ' modifier has left it at 1, two included choices get indexes 2 and 3.
        For Each cats As VC.ChoiceCategory In ChoiceCats
            For Each Choice As VC.Choice In cats.Choices
                nModifyIndex += 1
                Dim element_Item As XmlElement = document_Return.CreateElement("ModifierItem")
                Dim sCatID As String = cats.ID.ToString
                Dim sChoiceID As String = Choice.ID
                ' GetModItem's result picks the id prefix and labels. 1 gives a 1MOD id with
                ' category and choice names joined, 0 gives a 0MOD id with only the choice name,
                ' and -1 marks the choice as skipped. Any other value leaves id and names unset.
                Dim nRet As Integer = GetModItem(sCatID, "MOD" & sCatID & "-" & sChoiceID)
                If (nRet = 1) Then
                    sChoiceID = "1MOD" & sCatID & "-" & sChoiceID
                    element_Item.SetAttribute("id", sChoiceID)
                    element_Item.SetAttribute("dn1", cats.CategoryName & " " & Choice.ChoiceName)
                    element_Item.SetAttribute("dn2", cats.CategoryName & " " & Choice.ChoiceName)
                ElseIf (nRet = 0) Then
                    element_Item.SetAttribute("id", "0MOD" & cats.ID.ToString & "-" & Choice.ID)
                    element_Item.SetAttribute("dn1", Choice.ChoiceName)
                    element_Item.SetAttribute("dn2", Choice.ChoiceName)
                ElseIf (nRet = -1) Then
                    element_Item.SetAttribute("id", "cMOD" & cats.ID.ToString & "-" & Choice.ID)
                    element_Item.SetAttribute("dn1", Choice.ChoiceName)
                    element_Item.SetAttribute("dn2", Choice.ChoiceName)
                    ' Undoes the increment above so a skipped choice consumes no index; the next
                    ' included choice reuses that number.
                    nModifyIndex -= 1
                End If

                ' index, groupid and price are set even on a skipped element, but only included
                ' elements are appended below.
                element_Item.SetAttribute("index", nModifyIndex.ToString)
                element_Item.SetAttribute("groupid", cats.ID.ToString)
                element_Item.SetAttribute("price", Choice.Price)
                ' A skipped choice is dropped together with all its nested categories, because the
                ' recursion runs only for appended elements.
                If nRet <> -1 Then
                    element_Item1.AppendChild(element_Item)

                    If Choice.ChoiceCategories.Count > 0 Then
                        ' Nested categories become children of this modifier element rather than
                        ' of the order item, while sharing the same running index.
                        GetCatChoice(document_Return, element_Item, Choice.ChoiceCategories.ToArray, nModifyIndex)
                    End If
                End If

            Next
        Next

    End Function
    ''' <summary>
    ''' Returns True with the XML in strSuccessString, or False with strErrorMessage set. A
    ''' non-empty order ID takes precedence over the table ID. With neither, the result is an empty
    ''' RetrieveOrderResult still marked success=Yes.
    ''' </summary>
    Private Function GetRetrieveOrder(ByVal strSourceOrderID As String, ByVal strSourceTableID As String, ByVal strSourceDevice As String, ByRef strErrorMessage As String, _
                                  ByRef strSuccessString As String, ByVal sEmpID As String) As Boolean
        ' Holds the name of the service call in progress, so the catch block can prefix the
        ' exception text with it. Only the getOpenTicketsByName call sets it.
        Dim WhichCmd As String = ""
        Try
            Dim i_OpenTicket As Integer = 0
            Dim strSourceTableName As String = ""
            Dim sTables As New StringCollection()
            ' An explicit order ID is used on its own; the table lookup below runs only when it is
            ' empty.
            If strSourceOrderID <> "" Then
                sTables.Add(strSourceOrderID)
                i_OpenTicket = 1
            Else
                If strSourceTableID <> "" Then
                    ExchangeTable(False, strSourceTableID, strSourceTableName, strErrorMessage)
                    Dim req_getOpenTicketsByName As New VC.getOpenTicketsByNameRequest
                    req_getOpenTicketsByName.input = strSourceTableID
                    If ConfigSettings.mSettings.EnableLogdw Then
                        SaveErrorToLogdw("0 getOpenTicketsByName ID=" & strSourceTableID)
                    End If

                    WhichCmd = "dalbelio.getOpenTicketsByName"
                    Dim resp_getOpenTicketsByName As VC.getOpenTicketsByNameResponse = dalbelio.getOpenTicketsByName(req_getOpenTicketsByName)
                    WhichCmd = ""
                    If ConfigSettings.mSettings.EnableLogdw Then
                        SaveErrorToLogdw("1 getOpenTicketsByName Done")
                    End If
                    For Each idd As VC.wsTicket In resp_getOpenTicketsByName.getOpenTicketsByNameResult
                        ' A ticket is kept when either global switch is on. Otherwise only tickets
                        ' whose UserID equals sEmpID are listed.
                        If GEnableAllTicketsinOrderList Or (GGetAllOpenTicketByName) Or (Not GEnableAllTicketsinOrderList And sEmpID = idd.UserID) Then
                            sTables.Add(idd.ID.ToString)
                        End If
                    Next
                End If

            End If

            Dim document As New XmlDocument()

            Dim element_ROChild As XmlElement = document.CreateElement("RetrieveOrderResult")

            Dim element_Order As XmlElement = Nothing
            Dim element_Item As XmlElement = Nothing
            Dim element_Item1 As XmlElement = Nothing
            element_ROChild.SetAttribute("device", strSourceDevice)
            element_ROChild.SetAttribute("success", "Yes")
            Dim nModifyIndex As Integer = 0

            ' Each collected ID is fetched with its own getTicketContents call. Every Ticket in
            ' the response becomes an Order carrying that same ID in both id and number.
            For Each id As String In sTables
                Dim req_ticket As New VC.getTicketContentsRequest
                req_ticket.lTicketID = WSConvert.ToInt32(id)

                Dim resp_tickets As VC.getTicketContentsResponse = dalbelio.getTicketContents(req_ticket)
                For Each Ticketid As VC.Ticket In resp_tickets.getTicketContentsResult.Tickets
                    element_Order = document.CreateElement("Order")
                    element_Order.SetAttribute("id", id)
                    element_Order.SetAttribute("number", id)
                    ExchangeTable(True, Ticketid.TableName, Ticketid.SectionId, strErrorMessage)

                    element_Order.SetAttribute("table", Ticketid.TableName)
                    element_Order.SetAttribute("section", Ticketid.SectionId)
                    element_Order.SetAttribute("emp", Ticketid.OwnerID.ToString)
                    element_Order.SetAttribute("lastemp", Ticketid.UserID.ToString)
                    element_Order.SetAttribute("cover", Ticketid.ActiveSeatcount.ToString)
                    ' saletype, posted, void and the order-level editable flag are fixed values;
                    ' nothing from the ticket feeds them.
                    element_Order.SetAttribute("saletype", "0")

                    element_Order.SetAttribute("posted", "No")
                    element_Order.SetAttribute("void", "No")


                    element_Order.SetAttribute("editable", "Yes")

                    Dim str_index As String = ""
                    Dim i As Integer = 0
                    Dim i_index As Integer
                    ' Only the first ActiveSeatcount entries of Seats are read, so a ticket with
                    ' zero active seats yields an Order with no items.
                    If Ticketid.ActiveSeatcount > 0 Then
                        For i = 0 To Ticketid.ActiveSeatcount - 1
                            For Each item As VC.MenuItem In Ticketid.Seats(i).TicketItems
                                element_Item = document.CreateElement("OrderItem")
                                element_Item.SetAttribute("id", item.ID.ToString)
                                element_Item.SetAttribute("priceid", item.ID.ToString)
                                ' The item index is the 1-based seat number followed by the TIID
                                ' digits, joined as text and then parsed. For example, seat index
                                ' 1 (second seat) with TIID 15 gives "215", which becomes 215.
                                str_index = (i + 1).ToString & item.TIID.ToString
                                i_index = WSConvert.ToInt32(str_index)
                                element_Item.SetAttribute("index", i_index.ToString)

                                element_Item.SetAttribute("dn1", item.ItemName)
                                element_Item.SetAttribute("dn2", item.ItemName)
                                element_Item.SetAttribute("remark", item.SpecialRequest)
                                element_Item.SetAttribute("oprice", item.Price)
                                element_Item.SetAttribute("qty", item.Quantity)
                                element_Item.SetAttribute("seat", Ticketid.Seats(i).Index)
                                ' Held items stay editable with status H; items that are not held
                                ' are locked.
                                If item.HoldStatus <> 0 Then
                                    element_Item.SetAttribute("status", "H")
                                    element_Item.SetAttribute("editable", "Yes")
                                Else
                                    element_Item.SetAttribute("status", " ")
                                    element_Item.SetAttribute("editable", "No")
                                End If
                                ' price is the line total, Quantity times DisplayPrice, so 2 at
                                ' 4.50 gives 9.00. oprice carries the item's Price as is.
                                element_Item.SetAttribute("price", (item.Quantity * item.DisplayPrice).ToString)
                                ' The modifier index restarts at 0 for each order item. The course
                                ' modifier, when added, takes 0, and choices continue numbering
                                ' from there.
                                nModifyIndex = 0
                                Dim sCourseGroupID As String = ""
                                Dim sActualCourseID As String = ""
                                If (item.CourseGroupID > 0) Then
                                    sCourseGroupID = item.CourseGroupID.ToString
                                End If
                                If (item.ActualCourseID > 0) Then
                                    sActualCourseID = item.ActualCourseID.ToString
                                End If

                                ' A course modifier is considered only when both course IDs are
                                ' positive, because non-positive IDs leave their strings empty.
                                If ((sCourseGroupID <> "") And (sActualCourseID <> "")) Then
                                    ' Only a result of 1 from GetModItemC adds the course element.
                                    ' Any other result adds nothing and leaves the index at 0.
                                    Dim nRet As Integer = GetModItemC(sCourseGroupID, "MOD" & sCourseGroupID & "-" & sActualCourseID, sCourseGroupID, sActualCourseID)
                                    If (nRet = 1) Then
                                        element_Item1 = document.CreateElement("ModifierItem")
                                        element_Item1.SetAttribute("id", "cMOD" & item.CourseGroupID.ToString & "-" & item.ActualCourseID.ToString)
                                        ' Without a display course name, the raw group ID goes
                                        ' into dn1 and the course ID into dn2.
                                        If item.DisplayCourseName Is Nothing Then
                                            element_Item1.SetAttribute("dn1", sCourseGroupID)
                                            element_Item1.SetAttribute("dn2", sActualCourseID)
                                        Else
                                            element_Item1.SetAttribute("dn1", item.DisplayCourseName)
                                            element_Item1.SetAttribute("dn2", item.DisplayCourseName)
                                        End If
                                        element_Item1.SetAttribute("index", nModifyIndex.ToString)
                                        element_Item1.SetAttribute("groupid", item.CourseGroupID.ToString)
                                        element_Item1.SetAttribute("price", "0")
                                        element_Item.AppendChild(element_Item1)
                                        nModifyIndex += 1
                                    End If
                                End If

                                ' Choice modifiers are appended after any course modifier, so they
                                ' become later children of the same OrderItem.
                                If Not item.ChoiceCats Is Nothing Then
                                    GetCatChoice(document, element_Item, item.ChoiceCats.ToArray, nModifyIndex)
                                End If
                                element_Order.AppendChild(element_Item)
                            Next
                        Next
                    End If
                    element_ROChild.AppendChild(element_Order)
                Next
                ' Runs once per ticket ID. AppendChild detaches a node that is already in the tree
                ' before re-adding it, so the document keeps a single root.
                document.AppendChild(element_ROChild)
            Next

            Dim declarationx As XmlDeclaration = document.CreateXmlDeclaration("1.0", Nothing, Nothing)
            ' With no ticket IDs the loop never attached the root, so it is attached here. In both
            ' branches the XML declaration is inserted in front of the root.
            If sTables.Count = 0 Then
                document.AppendChild(element_ROChild)
                document.InsertBefore(declarationx, element_ROChild)
            Else

                document.InsertBefore(declarationx, element_ROChild)
            End If

            ' InnerXml serializes the declaration and root together into the returned string.
            strSuccessString = document.InnerXml
            Return True
        Catch ex As Exception
            ' The message starts with WhichCmd, which is empty unless the failure happened during
            ' getOpenTicketsByName.
            strErrorMessage = WhichCmd & " " & ex.Message
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("Retrieve Order Exception" & strErrorMessage)
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns a string of the form &lt;encrypted key="..."&gt;...&lt;/encrypted&gt;. The body is
    ''' the Base64 TripleDES ciphertext of a Card XML, and the key attribute is the Base64 RSA
    ''' encryption of that key and IV. The declared return is untyped, and any exception is rethrown
    ''' to the caller.
    ''' </summary>
    Private Function GetEncryptedCard(ByVal cardNum As String, ByVal CVV As String, ByVal expM As String, ByVal expY As String, ByVal avrZip As String)
        Try
            Dim sr As CryptoStream
            Dim CardContents As String
            Dim encryptedRet As String
            Dim encrByte() As Byte
            Dim encryptedKey() As Byte
            Dim crypto As TripleDESCryptoServiceProvider
            Dim key As Byte()
            Dim iv As Byte()
            'RSA
            Dim encryptedKeyB64 As String
            Dim myPub As String
            'Run GetPublicKey() to get the RSA public key
            '
            Dim req_GetPublicKey As New VC.GetPublicKeyRequest
            Dim resp_GetPublicKey As String
            ' The service supplies the RSA public key as an XML key string. It is fetched on every
            ' call and loaded below with FromXmlString.
            resp_GetPublicKey = dalbelio.GetPublicKey(req_GetPublicKey).GetPublicKeyResult
            'Set the public key
            myPub = resp_GetPublicKey.ToString

            'Assemble our card data
            CardContents = "<Card xmlns=""http://schemas.datacontract.org/2004/07/Dalbelio"" xmlns:i=""http://www.w3.org/2001/XMLSchema-instance"">"
            ' The five card values are inserted into the Card XML exactly as passed in, under the
            ' data-contract namespace set on the root element.
            CardContents += "<CVV>" & CVV & "</CVV>"
            CardContents += "<CardNumber>" & cardNum & "</CardNumber>"
            CardContents += "<ExpMonth>" & expM & "</ExpMonth>"
            CardContents += "<ExpYear>" & expY & "</ExpYear>"
            CardContents += "<AvrZip>" & avrZip & "</AvrZip>"
            CardContents += "</Card>"
            '
            'Begin encryption
            '
            'Create a Triple DES key and IV
            crypto = New TripleDESCryptoServiceProvider()
            ' A new key and IV are generated on every call, so each payload has its own key. With
            ' the provider's defaults the key is 24 bytes and the IV 8 bytes, using CBC mode with
            ' PKCS7 padding.
            crypto.GenerateIV()
            crypto.GenerateKey()
            key = crypto.Key
            iv = crypto.IV

            'Create an encrytor to perform the stream transform.
            Dim encryptor As ICryptoTransform = crypto.CreateEncryptor(key, iv)

            'Create the streams used for encryption.
            Dim msEncrypt As New MemoryStream()
            sr = New CryptoStream(msEncrypt, encryptor, CryptoStreamMode.Write)

            'Convert the plaintext string to a byte array.		
            encrByte = System.Text.ASCIIEncoding.Default.GetBytes(CardContents)
            'Write all data to the crypto stream and flush it.
            sr.Write(encrByte, 0, encrByte.Length)
            ' FlushFinalBlock writes the final padded block; reading msEncrypt before it would
            ' lose the tail of the ciphertext.
            sr.FlushFinalBlock()

            'Get encrypted array of bytes.
            encryptedRet = Convert.ToBase64String(msEncrypt.ToArray())

            'Encrypt the key now (in xml format)
            Dim tripleDESKeys(31) As Byte
            ' The 32-byte buffer holds the 24-byte key at offsets 0–23 and the 8-byte IV at 24–31,
            ' so the receiver can split them by position. Those 32 bytes fit within the 53-byte
            ' PKCS#1 v1.5 limit of the 512-bit RSA key used below.
            Array.Copy(key, tripleDESKeys, key.Length)
            Array.Copy(iv, 0, tripleDESKeys, 24, iv.Length)

            ' Now that we have the tripleDESKeys key/IV, we encrypt it
            '   using RSA
            Dim rsa As New RSACryptoServiceProvider(512)

            'The RSA key that we got back from GetPublicKey()
            rsa.FromXmlString(myPub)
            'Try to encrypt it and add it to the response           
            encryptedKey = rsa.Encrypt(tripleDESKeys, False)
            'The encrypted keys in Base64
            encryptedKeyB64 = Convert.ToBase64String(encryptedKey)
            'Get the resulting TripleDes and RSA encrypted string

            Dim payload As String = "<encrypted key=" & Chr(34) & encryptedKeyB64 & Chr(34) & ">" & encryptedRet & "</encrypted>"

            Return payload
        Catch ex As Exception
            ' Rethrows with the original stack trace; Send2Payment catches it and reports the
            ' message.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Copies the ticket's RealTaxTotal into r_Tax. On failure r_Tax keeps its prior value and
    ''' strErrorMessage receives the exception text.
    ''' </summary>
    Private Function GetTicketTax(ByVal strSourceOrderID As String, ByRef r_Tax As Decimal, ByRef strErrorMessage As String) As Boolean
        Try
            Dim req_getTicket As New VC.getTicketRequest()
            req_getTicket.id = WSConvert.ToInt32(strSourceOrderID)

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 getTicket(for tax)=" & strSourceOrderID)
            End If
            Dim resp_getTicket As VC.getTicketResponse = dalbelio.getTicket(req_getTicket)
            Dim sTicket As VC.wsTicket = resp_getTicket.getTicketResult
            r_Tax = sTicket.RealTaxTotal
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 getTicket(for tax)=" & strSourceOrderID & ",RealTaxTotal= " & sTicket.RealTaxTotal.ToString)
            End If
            Return True
        Catch ex As Exception
            strErrorMessage = ex.Message

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("getTicket(for tax) Exception:  " & ex.Message)
            End If

            Return False
        End Try

    End Function
    ''' <summary>
    ''' Sends one card transaction of the type named by s_Name for the ticket. s_ccexpdate is read
    ''' as MMYY: the first two characters are the month and the next two the year. Returns the
    ''' service's Success flag, or False on any exception.
    ''' </summary>
    Private Function Send2Payment(ByVal i_Printer As Integer, ByVal s_ccnumber As String, ByVal s_CVV As String, ByVal s_ccexpdate As String, ByVal s_Name As String, _
                                  ByVal s_value As Decimal, ByRef TransactionID As Integer, ByVal strSourceOrderID As String, _
                                  ByVal strEmp As String, ByRef strErrorMessage As String) As Boolean
        Try
            Dim i_tax As Decimal = 0

            ' Tax is fetched first. A failure aborts before the card is encrypted or sent, leaving
            ' the message set by GetTicketTax.
            If GetTicketTax(strSourceOrderID, i_tax, strErrorMessage) = False Then
                Return False
            End If

            Dim s_payment As New VC.wsCardTransaction
            Dim i_Copies As Integer
            If ConfigSettings.mSettings.EnableLogdw Then
                ' The log line shows only the last four card digits and the expiry parts, with the
                ' CVV masked. A card number or expiry shorter than expected makes Substring throw,
                ' which is caught below.
                SaveErrorToLogdw("0 GetEncryptedCard Card length=" & s_ccnumber.Length.ToString & "Card#=####" & s_ccnumber.Substring(s_ccnumber.Length - 4, 4) & ",M=" & s_ccexpdate.Substring(0, 2) & ",s_CVV=" & "***" & ",Y=" & s_ccexpdate.Substring(2, 2) & ",Name=" & s_Name & _
                                  ",Amount=" & s_value.ToString)
            End If

            Dim Payload As Object = GetEncryptedCard(s_ccnumber, s_CVV, s_ccexpdate.Substring(0, 2), s_ccexpdate.Substring(2, 2), "98117")
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 GetEncryptedCard")
            End If

            s_payment.EncryptedCard = Payload
            s_payment.PaymentAmount = s_value
            s_payment.CardTransactionType = s_Name
            s_payment.TaxAmount = i_tax

            Dim req_AddCardTransaction As New VC.AddCardTransactionRequest
            req_AddCardTransaction.ticketID = strSourceOrderID
            req_AddCardTransaction.userID = strEmp
            req_AddCardTransaction.theCardTransaction = s_payment
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 AddCardTransaction ID=" & strEmp & ",Name=" & s_Name & ",Payment=" & s_value.ToString)
            End If
            Dim resp_AddCardTx As VC.wsCardTransactionResult = dalbelio.AddCardTransaction(req_AddCardTransaction).AddCardTransactionResult
            ' A failed transaction still falls through to the copy-count and global updates below;
            ' only TransactionID is left untouched.
            If resp_AddCardTx.Success = False Then
                strErrorMessage = resp_AddCardTx.ResponseWarning
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("1 AddCardTransaction error: " & strErrorMessage)
                End If
            Else
                TransactionID = resp_AddCardTx.TransactionId
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("1 AddCardTransaction Success")
                End If
            End If

            i_Copies = 0
            ' Only the exact, case-sensitive name "Sale" uses the CC sale print settings. Every
            ' other name uses the CCPre settings, and a disabled flag leaves 0 copies.
            If s_Name = "Sale" Then
                If bGNeedPrintCCSale Then i_Copies = iCCSaleCopies
            Else
                If bGNeedPrintCCPre Then i_Copies = iCCPreCopies
            End If

            ' These form-level values are overwritten on every call that reaches here, whether the
            ' transaction succeeded or not.
            GCopies = i_Copies
            GTransactionID = resp_AddCardTx.TransactionId
            GCreditSlipPrintid = i_Printer

            Return resp_AddCardTx.Success

        Catch ex As Exception
            strErrorMessage = ex.Message
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 Send2Payment Exception:" & strErrorMessage)
            End If

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds r_tips to the card transaction i_TransactionId and, on success, may request receipt
    ''' prints. The result is the service's Success flag, regardless of how printing went.
    ''' </summary>
    Private Function Send2FinalizeTip(ByVal i_TransactionId As Integer, ByVal r_value As Decimal, ByVal r_tips As Decimal, ByRef strErrorMessage As String) As Boolean
        Dim req_FinalizeTipCard As New VC.FinalizeTipCardRequest

        Try
            req_FinalizeTipCard.preAuthTransactionId = i_TransactionId
            req_FinalizeTipCard.tipAmount = r_tips

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 FinalizeTipCard i_TransactionId=" & i_TransactionId.ToString & "tipAmount =" & r_tips.ToString)
            End If
            Dim resp_FinalizeTipCard As VC.wsCardTransactionResult = dalbelio.FinalizeTipCard(req_FinalizeTipCard).FinalizeTipCardResult

            If resp_FinalizeTipCard.Success = True Then
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("1 FinalizeTipCard Success=" & resp_FinalizeTipCard.Success.ToString)
                End If
                'Print CreditCard Slipt

                If bGNeedPrintCCPost Then
                    Dim req_PrintCCSlip As New VC.MakeTransactionReceiptForPrinterRequest
                    req_PrintCCSlip.transactionId = resp_FinalizeTipCard.TransactionId
                    req_PrintCCSlip.printerId = GPrintID
                    Dim iPrintCopies As Integer
                    ' Each copy is requested separately. A print failure only sets strErrorMessage
                    ' and the loop continues, so the method can return True with a print error
                    ' message set. A copy count of 0 or less requests nothing.
                    For iPrintCopies = 1 To iCCPostCopies
                        Try
                            If dalbelio.MakeTransactionReceiptForPrinter(req_PrintCCSlip).MakeTransactionReceiptForPrinterResult = False Then
                                strErrorMessage = "Printing Credit card slip error!"
                            End If
                        Catch ex As Exception
                            strErrorMessage = "Printing Credit card slip error!"
                        End Try
                    Next
                End If
            Else
                strErrorMessage = resp_FinalizeTipCard.ResponseWarning.ToString
                If ConfigSettings.mSettings.EnableLogdw Then
                    SaveErrorToLogdw("1 FinalizeTipCard error=" & strErrorMessage)
                End If
            End If

            Return resp_FinalizeTipCard.Success

        Catch ex As Exception
            strErrorMessage = ex.Message
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("Send2FinalizeTip Catch Exception:" & ex.Message)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Posts a non-processor tender as a transaction on the ticket. The amount arrives as text and
    ''' is compared with the ticket's AmountDue, fetched first. An empty order ID returns False
    ''' without setting strErrorMessage.
    ''' </summary>
    Private Function Send2CashPayment(ByVal s_TmpdwID As String, ByVal s_index As String, ByVal s_Name As String, ByVal s_value As String, _
                                      ByVal strSourceOrderID As String, ByVal strEmp As String, ByRef strErrorMessage As String) As Boolean
        Try
            Dim sTransactions As New VC.wsTransaction
            Dim sTicket As VC.wsTicket
            Dim req_ans As VC.addTransactionToTicketRequest
            Dim resp_ans As VC.wsTicketChangeResult


            Dim req_gTicket As New VC.getTicketRequest
            Dim resp_gTicket As VC.getTicketResponse
            If strSourceOrderID = "" Then
                Send2CashPayment = False
                Exit Function
            End If
            req_gTicket.id = WSConvert.ToInt32(strSourceOrderID)
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("RetrieveOrderPay getTicket ID=" & strSourceOrderID)
            End If
            resp_gTicket = dalbelio.getTicket(req_gTicket)
            sTicket = resp_gTicket.getTicketResult

            sTransactions.TipAmount = 0
            ' A payment more than 0.001 over the amount due is capped at AmountDue. For "card" in
            ' any case, or exactly "external", the excess becomes TipAmount; for other tenders it
            ' is dropped. For example, 25.00 against 22.50 due posts 22.50, with a tip of 2.50 for
            ' card.
            If WSConvert.ToSingle(s_value) - Convert.ToSingle(sTicket.AmountDue) > 0.001 Then
                If s_Name.ToLower = "card" Or s_Name = "external" Then
                    sTransactions.TipAmount = WSConvert.ToSingle(s_value) - Convert.ToSingle(sTicket.AmountDue)
                End If
                sTransactions.PaymentAmount = sTicket.AmountDue
            Else
                ' Amounts at or below the amount due, or no more than 0.001 above it, are posted
                ' as entered, so a partial payment leaves a balance on the ticket.
                sTransactions.PaymentAmount = WSConvert.ToSingle(s_value)

            End If
            sTransactions.TenderTypeID = WSConvert.ToInt32(s_TmpdwID)
            sTransactions.TenderType = s_Name
            ' The caller's s_index string is passed through unchanged as the transaction's
            ' reference number.
            sTransactions.RefNumber = s_index

            req_ans = New VC.addTransactionToTicketRequest
            req_ans.ticketID = strSourceOrderID
            req_ans.userid = strEmp
            req_ans.transaction = sTransactions
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 addTransactionToTicket TenderTypeID=" & s_TmpdwID & ",TenderType=" & s_Name & ",Payment=" & s_value & ",RefNumber=" & s_index)
            End If
            resp_ans = dalbelio.addTransactionToTicket(req_ans).addTransactionToTicketResult
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 addTransactionToTicket:" & resp_ans.Result.ToString)
            End If
            ' Success is judged by the Result's text being exactly "Success"; any other text is
            ' passed back as the error message.
            If resp_ans.Result.ToString <> "Success" Then
                strErrorMessage = resp_ans.Result.ToString
            End If
            Send2CashPayment = resp_ans.Result.ToString = "Success"
            Exit Function
        Catch ex As Exception
            strErrorMessage = ex.Message

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("Pay Cash: Catch Exception:" & ex.Message)
            End If

            Send2CashPayment = False
        End Try

    End Function

End Class
