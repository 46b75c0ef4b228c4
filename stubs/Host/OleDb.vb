' Stand-in for the Jet OLE DB provider (System.Data.OleDb), whose Mono version throws
' NotImplementedException. These classes stand in the global namespace, where Visual Basic finds
' them before the imported System.Data.OleDb, and hand on to SQLite (Mono.Data.Sqlite): the
' "Basedata.mdb" file is an SQLite database. Only the members that lanvaVex calls are here.
Imports System.Data
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Implements IDisposable

    Friend ReadOnly Inner As SqliteConnection
    Private ReadOnly m_path As String

    ''' <summary>
    ''' Takes a Jet connection string and keeps its Data Source; backslashes become '/', since
    ''' MONO_IOMAP does not reach the native SQLite library.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        m_path = DataSourceOf(connectionString)
        Inner = New SqliteConnection("Data Source=" & m_path & ";Version=3")
    End Sub

    Public Shared Function DataSourceOf(ByVal connectionString As String) As String
        For Each part As String In connectionString.Split(";"c)
            Dim i As Integer = part.IndexOf("="c)
            If i > 0 AndAlso part.Substring(0, i).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                Return part.Substring(i + 1).Trim().Replace("\"c, "/"c)
            End If
        Next
        Return ""
    End Function

    Public ReadOnly Property State() As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    ''' <summary>
    ''' Like Jet, opening fails when the database file does not exist.
    ''' </summary>
    Public Sub Open()
        If Not IO.File.Exists(m_path) Then
            Throw New IO.FileNotFoundException("Could not find file '" & m_path & "'.")
        End If
        Inner.Open()
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Class OleDbParameterCollection
    Private ReadOnly m_inner As SqliteParameterCollection

    Friend Sub New(ByVal inner As SqliteParameterCollection)
        m_inner = inner
    End Sub

    ''' <summary>
    ''' Parameters bind by position to the "?" marks, whatever their name.
    ''' </summary>
    Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
        Dim p As New SqliteParameter()
        p.Value = value
        m_inner.Add(p)
        Return p
    End Function

    Public Sub Clear()
        m_inner.Clear()
    End Sub
End Class

Public Class OleDbCommand
    Implements IDisposable

    Private ReadOnly m_inner As SqliteCommand
    Private ReadOnly m_parameters As OleDbParameterCollection

    Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
        m_inner = New SqliteCommand(commandText, connection.Inner)
        m_parameters = New OleDbParameterCollection(m_inner.Parameters)
    End Sub

    Public Property CommandText() As String
        Get
            Return m_inner.CommandText
        End Get
        Set(ByVal value As String)
            m_inner.CommandText = value
        End Set
    End Property

    Public ReadOnly Property Parameters() As OleDbParameterCollection
        Get
            Return m_parameters
        End Get
    End Property

    Public Function ExecuteReader() As OleDbDataReader
        Return New OleDbDataReader(m_inner.ExecuteReader())
    End Function

    Public Function ExecuteNonQuery() As Integer
        Return m_inner.ExecuteNonQuery()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_inner.Dispose()
    End Sub
End Class

Public Class OleDbDataReader
    Private ReadOnly m_inner As SqliteDataReader

    Friend Sub New(ByVal inner As SqliteDataReader)
        m_inner = inner
    End Sub

    Public Function Read() As Boolean
        Return m_inner.Read()
    End Function

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return m_inner.Item(name)
        End Get
    End Property

    Public Sub Close()
        m_inner.Close()
    End Sub
End Class
