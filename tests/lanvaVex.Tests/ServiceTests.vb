''' <summary>
''' The Brain stand-in and the program together, as the README starts them.
''' </summary>
Public Class ServiceTests

    <Fact>
    Public Sub TimeSyncSucceedsOnceTheBrainAnswers()
        ' The Brain starts first because the bridge's config needs its Address; Using disposes
        ' both, killing the processes and deleting their folders.
        Using brain As New RunningBrain(), bridge As New RunningBridge(brain.Address)
            ' Until the bridge reaches the Brain, requests get a failure reply, so the test waits
            ' for a success first.
            Assert.True(bridge.WaitUntilReady())
            Dim reply = bridge.Send("<TimeSyncRequest device=""PDA1""/>")
            Assert.Equal("TimeSyncResult", reply.Name)
            Assert.NotNull(reply.SelectSingleNode("CurrentTime"))
        End Using
    End Sub

    <Fact>
    Public Sub OrderListShowsEveryonesTicketsWhenSetToAll()
        Using brain As New RunningBrain(), bridge As New RunningBridge(brain.Address, New Dictionary(Of String, String) From {{"EnableAllTicketsInOrderList", "True"}})
            Assert.True(bridge.WaitUntilReady())
            ' The order is sent by employee 2 with an empty id; the reply's order attribute gives
            ' the id it was stored under.
            Dim id As String = bridge.Send("<SendOrderRequest device=""PDA1"" emp=""2""><Order flag=""New"" emp=""2"" table=""3"" id="""">" &
                                           "<OrderItem flag=""New"" id=""103"" dn1=""Burger"" qty=""1"" seat=""1"" course=""1"" price=""12.95""/></Order></SendOrderRequest>").GetAttribute("order")
            ' The list is requested as employee 1, so the other employee's order shows up only
            ' when the setting lets the list include every ticket.
            Dim ids = bridge.Send("<OrderListRequest device=""PDA1"" emp=""1""/>").SelectNodes("Order").Cast(Of Xml.XmlElement)().Select(Function(o) o.GetAttribute("id"))
            Assert.Contains(id, ids)
        End Using
    End Sub

End Class
