Imports System.IO

''' <summary>
''' The window's own jobs, done as a user does them: menu clicks on the running program under
''' Xvfb, and its timers with short intervals set in its config.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' Reads the arguments as key, value pairs: Settings("A", "1", "B", "2") gives {A: "1", B:
    ''' "2"}. A repeated key keeps its last value, and an odd count fails on the missing value.
    ''' </summary>
    Private Shared Function Settings(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    ''' <summary>
    ''' Reads the config from disk, so it shows what the program itself saved; a key with no add
    ''' element gives Nothing, and GetAttribute then throws.
    ''' </summary>
    Private Shared Function ConfigValue(ByVal bridge As RunningBridge, ByVal key As String) As String
        Dim doc As New Xml.XmlDocument
        doc.Load(Path.Combine(bridge.Folder, "lanvaVex.exe.config"))
        Return CType(doc.SelectSingleNode("//appSettings/add[@key='" & key & "']"), Xml.XmlElement).GetAttribute("value")
    End Function

    ''' <summary>
    ''' FrmSettings, titled "Settings" like the menu strip: the taller of the two.
    ''' </summary>
    Private Shared Function SettingsDialog(ByVal bridge As RunningBridge) As String
        Dim found As String = Nothing
        RunningProgram.WaitFor(Function()
                                   ' Two visible windows are titled "Settings"; only the dialog is
                                   ' more than 100 pixels tall, so the height check picks it.
                                   found = Screen.Xdotool("search --onlyvisible --pid " & bridge.Process.Id & " --name ""^Settings$""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
                                       FirstOrDefault(Function(w) Screen.SizeOf(w).Height > 100)
                                   Return found IsNot Nothing
                               End Function, 30)
        ' Gives "" when no dialog appeared within 30 s.
        Return If(found, "")
    End Function

    ''' <summary>
    ''' Clicks the settings check box at design y until it shows as wanted: under Mono a click on a
    ''' check box of a dialog is now and then lost.
    ''' </summary>
    Private Shared Sub SetCheckBox(ByVal dialog As String, ByVal y As Integer, ByVal wanted As Boolean)
        ' Checks before each click, so a box already in the wanted state is never clicked; after
        ' at most four clicks the final assert fails the test if the box is still wrong.
        For i As Integer = 1 To 4
            ' The box is the 12 by 13 area at design x 15, and the click lands at x 25, 7 pixels
            ' below its top, on the 454 by 251 form.
            If Screen.ShowsBlack(dialog, 15, y, 12, 13, 454, 251) = wanted Then Return
            Screen.Click(dialog, 25, y + 7, 454, 251)
        Next
        Assert.Equal(wanted, Screen.ShowsBlack(dialog, 15, y, 12, 13, 454, 251))
    End Sub

    <Fact>
    Public Sub ConfigurationOkWritesAndAppliesTheSettingsAndCancelChangesNothing()
        Using brain As New RunningBrain(), bridge As New RunningBridge(brain.Address)
            Assert.True(bridge.WaitUntilReady())
            Screen.ChooseMenu(bridge, "Configuration")
            Dim dialog As String = SettingsDialog(bridge)
            Assert.NotEqual("", dialog)
            SetCheckBox(dialog, 150, True)            ' Enable Log
            SetCheckBox(dialog, 173, True)            ' Enable Hold
            Screen.Click(dialog, 210, 225, 454, 251)  ' OK
            ' Polls for up to 10 s because the config is written after the click is handled.
            Assert.True(RunningProgram.WaitFor(Function() ConfigValue(bridge, "EnableLog") = "True", 10), "OK wrote the settings")
            Assert.Equal("True", ConfigValue(bridge, "EnableHold"))
            ' OK leaves CallConvertDataTimer at 00:05:00, since the dialog did not change it.
            Assert.Equal("00:05:00", ConfigValue(bridge, "CallConvertDataTimer"))
            ' The program logs from then on.
            bridge.Send("<TimeSyncRequest device=""AFTEROK""/>")
            ' The device name shows up in the message log only because the Enable Log that OK
            ' saved has taken effect.
            Assert.Contains("AFTEROK", bridge.Log("BridgeMessage.log"))

            Screen.ChooseMenu(bridge, "Configuration")
            dialog = SettingsDialog(bridge)
            SetCheckBox(dialog, 150, False)           ' Enable Log off
            Screen.Click(dialog, 60, 224, 454, 251)   ' Cancel
            ' While the dialog still shows, each call returns at once; once it is gone, each call
            ' waits its own 30 s before giving "", so this check passes only after that wait.
            Assert.True(RunningProgram.WaitFor(Function() SettingsDialog(bridge) = "", 10), "Cancel closed the dialog")
            ' Cancel saved nothing, and logging keeps going.
            Assert.Equal("True", ConfigValue(bridge, "EnableLog"))
            bridge.Send("<TimeSyncRequest device=""AFTERCANCEL""/>")
            Assert.Contains("AFTERCANCEL", bridge.Log("BridgeMessage.log"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndExitAsksFirst()
        Using brain As New RunningBrain(), bridge As New RunningBridge(brain.Address)
            Assert.True(bridge.WaitUntilReady())
            Screen.ChooseMenu(bridge, "About")
            Assert.NotEqual("", Screen.WaitForWindow(bridge, "About", 30))
            ' The message box's OK button is found as a window titled "OK" and clicked near its
            ' corner.
            Screen.ClickAt(Screen.WaitForWindow(bridge, "OK", 10), 10, 10)
            Assert.True(RunningProgram.WaitFor(Function() Screen.FindWindow(bridge, "About") = "", 10))

            Screen.ChooseMenu(bridge, "Exit")
            Screen.ClickAt(Screen.WaitForWindow(bridge, "No", 30), 10, 10)
            ' After No, the process must still be running 3 s later.
            Assert.False(bridge.Process.WaitForExit(3000))
            Assert.Equal("Yes", bridge.Send("<TimeSyncRequest device=""PDA1""/>").GetAttribute("success"))

            Screen.ChooseMenu(bridge, "Exit")
            Screen.ClickAt(Screen.WaitForWindow(bridge, "Yes", 30), 10, 10)
            Assert.True(bridge.Process.WaitForExit(30000))
        End Using
    End Sub

    <Fact>
    Public Sub SchemaCheckRunsTheConverterWhenTheSchemasDiffer()
        Using brain As New RunningBrain(),
              bridge As New RunningBridge(brain.Address, Nothing, "UPDATE C_Config SET ConfigValue='1' WHERE ConfigID='SchemaNumber';")
            Assert.True(bridge.WaitUntilReady())
            ' SchemaNumber was set to 1 before start; the schema check at start runs the
            ' converter, which raises it to 312.
            Assert.True(RunningProgram.WaitFor(Function() bridge.Basedata("SELECT ConfigValue FROM C_Config WHERE ConfigID='SchemaNumber'") = "312", 30))
            ' Compacting began with its backup copy.
            Assert.True(File.Exists(Path.Combine(bridge.Folder, "BaseData", "Basedata.mdb.ARCHIVED ")))
        End Using
    End Sub

    <Fact>
    Public Sub ForcedCheckLogsAMissingConverter()
        ' CheckTimer checks at ForceConvertatTime, to the minute.
        If Now.Second > 45 Then Threading.Thread.Sleep((61 - Now.Second) * 1000)
        ' The sleep before this keeps at least 15 s of the minute left, so ForceConvertatTime, set
        ' to the current minute, still holds when the check runs. For example, at :50 it sleeps 11
        ' s and starts at :01 of the next minute.
        Using brain As New RunningBrain(),
              bridge As New RunningBridge(brain.Address, Settings("EnableForceCall", "True", "ForceConvertatTime", Now.ToString("HH:mm")),
                                          "UPDATE C_Config SET ConfigValue='1' WHERE ConfigID='SchemaNumber';")
            ' The converter is deleted after the program has started but before the forced check
            ' finds it missing.
            File.Delete(Path.Combine(bridge.Folder, "ConvertData.exe"))
            Assert.True(RunningProgram.WaitFor(Function() bridge.Log("BridgeError.log").Contains("ConvertData.exe is not existed"), 30))
            ' No converter ran, so SchemaNumber keeps the value 1 set before start.
            Assert.Equal("1", bridge.Basedata("SELECT ConfigValue FROM C_Config WHERE ConfigID='SchemaNumber'"))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeIntervalTimerShortensTheAutoConvertIntervalInsideItsWindow()
        ' AutoConvertTimer ticks once an hour, but every half second inside the interval window;
        ' a tick lets the next order list run the schema check, unless the decline window holds.
        For Each c In {(InWindow:=True, Declined:=False), (InWindow:=False, Declined:=False), (InWindow:=True, Declined:=True)}
            ' A window from 00:00:00 to 23:59:59 covers the whole day, while 00:00:00 to 00:00:00
            ' leaves nothing in the window. The decline window is set the same way.
            Using brain As New RunningBrain(),
                  bridge As New RunningBridge(brain.Address, Settings("CallConvertDataTimer", "01:00:00", "IntervalInWindow", "500",
                                                                      "IntervalFromTime", "00:00:00", "IntervalToTime", If(c.InWindow, "23:59:59", "00:00:00"),
                                                                      "DeclineConvertFromTime", "00:00:00", "DeclineConvertToTime", If(c.Declined, "23:59:59", "00:00:00")))
                Assert.True(bridge.WaitUntilReady())
                ' SchemaNumber is lowered only after the bridge is ready, so the check at start
                ' has already passed and only a later check can convert.
                bridge.Basedata("UPDATE C_Config SET ConfigValue='1' WHERE ConfigID='SchemaNumber';")
                ' ChangeIntervalTimer ticks every ten seconds.
                Threading.Thread.Sleep(12000)
                ' This order list request is the one that may run the schema check, if a timer
                ' tick has allowed it.
                bridge.Send("<OrderListRequest device=""PDA1"" emp=""2""/>")
                Dim converted = RunningProgram.WaitFor(Function() bridge.Basedata("SELECT ConfigValue FROM C_Config WHERE ConfigID='SchemaNumber'") = "312", 15)
                ' And on two Booleans is a logical and, so only the in-window case without a
                ' decline window expects a conversion.
                Assert.Equal(c.InWindow And Not c.Declined, converted)
            End Using
        Next
    End Sub

End Class
