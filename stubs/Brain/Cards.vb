' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' Card reading: the inverse of lanvaVex's GetEncryptedCard (FrmMain.RetrieveAndPay.vb). The program sends
'   <encrypted key="BASE64(RSA-PKCS#1 v1.5 (24-byte Triple DES key + 8-byte IV))">BASE64(3DES-CBC(Card XML))</encrypted>
' where the Card XML (namespace http://schemas.datacontract.org/2004/07/Dalbelio) holds CVV,
' CardNumber, ExpMonth, ExpYear (two digits) and AvrZip, encoded with Encoding.Default.
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

Public Class CardData
    Public Number As String
    Public CVV As String
    Public ExpMonth As Integer
    Public ExpYear As Integer
    Public Zip As String

    Public ReadOnly Property Last4() As String
        Get
            If Number.Length <= 4 Then Return Number
            Return Number.Substring(Number.Length - 4)
        End Get
    End Property
End Class

Public Class CardReader
    Private Const CardNamespace As String = "http://schemas.datacontract.org/2004/07/Dalbelio"
    Private ReadOnly Rsa As RSACryptoServiceProvider

    ''' <summary>Makes a new RSA key pair; only its public half ever leaves this class.</summary>
    Public Sub New()
        Rsa = New RSACryptoServiceProvider(1024)
    End Sub

    ''' <summary>The public key as RSAKeyValue XML, what RSACryptoServiceProvider.FromXmlString reads.</summary>
    Public Function PublicKeyXml() As String
        Return Rsa.ToXmlString(False)
    End Function

    ''' <summary>
    ''' Decrypts and checks a card. Returns Nothing with the reason in declineReason when the
    ''' payload can't be read, the number fails its check digit, or the card has expired on asOf.
    ''' </summary>
    Public Function Read(ByVal payload As String, ByVal asOf As Date, ByRef declineReason As String) As CardData
        Dim card As CardData = Decrypt(payload, declineReason)
        If card Is Nothing Then Return Nothing

        If card.Number.Length < 12 OrElse card.Number.Length > 19 OrElse Not card.Number.All(Function(ch) Char.IsDigit(ch)) Then
            declineReason = "Card number is not 12 to 19 digits"
            Return Nothing
        End If
        If Not LuhnValid(card.Number) Then
            declineReason = "Card number fails its check digit"
            Return Nothing
        End If
        If card.ExpMonth < 1 OrElse card.ExpMonth > 12 OrElse card.ExpYear < 1 Then
            declineReason = "Card expiry date is not valid"
            Return Nothing
        End If
        ' A card is good through the last day of its expiry month.
        Dim firstDayAfter As New Date(card.ExpYear, card.ExpMonth, 1)
        firstDayAfter = firstDayAfter.AddMonths(1)
        If asOf.Date >= firstDayAfter Then
            declineReason = "Card expired " & card.ExpMonth.ToString("00") & "/" & card.ExpYear.ToString()
            Return Nothing
        End If
        Return card
    End Function

    Private Function Decrypt(ByVal payload As String, ByRef declineReason As String) As CardData
        Dim cardXml As String
        Try
            Dim envelope As New XmlDocument()
            envelope.LoadXml(payload)
            Dim root As XmlElement = envelope.DocumentElement
            If root.Name <> "encrypted" OrElse root.GetAttribute("key") = "" Then
                declineReason = "Card data is not an encrypted card"
                Return Nothing
            End If
            Dim keyAndIV() As Byte = Rsa.Decrypt(Convert.FromBase64String(root.GetAttribute("key")), False)
            If keyAndIV.Length <> 32 Then
                declineReason = "Card key is not a Triple DES key and IV"
                Return Nothing
            End If
            Dim key(23) As Byte
            Dim iv(7) As Byte
            Array.Copy(keyAndIV, 0, key, 0, 24)
            Array.Copy(keyAndIV, 24, iv, 0, 8)
            Dim cipher() As Byte = Convert.FromBase64String(root.InnerText.Trim())
            Using des As New TripleDESCryptoServiceProvider()
                Using decryptor As ICryptoTransform = des.CreateDecryptor(key, iv)
                    Dim plain() As Byte = decryptor.TransformFinalBlock(cipher, 0, cipher.Length)
                    cardXml = Encoding.Default.GetString(plain)
                End Using
            End Using
        Catch ex As Exception
            declineReason = "Card data can't be read: " & ex.Message
            Return Nothing
        End Try

        Try
            Dim doc As New XmlDocument()
            doc.LoadXml(cardXml)
            Dim ns As New XmlNamespaceManager(doc.NameTable)
            ns.AddNamespace("c", CardNamespace)
            If doc.DocumentElement.LocalName <> "Card" OrElse doc.DocumentElement.NamespaceURI <> CardNamespace Then
                declineReason = "Card data is not a Card"
                Return Nothing
            End If
            Dim card As New CardData()
            card.Number = Field(doc, ns, "CardNumber").Replace(" ", "").Replace("-", "")
            card.CVV = Field(doc, ns, "CVV")
            card.Zip = Field(doc, ns, "AvrZip")
            Dim month As Integer
            Dim year As Integer
            Integer.TryParse(Field(doc, ns, "ExpMonth"), month)
            Integer.TryParse(Field(doc, ns, "ExpYear"), year)
            If year >= 0 AndAlso year < 100 AndAlso Field(doc, ns, "ExpYear").Length <= 2 Then year += 2000
            card.ExpMonth = month
            card.ExpYear = year
            Return card
        Catch ex As Exception
            declineReason = "Card data can't be read: " & ex.Message
            Return Nothing
        End Try
    End Function

    Private Shared Function Field(ByVal doc As XmlDocument, ByVal ns As XmlNamespaceManager, ByVal name As String) As String
        Dim node As XmlNode = doc.DocumentElement.SelectSingleNode("c:" & name, ns)
        If node Is Nothing Then Return ""
        Return node.InnerText.Trim()
    End Function

    ''' <summary>The Luhn check digit test.</summary>
    Public Shared Function LuhnValid(ByVal digits As String) As Boolean
        Dim sum As Integer = 0
        Dim doubleIt As Boolean = False
        For i As Integer = digits.Length - 1 To 0 Step -1
            Dim d As Integer = AscW(digits(i)) - AscW("0"c)
            If doubleIt Then
                d *= 2
                If d > 9 Then d -= 9
            End If
            sum += d
            doubleIt = Not doubleIt
        Next
        Return sum Mod 10 = 0
    End Function
End Class
