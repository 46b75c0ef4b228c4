''' <summary>
''' Shared helpers converting text to numbers and flags, mapping empty input to 0 or False.
''' </summary>
Public Class WSConvert
    Public Shared Function ToInt32(ByVal str As String) As Integer
        ' VB's = treats Nothing as "", so Nothing also gives 0.
        If str = "" Then Return 0
        Return Convert.ToInt32(str)
    End Function

    Public Shared Function ToSingle(ByVal str As String) As Single
        If str = "" Then Return 0
        Return Convert.ToSingle(str)
    End Function

    Public Shared Function ToBoolean(ByVal str As String) As Boolean
        ' Only "1" gives True; "true" gives False.
        If str = "1" Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
