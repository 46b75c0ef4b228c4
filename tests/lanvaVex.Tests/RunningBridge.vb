Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Xml

''' <summary>
''' Runs a built program of this repository (lanvaVex.exe, or a stand-in) under Mono, in a folder
''' of its own, and talks to the bridge as a device does: one XML request per TCP connection.
''' </summary>
Public Class RunningProgram
    Implements IDisposable

    ''' <summary>
    ''' Climbs five folders up from the test assembly's base folder; every built folder and the
    ''' Basedata.sql script are found from this root.
    ''' </summary>
    Public Shared ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
    ''' <summary>
    ''' A new temporary folder for each instance, holding a copy of the built program; Dispose
    ''' deletes it.
    ''' </summary>
    Public ReadOnly Folder As String
    Public ReadOnly Process As Process

    ''' <summary>
    ''' The order of steps matters: the built files are copied first, then prepare edits the copy,
    ''' then the program starts, so it reads the edited files and the built output is never touched.
    ''' Derived constructors wait for their port only after this returns.
    ''' </summary>
    Protected Sub New(ByVal builtFolder As String, ByVal exe As String, ByVal args As String, ByVal prepare As Action(Of String))
        ' The GUID in "N" form is 32 hex digits with no dashes, so instances running side by side
        ' never share a folder.
        Folder = Path.Combine(Path.GetTempPath(), "lanvaVexTest-" & Guid.NewGuid().ToString("N"))
        CopyFolder(Path.Combine(RepoRoot, builtFolder), Folder)
        prepare(Folder)
        ' The arguments are appended unquoted after the exe name; with empty args the command line
        ' just ends in a space.
        Dim info As New ProcessStartInfo("mono", exe & " " & args)
        info.WorkingDirectory = Folder
        info.UseShellExecute = False
        ' MONO_IOMAP=all lets Mono resolve file paths without regard to case or backslashes.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Process = Process.Start(info)
    End Sub

    ''' <summary>
    ''' Copies only the files directly inside source, not its subfolders; the destination is always
    ''' a new folder, so File.Copy never meets an existing file.
    ''' </summary>
    Private Shared Sub CopyFolder(ByVal source As String, ByVal destination As String)
        Directory.CreateDirectory(destination)
        For Each f As String In Directory.GetFiles(source)
            File.Copy(f, Path.Combine(destination, Path.GetFileName(f)))
        Next
    End Sub

    ''' <summary>
    ''' Binding to port 0 makes the OS pick an unused port; the listener is stopped at once, so the
    ''' port is only known to be free at that moment.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>
    ''' Waits until something listens on the port, without connecting: the bridge takes every
    ''' connection for a request.
    ''' </summary>
    Public Shared Sub WaitForPort(ByVal port As Integer, Optional ByVal seconds As Integer = 60)
        ' Reads the system's list of listening TCP endpoints and matches on the port alone,
        ' whatever address the listener is bound to.
        If Not WaitFor(Function() Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpListeners().Any(Function(ep) ep.Port = port), seconds) Then
            Throw New TimeoutException("Nothing listens on port " & port)
        End If
    End Sub

    ''' <summary>
    ''' Checks the condition before the first sleep, so a condition that is already true returns at
    ''' once. Otherwise it polls every 250 ms until the deadline on the local clock: with seconds =
    ''' 10 that is about 40 checks. An exception thrown by the condition is not caught here.
    ''' </summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition()
            If Now > until Then Return False
            Thread.Sleep(250)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Kills the process only if it still runs, then waits up to 10 s. An InvalidOperationException
    ''' from the process is swallowed, and so is an IOException while deleting the folder, so
    ''' cleanup never fails a test.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Try
            If Not Process.HasExited Then Process.Kill()
            Process.WaitForExit(10000)
        Catch ex As InvalidOperationException
        End Try
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>
''' The Brain stand-in, on a port of its own.
''' </summary>
Public Class RunningBrain
    Inherits RunningProgram

    Public ReadOnly Address As String

    Public Sub New()
        ' Chains through a private constructor so the one port from FreePort is used both in the
        ' start argument and in Address.
        Me.New(FreePort())
    End Sub

    Private Sub New(ByVal port As Integer)
        MyBase.New(Path.Combine("stubs", "Brain", "bin", "Debug", "net48"), "Brain.exe", "http://127.0.0.1:" & port & "/VirtualClient", Sub(f)
                                                                                                                                       End Sub)
        Address = "http://127.0.0.1:" & port & "/VirtualClient"
        WaitForPort(port)
    End Sub

    ''' <summary>
    ''' What the stand-in printed on that printer so far.
    ''' </summary>
    Public Function Printed(ByVal printer As Integer) As String
        Dim f As String = Path.Combine(Folder, "printers", "printer" & printer & ".txt")
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function
End Class

''' <summary>
''' lanvaVex.exe with its own bridge port, service address, appSettings and a new Basedata.
''' </summary>
Public Class RunningBridge
    Inherits RunningProgram

    Public ReadOnly Port As Integer

    Public Sub New(ByVal brainAddress As String, Optional ByVal settings As IDictionary(Of String, String) = Nothing, Optional ByVal basedataSql As String = "")
        Me.New(FreePort(), brainAddress, settings, basedataSql)
    End Sub

    Private Sub New(ByVal port As Integer, ByVal brainAddress As String, ByVal settings As IDictionary(Of String, String), ByVal basedataSql As String)
        ' The lambda captures the constructor's arguments and runs between the copy and the start,
        ' so lanvaVex.exe reads the edited config and the new database from its first moment.
        MyBase.New(Path.Combine("lanvaVex", "bin", "Debug", "net48"), "lanvaVex.exe", "", Sub(f) Prepare(f, port, brainAddress, settings, basedataSql))
        Me.Port = port
        WaitForPort(port)
    End Sub

    Private Shared Sub Prepare(ByVal folder As String, ByVal port As Integer, ByVal brainAddress As String, ByVal settings As IDictionary(Of String, String), ByVal basedataSql As String)
        Dim config As String = Path.Combine(folder, "lanvaVex.exe.config")
        Dim doc As New XmlDocument
        doc.Load(config)
        ' BridgePort is entered first and settings are merged after it, so a "BridgePort" key in
        ' settings wins over the free port.
        Dim all As New Dictionary(Of String, String)
        all("BridgePort") = port.ToString
        If settings IsNot Nothing Then
            For Each kv In settings
                all(kv.Key) = kv.Value
            Next
        End If
        Dim appSettings As XmlNode = doc.SelectSingleNode("//appSettings")
        For Each kv In all
            ' Each key is placed into the XPath inside single quotes; an existing add element
            ' keeps its place and gets the new value, and a missing key is appended at the end.
            Dim add As XmlElement = CType(appSettings.SelectSingleNode("add[@key='" & kv.Key & "']"), XmlElement)
            If add Is Nothing Then
                add = doc.CreateElement("add")
                add.SetAttribute("key", kv.Key)
                appSettings.AppendChild(add)
            End If
            add.SetAttribute("value", kv.Value)
        Next
        CType(doc.SelectSingleNode("//client/endpoint"), XmlElement).SetAttribute("address", brainAddress)
        doc.Save(config)

        Directory.CreateDirectory(Path.Combine(folder, "BaseData"))
        ' The repository's Basedata.sql runs first and basedataSql is appended straight after it,
        ' so test SQL runs once the schema and data exist. For example, an UPDATE of SchemaNumber
        ' to 1 is in place before the program starts.
        Sqlite(Path.Combine(folder, "BaseData", "Basedata.mdb"), File.ReadAllText(Path.Combine(RepoRoot, "lanvaVex", "BaseData", "Basedata.sql")) & basedataSql)
    End Sub

    ''' <summary>
    ''' Runs SQL on an SQLite database with the sqlite3 command and gives what it printed.
    ''' </summary>
    Public Shared Function Sqlite(ByVal database As String, ByVal sql As String) As String
        ' The database path is quoted, and the SQL goes in through standard input; closing that
        ' input ends the sqlite3 session.
        Dim info As New ProcessStartInfo("sqlite3", """" & database & """")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        Using p As Process = Process.Start(info)
            p.StandardInput.Write(sql)
            p.StandardInput.Close()
            ' Output is read to the end before WaitForExit, so a full output pipe cannot stall
            ' sqlite3. Standard error is not redirected, so errors are left out of the result.
            ' Trim drops the trailing newline, so a one-value SELECT gives for example "312".
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>
    ''' Works on the running instance's own copy of Basedata.mdb, which the program may change at
    ''' the same time.
    ''' </summary>
    Public Function Basedata(ByVal sql As String) As String
        Return Sqlite(Path.Combine(Folder, "BaseData", "Basedata.mdb"), sql)
    End Function

    ''' <summary>
    ''' Sends one request as a device does and gives the reply's root element.
    ''' </summary>
    Public Function Send(ByVal xml As String) As XmlElement
        Dim doc As New XmlDocument
        ' LoadXml throws XmlException when the reply is empty or not well-formed.
        doc.LoadXml(SendText(xml))
        Return doc.DocumentElement
    End Function

    Public Function SendText(ByVal xml As String) As String
        ' One connection per request, as the bridge expects. Shutting down the send side marks the
        ' end of the request, and the reply is read until the bridge closes the connection. The 60
        ' s timeout applies only to reads, not to Connect.
        Using c As New TcpClient()
            c.Connect(IPAddress.Loopback, Port)
            c.ReceiveTimeout = 60000
            Dim s As NetworkStream = c.GetStream()
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(xml)
            s.Write(bytes, 0, bytes.Length)
            c.Client.Shutdown(SocketShutdown.Send)
            Using r As New StreamReader(s, Encoding.UTF8)
                Return r.ReadToEnd()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Waits until the bridge has found the Brain: until then every request is answered
    ''' "Cannot connect to".
    ''' </summary>
    Public Function WaitUntilReady(Optional ByVal seconds As Integer = 60) As Boolean
        ' Each poll opens a new connection and sends a real request, as device "READY"; it is done
        ' once the reply's success attribute is "Yes".
        Return WaitFor(Function() Send("<TimeSyncRequest device=""READY""/>").GetAttribute("success") = "Yes", seconds)
    End Function

    Public Function Log(ByVal name As String) As String
        ' Log files live under BridgeLog in the copied folder; "" when the program has not written
        ' that log yet.
        Dim f As String = Path.Combine(Folder, "BridgeLog", name)
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function
End Class
