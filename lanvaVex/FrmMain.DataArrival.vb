Imports System.Xml
Imports System.Threading
Imports System.Data.SqlClient
Imports lanvaVex.VC

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one request from the bridge control. It parses the XML, picks a builder by the root
    ''' element name, replies under e.index, then prints any queued credit-slip copies and may start
    ''' an auto-post check. Any exception is logged, and a failure reply is sent only if no reply
    ''' went out yet, so each request index gets at most one reply.
    ''' </summary>
    Private Sub AxwsBridgeCtl1_DataArrival(ByVal sender As System.Object, ByVal e As AxWSBRIDGELib._IwsBridgeCtlEvents_DataArrivalEvent) Handles AxwsBridgeCtl1.DataArrival
        'Bug 26.56 不能用共通变量 2.56 语句

        Dim document_Request As New XmlDocument
        Dim element_Req As XmlElement
        Dim strRequestName As String = ""

        Dim strRequestXml As String = ""
        Dim strSourceDevice As String = ""
        Dim strSourceEmployee As String = ""
        Dim strDescMessage As String = ""

        Dim bSendMessage As Boolean = False
        Dim bReplied As Boolean = False
        ' Reset before dispatch, so the copy loop after the reply sees only the copy count and
        ' transaction set while this request was handled.
        GCopies = 0
        GTransactionID = 0
        ' Takes the printer ID as it stands when the request arrives and uses it for every
        ' credit-slip copy below.
        GCreditSlipPrintid = GPrintID

        Try
            ' Runs m_methodIn through the form's Invoke and waits for it. It pairs with
            ' m_methodOut after the reply, or in the Catch when no reply was sent.
            Me.Invoke(Me.m_methodIn)
            If ConfigSettings.mSettings.EnableLog Then
                SaveMessageToLog(e.data, e.index)
            End If
            strSourceDevice = ""
            strDescMessage = ""

            ' Parsing uses the filtered text, while the log line above records the raw e.data.
            strRequestXml = XmlCharacterWhitelist(e.data)

            ' Malformed XML throws here, before strRequestName is set, so the Catch replies under
            ' the plain root name "Result".
            document_Request.LoadXml(strRequestXml)
            element_Req = document_Request.DocumentElement()
            strRequestName = element_Req.Name

            ' GetAttribute returns an empty string for a missing attribute, so device and emp are
            ' never Nothing.
            strSourceDevice = element_Req.GetAttribute("device")
            strSourceEmployee = element_Req.GetAttribute("emp")


            ' While bNotReady is set every request fails, whatever its name. The reply root swaps
            ' "Request" for "Result", so "PrintRequest" is answered with "PrintResult".
            If bNotReady Then
                strDescMessage = CreateGeneralReturn(False, strRequestName.Replace("Request", "Result"), strSourceDevice, "Cannot connect to")
            ElseIf strRequestName = "TimeSyncRequest" Then
                strDescMessage = CreateTimeSyncReturn(strSourceDevice)
            ElseIf strRequestName = "UserLoginRequest" Then
                Dim sPassword As String = element_Req.GetAttribute("userpassword")
                strDescMessage = CreateUserLoginReturn(strSourceDevice, sPassword)
            ElseIf strRequestName = "OrderListRequest" Then
                strDescMessage = CreateOrderListReturn(strSourceDevice, strSourceEmployee)
                ' Only an order-list request can lead to the auto-post check further down.
                bSendMessage = True
            ElseIf strRequestName = "SendOrderRequest" Then
                strDescMessage = CreateSendOrderReturn(element_Req, strSourceDevice, strSourceEmployee)
            ElseIf strRequestName = "RetrieveOrderRequest" Then
                strDescMessage = CreateRetrieveOrderReturn(element_Req.GetAttribute("order"), element_Req.GetAttribute("table"), strSourceDevice, strSourceEmployee)
            ElseIf strRequestName = "PrintRequest" Then
                strDescMessage = CreatePrintReturn(element_Req.GetAttribute("order"), element_Req.GetAttribute("printer"), strSourceDevice)
            ElseIf strRequestName = "SoldOutItemRequest" Then
                strDescMessage = SoldOutItemReturn(strSourceDevice, strSourceEmployee)
            ElseIf strRequestName = "RetrieveOrderPayRequest" Then
                strDescMessage = CreateRetrieveOrderPayReturn(element_Req.GetAttribute("order"), strSourceEmployee, strSourceDevice)
            ElseIf strRequestName = "CalculateOrderPayRequest" Then
                strDescMessage = CreateCalculateOrderPayReturn(element_Req, element_Req.GetAttribute("order"), strSourceEmployee, strSourceDevice)
            ElseIf strRequestName = "PostOrderRequest" Then
                strDescMessage = CreatePostOrderReturn(element_Req.GetAttribute("printer"), element_Req.GetAttribute("order"), strSourceEmployee, strSourceDevice)
            Else
                '##### default == return failure
                strDescMessage = CreateGeneralReturn(False, strRequestName.Replace("Request", "Result"), strSourceDevice, "Does not support [" & strRequestName & "]")
            End If
            If ConfigSettings.mSettings.EnableLog Then
                SaveMessageToLog(strDescMessage, e.index)
            End If
            ' The reply goes out before the credit-slip copies print, so the device does not wait
            ' on the printing service.
            AxwsBridgeCtl1.ReplyData(e.index, strDescMessage)
            ' From here on the Catch must not reply again for this index.
            bReplied = True
            Me.Invoke(Me.m_methodOut)

            ' Prints GCopies copies of the transaction receipt, one service call per copy, with
            ' the same transaction and printer IDs each time.
            If GCopies > 0 Then
                Dim pp As New VC.MakeTransactionReceiptForPrinterRequest
                pp.transactionId = GTransactionID
                pp.printerId = GCreditSlipPrintid

                Dim bRet As Boolean
                Dim err As String = ""
                ' Stops at the first failure and logs it. Copies already printed stay printed.
                ' With GCopies = 3 and a failure on the second call, one copy prints and the third
                ' is not tried.
                For i As Integer = 1 To GCopies
                    Try

                        '2203
                        If ConfigSettings.mSettings.EnableLogdw Then
                            SaveErrorToLogdw("0 MakeTransactionReceiptForPrinter printerId=" & CStr(GCreditSlipPrintid))
                        End If

                        bRet = dalbelio.MakeTransactionReceiptForPrinter(pp).MakeTransactionReceiptForPrinterResult

                        '2203
                        If ConfigSettings.mSettings.EnableLogdw Then
                            SaveErrorToLogdw("1 MakeTransactionReceiptForPrinter" & CStr(bRet))
                        End If

                        ' A False result with no exception still ends the loop, through the fixed
                        ' message.
                        If Not bRet Then
                            err = "Printing Credit card slip error!"
                        End If
                    Catch ex As Exception
                        err = ex.Message

                        '2104 
                        If ConfigSettings.mSettings.EnableLogdw Then
                            SaveErrorToLogdw("1 MakeTransactionReceiptForPrinter Exception:" & err)
                        End If
                    End Try


                    If err <> "" Then
                        SaveErrorToLog(err)
                        Exit For
                    End If
                Next
            End If

            '--------------------------26.57 stop send auto post request when decline time ---------
            Dim bEnableSend As Boolean = Not GEnableDeclineTime
            ' Outside the decline window sending is allowed. When the window is off, bEnableSend
            ' starts as True.
            If GEnableDeclineTime Then
                Dim LHour As Decimal = New Decimal(Date.Now.Hour)
                Dim LMinuter As Decimal = New Decimal(Date.Now.Minute / 60)
                Dim LSecond As Decimal = New Decimal(Date.Now.Second / 3600)
                Dim LMillisecond As Decimal = New Decimal(Date.Now.Millisecond / 3600000)
                ' Time of day as fractional hours. At 14:30:00.000 this is 14 + 0.5 + 0 + 0 =
                ' 14.5.
                Dim LHour1 As Decimal = LHour + LMinuter + LSecond + LMillisecond
                ' Both bounds are excluded from sending. A time equal to gDeclineFromTime or
                ' gDeclineToTime, or one between them, keeps bEnableSend False.
                If (LHour1 < gDeclineFromTime) Or (LHour1 > gDeclineToTime) Then
                    bEnableSend = True
                End If
            End If
            'Bug 24.51 26.57
            If bSendMessage And bEnableSend Then
                'AutoPost must send by last order
                bSendMessage = False
                ' Runs only when the timer's Tag is at least 1. It resets Tag to 0, turns kicking
                ' off and stops ConvertTimer1 before the schema check.
                If AutoConvertTimer.Tag >= 1 Then
                    AutoConvertTimer.Tag = 0
                    gEnableKick = False
                    If ConvertTimer1.Enabled = True Then
                        ConvertTimer1.Enabled = False
                    End If
                    Dim strErr As String = ""
                    Dim iRet As Integer = 0
                    ' A positive result loads the "IsAutoPost" setting. The results -1 and -2 log
                    ' strErr, and 0 does nothing.
                    iRet = CallCheckSchema(strErr)
                    If iRet > 0 Then
                        getConfig("IsAutoPost", strErr)
                    End If
                    If iRet = -1 Then
                        SaveErrorToLog(strErr)
                    ElseIf iRet = -2 Then
                        SaveErrorToLog(strErr)
                    End If
                End If
                ' Turns kicking back on whenever this block ran, even if the Tag check above was
                ' skipped.
                gEnableKick = True
            End If
            '-------------------------------------------------------
        Catch ex As Exception
            ' Logs the inner exception when there is one, since it usually carries the
            ' service-side cause.
            If ex.InnerException IsNot Nothing Then
                SaveErrorToLog(ex.InnerException.ToString)
            Else
                SaveErrorToLog(ex.ToString)
            End If
            ' Once the reply has been sent, a later exception is only logged.
            If Not bReplied Then
                Try
                    ' Each step of the failure path has its own Try, so a failing reply still lets
                    ' m_methodOut run.
                    AxwsBridgeCtl1.ReplyData(e.index, CreateGeneralReturn(False, If(strRequestName = "", "Result", strRequestName.Replace("Request", "Result")), strSourceDevice, ex.Message))
                Catch ex2 As Exception
                    SaveErrorToLog(ex2.Message)
                End Try
                Try
                    Me.Invoke(Me.m_methodOut)
                Catch ex3 As Exception
                    SaveErrorToLog(ex3.Message)
                End Try
            End If
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Builds a one-element reply such as &lt;?xml version="1.0"?&gt;&lt;PrintResult device="NT1"
    ''' success="No" message="Error:..." /&gt;. The message attribute is written only on failure,
    ''' and its text depends on bNotReady.
    ''' </summary>
    Private Function CreateGeneralReturn(ByVal bSuccess As Boolean, ByVal strDescRootName As String, ByVal strSourceDevice As String, ByVal strErrorMessage As String) As String

        Dim document_Return As New XmlDocument

        Dim element_Return As XmlElement
        Dim dec As XmlDeclaration

        '<DescriptionRoot device="NT001" success="Yes/No" message="" />
        element_Return = document_Return.CreateElement(strDescRootName)

        ' The device is echoed back so the caller can match the reply to the sender.
        element_Return.SetAttribute("device", strSourceDevice)

        If bSuccess Then
            element_Return.SetAttribute("success", "Yes")
        Else
            element_Return.SetAttribute("success", "No")
            ' When not ready, the caller's text comes first and a fixed suffix follows it.
            ' Otherwise the text is prefixed with "Error:" and a line break.
            If bNotReady Then
                element_Return.SetAttribute("message", strErrorMessage & vbCrLf & " Brain! ")
            Else
                element_Return.SetAttribute("message", "Error:" & vbCrLf & strErrorMessage)
            End If
        End If

        document_Return.AppendChild(element_Return)

        ' Encoding and standalone are Nothing, so the header is just version="1.0". It is inserted
        ' before the root because a declaration must come first.
        dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
        document_Return.InsertBefore(dec, element_Return)

        ' A document's InnerXml includes the declaration, so the returned string is the full
        ' reply.
        Return document_Return.InnerXml

    End Function
    ''' <summary>
    ''' Replies with the current local time as an OLE Automation date: whole days since 1899-12-30
    ''' plus the fraction of the day. Noon on that day is 0.5.
    ''' </summary>
    Private Function CreateTimeSyncReturn(ByVal strSourceDevice As String) As String
        Dim document_Return As New XmlDocument
        Dim element_Return As XmlElement
        Dim element As XmlElement
        Dim Text As XmlText
        Dim dec As XmlDeclaration

        '<DescriptionRoot device="NT001" success="Yes/No" message="" />
        element_Return = document_Return.CreateElement("TimeSyncResult")

        element_Return.SetAttribute("device", strSourceDevice)
        element_Return.SetAttribute("success", "Yes")

        '<CurrentTime>39773.2368055556</CurrentTime>
        element = document_Return.CreateElement("CurrentTime")
        ' Formatted with the current culture's number format.
        Text = document_Return.CreateTextNode(Date.Now.ToOADate().ToString)
        element.AppendChild(Text)
        element_Return.AppendChild(element)

        document_Return.AppendChild(element_Return)

        dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
        document_Return.InsertBefore(dec, element_Return)

        Return document_Return.InnerXml
    End Function
    ''' <summary>
    ''' Looks up the employee by password, checks clock-in, then fetches the job ID. Success needs a
    ''' non-empty user ID and an empty message. strEmpClockInID carries any error text through each
    ''' step.
    ''' </summary>
    Private Function CreateUserLoginReturn(ByVal strSourceDevice As String, ByVal sPassword As String) As String

        Dim strNewOrderID As String = ""
        Dim strUserID1 As String = ""
        Dim sGroupID As String = ""
        Dim sServerName As String = ""
        Dim strEmpClockInID As String = ""
        Dim ShowDisplayname As String = ""
        Dim bClockin As Boolean = False
        Dim iJobID As Integer = -1

        ' A False here sets bClockin but skips the clock-in and job lookups. The reply is then
        ' decided at the success check below.
        If Not GetEmployee(sPassword, strUserID1, sGroupID, sServerName, ShowDisplayname, strEmpClockInID) Then
            bClockin = True
        ElseIf strUserID1 <> "" Then


            ' GetEmpClockIn gives False both when the user is not clocked in and when it fails. An
            ' empty message means not clocked in, and any other text means the call threw.
            If Not GetEmpClockIn(strUserID1, strEmpClockInID) Then
                If strEmpClockInID = "" Then
                    strEmpClockInID = "You must clock in first"
                Else
                    bClockin = True
                End If
            End If
            ' Only a failed clock-in call returns early. The "must clock in" case goes on and
            ' fails at the success check below.
            If (bClockin = True) Then
                Return CreateGeneralReturn(False, "UserLoginResult", strSourceDevice, strEmpClockInID)
            End If

            ' Only a thrown exception writes strEmpClockInID here. A job ID of -1 alone does not
            ' fail the login.
            iJobID = GetJobIDForUser(strUserID1, strEmpClockInID)

        End If


        Dim document_Return As New XmlDocument

        Dim element_Return As XmlElement
        Dim element As XmlElement
        Dim Text As XmlText
        Dim dec As XmlDeclaration

        '<DescriptionRoot device="NT001" success="Yes/No" message="" />
        element_Return = document_Return.CreateElement("UserLoginResult")
        element_Return.SetAttribute("device", strSourceDevice)

        ' Either no user was found or some step left a message. That message becomes the reply
        ' text.
        If strUserID1 = "" Or strEmpClockInID <> "" Then
            element_Return.SetAttribute("success", "No")
            element_Return.SetAttribute("message", strEmpClockInID)
        Else
            element_Return.SetAttribute("success", "Yes")
            ' strNewOrderID is never assigned in this method, so the order attribute is always
            ' empty.
            element_Return.SetAttribute("order", strNewOrderID)

            '<ServerID>1</ServerID>
            element = document_Return.CreateElement("ServerID")
            Text = document_Return.CreateTextNode(strUserID1)
            element.AppendChild(Text)
            element_Return.AppendChild(element)

            element = document_Return.CreateElement("UserGroupID")
            Text = document_Return.CreateTextNode(sGroupID)
            element.AppendChild(Text)
            element_Return.AppendChild(element)

            element = document_Return.CreateElement("ServerName")
            Text = document_Return.CreateTextNode(sServerName)
            element.AppendChild(Text)
            element_Return.AppendChild(element)

            element = document_Return.CreateElement("ShowDisplayName")
            Text = document_Return.CreateTextNode(ShowDisplayname)
            element.AppendChild(Text)
            element_Return.AppendChild(element)

            element = document_Return.CreateElement("JobID")
            Text = document_Return.CreateTextNode(iJobID.ToString)
            element.AppendChild(Text)
            element_Return.AppendChild(element)

        End If


        document_Return.AppendChild(element_Return)

        dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
        document_Return.InsertBefore(dec, element_Return)


        Return document_Return.InnerXml
    End Function
    ''' <summary>
    ''' GEnableAllTicketsinOrderList picks all open tickets over those of the requesting employee.
    ''' Either way a failure becomes an OrderListResult failure reply.
    ''' </summary>
    Private Function CreateOrderListReturn(ByVal strSourceDevice As String, ByVal strEmpID As String) As String
        'get open ticket
        Dim sReturn As String = ""
        Dim strErrorMessage As String = ""
        If GEnableAllTicketsinOrderList Then
            '==>getAllOpenTickets
            If Not getAllOpenTickets(strEmpID, strSourceDevice, sReturn, strErrorMessage) Then
                sReturn = CreateGeneralReturn(False, "OrderListResult", strSourceDevice, strErrorMessage)
            End If
        Else
            '==>openTicketsByUserId
            If Not getOpenTicketsByUserId(strEmpID, strSourceDevice, sReturn, strErrorMessage) Then
                sReturn = CreateGeneralReturn(False, "OrderListResult", strSourceDevice, strErrorMessage)
            End If

        End If
        Return sReturn
    End Function
    ''' <summary>
    ''' The retriever fills strReturn with the full reply on success. On failure only its message is
    ''' used.
    ''' </summary>
    Private Function CreateRetrieveOrderReturn(ByVal strSourceOrderID As String, ByVal strSourceTableID As String, ByVal strSourceDevice As String, ByVal sEmpID As String) As String
        Dim strErrorMessage As String = ""
        Dim strReturn As String = ""


        If Not GetRetrieveOrder(strSourceOrderID, strSourceTableID, strSourceDevice, strErrorMessage, strReturn, sEmpID) Then
            Return CreateGeneralReturn(False, "RetrieveOrderResult", strSourceDevice, strErrorMessage)
        End If

        Return strReturn
    End Function
    Private Function SoldOutItemReturn(ByVal strSourceDevice As String, ByVal strEmpID As String) As String
        Dim sReturn As String = ""
        Dim strErrorMessage As String = ""
        If Not getSoldOutItem(strEmpID, strSourceDevice, sReturn, strErrorMessage) Then
            sReturn = CreateGeneralReturn(False, "SoldOutItemResult", strSourceDevice, strErrorMessage)
        End If
        Return sReturn
    End Function
    ''' <summary>
    ''' GetRetrieveOrderPay is called with 1 and True, which differ from the calculate path below.
    ''' </summary>
    Private Function CreateRetrieveOrderPayReturn(ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String) As String
        Dim strErrorMessage As String = ""
        Dim strReturn As String = ""

        If Not GetRetrieveOrderPay(1, True, strSourceOrderID, strEmp, strSourceDevice, strErrorMessage, strReturn) Then
            Return CreateGeneralReturn(False, "RetrieveOrderPayResult", strSourceDevice, strErrorMessage)
        End If

        Return strReturn

    End Function
    ''' <summary>
    ''' A two-step call. The first step uses the request element and yields iFlag. The second
    ''' retrieves the order payment with that flag and False. The reply is the second step's output.
    ''' </summary>
    Private Function CreateCalculateOrderPayReturn(ByVal element_SourceRoot As XmlElement, ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String) As String
        'Bug 28.60
        Dim strErrorMessage As String = ""
        Dim strReturn As String = ""
        Dim iFlag As Integer
        ' A failure in either step gives the same CalculateOrderPayResult failure, carrying that
        ' step's message.
        If Not GetAddCalculateOrderPay(element_SourceRoot, strSourceOrderID, strEmp, strSourceDevice, strErrorMessage, strReturn, iFlag) Then
            Return CreateGeneralReturn(False, "CalculateOrderPayResult", strSourceDevice, strErrorMessage)
        End If
        If Not GetRetrieveOrderPay(iFlag, False, strSourceOrderID, strEmp, strSourceDevice, strErrorMessage, strReturn) Then
            Return CreateGeneralReturn(False, "CalculateOrderPayResult", strSourceDevice, strErrorMessage)
        End If

        Return strReturn
    End Function
    Private Function CreatePostOrderReturn(ByVal sprinter As String, ByVal strSourceOrderID As String, ByVal strEmp As String, ByVal strSourceDevice As String) As String
        Dim strErrorMessage As String = ""
        Dim strReturn As String = ""

        If Not GetPostOrder(sprinter, strSourceOrderID, strEmp, strSourceDevice, strErrorMessage, strReturn) Then
            Return CreateGeneralReturn(False, "PostOrderResult", strSourceDevice, strErrorMessage)
        End If

        Return strReturn
    End Function
    ''' <summary>
    ''' Returns the service's schema result, or -1 with the message when the call throws.
    ''' </summary>
    Private Function GetVCSchema(ByRef strErrorMessage As String) As Integer
        Try
            'Bug 28.58
            Dim req2 As New GetSchemaRequest
            Dim rep2 As GetSchemaResponse = dalbelio.GetSchema(req2)

            Dim iResult As Integer = rep2.GetSchemaResult
            Return iResult
        Catch ex As Exception
            strErrorMessage = ex.Message
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Scans the clocked-in list for the user ID. A match returns True at once and leaves the
    ''' message as it was. No match clears the message and ends with the default result False.
    ''' </summary>
    Private Function GetEmpClockIn(ByVal strUserID As String, ByRef strErrorMessage As String) As Boolean
        Try
            Dim req As New VC.GetEmployeesClockedInRequest
            Dim rep As VC.GetEmployeesClockedInResponse = dalbelio.GetEmployeesClockedIn(req)

            ' A string compare, so "07" does not match an ID of "7".
            For Each user In rep.GetEmployeesClockedInResult
                If strUserID = user.ID Then
                    Return True
                End If
            Next
            strErrorMessage = ""
        Catch ex As Exception
            strErrorMessage = ex.Message
            GetEmpClockIn = False
        End Try
    End Function
    ''' <summary>
    ''' Returns the service's job ID, or -1 when the ID is not numeric or the call throws. Only the
    ''' throwing cases set the message.
    ''' </summary>
    Private Function GetJobIDForUser(ByVal strUserID As String, ByRef strErrorMessage As String) As Integer
        Try
            Dim req As New VC.GetJobIDForUserRequest
            req.iUserID = CInt(strUserID)
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 GetJobIDForUser UserID=" & strUserID)
            End If
            Dim rep As VC.GetJobIDForUserResponse = dalbelio.GetJobIDForUser(req)
            '2302
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 GetJobIDForUser UserID=" & strUserID)
            End If
            Dim iRet As Integer = -1
            ' If reading the result throws, -1 is kept and the message is left alone.
            Try
                iRet = rep.GetJobIDForUserResult
            Catch ex As Exception

            End Try
            Return iRet
        Catch ex As Exception
            strErrorMessage = ex.Message
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Asks the service for the fresh sheet with bValue True. Every item with a quantity of zero or
    ''' less is listed as a SoldOutItemID child element.
    ''' </summary>
    Private Function getSoldOutItem(ByVal strUserID As String, ByVal strSourceDevice As String, ByRef strReturn As String, ByRef strErrorMessage As String) As Boolean
        Try
            Dim req As New VC.GetFreshSheetRequest
            req.bValue = True
            Dim rep As VC.GetFreshSheetResponse = dalbelio.GetFreshSheet(req)

            '<SoldOutItemResult soldoutitem="ItemA">
            Dim document_Return As New XmlDocument
            Dim element_Return As XmlElement
            Dim element As XmlElement
            Dim Text As XmlText
            Dim dec As XmlDeclaration
            element_Return = document_Return.CreateElement("SoldOutItemResult")
            element_Return.SetAttribute("device", strSourceDevice)
            element_Return.SetAttribute("success", "Yes")

            '<SoldOutItemResult soldoutitem="ItemB">
            For Each temp In rep.GetFreshSheetResult
                ' With quantities 3, 0 and -2, the last two items are listed. An empty sheet still
                ' gives success="Yes" with no children.
                If temp.Quantity <= 0 Then
                    element = document_Return.CreateElement("SoldOutItemID")
                    Text = document_Return.CreateTextNode(temp.ID)
                    element.AppendChild(Text)
                    element_Return.AppendChild(element)
                End If
            Next
            ' The root is attached only after its children, and the declaration is then put in
            ' front of it.
            document_Return.AppendChild(element_Return)

            dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
            document_Return.InsertBefore(dec, element_Return)

            strReturn = document_Return.InnerXml

            getSoldOutItem = True
        Catch ex As Exception
            strErrorMessage = ex.Message
            getSoldOutItem = False
        End Try
    End Function
    ''' <summary>
    ''' Builds one Order element per open ticket of this user. CInt throws on a non-numeric employee
    ''' ID, and that becomes a failure prefixed with the method name.
    ''' </summary>
    Private Function getOpenTicketsByUserId(ByVal strUserID As String, ByVal strSourceDevice As String, ByRef strReturn As String, ByRef strErrorMessage As String) As Boolean
        Try
            '<OrderListResult>
            '<Order id="1" opendt="" table="3" total="14.75"/>
            Dim req As New VC.getOpenTicketsByUserIdRequest
            req.userid = CInt(strUserID)
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 getOpenTicketsByUserId UserID=" & strUserID)
            End If
            Dim rep As VC.getOpenTicketsByUserIdResponse = dalbelio.getOpenTicketsByUserId(req)

            '2302
            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 getOpenTicketsByUserId Done")
            End If

            Dim OrderListDoc As New XmlDocument
            Dim iTemp As Integer
            Dim cColor As Integer = ColorToInt(Color.LightBlue)

            Dim document_Return As New XmlDocument
            Dim element_Return As XmlElement
            Dim element As XmlElement
            Dim dec As XmlDeclaration

            '<OrderListResult>
            element_Return = document_Return.CreateElement("OrderListResult")
            element_Return.SetAttribute("device", strSourceDevice)
            element_Return.SetAttribute("success", "Yes")

            ' id and number both carry the ticket ID.
            For Each Ticket In rep.getOpenTicketsByUserIdResult
                '<Order id="1" opendt="" table="3" total="14.75"/>
                element = document_Return.CreateElement("Order")
                element.SetAttribute("id", Ticket.ID)
                element.SetAttribute("number", Ticket.ID)
                ' Runs before TableName is read for the table attribute. It gets the same message
                ' variable, which is not checked here.
                ExchangeTable(True, Ticket.TableName, Ticket.SectionId, strErrorMessage)
                element.SetAttribute("table", Ticket.TableName)

                ' The color is reset for each ticket, so orange from a paid ticket does not carry
                ' over to the next one.
                iTemp = cColor
                If Ticket.PaymentTotal > 0 Or Ticket.PreauthTotal > 0 Then
                    iTemp = ColorToInt(Color.Orange)
                End If

                element.SetAttribute("color", iTemp.ToString)
                element.SetAttribute("tcolor", iTemp.ToString)

                element.SetAttribute("opendt", Ticket.CreateTime.ToOADate().ToString)
                ' Unlike getAllOpenTickets, this writes the rounded total back onto the ticket
                ' object.
                Ticket.Total = Math.Round(Ticket.Total, 2)
                Dim decimalvalue As Decimal = Math.Round(Ticket.Total, 2)
                ' No fixed decimal places are forced, and the current culture's separator is used.
                ' A total of 14.756 is sent as 14.76.
                Dim StringTotal As String = String.Format("{0}", decimalvalue)
                element.SetAttribute("total", StringTotal)


                element_Return.AppendChild(element)
            Next

            document_Return.AppendChild(element_Return)

            dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
            document_Return.InsertBefore(dec, element_Return)

            strReturn = document_Return.InnerXml

            getOpenTicketsByUserId = True
        Catch ex As Exception
            strErrorMessage = "getOpenTicketsByUserId:" & ex.Message
            getOpenTicketsByUserId = False
        End Try
    End Function
    ''' <summary>
    ''' Packs a color with red in the low byte, then green, then blue. LightBlue (173, 216, 230)
    ''' gives 15128749 and Orange (255, 165, 0) gives 42495.
    ''' </summary>
    Private Function ColorToInt(ByVal cColor As Color) As Integer
        Dim nRed As Integer
        Dim nGreen As Integer
        Dim nBlue As Integer
        nRed = System.Convert.ToInt32(cColor.R.ToString)
        nGreen = System.Convert.ToInt32(cColor.G.ToString)
        nBlue = System.Convert.ToInt32(cColor.B.ToString)
        ColorToInt = 0
        ColorToInt = (nBlue * 256 + nGreen) * 256 + nRed

    End Function

    ''' <summary>
    ''' Same reply shape as getOpenTicketsByUserId, but over every open ticket. The employee ID is
    ''' not sent to the service here.
    ''' </summary>
    Private Function getAllOpenTickets(ByVal strUserID As String, ByVal strSourceDevice As String, ByRef strReturn As String, ByRef strErrorMessage As String) As Boolean
        Try
            '<OrderListResult>
            '<Order id="1" opendt="" table="3" total="14.75"/>
            Dim req As New VC.getOpenTicketsRequest

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("0 getOpenTickets")
            End If
            Dim rep As VC.getOpenTicketsResponse = dalbelio.getOpenTickets(req)

            If ConfigSettings.mSettings.EnableLogdw Then
                SaveErrorToLogdw("1 getOpenTickets")
            End If

            Dim OrderListDoc As New XmlDocument
            Dim iTemp As Integer
            Dim cColor As Integer = ColorToInt(Color.LightBlue)

            Dim document_Return As New XmlDocument
            Dim element_Return As XmlElement
            Dim element As XmlElement
            Dim dec As XmlDeclaration

            '<OrderListResult>
            element_Return = document_Return.CreateElement("OrderListResult")
            element_Return.SetAttribute("device", strSourceDevice)
            element_Return.SetAttribute("success", "Yes")

            For Each Ticket In rep.getOpenTicketsResult
                '<Order id="1" opendt="" table="3" total="14.75"/>
                iTemp = cColor
                element = document_Return.CreateElement("Order")
                element.SetAttribute("id", Ticket.ID)
                element.SetAttribute("number", Ticket.ID)
                ExchangeTable(True, Ticket.TableName, Ticket.SectionId, strErrorMessage)
                element.SetAttribute("table", Ticket.TableName)

                If Ticket.PaymentTotal > 0 Or Ticket.PreauthTotal > 0 Then
                    iTemp = ColorToInt(Color.Orange)
                End If

                element.SetAttribute("color", iTemp.ToString)
                element.SetAttribute("tcolor", iTemp.ToString)
                element.SetAttribute("opendt", Ticket.CreateTime.ToOADate().ToString)


                Dim decimalvalue As Decimal = Math.Round(Ticket.Total, 2)
                Dim StringTotal As String = String.Format("{0}", decimalvalue)
                element.SetAttribute("total", StringTotal)
                element_Return.AppendChild(element)
            Next

            document_Return.AppendChild(element_Return)

            dec = document_Return.CreateXmlDeclaration("1.0", Nothing, Nothing)
            document_Return.InsertBefore(dec, element_Return)

            strReturn = document_Return.InnerXml

            getAllOpenTickets = True
        Catch ex As Exception
            strErrorMessage = " getAllOpenTickets:" & ex.Message
            getAllOpenTickets = False
        End Try
    End Function

    ''' <summary>
    ''' Writes each choice of each category as a ModifierItem under element_Item. nModifyIndex is
    ''' shared ByRef, so index values keep counting across nested calls. The id prefixes 0MOD, 1MOD
    ''' and cMOD are the forms GetModifier parses back, where cMOD marks a course.
    ''' </summary>
    Private Function GetCatChoice1(ByRef document_Return As XmlDocument, ByRef element_Item As XmlElement, ByRef ChoiceCats() As VC.ChoiceCategory, ByRef nModifyIndex As Integer) As Boolean
        For Each CheoiceCat In ChoiceCats
            For Each Choice In CheoiceCat.Choices
                Dim element1 As XmlElement

                ' Incremented before use, so a counter that starts at 0 gives the first modifier
                ' index 1.
                nModifyIndex += 1

                '                <ModifierItem id="MOD2-73" dn1="Choice1" dn2="" index="7" groupid="1" price="0.2" />
                element1 = document_Return.CreateElement("ModifierItem")
                Dim ss2 As String = CStr(CheoiceCat.ID)
                Dim ss3 As String = Choice.ID
                ' The group type chooses the id prefix and display text. Category 2 with choice
                ' "73" and type 1 gives id "1MOD2-73", and its names carry the category name in
                ' front.
                Dim bGroupType As Integer = GetModItem(ss2, "MOD" & ss2 & "-" & ss3)

                ' A type other than 1, 0 or -1 leaves the element without id, dn1 or dn2.
                If bGroupType = 1 Then
                    ss3 = "1MOD" & ss2 & "-" & ss3
                    element1.SetAttribute("id", ss3)
                    element1.SetAttribute("dn1", CheoiceCat.CategoryName & " " & Choice.ChoiceName)
                    element1.SetAttribute("dn2", CheoiceCat.CategoryName & " " & Choice.ChoiceName)
                ElseIf bGroupType = 0 Then
                    element1.SetAttribute("id", "0MOD" & CheoiceCat.ID.ToString & "-" & Choice.ID)
                    element1.SetAttribute("dn1", Choice.ChoiceName)
                    element1.SetAttribute("dn2", Choice.ChoiceName)
                ElseIf bGroupType = -1 Then
                    'bug 26.56
                    element1.SetAttribute("id", "cMOD" & CheoiceCat.ID.ToString & "-" & Choice.ID)
                    element1.SetAttribute("dn1", Choice.ChoiceName)
                    element1.SetAttribute("dn2", Choice.ChoiceName)
                End If

                ' index, groupid and price are set whatever the group type is.
                element1.SetAttribute("index", nModifyIndex.ToString)
                element1.SetAttribute("groupid", CheoiceCat.ID.ToString)
                element1.SetAttribute("price", Choice.Price)
                element_Item.AppendChild(element1)

                ' Nested categories go to GetCatChoice with the same parent element and counter,
                ' so their items follow this choice under element_Item.
                If Choice.ChoiceCategories.Count > 0 Then
                    GetCatChoice(document_Return, element_Item, Choice.ChoiceCategories.ToArray, nModifyIndex)
                End If
            Next
        Next

    End Function
End Class
