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
        ' A window that was just mapped takes a moment before it handles input.
        Threading.Thread.Sleep(1000)
        Dim size As String() = Xdotool("getwindowgeometry --shell " & window).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim width As Integer = CInt(size.First(Function(l) l.StartsWith("WIDTH=")).Substring(6))
        Dim height As Integer = CInt(size.First(Function(l) l.StartsWith("HEIGHT=")).Substring(7))
        Xdotool("mousemove --window " & window & " " & (x * width \ designWidth) & " " & (y * height \ designHeight) & " click 1")
    End Sub

End Module
