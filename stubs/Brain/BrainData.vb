' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' Its fixed data (users, tables, menu items, choice categories, tax rate, schema and version),
' read from BrainData.xml at start.
Imports System.Globalization
Imports System.IO
Imports System.Xml

Public Class BrainUser
    Public ID As Integer
    Public UserName As String
    Public FirstName As String
    Public LastName As String
    Public Login As String
    Public SecurityTemplateID As Integer
    Public Active As Boolean
    Public ClockedIn As Boolean
    ''' <summary>-1 when the user has no job.</summary>
    Public JobID As Integer = -1

    Public ReadOnly Property FullName() As String
        Get
            Return (FirstName & " " & LastName).Trim()
        End Get
    End Property
End Class

Public Class BrainTable
    Public ID As Integer
    Public TableName As String
    Public AreaID As Integer
    Public Active As Boolean = True
End Class

Public Class BrainMenuItem
    Public ID As Integer
    Public Name As String
    Public Price As Decimal
    ''' <summary>How many are left on the fresh sheet; -1 when the item is not on it.</summary>
    Public FreshCount As Decimal = -1

    Public ReadOnly Property OnFreshSheet() As Boolean
        Get
            Return FreshCount >= 0
        End Get
    End Property
End Class

Public Class BrainChoice
    Public ID As Integer
    Public Name As String
    Public Price As Decimal
End Class

Public Class BrainChoiceCategory
    Public ID As Integer
    Public Name As String
    Public Choices As New List(Of BrainChoice)

    Public Function FindChoice(ByVal choiceID As Integer) As BrainChoice
        Return Choices.FirstOrDefault(Function(c) c.ID = choiceID)
    End Function
End Class

Public Class BrainData
    Public Schema As Integer
    Public Version As String = ""
    Public TaxRate As Decimal
    Public Users As New List(Of BrainUser)
    Public Tables As New List(Of BrainTable)
    Public MenuItems As New List(Of BrainMenuItem)
    Public ChoiceCategories As New List(Of BrainChoiceCategory)

    Public Function FindUser(ByVal userID As Integer) As BrainUser
        Return Users.FirstOrDefault(Function(u) u.ID = userID)
    End Function

    Public Function FindMenuItem(ByVal itemID As Integer) As BrainMenuItem
        Return MenuItems.FirstOrDefault(Function(m) m.ID = itemID)
    End Function

    Public Function FindChoiceCategory(ByVal catID As Integer) As BrainChoiceCategory
        Return ChoiceCategories.FirstOrDefault(Function(c) c.ID = catID)
    End Function

    Public Function FindTableByName(ByVal tableName As String) As BrainTable
        Return Tables.FirstOrDefault(Function(t) String.Equals(t.TableName, tableName, StringComparison.Ordinal))
    End Function

    Public Shared Function Load(ByVal path As String) As BrainData
        Dim doc As New XmlDocument()
        doc.Load(path)
        Dim root As XmlElement = doc.DocumentElement
        Dim data As New BrainData()
        data.Schema = ToInt(Attr(root, "schema"), 0)
        data.Version = Attr(root, "version")
        data.TaxRate = ToDec(Attr(root, "taxRate"), 0D)

        For Each e As XmlElement In root.SelectNodes("Users/User")
            Dim u As New BrainUser()
            u.ID = ToInt(Attr(e, "id"), 0)
            u.UserName = Attr(e, "username")
            u.FirstName = Attr(e, "first")
            u.LastName = Attr(e, "last")
            u.Login = Attr(e, "login")
            u.SecurityTemplateID = ToInt(Attr(e, "securityTemplate"), 0)
            u.Active = ToBool(Attr(e, "active"), True)
            u.ClockedIn = ToBool(Attr(e, "clockedIn"), False)
            u.JobID = ToInt(Attr(e, "job"), -1)
            data.Users.Add(u)
        Next

        For Each e As XmlElement In root.SelectNodes("Tables/Table")
            Dim t As New BrainTable()
            t.ID = ToInt(Attr(e, "id"), 0)
            t.TableName = Attr(e, "name")
            t.AreaID = ToInt(Attr(e, "area"), 0)
            t.Active = ToBool(Attr(e, "active"), True)
            data.Tables.Add(t)
        Next

        For Each e As XmlElement In root.SelectNodes("MenuItems/Item")
            Dim m As New BrainMenuItem()
            m.ID = ToInt(Attr(e, "id"), 0)
            m.Name = Attr(e, "name")
            m.Price = ToDec(Attr(e, "price"), 0D)
            m.FreshCount = ToDec(Attr(e, "fresh"), -1D)
            data.MenuItems.Add(m)
        Next

        For Each e As XmlElement In root.SelectNodes("ChoiceCategories/Category")
            Dim cat As New BrainChoiceCategory()
            cat.ID = ToInt(Attr(e, "id"), 0)
            cat.Name = Attr(e, "name")
            For Each c As XmlElement In e.SelectNodes("Choice")
                Dim ch As New BrainChoice()
                ch.ID = ToInt(Attr(c, "id"), 0)
                ch.Name = Attr(c, "name")
                ch.Price = ToDec(Attr(c, "price"), 0D)
                cat.Choices.Add(ch)
            Next
            data.ChoiceCategories.Add(cat)
        Next
        Return data
    End Function

    Private Shared Function Attr(ByVal e As XmlElement, ByVal name As String) As String
        Return e.GetAttribute(name)
    End Function

    Private Shared Function ToInt(ByVal s As String, ByVal fallback As Integer) As Integer
        Dim v As Integer
        If Integer.TryParse(s, NumberStyles.Integer, CultureInfo.InvariantCulture, v) Then Return v
        Return fallback
    End Function

    Private Shared Function ToDec(ByVal s As String, ByVal fallback As Decimal) As Decimal
        Dim v As Decimal
        If Decimal.TryParse(s, NumberStyles.Number, CultureInfo.InvariantCulture, v) Then Return v
        Return fallback
    End Function

    Private Shared Function ToBool(ByVal s As String, ByVal fallback As Boolean) As Boolean
        If s = "" Then Return fallback
        Return s.ToLowerInvariant() = "true" OrElse s = "1"
    End Function
End Class
