''' <summary>
''' Looks at and clicks the program's windows on the test's X display, with xdotool.
''' </summary>
Public Module Screen

    Public Function Xdotool(ByVal args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>
    ''' The visible window of the program whose title is exactly title, or "" when none.
    ''' </summary>
    Public Function FindWindow(ByVal program As RunningProgram, ByVal title As String) As String
        Dim ids As String = Xdotool("search --onlyvisible --pid " & program.Process.Id & " --name ""^" & title & "$""")
        Return ids.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
    End Function

    Public Function WaitForWindow(ByVal program As RunningProgram, ByVal title As String, ByVal seconds As Integer) As String
        Dim id As String = ""
        RunningProgram.WaitFor(Function()
                                   id = FindWindow(program, title)
                                   Return id <> ""
                               End Function, seconds)
        Return id
    End Function

    ''' <summary>
    ''' Clicks the window at x, y of the form as designed, whose client size is designWidth by
    ''' designHeight; Mono scales forms to its font, so the point is scaled to the window's size.
    ''' </summary>
    Public Sub Click(ByVal window As String, ByVal x As Integer, ByVal y As Integer, ByVal designWidth As Integer, ByVal designHeight As Integer)
        Dim size As Size = SizeOf(window)
        ClickAt(window, x * size.Width \ designWidth, y * size.Height \ designHeight)
    End Sub

    Public Function SizeOf(ByVal window As String) As Size
        Dim lines As String() = Xdotool("getwindowgeometry --shell " & window).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return New Size(CInt(lines.First(Function(l) l.StartsWith("WIDTH=")).Substring(6)), CInt(lines.First(Function(l) l.StartsWith("HEIGHT=")).Substring(7)))
    End Function

    ''' <summary>
    ''' Clicks the window at x, y pixels, pressing and releasing as a hand does.
    ''' </summary>
    Public Sub ClickAt(ByVal window As String, ByVal x As Integer, ByVal y As Integer)
        ' A window that was just mapped takes a moment before it handles input.
        Threading.Thread.Sleep(1000)
        Xdotool("mousemove --window " & window & " " & x & " " & y & " sleep 0.3 mousedown 1 sleep 0.2 mouseup 1")
        Threading.Thread.Sleep(500)
    End Sub

    ''' <summary>
    ''' Whether the window shows black within the rectangle of the form as designed (a check
    ''' mark in a check box, say), looking at a screenshot of it.
    ''' </summary>
    Public Function ShowsBlack(ByVal window As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal designWidth As Integer, ByVal designHeight As Integer) As Boolean
        Dim shot As String = IO.Path.GetTempFileName() & ".png"
        Process.Start("import", "-window " & window & " " & shot).WaitForExit()
        Try
            Using bmp As New Bitmap(shot)
                For px As Integer = x * bmp.Width \ designWidth To (x + w) * bmp.Width \ designWidth
                    For py As Integer = y * bmp.Height \ designHeight To (y + h) * bmp.Height \ designHeight
                        Dim c As Color = bmp.GetPixel(px, py)
                        If c.R = 0 AndAlso c.G = 0 AndAlso c.B = 0 Then Return True
                    Next
                Next
            End Using
            Return False
        Finally
            IO.File.Delete(shot)
        End Try
    End Function

    ''' <summary>
    ''' Chooses a menu item of the main window: File, then Configuration or Exit; or About.
    ''' </summary>
    Public Sub ChooseMenu(ByVal program As RunningProgram, ByVal item As String)
        Dim main As String = WaitForWindow(program, "Bridge for Dalbelio", 30)
        Select Case item
            Case "About"
                ClickAt(main, 85, 12)
            Case "Configuration"
                ClickAt(main, 15, 12)
                ClickAt(main, 95, 40)
            Case "Exit"
                ClickAt(main, 15, 12)
                ClickAt(main, 62, 62)
        End Select
    End Sub

End Module
