Imports System.Xml

''' <summary>
''' One Brain stand-in and one running bridge, shared by the device job tests of a class.
''' </summary>
Public Class BrainAndBridge
    Implements IDisposable

    ''' <summary>
    ''' Created in the field initialiser, so the Brain exists before the constructor passes its
    ''' Address to the bridge.
    ''' </summary>
    Public ReadOnly Brain As New RunningBrain()
    Public ReadOnly Bridge As RunningBridge

    Public Sub New()
        ' The bridge is started with these settings. The pay tests count slips against two of
        ' them: CCSaleCopies of 2 is the pair of slips the card sale test waits for, and
        ' NeedPrintCCPost is the post slip that carries the tip.
        Bridge = New RunningBridge(Brain.Address, New Dictionary(Of String, String) From {
            {"EnableLog", "True"}, {"EnableLogdw", "True"}, {"NeedPrintCCSale", "True"}, {"CCSaleCopies", "2"},
            {"NeedPrintCCPost", "True"}, {"NeedPrintOnPost", "True"}})
        ' A bridge that never gets ready fails this constructor, so every test of the class that
        ' shares the fixture fails with it rather than timing out on its own.
        Assert.True(Bridge.WaitUntilReady())
    End Sub

    ''' <summary>
    ''' Sends a new order for employee 2 with the given OrderItem elements and gives its ID.
    ''' </summary>
    Public Function NewOrder(ByVal table As String, ByVal items As String) As String
        ' The table text goes into the XML unescaped, so callers pass plain digits. With flag New
        ' and an empty id the bridge creates the ticket, and cover is fixed at 2.
        Dim reply = Bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""" & table & """ section="""" id="""" cover=""2"">" & items & "</Order></SendOrderRequest>")
        ' A failed send stops the calling test here, before an empty order ID can reach later
        ' requests.
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Return reply.GetAttribute("order")
    End Function

    ''' <summary>
    ''' The XPath "OrderPay" looks only at direct children of the reply. FirstOrDefault gives
    ''' Nothing when no row has that dn1, which the tests use to assert that a row such as AmountDue
    ''' or Change is absent.
    ''' </summary>
    Public Shared Function Row(ByVal reply As XmlElement, ByVal dn1 As String) As XmlElement
        Return reply.SelectNodes("OrderPay").Cast(Of XmlElement)().FirstOrDefault(Function(e) e.GetAttribute("dn1") = dn1)
    End Function

    ''' <summary>
    ''' Gives 0 for a missing row instead of failing. The invariant culture makes "14.08" parse as
    ''' 14.08 whatever the machine's locale.
    ''' </summary>
    Public Shared Function Amount(ByVal reply As XmlElement, ByVal dn1 As String) As Decimal
        Dim r As XmlElement = Row(reply, dn1)
        Return If(r Is Nothing, 0D, Decimal.Parse(r.GetAttribute("amount"), Globalization.CultureInfo.InvariantCulture))
    End Function

    ''' <summary>
    ''' The bridge is disposed before the Brain it talks to.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Bridge.Dispose()
        Brain.Dispose()
    End Sub
End Class

''' <summary>
''' Device jobs of part 1, sent to the running program as a device sends them, with the Brain
''' stand-in behind it.
''' </summary>
Public Class OrderJobsTests
    Implements IClassFixture(Of BrainAndBridge)

    Private ReadOnly f As BrainAndBridge
    Private ReadOnly bridge As RunningBridge

    ''' <summary>
    ''' xUnit builds one BrainAndBridge per test class and passes it to each test instance. Tests
    ''' therefore share one program and one Brain, so each test makes its own order and finds it by
    ''' ID.
    ''' </summary>
    Public Sub New(ByVal fixture As BrainAndBridge)
        f = fixture
        bridge = fixture.Bridge
    End Sub

    ''' <summary>
    ''' The three ModifierItem elements come back in this order as Main, Medium and Add-ons Bacon.
    ''' Together with the price, they account for 12.95 + 1.50 in the totals.
    ''' </summary>
    Private Const Burger As String = "<OrderItem flag=""New"" id=""103"" dn1=""Burger"" qty=""1"" seat=""1"" course=""1"" price=""12.95"" remark=""no onion""><ModifierItem id=""0MOD5-22"" groupid=""2""/><ModifierItem id=""0MOD5-31"" groupid=""3""/><ModifierItem id=""cMOD5-2"" groupid=""c1""/></OrderItem>"
    ''' <summary>
    ''' Action H sends the two teas as held. That is why a retrieve later shows their status as H.
    ''' </summary>
    Private Const HeldTeas As String = "<OrderItem flag=""New"" action=""H"" id=""201"" dn1=""Iced Tea"" qty=""2"" seat=""2"" course=""1"" price=""2.75""/>"

    <Fact>
    Public Sub TimeSyncGivesTheCurrentTime()
        ' Needs no login and no order.
        Dim reply = bridge.Send("<TimeSyncRequest device=""PDA1""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        ' CurrentTime is an OLE Automation date written as an invariant-culture double. It is
        ' compared with local Now in a two-minute window around it.
        Dim time As Date = Date.FromOADate(Double.Parse(reply.SelectSingleNode("CurrentTime").InnerText, Globalization.CultureInfo.InvariantCulture))
        Assert.InRange(time, Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub LoginAnswersByPasswordAndClockIn()
        ' Password 2222 identifies employee 2, the same emp that every order request in these
        ' tests uses.
        Dim reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""2222""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal("2", reply.SelectSingleNode("ServerID").InnerText)
        Assert.Equal("server1", reply.SelectSingleNode("ServerName").InnerText)
        Assert.Equal("3", reply.SelectSingleNode("JobID").InnerText)
        Assert.NotEqual("", reply.SelectSingleNode("UserGroupID").InnerText)
        Assert.NotEqual("", reply.SelectSingleNode("ShowDisplayName").InnerText.Trim())

        ' 4444 still logs in, but with JobID -1. Only that field is checked.
        Assert.Equal("-1", bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""4444""/>").SelectSingleNode("JobID").InnerText)

        ' A known password whose user has not clocked in is refused with its own message, distinct
        ' from an unknown password.
        reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""3333""/>")
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Equal("You must clock in first", reply.GetAttribute("message"))

        ' An empty password is refused the same way as an unknown one.
        For Each password In {"9999", "5555", ""}
            reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""" & password & """/>")
            Assert.Equal("No", reply.GetAttribute("success"))
            Assert.Equal("Invalid password", reply.GetAttribute("message"))
        Next
    End Sub

    <Fact>
    Public Sub CharactersThatXmlForbidsAreDroppedFromTheRequest()
        ' U+0001 and U+000B are not allowed in XML 1.0, so the request parses only if they are
        ' removed first. What remains is "2222", which logs in employee 2.
        Dim reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""22" & ChrW(1) & "2" & ChrW(&HB) & "2""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal("2", reply.SelectSingleNode("ServerID").InnerText)
    End Sub

    <Fact>
    Public Sub NewOrderIsListedRetrievedAndMapsTheDeviceTable()
        ' Device table 4 is the POS table named "10" in area 2.
        Dim id As String = f.NewOrder("4", Burger & HeldTeas)

        ' Single throws on zero or several matches, so this also checks that the new order is
        ' listed exactly once.
        Dim list = bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>")
        Dim order As XmlElement = list.SelectNodes("Order").Cast(Of XmlElement)().Single(Function(o) o.GetAttribute("id") = id)
        ' The device table number sent in is what comes back, although the ticket is stored
        ' against the POS table.
        Assert.Equal("4", order.GetAttribute("table"))
        ' 12.95 + 1.50 bacon + 2 x 2.75, with 8.75 % tax.
        Assert.Equal("21.70", order.GetAttribute("total"))
        ' Another employee's list leaves it out.
        Assert.DoesNotContain(id, bridge.Send("<OrderListRequest device=""PDA1"" emp=""1""/>").SelectNodes("Order").Cast(Of XmlElement)().Select(Function(o) o.GetAttribute("id")))

        ' Retrieval by order ID returns one Order element, with section 2 from the table's area.
        Dim retrieved As XmlElement = CType(bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectSingleNode("Order"), XmlElement)
        Assert.Equal("4", retrieved.GetAttribute("table"))
        Assert.Equal("2", retrieved.GetAttribute("section"))
        Assert.Equal("2", retrieved.GetAttribute("emp"))
        Dim items = retrieved.SelectNodes("OrderItem").Cast(Of XmlElement)().ToList()
        ' Sorted first because the order of the items in the reply is not fixed.
        Assert.Equal({"Burger", "Iced Tea"}, items.Select(Function(i) i.GetAttribute("dn1")).OrderBy(Function(n) n).ToArray())
        Dim burgerItem = items.Single(Function(i) i.GetAttribute("id") = "103")
        Assert.Equal("no onion", burgerItem.GetAttribute("remark"))
        ' Modifier names as Basedata's ModifierGroupItem gives them: "1" rows carry the group.
        Assert.Equal({"Main", "Medium", "Add-ons Bacon"}, burgerItem.SelectNodes("ModifierItem").Cast(Of XmlElement)().Select(Function(m) m.GetAttribute("dn1")).ToArray())
        Dim teas = items.Single(Function(i) i.GetAttribute("id") = "201")
        Assert.Equal("H", teas.GetAttribute("status"))
        Assert.Equal("2", teas.GetAttribute("qty"))

        ' Asking by table may return several orders, so this only checks that the new one is among
        ' them. The OuterXml is passed as the failure message.
        Dim byTable = bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" table=""4""/>")
        Assert.True(byTable.SelectNodes("Order").Cast(Of XmlElement)().Any(Function(o) o.GetAttribute("id") = id), byTable.OuterXml)

        ' Two orders in one request: the second ticket holds only its own items.
        Dim second As String = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""1"" id="""">" & Burger & "</Order>" &
                                           "<Order flag=""New"" emp=""2"" table=""3"" id="""">" & HeldTeas & "</Order></SendOrderRequest>").GetAttribute("order")
        ' The single order attribute of a two-order request names the second ticket. Only Iced Tea
        ' shows, so the Burger from the first Order was not copied onto it.
        Assert.Equal({"Iced Tea"}, bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & second & """/>").SelectNodes("Order/OrderItem").Cast(Of XmlElement)().Select(Function(i) i.GetAttribute("dn1")).ToArray())
    End Sub

    <Fact>
    Public Sub ModifiedOrderReleasesHeldItemsAndAddsNewOnes()
        Dim id As String = f.NewOrder("2", Burger & HeldTeas)
        ' The index attribute of the retrieved line is what the Modified request below uses to
        ' point at that line.
        Dim teas = CType(bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectSingleNode("Order/OrderItem[@id='201']"), XmlElement)

        ' Action D on the held line releases it. The two New items are added to the same ticket.
        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""Modified"" emp=""2"" table=""2"" section=""1"" id=""" & id & """ cover=""2"">" &
                                "<OrderItem flag=""Modified"" action=""D"" index=""" & teas.GetAttribute("index") & """ id=""201"" seat=""2""/>" &
                                "<OrderItem flag=""New"" id=""301"" dn1=""Cheesecake"" qty=""1"" seat=""1"" course=""3"" price=""6.95""/>" &
                                "<OrderItem flag=""New"" id=""202"" dn1=""Lemonade"" qty=""1"" seat=""2"" course=""1"" price=""3.25""/></Order></SendOrderRequest>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        ' A modified order keeps its ID.
        Assert.Equal(id, reply.GetAttribute("order"))

        Dim items = bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectNodes("Order/OrderItem").Cast(Of XmlElement)().ToList()
        ' Four lines: Burger, the released teas, and the two new items. So the D action does not
        ' remove the line.
        Assert.Equal(4, items.Count)
        ' Status becomes a single space once the hold is released.
        Assert.Equal(" ", items.Single(Function(i) i.GetAttribute("id") = "201").GetAttribute("status"))
        Assert.Contains(items, Function(i) i.GetAttribute("dn1") = "Cheesecake")
        Assert.Contains(items, Function(i) i.GetAttribute("dn1") = "Lemonade")
    End Sub

    <Fact>
    Public Sub OrderFlagsOtherThanNewAndModified()
        ' NoChange carries no items and succeeds, echoing the sent ID back as the order.
        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""NoChange"" emp=""2"" table=""2"" id=""1234""/></SendOrderRequest>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal("1234", reply.GetAttribute("order"))

        ' Append and any unknown flag give the same rejection, under the SendOrderResult name.
        For Each flag In {"Append", "Other"}
            reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""" & flag & """ emp=""2"" table=""2"" id=""1234"">" & HeldTeas & "</Order></SendOrderRequest>")
            Assert.Equal("SendOrderResult", reply.Name)
            Assert.Equal("No", reply.GetAttribute("success"))
            Assert.Contains("Not support appending item(s) to ticket", reply.GetAttribute("message"))
        Next
    End Sub

    <Fact>
    Public Sub UnknownItemFailsWithTheServiceMessage()
        ' Item 999 is not in the menu. The failure message the service gives is passed back and
        ' names the item ID.
        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""1"" id="""">" &
                                "<OrderItem flag=""New"" id=""999"" dn1=""Mystery"" qty=""1"" seat=""1"" course=""1"" price=""1.00""/></Order></SendOrderRequest>")
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("999", reply.GetAttribute("message"))
    End Sub

    <Fact>
    Public Sub SoldOutItemsAreThoseWithNoneLeft()
        ' The list depends on item stock in Basedata: 106 has none left, while 104 and the Burger
        ' (103) are still available.
        Dim ids = bridge.Send("<SoldOutItemRequest device=""PDA1"" emp=""2""/>").SelectNodes("SoldOutItemID").Cast(Of XmlNode)().Select(Function(n) n.InnerText).ToList()
        Assert.Contains("106", ids)
        Assert.DoesNotContain("104", ids)
        Assert.DoesNotContain("103", ids)
    End Sub

    <Fact>
    Public Sub UnknownOrMalformedRequestFails()
        ' The reply element name is the request name with Request replaced by Result, even for a
        ' request type the bridge does not handle.
        Dim reply = bridge.Send("<FooRequest device=""PDA1""/>")
        Assert.Equal("FooResult", reply.Name)
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("Does not support [FooRequest]", reply.GetAttribute("message"))

        ' An unclosed element cannot be parsed, yet a reply with success No still comes back.
        Assert.Equal("No", bridge.Send("<UserLoginRequest device=""PDA1""").GetAttribute("success"))
    End Sub

    <Fact>
    Public Sub RequestsRepliesAndServiceCallsAreLogged()
        ' Device LOGGED makes these entries easy to find among the log lines of other tests that
        ' share the bridge.
        bridge.Send("<UserLoginRequest device=""LOGGED"" userpassword=""1111""/>")
        Assert.Contains("<UserLoginRequest device=""LOGGED"" userpassword=""1111""/>", bridge.Log("BridgeMessage.log"))
        Assert.Contains("UserLoginResult device=""LOGGED"" success=""Yes""", bridge.Log("BridgeMessage.log"))
        ' Logging in for user 1 leads to a service call that asks for that user's job, and the
        ' call is written to the second log.
        Assert.Contains("GetJobIDForUser UserID=1", bridge.Log("BridgeDalbelio.log"))
    End Sub

End Class

''' <summary>
''' Device jobs of part 2: order pay, card payments, printing and posting.
''' </summary>
Public Class PayJobsTests
    Implements IClassFixture(Of BrainAndBridge)

    Private ReadOnly f As BrainAndBridge
    Private ReadOnly bridge As RunningBridge

    Public Sub New(ByVal fixture As BrainAndBridge)
        f = fixture
        bridge = fixture.Bridge
    End Sub

    ' 12.95 with 8.75 % tax: 1.13, total 14.08.
    Private Const Burger As String = "<OrderItem flag=""New"" id=""103"" dn1=""Burger"" qty=""1"" seat=""1"" course=""1"" price=""12.95""/>"

    ''' <summary>
    ''' Every payment change goes through CalculateOrderPayRequest, and the reply lists the OrderPay
    ''' rows that Row and Amount read.
    ''' </summary>
    Private Function Pay(ByVal id As String, ByVal payment As String) As XmlElement
        Return bridge.Send("<CalculateOrderPayRequest device=""PDA1"" emp=""2"" order=""" & id & """>" & payment & "</CalculateOrderPayRequest>")
    End Function

    ''' <summary>
    ''' Builds a card Pay for tender 1001 with a fixed security code. The card number and four-digit
    ''' expiry are what the decline test varies.
    ''' </summary>
    Private Function Card(ByVal payflag As String, ByVal value As String, ByVal number As String, ByVal expiry As String) As String
        Return "<Pay payflag=""" & payflag & """ id=""1001"" value=""" & value & """ ccnumber=""" & number & """ ccexpdate=""" & expiry & """ ccsc=""123""/>"
    End Function

    <Fact>
    Public Sub RetrieveOrderPayListsTheTicketFigures()
        Dim id As String = f.NewOrder("3", Burger)
        Dim reply = bridge.Send("<RetrieveOrderPayRequest device=""PDA1"" emp=""2"" order=""" & id & """/>")
        Assert.Equal("RetrieveOrderPayResult", reply.Name)
        Assert.Equal("Yes", reply.GetAttribute("success"))
        ' 12.95 × 8.75 % = 1.133125, which rounds to 1.13 of tax, so Total and AmountDue are
        ' 14.08.
        Assert.Equal(12.95D, BrainAndBridge.Amount(reply, "Subtotal"))
        Assert.Equal(1.13D, BrainAndBridge.Amount(reply, "Total Taxes"))
        Assert.Equal(14.08D, BrainAndBridge.Amount(reply, "Total"))
        Assert.Equal(14.08D, BrainAndBridge.Amount(reply, "AmountDue"))

        ' An empty order ID fails rather than returning empty figures.
        reply = bridge.Send("<RetrieveOrderPayRequest device=""PDA1"" emp=""2"" order=""""/>")
        Assert.Equal("No", reply.GetAttribute("success"))
    End Sub

    <Fact>
    Public Sub CashIsAddedAndTakenBack()
        Dim id As String = f.NewOrder("3", Burger)
        ' Index 1 marks a new payment line. The reply row keeps the tender id 1000 and the amount.
        Dim reply = Pay(id, "<Pay payflag=""Add"" id=""1000"" value=""10.00"" index=""1""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Dim cash As XmlElement = BrainAndBridge.Row(reply, "Cash")
        Assert.Equal("1000", cash.GetAttribute("id"))
        Assert.Equal(10D, BrainAndBridge.Amount(reply, "Cash"))
        ' 14.08 owed − 10.00 cash = 4.08 still due.
        Assert.Equal(4.08D, BrainAndBridge.Amount(reply, "AmountDue"))

        Dim order As XmlElement = bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>").SelectNodes("Order").Cast(Of XmlElement)().Single(Function(o) o.GetAttribute("id") = id)
        ' A ticket with part paid is listed with Orange, written as its Win32 colour integer.
        Assert.Equal(ColorTranslator.ToWin32(Drawing.Color.Orange).ToString, order.GetAttribute("color"))

        ' Removing needs the index the bridge gave the Cash row. Afterwards the row is gone and
        ' the full 14.08 is due again.
        reply = Pay(id, "<Pay payflag=""Remove"" id=""1000"" value=""10.00"" index=""" & cash.GetAttribute("index") & """/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Null(BrainAndBridge.Row(reply, "Cash"))
        Assert.Equal(14.08D, BrainAndBridge.Amount(reply, "AmountDue"))
    End Sub

    <Fact>
    Public Sub OverpayingByCardMakesTheExcessATip()
        Dim id As String = f.NewOrder("3", Burger)
        ' Tender 1003 pays 20.00 on a 14.08 ticket. No AmountDue row and no Change row follow,
        ' since the excess is not given back.
        Dim reply = Pay(id, "<Pay payflag=""Add"" id=""1003"" value=""20.00"" index=""1""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Null(BrainAndBridge.Row(reply, "AmountDue"))
        Assert.Null(BrainAndBridge.Row(reply, "Change"))
        ' The receipt of that payment shows the 5.92 paid over the 14.08 owed as its tip.
        Assert.Contains("5.92", TicketText(id))
    End Sub

    ''' <summary>
    ''' Printer 7 is used only here. What the Brain recorded for it therefore holds only receipts
    ''' from this helper.
    ''' </summary>
    Private Function TicketText(ByVal id As String) As String
        bridge.Send("<PrintRequest device=""PDA1"" order=""" & id & """ printer=""7""/>")
        Return f.Brain.Printed(7)
    End Function

    <Fact>
    Public Sub CardSaleIsEncryptedSentAndItsSlipsPrinted()
        Dim id As String = f.NewOrder("3", Burger)
        ' The Brain's text for printer 1 grows across the tests of the class, so slips are counted
        ' relative to this starting number.
        Dim before As Integer = CountOf(f.Brain.Printed(1), "Card sale")
        ' 4111111111111111 passes the Luhn check digit. Changing its last digit to 2 fails it in
        ' the decline test.
        Dim reply = Pay(id, Card("CreditCardSale", "14.08", "4111111111111111", "1229"))
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Dim sale As XmlElement = BrainAndBridge.Row(reply, "Sale")
        ' ccauthstatus 0 marks a completed sale. The pre-authorisation below shows 1.
        Assert.Equal("0", sale.GetAttribute("ccauthstatus"))
        Assert.Equal(14.08D, BrainAndBridge.Amount(reply, "Sale"))
        Assert.Null(BrainAndBridge.Row(reply, "AmountDue"))
        ' Two slips (CCSaleCopies), printed after the reply.
        Assert.True(RunningProgram.WaitFor(Function() CountOf(f.Brain.Printed(1), "Card sale") = before + 2, 30))
    End Sub

    <Fact>
    Public Sub DeclinedCardsFailWithTheServiceWarning()
        Dim id As String = f.NewOrder("3", Burger)
        Dim reply = Pay(id, Card("CreditCardSale", "5.00", "4111111111111112", "1229"))
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("check digit", reply.GetAttribute("message"))

        ' A valid number with an expiry in the past is refused with a message mentioning expiry,
        ' checked without regard to case.
        reply = Pay(id, Card("CreditCardSale", "5.00", "4111111111111111", "0120"))
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("expired", reply.GetAttribute("message").ToLower)
    End Sub

    <Fact>
    Public Sub PreAuthorisationIsFinalisedWithTheTip()
        Dim id As String = f.NewOrder("3", Burger)
        Dim reply = Pay(id, Card("CreditCardPreAuth", "14.08", "4111111111111111", "1229"))
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Dim pre As XmlElement = BrainAndBridge.Row(reply, "Pre")
        Assert.Equal("1", pre.GetAttribute("ccauthstatus"))

        Dim slips As Integer = CountOf(f.Brain.Printed(1), "Tip      ")
        ' Force finalises the Pre row named by its index, adding the 2.50 tip. The row then comes
        ' back as a Sale with status 0.
        reply = Pay(id, "<Pay payflag=""CreditCardForce"" id=""1001"" index=""" & pre.GetAttribute("index") & """ value=""14.08"" tips=""2.50""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Null(BrainAndBridge.Row(reply, "Pre"))
        Assert.Equal("0", BrainAndBridge.Row(reply, "Sale").GetAttribute("ccauthstatus"))
        ' The post slip (NeedPrintCCPost) shows the tip.
        Assert.True(RunningProgram.WaitFor(Function() f.Brain.Printed(1).Contains("2.50"), 30))

        ' An index that names no payment line fails.
        reply = Pay(id, "<Pay payflag=""CreditCardForce"" id=""1001"" index=""999999"" value=""1.00"" tips=""1.00""/>")
        Assert.Equal("No", reply.GetAttribute("success"))
    End Sub

    <Fact>
    Public Sub UnknownPayflagAndEmptyRequestFail()
        Dim id As String = f.NewOrder("3", Burger)
        ' An unknown payflag fails, and so does a request with no Pay element at all.
        Assert.Equal("No", Pay(id, "<Pay payflag=""Bogus"" id=""1000"" value=""1.00""/>").GetAttribute("success"))
        Assert.Equal("No", Pay(id, "").GetAttribute("success"))
    End Sub

    <Fact>
    Public Sub PrintGivesTheGuestCheckThenTheReceipt()
        Dim id As String = f.NewOrder("3", Burger)
        ' Printer 2 is used only by this test, so the absence of RECEIPT holds whatever order the
        ' tests run in.
        Dim reply = bridge.Send("<PrintRequest device=""PDA1"" order=""" & id & """ printer=""2""/>")
        Assert.Equal("PrintResult", reply.Name)
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Contains("GUEST CHECK", f.Brain.Printed(2))
        Assert.DoesNotContain("RECEIPT", f.Brain.Printed(2))

        ' One payment is enough to turn the next print from a guest check into a receipt.
        Pay(id, "<Pay payflag=""Add"" id=""1000"" value=""5.00"" index=""1""/>")
        Assert.Equal("Yes", bridge.Send("<PrintRequest device=""PDA1"" order=""" & id & """ printer=""2""/>").GetAttribute("success"))
        Assert.Contains("RECEIPT", f.Brain.Printed(2))

        ' Missing ticket, missing printer and unknown ticket each give their own message.
        Assert.Contains("TicketID is empty!", bridge.Send("<PrintRequest device=""PDA1"" order="""" printer=""2""/>").GetAttribute("message"))
        Assert.Contains("PrinterID is empty!", bridge.Send("<PrintRequest device=""PDA1"" order=""" & id & """ printer=""""/>").GetAttribute("message"))
        Assert.Contains("Ticket 99999 not found", bridge.Send("<PrintRequest device=""PDA1"" order=""99999"" printer=""2""/>").GetAttribute("message"))
    End Sub

    <Fact>
    Public Sub PostClosesTheTicketAndPrints()
        Dim id As String = f.NewOrder("3", Burger)
        ' Posting takes the ticket off the open list of employee 2 and prints it on printer 3,
        ' which no other test uses.
        Dim reply = bridge.Send("<PostOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """ printer=""3""/>")
        Assert.Equal("PostOrderResult", reply.Name)
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Dim ids = bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>").SelectNodes("Order").Cast(Of XmlElement)().Select(Function(o) o.GetAttribute("id"))
        Assert.DoesNotContain(id, ids)
        Assert.Contains("Ticket " & id, f.Brain.Printed(3))
    End Sub

    ''' <summary>
    ''' Each occurrence shortens the text by part.Length, so "Card sale" (9 characters) found twice
    ''' gives 18 / 9 = 2. Overlapping occurrences are not counted, and part must not be empty, since
    ''' String.Replace throws on an empty old value.
    ''' </summary>
    Private Shared Function CountOf(ByVal text As String, ByVal part As String) As Integer
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function

End Class

''' <summary>
''' With IsAutoPost on in Basedata, a calculate that leaves nothing owed posts the ticket.
''' </summary>
Public Class AutoPostTests

    <Fact>
    Public Sub PayingInFullPostsTheTicket()
        ' A separate Brain and bridge are used because the SQL switches IsAutoPost on in Basedata,
        ' which the shared fixture's tests must not see.
        Using brain As New RunningBrain(),
              bridge As New RunningBridge(brain.Address, Nothing, "UPDATE C_Config SET ConfigValue='1' WHERE ConfigID='IsAutoPost';")
            Assert.True(bridge.WaitUntilReady())
            Dim id As String = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""3"" id="""">" &
                                           "<OrderItem flag=""New"" id=""103"" dn1=""Burger"" qty=""1"" seat=""1"" course=""1"" price=""12.95""/></Order></SendOrderRequest>").GetAttribute("order")
            ' 5.00 of 14.08 leaves 9.08 due, so nothing is posted yet.
            Dim reply = bridge.Send("<CalculateOrderPayRequest device=""PDA1"" emp=""2"" order=""" & id & """><Pay payflag=""Add"" id=""1000"" value=""5.00"" index=""1""/></CalculateOrderPayRequest>")
            Assert.Equal("No", reply.GetAttribute("posted"))
            ' Index 2 adds a second cash line. 5.00 + 9.08 = 14.08 leaves nothing owed, so the
            ' calculate posts the ticket.
            reply = bridge.Send("<CalculateOrderPayRequest device=""PDA1"" emp=""2"" order=""" & id & """><Pay payflag=""Add"" id=""1000"" value=""9.08"" index=""2""/></CalculateOrderPayRequest>")
            Assert.Equal("Yes", reply.GetAttribute("success"))
            Assert.Equal("Yes", reply.GetAttribute("posted"))
            ' A posted ticket no longer appears in the open order list.
            Dim ids = bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>").SelectNodes("Order").Cast(Of Xml.XmlElement)().Select(Function(o) o.GetAttribute("id"))
            Assert.DoesNotContain(id, ids)
        End Using
    End Sub

End Class
