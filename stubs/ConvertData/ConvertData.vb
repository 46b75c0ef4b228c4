' Stand-in for ConvertData.exe, the POS program that rebuilds Basedata from the Dalbelio service.
' It asks the service for its schema through the bridge's own endpoint (lanvaVex.exe.config beside
' it) and writes it to C_Config's SchemaNumber in BaseData/Basedata.mdb, through the Jet stand-in.
Imports System.IO
Imports System.Reflection
Imports System.ServiceModel
Imports lanvaVex
Imports lanvaVex.VC

Module ConvertData

    ' The bridge starts it as "<folder>\ConvertData.exe"; under Mono the folder is what stands
    ' before the last slash or backslash, and the bridge's assemblies are loaded from there.
    Private ReadOnly folder As String = Path.GetDirectoryName(Assembly.GetEntryAssembly().Location.Replace("\"c, "/"c))

    Function Main(ByVal args() As String) As Integer
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf Resolve
        Return Convert()
    End Function

    Private Function Resolve(ByVal sender As Object, ByVal e As ResolveEventArgs) As Assembly
        For Each ext As String In {".dll", ".exe"}
            Dim f As String = Path.Combine(folder, New AssemblyName(e.Name).Name & ext)
            If File.Exists(f) Then Return Assembly.LoadFrom(f)
        Next
        Return Nothing
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Function Convert() As Integer
        Try
            ConfigSettings.ConfigFileReadSetting("address", Path.Combine(folder, "lanvaVex.exe.config"))
            Dim binding As New BasicHttpBinding()
            binding.MaxReceivedMessageSize = 10485760
            Dim client As New VirtualClientClient(binding, New EndpointAddress(ConfigSettings.mSettings.DalbelioVirtualClientPath))
            Dim iSchema As Integer = client.GetSchema(New GetSchemaRequest).GetSchemaResult

            Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(folder, "BaseData", "Basedata.mdb"))
                con.Open()
                Using cmd As New OleDbCommand("Update C_Config Set ConfigValue=? Where ConfigID='SchemaNumber'", con)
                    cmd.Parameters.AddWithValue("?", iSchema.ToString)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Console.WriteLine("SchemaNumber " & iSchema)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
