Imports System.Xml

''' <summary>
''' One Brain stand-in and one running bridge, shared by the device job tests of a class.
''' </summary>
Public Class BrainAndBridge
    Implements IDisposable

    Public ReadOnly Brain As New RunningBrain()
    Public ReadOnly Bridge As RunningBridge

    Public Sub New()
        Bridge = New RunningBridge(Brain.Address, New Dictionary(Of String, String) From {
            {"EnableLog", "True"}, {"EnableLogdw", "True"}, {"NeedPrintCCSale", "True"}, {"CCSaleCopies", "2"},
            {"NeedPrintCCPost", "True"}, {"NeedPrintOnPost", "True"}})
        Assert.True(Bridge.WaitUntilReady())
    End Sub

    ''' <summary>
    ''' Sends a new order for employee 2 with the given OrderItem elements and gives its ID.
    ''' </summary>
    Public Function NewOrder(ByVal table As String, ByVal items As String) As String
        Dim reply = Bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""" & table & """ section="""" id="""" cover=""2"">" & items & "</Order></SendOrderRequest>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Return reply.GetAttribute("order")
    End Function

    Public Shared Function Row(ByVal reply As XmlElement, ByVal dn1 As String) As XmlElement
        Return reply.SelectNodes("OrderPay").Cast(Of XmlElement)().FirstOrDefault(Function(e) e.GetAttribute("dn1") = dn1)
    End Function

    Public Shared Function Amount(ByVal reply As XmlElement, ByVal dn1 As String) As Decimal
        Dim r As XmlElement = Row(reply, dn1)
        Return If(r Is Nothing, 0D, Decimal.Parse(r.GetAttribute("amount"), Globalization.CultureInfo.InvariantCulture))
    End Function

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

    Public Sub New(ByVal fixture As BrainAndBridge)
        f = fixture
        bridge = fixture.Bridge
    End Sub

    Private Const Burger As String = "<OrderItem flag=""New"" id=""103"" dn1=""Burger"" qty=""1"" seat=""1"" course=""1"" price=""12.95"" remark=""no onion""><ModifierItem id=""0MOD5-22"" groupid=""2""/><ModifierItem id=""0MOD5-31"" groupid=""3""/><ModifierItem id=""cMOD5-2"" groupid=""c1""/></OrderItem>"
    Private Const HeldTeas As String = "<OrderItem flag=""New"" action=""H"" id=""201"" dn1=""Iced Tea"" qty=""2"" seat=""2"" course=""1"" price=""2.75""/>"

    <Fact>
    Public Sub TimeSyncGivesTheCurrentTime()
        Dim reply = bridge.Send("<TimeSyncRequest device=""PDA1""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Dim time As Date = Date.FromOADate(Double.Parse(reply.SelectSingleNode("CurrentTime").InnerText, Globalization.CultureInfo.InvariantCulture))
        Assert.InRange(time, Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub LoginAnswersByPasswordAndClockIn()
        Dim reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""2222""/>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal("2", reply.SelectSingleNode("ServerID").InnerText)
        Assert.Equal("server1", reply.SelectSingleNode("ServerName").InnerText)
        Assert.Equal("3", reply.SelectSingleNode("JobID").InnerText)
        Assert.NotEqual("", reply.SelectSingleNode("UserGroupID").InnerText)
        Assert.NotEqual("", reply.SelectSingleNode("ShowDisplayName").InnerText.Trim())

        Assert.Equal("-1", bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""4444""/>").SelectSingleNode("JobID").InnerText)

        reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""3333""/>")
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Equal("You must clock in first", reply.GetAttribute("message"))

        For Each password In {"9999", "5555", ""}
            reply = bridge.Send("<UserLoginRequest device=""PDA1"" userpassword=""" & password & """/>")
            Assert.Equal("No", reply.GetAttribute("success"))
            Assert.Equal("Invalid password", reply.GetAttribute("message"))
        Next
    End Sub

    <Fact>
    Public Sub NewOrderIsListedRetrievedAndMapsTheDeviceTable()
        ' Device table 4 is the POS table named "10" in area 2.
        Dim id As String = f.NewOrder("4", Burger & HeldTeas)

        Dim list = bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>")
        Dim order As XmlElement = list.SelectNodes("Order").Cast(Of XmlElement)().Single(Function(o) o.GetAttribute("id") = id)
        Assert.Equal("4", order.GetAttribute("table"))
        ' 12.95 + 1.50 bacon + 2 x 2.75, with 8.75 % tax.
        Assert.Equal("21.70", order.GetAttribute("total"))

        Dim retrieved As XmlElement = CType(bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectSingleNode("Order"), XmlElement)
        Assert.Equal("4", retrieved.GetAttribute("table"))
        Assert.Equal("2", retrieved.GetAttribute("section"))
        Assert.Equal("2", retrieved.GetAttribute("emp"))
        Dim items = retrieved.SelectNodes("OrderItem").Cast(Of XmlElement)().ToList()
        Assert.Equal({"Burger", "Iced Tea"}, items.Select(Function(i) i.GetAttribute("dn1")).OrderBy(Function(n) n).ToArray())
        Dim burgerItem = items.Single(Function(i) i.GetAttribute("id") = "103")
        Assert.Equal("no onion", burgerItem.GetAttribute("remark"))
        ' Modifier names as Basedata's ModifierGroupItem gives them: "1" rows carry the group.
        Assert.Equal({"Main", "Medium", "Add-ons Bacon"}, burgerItem.SelectNodes("ModifierItem").Cast(Of XmlElement)().Select(Function(m) m.GetAttribute("dn1")).ToArray())
        Dim teas = items.Single(Function(i) i.GetAttribute("id") = "201")
        Assert.Equal("H", teas.GetAttribute("status"))
        Assert.Equal("2", teas.GetAttribute("qty"))

        Dim byTable = bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" table=""4""/>")
        Assert.True(byTable.SelectNodes("Order").Cast(Of XmlElement)().Any(Function(o) o.GetAttribute("id") = id), byTable.OuterXml)
    End Sub

    <Fact>
    Public Sub ModifiedOrderReleasesHeldItemsAndAddsNewOnes()
        Dim id As String = f.NewOrder("2", Burger & HeldTeas)
        Dim teas = CType(bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectSingleNode("Order/OrderItem[@id='201']"), XmlElement)

        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""Modified"" emp=""2"" table=""2"" section=""1"" id=""" & id & """ cover=""2"">" &
                                "<OrderItem flag=""Modified"" action=""D"" index=""" & teas.GetAttribute("index") & """ id=""201"" seat=""2""/>" &
                                "<OrderItem flag=""New"" id=""301"" dn1=""Cheesecake"" qty=""1"" seat=""1"" course=""3"" price=""6.95""/>" &
                                "<OrderItem flag=""New"" id=""202"" dn1=""Lemonade"" qty=""1"" seat=""2"" course=""1"" price=""3.25""/></Order></SendOrderRequest>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal(id, reply.GetAttribute("order"))

        Dim items = bridge.Send("<RetrieveOrderRequest device=""PDA1"" emp=""2"" order=""" & id & """/>").SelectNodes("Order/OrderItem").Cast(Of XmlElement)().ToList()
        Assert.Equal(4, items.Count)
        Assert.Equal(" ", items.Single(Function(i) i.GetAttribute("id") = "201").GetAttribute("status"))
        Assert.Contains(items, Function(i) i.GetAttribute("dn1") = "Cheesecake")
        Assert.Contains(items, Function(i) i.GetAttribute("dn1") = "Lemonade")
    End Sub

    <Fact>
    Public Sub OrderFlagsOtherThanNewAndModified()
        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""NoChange"" emp=""2"" table=""2"" id=""1234""/></SendOrderRequest>")
        Assert.Equal("Yes", reply.GetAttribute("success"))
        Assert.Equal("1234", reply.GetAttribute("order"))

        For Each flag In {"Append", "Other"}
            reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""" & flag & """ emp=""2"" table=""2"" id=""1234"">" & HeldTeas & "</Order></SendOrderRequest>")
            Assert.Equal("SendOrderResult", reply.Name)
            Assert.Equal("No", reply.GetAttribute("success"))
            Assert.Contains("Not support appending item(s) to ticket", reply.GetAttribute("message"))
        Next
    End Sub

    <Fact>
    Public Sub UnknownItemFailsWithTheServiceMessage()
        Dim reply = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""1"" id="""">" &
                                "<OrderItem flag=""New"" id=""999"" dn1=""Mystery"" qty=""1"" seat=""1"" course=""1"" price=""1.00""/></Order></SendOrderRequest>")
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("999", reply.GetAttribute("message"))
    End Sub

    <Fact>
    Public Sub SoldOutItemsAreThoseWithNoneLeft()
        Dim ids = bridge.Send("<SoldOutItemRequest device=""PDA1"" emp=""2""/>").SelectNodes("SoldOutItemID").Cast(Of XmlNode)().Select(Function(n) n.InnerText).ToList()
        Assert.Contains("106", ids)
        Assert.DoesNotContain("104", ids)
        Assert.DoesNotContain("103", ids)
    End Sub

    <Fact>
    Public Sub UnknownRequestIsNotSupported()
        Dim reply = bridge.Send("<FooRequest device=""PDA1""/>")
        Assert.Equal("FooResult", reply.Name)
        Assert.Equal("No", reply.GetAttribute("success"))
        Assert.Contains("Does not support [FooRequest]", reply.GetAttribute("message"))
    End Sub

    <Fact>
    Public Sub RequestsRepliesAndServiceCallsAreLogged()
        bridge.Send("<UserLoginRequest device=""LOGGED"" userpassword=""1111""/>")
        Assert.Contains("<UserLoginRequest device=""LOGGED"" userpassword=""1111""/>", bridge.Log("BridgeMessage.log"))
        Assert.Contains("UserLoginResult device=""LOGGED"" success=""Yes""", bridge.Log("BridgeMessage.log"))
        Assert.Contains("GetJobIDForUser UserID=1", bridge.Log("BridgeDalbelio.log"))
    End Sub

End Class
