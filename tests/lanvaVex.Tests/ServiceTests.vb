''' <summary>
''' The Brain stand-in and the program together, as the README starts them.
''' </summary>
Public Class ServiceTests

    <Fact>
    Public Sub TimeSyncSucceedsOnceTheBrainAnswers()
        Using brain As New RunningBrain(), bridge As New RunningBridge(brain.Address)
            Assert.True(bridge.WaitUntilReady())
            Dim reply = bridge.Send("<TimeSyncRequest device=""PDA1""/>")
            Assert.Equal("TimeSyncResult", reply.Name)
            Assert.NotNull(reply.SelectSingleNode("CurrentTime"))
        End Using
    End Sub

End Class
