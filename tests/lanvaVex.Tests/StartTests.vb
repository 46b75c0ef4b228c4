''' <summary>
''' The program's start, as a user starts it and a device reaches it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub WithoutTheBrainTheBridgeAnswersCannotConnectAndOffersRetryOrQuit()
        Using bridge As New RunningBridge("http://127.0.0.1:" & RunningProgram.FreePort() & "/VirtualClient")
            Assert.NotEqual("", Screen.WaitForWindow(bridge, "Bridge for Dalbelio", 30))

            Dim reply = bridge.Send("<TimeSyncRequest device=""PDA1""/>")
            Assert.Equal("TimeSyncResult", reply.Name)
            Assert.Equal("PDA1", reply.GetAttribute("device"))
            Assert.Equal("No", reply.GetAttribute("success"))
            Assert.Contains("Cannot connect to", reply.GetAttribute("message"))

            ' ConvertTimer1 ticks each second; on the eleventh FrmWait asks. Retry counts again.
            Dim wait As String = Screen.WaitForWindow(bridge, "Error ", 60)
            Assert.NotEqual("", wait)
            Screen.Click(wait, 72 + 37, 71 + 11, 349, 121)
            Assert.True(RunningProgram.WaitFor(Function() Screen.FindWindow(bridge, "Error ") = "", 10))
            Assert.False(bridge.Process.HasExited)
            wait = Screen.WaitForWindow(bridge, "Error ", 60)
            Assert.NotEqual("", wait)
            Screen.Click(wait, 182 + 37, 71 + 11, 349, 121)
            Assert.True(bridge.Process.WaitForExit(30000))
        End Using
    End Sub

End Class
