' Stand-in for the wsBridge ActiveX control and its Windows Forms wrapper (aximp's AxWSBRIDGELib),
' which Mono can't host. It does the control's work itself on 127.0.0.1, at the port that the
' appSetting "BridgePort" names (8810 when absent): Start listens; each device connection gets an
' index; a request is the text a device sends until it closes its sending side; DataArrival is
' raised for it on the UI thread; ReplyData writes the reply to
' that connection and closes it.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace AxWSBRIDGELib

    Public Class _IwsBridgeCtlEvents_DataArrivalEvent
        Public index As Short
        Public lengthTotal As Integer
        Public data As String

        Public Sub New(ByVal index As Short, ByVal lengthTotal As Integer, ByVal data As String)
            Me.index = index
            Me.lengthTotal = lengthTotal
            Me.data = data
        End Sub
    End Class

    Public Delegate Sub _IwsBridgeCtlEvents_DataArrivalEventHandler(ByVal sender As Object, ByVal e As _IwsBridgeCtlEvents_DataArrivalEvent)

    ''' <summary>
    ''' The control itself: a TCP listener that fills the interop assembly's interfaces.
    ''' </summary>
    Public Class wsBridgeListener
        Implements WSBRIDGELib.IwsBridgeCtl, WSBRIDGELib._IwsBridgeCtlEvents_Event

        Public Event DataArrival As WSBRIDGELib._IwsBridgeCtlEvents_DataArrivalEventHandler Implements WSBRIDGELib._IwsBridgeCtlEvents_Event.DataArrival

        Private ReadOnly m_port As Integer
        Private m_listener As TcpListener
        Private ReadOnly m_clients As New Dictionary(Of Short, TcpClient)
        Private m_nextIndex As Short = 0

        Public Sub New(ByVal port As Integer)
            m_port = port
        End Sub

        Public ReadOnly Property Port() As Integer
            Get
                Return m_port
            End Get
        End Property

        Public Function Start() As Short Implements WSBRIDGELib.IwsBridgeCtl.Start
            If m_listener IsNot Nothing Then Return 0
            m_listener = New TcpListener(IPAddress.Loopback, m_port)
            m_listener.Start()
            Dim t As New Thread(AddressOf AcceptLoop)
            t.IsBackground = True
            t.Start(m_listener)
            Return 0
        End Function

        Public Sub [Stop]() Implements WSBRIDGELib.IwsBridgeCtl.Stop
            If m_listener Is Nothing Then Return
            m_listener.Stop()
            m_listener = Nothing
            SyncLock m_clients
                For Each c As TcpClient In m_clients.Values
                    c.Close()
                Next
                m_clients.Clear()
            End SyncLock
        End Sub

        Public Function ReplyData(ByVal index As Short, ByVal data As String) As Short Implements WSBRIDGELib.IwsBridgeCtl.ReplyData
            Dim client As TcpClient = Nothing
            SyncLock m_clients
                If Not m_clients.TryGetValue(index, client) Then Return -1
                m_clients.Remove(index)
            End SyncLock
            Try
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(data, ""))
                client.GetStream().Write(bytes, 0, bytes.Length)
                Return 0
            Catch ex As Exception
                Return -1
            Finally
                client.Close()
            End Try
        End Function

        Private Sub AcceptLoop(ByVal state As Object)
            Dim listener As TcpListener = CType(state, TcpListener)
            Try
                Do
                    Dim client As TcpClient = listener.AcceptTcpClient()
                    Dim index As Short
                    SyncLock m_clients
                        m_nextIndex = CShort((m_nextIndex + 1) Mod Short.MaxValue)
                        index = m_nextIndex
                        m_clients(index) = client
                    End SyncLock
                    Dim t As New Thread(Sub() ReadRequest(index, client))
                    t.IsBackground = True
                    t.Start()
                Loop
            Catch ex As SocketException
                ' The listener was stopped.
            Catch ex As ObjectDisposedException
            End Try
        End Sub

        Private Sub ReadRequest(ByVal index As Short, ByVal client As TcpClient)
            Dim received As New IO.MemoryStream
            Try
                Dim buffer(8191) As Byte
                Dim stream As NetworkStream = client.GetStream()
                Dim n As Integer = stream.Read(buffer, 0, buffer.Length)
                While n > 0
                    received.Write(buffer, 0, n)
                    n = stream.Read(buffer, 0, buffer.Length)
                End While
            Catch ex As Exception
                SyncLock m_clients
                    m_clients.Remove(index)
                End SyncLock
                client.Close()
                Return
            End Try
            Dim text As String = Encoding.UTF8.GetString(received.ToArray())
            RaiseEvent DataArrival(index, text.Length, text)
        End Sub
    End Class

    ''' <summary>
    ''' The Windows Forms wrapper that FrmMain holds: it hosts the listener and raises its
    ''' arrivals on the UI thread.
    ''' </summary>
    Public Class AxwsBridgeCtl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event DataArrival As _IwsBridgeCtlEvents_DataArrivalEventHandler

        Private m_ocxState As System.Windows.Forms.AxHost.State
        Private m_bridge As wsBridgeListener

        ''' <summary>
        ''' Under Mono, the service calls that the program makes on the UI thread finish their
        ''' HTTP reads on the thread's synchronization context, which the waiting call holds: the
        ''' UI thread runs without one, as the ActiveX host does, and arrivals come through Invoke.
        ''' </summary>
        Public Sub New()
            ' The control has no face: like the ActiveX control, it is invisible at run time.
            Visible = False
            System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
            SynchronizationContext.SetSynchronizationContext(Nothing)
        End Sub

        Public Property OcxState() As System.Windows.Forms.AxHost.State
            Get
                Return m_ocxState
            End Get
            Set(ByVal value As System.Windows.Forms.AxHost.State)
                m_ocxState = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Dim port As Integer
            If Not Integer.TryParse(System.Configuration.ConfigurationManager.AppSettings("BridgePort"), port) Then port = 8810
            m_bridge = New wsBridgeListener(port)
            AddHandler m_bridge.DataArrival, AddressOf OnBridgeDataArrival
        End Sub

        Public Function Start() As Short
            If Not IsHandleCreated Then CreateHandle()
            Return m_bridge.Start()
        End Function

        Public Sub [Stop]()
            m_bridge.Stop()
        End Sub

        Public Function ReplyData(ByVal index As Short, ByVal data As String) As Short
            Return m_bridge.ReplyData(index, data)
        End Function

        Private Sub OnBridgeDataArrival(ByVal index As Short, ByVal lengthTotal As Integer, ByVal data As String)
            BeginInvoke(New Action(Sub() RaiseEvent DataArrival(Me, New _IwsBridgeCtlEvents_DataArrivalEvent(index, lengthTotal, data))))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso m_bridge IsNot Nothing Then m_bridge.Stop()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
