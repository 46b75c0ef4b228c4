''' <summary>
''' Holds one payment definition as plain get/set properties: string IDs, a display name and value,
''' and integer type and subtype IDs. Nothing is validated or converted, and each setter stores its
''' argument as given, with a fallback of "" or -1 in its Catch branch.
''' </summary>
Public Class Paydefs

    ''' <summary>
    ''' String fields stay Nothing until set, because the empty constructor assigns nothing, so
    ''' unset getters return Nothing rather than "".
    ''' </summary>
    Private mPayDefID As String
    Private mSequenceNo As String
    Private mDisplayName As String
    ''' <summary>
    ''' The integer IDs read 0 until set; -1 can only come from the setters' Catch branches.
    ''' </summary>
    Private mPaymentTypeID As Int32
    Private mPaymentSubTypeID As Int32
    Private mPayValue As String

#Region "Base IDispatch Functions"
    ''' <summary>
    ''' Every field keeps its type default.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property PayDefID() As String
        Get
            PayDefID = mPayDefID
        End Get
        Set(ByVal inPayDefID As String)
            ' Stores the value unchanged, Nothing included.
            Try
                mPayDefID = inPayDefID
            Catch e As Exception
                mPayDefID = ""
            End Try
        End Set
    End Property


    Public Property SequenceNo() As String
        Get
            SequenceNo = mSequenceNo
        End Get
        Set(ByVal inSequenceNo As String)
            Try
                mSequenceNo = inSequenceNo
            Catch e As Exception
                mSequenceNo = ""
            End Try
        End Set
    End Property


    Public Property DisplayName() As String
        Get
            DisplayName = mDisplayName
        End Get
        Set(ByVal inDisplayName As String)
            Try
                mDisplayName = inDisplayName
            Catch e As Exception
                mDisplayName = ""
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The value is kept as text and not parsed here; a value such as "12.50" stays a string until
    ''' a caller converts it.
    ''' </summary>
    Public Property PayValue() As String
        Get
            PayValue = mPayValue
        End Get
        Set(ByVal inPayValue As String)
            Try
                mPayValue = inPayValue
            Catch e As Exception
                mPayValue = ""
            End Try
        End Set
    End Property


    Public Property PaymentTypeID() As Int32
        Get
            PaymentTypeID = mPaymentTypeID
        End Get
        Set(ByVal inPaymentTypeID As Int32)
            Try
                mPaymentTypeID = inPaymentTypeID
            Catch e As Exception
                mPaymentTypeID = -1
            End Try
        End Set
    End Property

    Public Property PaymentSubTypeID() As Int32
        Get
            PaymentSubTypeID = mPaymentSubTypeID
        End Get
        Set(ByVal inPaymentSubTypeID As Int32)
            Try
                mPaymentSubTypeID = inPaymentSubTypeID
            Catch e As Exception
                mPaymentSubTypeID = -1
            End Try
        End Set
    End Property

#End Region

End Class
