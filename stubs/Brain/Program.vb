' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' Starts the service: reads BrainData.xml, hosts BrainService over BasicHttpBinding at the
' address given as the first argument (else the BrainAddress appSetting, else the default) and
' runs until the process is killed.
Imports System.Configuration
Imports System.IO
Imports System.ServiceModel
Imports System.Threading

Public Module Program
    Public Const DefaultAddress As String = "http://127.0.0.1:8733/VirtualClient"
    Private Const MaxMessage As Integer = 10 * 1024 * 1024

    Public Function Main(ByVal args() As String) As Integer
        Dim address As String = If(args.Length > 0, args(0), Setting("BrainAddress", DefaultAddress))
        Dim dataPath As String = BesideExe(Setting("DataFile", "BrainData.xml"))
        Dim printerFolder As String = BesideExe(Setting("PrinterFolder", "printers"))

        Dim data As BrainData
        Try
            data = BrainData.Load(dataPath)
        Catch ex As Exception
            Console.Error.WriteLine("Brain: can't read " & dataPath & ": " & ex.Message)
            Return 1
        End Try

        Dim binding As New BasicHttpBinding()
        binding.MaxReceivedMessageSize = MaxMessage
        binding.MaxBufferSize = MaxMessage
        binding.ReaderQuotas.MaxArrayLength = MaxMessage
        binding.ReaderQuotas.MaxStringContentLength = MaxMessage
        binding.ReaderQuotas.MaxBytesPerRead = MaxMessage
        binding.ReaderQuotas.MaxNameTableCharCount = MaxMessage
        binding.ReaderQuotas.MaxDepth = 128

        Dim service As New BrainService(data, New Printers(printerFolder))
        Dim host As New ServiceHost(service, New Uri(address))
        host.AddServiceEndpoint(GetType(IBrain), binding, "")
        Try
            host.Open()
        Catch ex As Exception
            Console.Error.WriteLine("Brain: can't listen on " & address & ": " & ex.Message)
            Return 1
        End Try

        Console.WriteLine("Brain (stand-in service) listening on " & address & " (schema " & data.Schema & ", " &
                          data.Users.Count & " users, " & data.Tables.Count & " tables, " & data.MenuItems.Count &
                          " menu items; printers in " & printerFolder & ")")
        Console.Out.Flush()

        ' No reading of stdin: started in the background it has none. It runs until killed.
        Dim forever As New ManualResetEvent(False)
        forever.WaitOne()
        Return 0
    End Function

    Private Function Setting(ByVal key As String, ByVal fallback As String) As String
        Dim value As String = ConfigurationManager.AppSettings(key)
        If String.IsNullOrEmpty(value) Then Return fallback
        Return value
    End Function

    Private Function BesideExe(ByVal path As String) As String
        If IO.Path.IsPathRooted(path) Then Return path
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path)
    End Function
End Module
