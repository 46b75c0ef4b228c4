' Handles two kinds of device requests inside the main form: printing a ticket, and turning XML
' modifier nodes into choice data on a menu item. A print request parses the ticket and printer
' IDs and asks the dalbelio service for the ticket. It then prints a guest check when the ticket
' has no payments, or a transaction receipt for its highest payment ID otherwise, and wraps the
' outcome through CreateGeneralReturn. Send-order replies are built as a small XML document from
' the order value that GetSendOrder supplies. The three modifier routines parse ModifierItem id
' and groupid attributes the same way: entries whose group starts with "c" set the menu item's
' course fields, other entries become single-choice categories, and child nodes are handled by
' recursion.
Option Strict Off
Option Explicit On
Imports System.IO.StringReader
Imports System.Xml
Imports System.Collections.Specialized
Imports System.ServiceModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.ComponentModel
Imports System.Text

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns the reply string for a print request. Both ID strings must be non-empty; if both are
    ''' empty, the message names the printer because that check runs second. If either conversion
    ''' throws, only the success flag is cleared, so no service call is made and the reply carries
    ''' whatever message was already set.
    ''' </summary>
    Private Function CreatePrintReturn(ByVal strSourceOrderID As String, ByVal strSourcePrinterID As String, ByVal strSourceDevice As String) As String
        Dim ret_guid As String
        Dim iPrinterID, iTransactionID, iMode, iPrintMode As Integer
        Dim b_success As Boolean
        Dim strErrorMessage As String = ""
        Dim ex_Error As Exception

        ret_guid = ""

        b_success = True
        Try
            If strSourceOrderID = "" Then
                b_success = False
                strErrorMessage = "TicketID is empty!"
            Else
                iTransactionID = WSConvert.ToInt32(strSourceOrderID)
            End If
            If strSourcePrinterID = "" Then
                b_success = False
                strErrorMessage = "PrinterID is empty!"
            Else
                iPrinterID = WSConvert.ToInt32(strSourcePrinterID)
            End If
        Catch ex_Error
            b_success = False
        End Try

        If b_success Then
            Try
                ' The ticket lookup picks the route: print mode 0 (no payments) prints the guest
                ' check for the ticket, and any other mode prints a receipt for the payment ID
                ' returned in iMode. Service faults here land in the Catch, and their text is
                ' returned to the device.
                If CheckPrintTypefromDWPayment(iTransactionID, strErrorMessage, iMode, iPrintMode) Then
                    If iPrintMode = 0 Then
                        b_success = GetPrint(iTransactionID, iPrinterID, strErrorMessage)
                    Else
                        b_success = GetPrintReceipt(iMode, iPrinterID, strErrorMessage)
                    End If
                End If
            Catch ex_Error
                b_success = False
                strErrorMessage = ex_Error.Message
            End Try
        End If

        Return CreateGeneralReturn(b_success, "PrintResult", strSourceDevice, strErrorMessage)

    End Function

    ''' <summary>
    ''' Fetches the ticket and reports through the ByRef arguments how it should be printed;
    ''' strErrorMessage is not written. strID comes back as the largest payment ID, or -1 when there
    ''' are none, so for payment IDs 7, 12 and 9 the loop leaves strID at 12 and PrintMode at 1. An
    ''' exception from the service call propagates to the caller; otherwise the result is True.
    ''' </summary>
    Private Function CheckPrintTypefromDWPayment(ByVal iSourceOrderID As Integer, ByRef strErrorMessage As String,
                                                  ByRef strID As Integer, ByRef PrintMode As Integer) As Boolean
        Dim wsTicket As VC.wsTicket
        Dim dwQueryRequest As New VC.getTicketRequest
        Dim dwQueryResponse As VC.getTicketResponse
        dwQueryRequest.id = iSourceOrderID
        ' Log lines here and in the print calls are written only when EnableLogdw is set in the
        ' configuration.
        If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("0 getTicket ID=" + iSourceOrderID.ToString)
        dwQueryResponse = dalbelio.getTicket(dwQueryRequest)
        wsTicket = dwQueryResponse.getTicketResult
        If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("1 CheckPrintTypefromDWPayment GetTicket,ID=" + wsTicket.ID + ",Total=" + wsTicket.Total.ToString)
        strID = -1
        If wsTicket.Payments.Length > 0 Then
            PrintMode = 1
            Dim ii As Integer
            For ii = 0 To wsTicket.Payments.Length - 1
                If strID < wsTicket.Payments(ii).ID Then
                    strID = wsTicket.Payments(ii).ID
                End If
            Next

        Else
            PrintMode = 0
        End If

        Return True
    End Function

    ''' <summary>
    ''' Asks the service to print the receipt for a transaction on the given printer and returns its
    ''' success flag. A thrown exception becomes False with its message in strErrorMessage, so the
    ''' caller handles a refused print and a failed call the same way.
    ''' </summary>
    Private Function GetPrintReceipt(ByVal strTransactionID As Integer, ByVal strSourcePrinterID As Integer,
                            ByRef strErrorMessage As String) As Boolean
        Try
            Dim bRes As Boolean
            Dim dwQueryRequest As New VC.MakeTransactionReceiptForPrinterRequest
            Dim dwQueryResponse As VC.MakeTransactionReceiptForPrinterResponse
            dwQueryRequest.printerId = strSourcePrinterID
            dwQueryRequest.transactionId = strTransactionID
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("0 MakeGuestCheckForPrinte TicketID=" + strTransactionID.ToString)
            dwQueryResponse = dalbelio.MakeTransactionReceiptForPrinter(dwQueryRequest)
            bRes = dwQueryResponse.MakeTransactionReceiptForPrinterResult
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("1 MakeTransactionReceiptForPrinte Success=" + bRes.ToString)
            Return bRes
        Catch ex_Error As Exception
            strErrorMessage = ex_Error.Message
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Same pattern as GetPrintReceipt, but prints the guest check for a ticket rather than a
    ''' receipt for a transaction.
    ''' </summary>
    Private Function GetPrint(ByVal strSourceOrderID As Integer, ByVal strSourcePrinterID As Integer,
                            ByRef strErrorMessage As String) As Boolean
        Try
            Dim bRes As Boolean
            Dim dwQueryRequest As New VC.MakeGuestCheckForPrinterRequest
            Dim dwQueryResponse As VC.MakeGuestCheckForPrinterResponse
            dwQueryRequest.printerId = strSourcePrinterID
            dwQueryRequest.ticketId = strSourceOrderID
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("0 MakeGuestCheckForPrinte TicketID=" + strSourceOrderID.ToString)
            dwQueryResponse = dalbelio.MakeGuestCheckForPrinter(dwQueryRequest)
            bRes = dwQueryResponse.MakeGuestCheckForPrinterResult
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("1 MakeGuestCheckForPrinte Success=" + bRes.ToString)
            Return bRes
        Catch ex_Error As Exception
            strErrorMessage = ex_Error.Message
            Return False
        End Try

    End Function

    Private Function CreateSendOrderReturn(ByVal element_SourceRoot As XmlElement, ByVal strSourceDevice As String, ByVal strSourceEmpID As String) As String

        'In this case, you may need to create the orderId by yourself.  It all depends upon how you set up the POS to allow attributes
        'to be passed back and forth without being sent to the POS system.  The key is, though, that you MUST
        'include the orderId number which was originally sent to the costumer in the <SendOrderResult> line.
        'Same concept goes with tableId which may be different from sourceTable.

        'be sure to set success="yes" in the <SendOrderResult> line only if the send was successful, else set it to "no"

        'Something like this is what this should look like:
        '<?xml version="1.0" encoding="UTF-8" ?>
        '<SendOrder device="192.168.0.1" sourceTransId="0" tableId="1" errorMessage="no error or error description if error" success="yes" />
        '<SendOrderResult device="192.168.0.1" success="yes|no" order="abc123456" />

        Dim iOrderID As String = ""
        Dim xn_SendOrder As XmlElement
        Dim strErrorMessage As String = ""

        ' If GetSendOrder fails, the general error reply is returned instead of the document; on
        ' success iOrderID holds the order value GetSendOrder wrote back.
        If Not GetSendOrder(element_SourceRoot, strSourceEmpID, iOrderID, strErrorMessage) Then
            Return CreateGeneralReturn(False, "SendOrderResult", strSourceDevice, strErrorMessage)
        End If

        Dim xmlDoc As XmlDocument = New XmlDocument

        xn_SendOrder = xmlDoc.CreateElement("SendOrderResult")
        xn_SendOrder.SetAttribute("device", strSourceDevice)
        xn_SendOrder.SetAttribute("success", "Yes")
        xn_SendOrder.SetAttribute("order", iOrderID)

        xmlDoc.AppendChild(xn_SendOrder)

        'Create XML Starting Header Line
        Dim xmlD As XmlDeclaration = xmlDoc.CreateXmlDeclaration("1.0", Nothing, Nothing)
        ' Passing Nothing for encoding and standalone yields a bare version declaration, which has
        ' to sit before the root element; InnerXml then serializes the declaration and the element
        ' with no indentation.
        xmlDoc.InsertBefore(xmlD, xn_SendOrder)

        Return xmlDoc.InnerXml

    End Function

    ''' <summary>
    ''' Maps a missing attribute to an empty string, so the prefix checks in the modifier routines
    ''' still run on nodes that lack id or groupid.
    ''' </summary>
    Private Function GetMyAttribute(ByVal attr As XmlAttribute) As String
        If attr Is Nothing Then
            Return ""
        Else
            Return attr.Value
        End If
    End Function

    ''' <summary>
    ''' Collects this level's modifier nodes as "group,id" strings and recurses into children with
    ''' the same menu item. It then walks the strings: course entries set CourseGroupId and CourseId
    ''' on m_MenuItem, and the others fill a local array of choice categories. Returns False if any
    ''' conversion throws.
    ''' </summary>
    Private Function GetModifier(ByRef m_MenuItem As VC.wsTrialMenuItem, ByVal nodelist_Modify As XmlNodeList, _
                                ByVal fItemQuantity As Single) As Boolean
        Try
            Dim strCommand As StringCollection = New StringCollection()
            Dim xn_Modify As XmlNode
            For Each xn_Modify In nodelist_Modify
                Dim ID As Integer = 0
                Dim pos1 As Integer = -1
                Dim [cType] As String = ""
                Dim strID As String
                Dim strGroupID As String
                ' Only ModifierItem elements are parsed; any other node, such as text or a
                ' comment, jumps to the end of the loop.
                If xn_Modify.Name <> "ModifierItem" Then
                    GoTo continue_1
                End If
                strID = GetMyAttribute(xn_Modify.Attributes("id"))

                ' The number after the first hyphen is the modifier ID: for "0MOD-15", pos1 is 4
                ' and the text "15" is converted. IDs without one of these prefixes, or with no
                ' hyphen, leave ID at 0.
                If strID.StartsWith("0MOD") Or strID.StartsWith("1MOD") Or strID.StartsWith("cMOD") Then
                    pos1 = strID.IndexOf("-")
                    If pos1 > 0 Then
                        ID = WSConvert.ToInt32(strID.Substring(pos1 + 1))
                    End If
                End If
                ' An id starting with "c" marks a course entry. The prefix is carried onto the
                ' group ID unless the group already starts with "c", so id "cMOD-3" with groupid
                ' "4" gives "c4".
                If strID.StartsWith("c") Then
                    [cType] = "c"
                Else
                    [cType] = ""
                End If
                strGroupID = GetMyAttribute(xn_Modify.Attributes("groupid"))
                If Not strGroupID.StartsWith("c") Then
                    strGroupID = [cType] + strGroupID
                End If

                ' Storing "group,id" lets the second loop split at the first comma, so "c4" and 3
                ' give "c4,3".
                strCommand.Add(strGroupID + "," + ID.ToString)
                ' Children are handled at once by a full recursive call, so their course entries
                ' reach m_MenuItem before this level's strings are applied.
                If xn_Modify.HasChildNodes Then
                    GetModifier(m_MenuItem, xn_Modify.ChildNodes, fItemQuantity)
                End If
continue_1:
            Next
            If strCommand.Count > 0 Then
                Dim i As Integer
                Dim iGroupID As Integer = 0
                Dim iModifierItemID As Integer = 0
                Dim nCount As Integer = strCommand.Count
                Dim sTemp As String = ""
                ' Sized for every collected entry; course entries take no slot, so the trailing
                ' slots stay Nothing.
                Dim mcc1(nCount - 1) As VC.wsTrialChoiceCategory
                ReDim mcc1(nCount - 1)
                Dim iff As Integer = 0
                For Each strModify As String In strCommand
                    i = strModify.IndexOf(",")
                    sTemp = strModify.Substring(0, i)
                    ' With Option Strict Off the substring is converted to Integer implicitly; a
                    ' non-numeric value throws, and the function returns False.
                    iModifierItemID = strModify.Substring(i + 1)
                    If sTemp.StartsWith("c") Then
                        nCount = nCount - 1
                        ' A course group may carry a suffix after a colon. Only the text between
                        ' "c" and the colon is kept, so "c4:2" yields group 4, and "c4" also
                        ' yields 4.
                        i = sTemp.IndexOf(":")
                        If i > 0 Then
                            iGroupID = sTemp.Substring(1, i - 1)
                        Else
                            iGroupID = sTemp.Substring(1)
                        End If
                        ' Later course entries overwrite earlier ones, so the last one in the list
                        ' wins.
                        m_MenuItem.CourseGroupId = iGroupID
                        m_MenuItem.CourseId = iModifierItemID
                    Else
                        iGroupID = WSConvert.ToInt32(sTemp)

                        Dim mcie1 As New VC.wsTrialChoice
                        mcie1.ChoiceId = iModifierItemID
                        ' Quantity is set on the choice only when GVer3205121later is true;
                        ' otherwise the choice keeps its default.
                        If GVer3205121later Then
                            mcie1.Quantity = fItemQuantity
                        End If

                        mcc1(iff) = New VC.wsTrialChoiceCategory
                        mcc1(iff).ChoiceCatId = iGroupID
                        mcc1(iff).Choices = New VC.wsTrialChoice() {mcie1}
                        iff += 1
                    End If

                Next
            End If


            Return True
        Catch ex_Error As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Variant that builds each category as it goes and hands the newest one back through mcc1.
    ''' Children are parsed only under non-course entries. Because mcc1 is passed down, a child's
    ''' category replaces the parent's, so after the call mcc1 refers to the last category built at
    ''' any depth, or is unchanged if none was built.
    ''' </summary>
    Private Function GetModifier1(ByRef m_MenuItem As VC.wsTrialMenuItem, ByVal nodelist_Modify As XmlNodeList,
                                    ByVal fItemQuantity As Single, ByRef mcc1 As VC.wsTrialChoiceCategory) As Boolean
        Try
            Dim nCount As Integer
            nCount = nodelist_Modify.Count
            If nCount > 0 Then
                Dim iGroupID, iModifierItemID As Integer
                iGroupID = 0
                iModifierItemID = 0
                Dim sTemp As String = ""
                Dim mcc(nCount - 1) As VC.wsTrialChoiceCategory
                ReDim mcc(nCount - 1)
                Dim iff As Integer = 0

                Dim xn_Modify As XmlNode
                For Each xn_Modify In nodelist_Modify
                    If xn_Modify.Name <> "ModifierItem" Then
                        GoTo continue_1
                    End If
                    Dim ID As Integer = 0
                    Dim pos1 As Integer = -1
                    Dim [cType] As String = ""
                    Dim strID As String
                    Dim strGroupID As String
                    strID = GetMyAttribute(xn_Modify.Attributes("id"))
                    If strID.StartsWith("0MOD") Or strID.StartsWith("1MOD") Or strID.StartsWith("cMOD") Then
                        pos1 = strID.IndexOf("-")
                        If pos1 > 0 Then
                            ID = WSConvert.ToInt32(strID.Substring(pos1 + 1))
                        End If
                    End If
                    If strID.StartsWith("c") Then
                        [cType] = "c"
                    Else
                        [cType] = ""
                    End If
                    strGroupID = GetMyAttribute(xn_Modify.Attributes("groupid"))
                    If Not strGroupID.StartsWith("c") Then
                        strGroupID = [cType] + strGroupID
                    End If
                    sTemp = strGroupID
                    ' ID goes through a string and back to Integer by implicit conversion, which
                    ' leaves the value unchanged.
                    iModifierItemID = ID.ToString
                    If sTemp.StartsWith("c") Then
                        nCount = nCount - 1
                        Dim i3 As Integer
                        i3 = 0
                        i3 = sTemp.IndexOf(":")
                        If i3 > 0 Then
                            iGroupID = sTemp.Substring(1, i3 - 1)
                        Else
                            iGroupID = sTemp.Substring(1)
                        End If
                        m_MenuItem.CourseGroupId = iGroupID
                        m_MenuItem.CourseId = iModifierItemID
                    Else
                        iGroupID = WSConvert.ToInt32(sTemp)

                        Dim mcie As New VC.wsTrialChoice
                        mcie.ChoiceId = iModifierItemID
                        If GVer3205121later Then
                            mcie.Quantity = fItemQuantity
                        End If

                        mcc(iff) = New VC.wsTrialChoiceCategory
                        mcc(iff).ChoiceCatId = iGroupID
                        mcc(iff).Choices = New VC.wsTrialChoice() {mcie}
                        mcc1 = mcc(iff)


                        If xn_Modify.HasChildNodes Then
                            GetModifier1(m_MenuItem, xn_Modify.ChildNodes, fItemQuantity, mcc1)
                        End If
                        iff += 1
                    End If
continue_1:
                Next

            End If
            Return True

        Catch ex_Error As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the full choice tree for a menu item. Each non-course ModifierItem becomes a category
    ''' holding one choice, and that choice's own ChoiceCategories are filled by recursing into the
    ''' node's children. Course entries at any depth write to m_MenuItem and are removed from this
    ''' level's count. Conversion errors are not caught and reach the caller.
    ''' </summary>
    Private Function GetModifier(ByRef m_MenuItem As VC.wsTrialMenuItem, ByRef myChoiceCategories() As VC.wsTrialChoiceCategory, ByVal nodelist_Modify As XmlNodeList, _
                                ByVal fItemQuantity As Single) As Boolean
        Dim iLevel As Integer = 0
        Dim iGroupID As Integer = 0
        Dim iModifierItemID As Integer = 0
        Dim iModifierItemCount As Integer
        Dim sTemp, sCType As String
        Dim strCommand As StringCollection = New StringCollection()
        sTemp = ""
        iModifierItemCount = nodelist_Modify.Count

        ' The array is sized from the node count; with no nodes the bounds are -1, giving an empty
        ' array, and the result is then an empty array rather than Nothing.
        Dim mcc(iModifierItemCount - 1) As VC.wsTrialChoiceCategory
        ReDim mcc(iModifierItemCount - 1)
        Dim iff As Integer = 0
        For Each xn_Modify As XmlNode In nodelist_Modify
            Dim pos1 As Integer = -1
            iLevel = 0
            Dim strID As String
            strID = GetMyAttribute(xn_Modify.Attributes("id"))
            If xn_Modify.Name <> "ModifierItem" Then
                GoTo continue_1
            End If
            If strID.StartsWith("0MOD") Or strID.StartsWith("1MOD") _
                Or strID.StartsWith("cMOD") Then
                pos1 = strID.IndexOf("-")
                If pos1 > 0 Then
                    iLevel = WSConvert.ToInt32(strID.Substring(pos1 + 1))
                End If
            End If

            If strID.StartsWith("c") Then
                sCType = "c"
            Else
                sCType = ""
            End If

            strID = GetMyAttribute(xn_Modify.Attributes("groupid"))
            If Not strID.StartsWith("c") Then
                strID = sCType + strID
            End If

            sTemp = strID
            iModifierItemID = iLevel.ToString
            If sTemp.StartsWith("c") Then
                ' A course entry takes no slot in mcc, so the count drops by one to stay equal to
                ' the number of slots filled.
                iModifierItemCount = iModifierItemCount - 1
                Dim i2 As Integer
                i2 = 0
                i2 = sTemp.IndexOf(":")
                If i2 > 0 Then
                    iGroupID = sTemp.Substring(1, i2 - 1)
                Else
                    iGroupID = sTemp.Substring(1)
                End If

                m_MenuItem.CourseGroupId = iGroupID
                m_MenuItem.CourseId = iModifierItemID
            Else
                iGroupID = WSConvert.ToInt32(sTemp)

                Dim mcie As New VC.wsTrialChoice
                mcie.ChoiceId = iModifierItemID
                If GVer3205121later Then
                    mcie.Quantity = fItemQuantity
                End If

                mcc(iff) = New VC.wsTrialChoiceCategory
                mcc(iff).ChoiceCatId = iGroupID
                mcc(iff).Choices = New VC.wsTrialChoice() {mcie}
                If xn_Modify.HasChildNodes() Then
                    ' Passing the ChoiceCategories property ByRef makes VB copy the callee's new
                    ' array back into the property when the call returns.
                    GetModifier(m_MenuItem, mcie.ChoiceCategories, xn_Modify.ChildNodes, fItemQuantity)
                End If

                iff += 1
            End If
continue_1:
        Next

        Dim jf As Integer
        ' Copies the first iModifierItemCount slots into a new array for the caller. With three
        ' ModifierItems of which one is a course, slots 0 and 1 are filled and copied.
        ReDim myChoiceCategories(iModifierItemCount - 1)
        Dim pp As New VC.wsTrialChoiceCategory

        For jf = 0 To iModifierItemCount - 1
            myChoiceCategories(jf) = New VC.wsTrialChoiceCategory
            pp = mcc(jf)
            myChoiceCategories(jf) = pp
        Next
        Return True
    End Function

End Class
