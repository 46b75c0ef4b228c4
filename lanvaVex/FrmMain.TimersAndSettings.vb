' Runs the main form's startup and scheduling timers, and reads and writes settings in XML
' configuration files. ConvertTimer1 counts its ticks in its Tag. While ShouldRunApp holds, it
' shows FrmWait after every ten ticks. While bGNeedDelay holds, it waits out ten slower ticks.
' Otherwise it runs the version and schema checks once and stops itself. ChangeIntervalTimer moves
' AutoConvertTimer between an in-window interval, kept in ChangeIntervalTimer's own Tag, and
' OrgInterval. ConfigSettings holds only shared members: each reader or writer loads the file
' through loadConfigDocument, and each writer edits the DOM and saves it back to the same path.
Imports System
Imports System.Data.sql
Imports System.Data.SqlClient
Imports JRO
Imports Microsoft.VisualBasic
Imports System.Collections.Specialized
Imports System.Xml.Serialization
Imports System.Xml
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.ServiceModel


Imports System.Configuration
Imports System.Configuration.ConfigurationManager

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' WinForms timer ticks keep arriving while the modal FrmWait is open, because the dialog's
    ''' message loop dispatches them. gWaitans stays set for the whole dialog, so those ticks do
    ''' nothing and a second dialog is never opened.
    ''' </summary>
    Private Sub ConvertTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertTimer1.Tick


        If gWaitans = False Then
            If ShouldRunApp() Then
                ' The Tag counter is shared with the delay branch below, so a count left by one
                ' branch carries into the other. Starting from 0, ten ticks raise it to 10, and
                ' the eleventh tick opens the dialog.
                If ConvertTimer1.Tag = 10 Then
                    gWaitans = True
                    Dim tans As DialogResult
                    tans = FrmWait.ShowDialog()

                    ' When FrmWait returns Abort, m_bRunning is cleared before the application
                    ' exits. Any other result resets the counter and the flag, so a new ten-tick
                    ' countdown starts.
                    If tans = Windows.Forms.DialogResult.Abort Then
                        m_bRunning = False
                        Application.Exit()
                    Else
                        ConvertTimer1.Tag = 0
                        gWaitans = False
                    End If
                Else
                    ConvertTimer1.Tag = ConvertTimer1.Tag + 1
                End If

            ElseIf bGNeedDelay = True Then

                ' The first tick in delay mode switches the timer to 6000 ms and restarts it by
                ' disabling and enabling it, with the count reset to 0. Each later tick adds one,
                ' so the count reaches 10 on the tenth 6-second tick, about 60 seconds after the
                ' switch. bGNeedDelay is then cleared, and the next tick falls through to the
                ' other branches.
                If ConvertTimer1.Interval <> 6000 Then
                    ConvertTimer1.Enabled = False
                    ConvertTimer1.Interval = 6000
                    ConvertTimer1.Tag = 0
                    ConvertTimer1.Enabled = True
                Else
                    ConvertTimer1.Tag = ConvertTimer1.Tag + 1
                End If


                If ConvertTimer1.Tag = 10 Then
                    bGNeedDelay = False
                End If
                gWaitans = False
            Else

                ' Disabling the timer makes this setup branch run once. bNotReady is cleared
                ' before the version and schema checks start.
                bNotReady = False
                ConvertTimer1.Enabled = False

                ' GVer3205121later keeps checkVer's result for this exact version string.
                GVer3205121later = checkVer("3.2.0.5121")


                Dim sErr As String = ""
                If CallCheckSchema(sErr) <= -1 Then
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Picks AutoConvertTimer's interval from the time of day on each tick.
    ''' </summary>
    Private Sub ChangeIntervalTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeIntervalTimer.Tick

        Dim sTime As String
        Dim ashiftTime As Decimal
        ' "{0:T}" uses the current culture's long time pattern, so the text passed to getTime
        ' depends on the machine's culture settings.
        sTime = String.Format("{0:T}", DateTime.Now)
        ashiftTime = getTime(sTime)

        ' Both bounds are inclusive. Because the two tests are joined by And, a window whose start
        ' is later than its end never matches, and OrgInterval is used.
        If (ashiftTime >= gIntervalFromTime And ashiftTime <= gIntervalToTime) Then
            ' ChangeIntervalTimer.Tag holds the interval for inside the window. Each branch
            ' assigns only when the value differs, so repeated ticks in the same window leave the
            ' interval as it is.
            If AutoConvertTimer.Interval <> ChangeIntervalTimer.Tag Then
                AutoConvertTimer.Interval = ChangeIntervalTimer.Tag
            End If
        Else
            If AutoConvertTimer.Interval <> OrgInterval Then
                AutoConvertTimer.Interval = OrgInterval
            End If

        End If

    End Sub


    ' Create a menu item with nested menu item choices.
    Public Sub AddMenuItemWithNestedChoices()
        ' Define a Menu Item inside a category.
        Dim item1 As New VC.wsTrialMenuItem()

        ' The code builds the tree item 174, then category 19, then choice 45, then category 18,
        ' then choice 39. Each level holds its child in an array of length one.
        item1.ItemID = 174
        item1.Quantity = 1

        ' Define the Choice that goes inside the Choice Category.
        ' The Choice is nested inside the category.
        Dim choice33 As New VC.wsTrialChoice()
        choice33.ChoiceId = 39


        'Define the category to group the Choices.
        Dim choiceCat18 As New VC.wsTrialChoiceCategory()
        choiceCat18.ChoiceCatId = 18

        ' In "New T(0) {}" the bound is the upper index, so the array has exactly one slot, index
        ' 0. Adding a second child needs a larger bound.
        choiceCat18.Choices = New VC.wsTrialChoice(0) {}

        ' Add choice33 to the category.
        choiceCat18.Choices(0) = choice33


        ' Define choice45, which holds category 18.
        Dim choice45 As New VC.wsTrialChoice()
        choice45.ChoiceId = 45
        choice45.Quantity = 1


        ' To nest the Choice Category inside the Choice,
        ' must create a Choice Category collection.
        choice45.ChoiceCategories = New VC.wsTrialChoiceCategory(0) {}

        ' Assign the category to the Choice Category collection.
        choice45.ChoiceCategories(0) = choiceCat18


        ' Add choice45 to the parent category.
        ' This category has an ID of 19.
        Dim choiceCat19 As New VC.wsTrialChoiceCategory()
        choiceCat19.ChoiceCatId = 19

        ' Must define Choices collection for the category.
        ' Assign the Choice45 to the Choices collection.
        choiceCat19.Choices = New VC.wsTrialChoice(0) {}
        choiceCat19.Choices(0) = choice45


        ' Assign the ChoiceCategory19 to the Menu Item.
        ' Must define ChoiceCategories collection.
        item1.ChoiceCategories = New VC.wsTrialChoiceCategory(0) {}

        item1.ChoiceCategories(0) = choiceCat19

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Public Delegate Sub DelegateForTcpBridge()

End Class


''' <summary>
''' Holds only shared members. The private constructor keeps the class from being instantiated.
''' </summary>
Public Class ConfigSettings


    Private Sub New()

    End Sub

    Structure MySettings
        Public DalbelioVirtualClientPath As String
        Public CallConvertDataTimer As TimeSpan
        Public EnableLog As Boolean
        Public EnableLogdw As Boolean
        Public ForceConvertatTime As TimeSpan
        Public DeclineConvertFromTime As TimeSpan
        Public DeclineConvertToTime As TimeSpan
        Public EnableHold As Boolean
        Public AutoExitTime As TimeSpan
        Public EnableForceCall As Boolean
    End Structure

    ''' <summary>
    ''' Nothing gives every field its default: Nothing strings, zero TimeSpans and False flags. In
    ''' this file only DalbelioVirtualClientPath is written.
    ''' </summary>
    Public Shared mSettings As MySettings = Nothing


    '
    ' Read the attribute "key" of the service endpoint in the given
    ' configuration file into mSettings.DalbelioVirtualClientPath.
    '
    ' Parameters:
    '   key: the endpoint attribute to read.
    '   mfileName: the configuration file.
    '
    ' Return:
    '   Always False.
    '
    Public Shared Function ConfigFileReadSetting(ByVal key As String, ByVal mfileName As String) As Boolean
        ConfigFileReadSetting = False

        Dim doc As XmlDocument
        Dim fileNode As XmlNode
        Dim elem As XmlElement

        Dim value As String = ""

        ' The load sits outside the Try, so a missing or unreadable file raises an exception
        ' instead of returning False.
        doc = loadConfigDocument(mfileName)


        ' A file without a "configuration" root yields Nothing here. The loop below then fails
        ' inside the Try and returns False.
        fileNode = doc.SelectSingleNode("configuration")
        Try

            ' For Each casts every child node to XmlElement. A comment node fails that cast, the
            ' walk stops in the Catch, and any value already read is kept.
            For Each elem In fileNode.ChildNodes

                If elem.Name = "system.serviceModel" Then

                    For Each elem1 As XmlElement In elem.ChildNodes
                        If elem1.Name = "client" Then

                            For Each elem2 As XmlElement In elem1.ChildNodes
                                If elem2.Name = "endpoint" Then
                                    ' Each endpoint overwrites the previous value, so with several
                                    ' endpoints the last one's attribute wins. An absent attribute
                                    ' gives an empty string.
                                    mSettings.DalbelioVirtualClientPath = elem2.GetAttribute(key)
                                End If
                            Next
                        End If
                    Next

                End If

            Next


        Catch e As Exception
            Return ConfigFileReadSetting
        End Try




    End Function

    '
    ' Write or update an attribute of the service endpoint in the configuration file.


    Public Shared Sub WriteSettingAddress(ByVal key As String, ByVal value As String, ByVal mfileName As String, ByRef m_Settings As StringCollection)
        Dim bvalueSaved As Boolean = False

        Dim doc As XmlDocument
        Dim fileNode As XmlNode
        Dim elem As XmlElement
        Dim elem1 As XmlElement
        Dim elem2 As XmlElement

        doc = loadConfigDocument(mfileName)

        ' The walk requires the "configuration" root. Without it, the exception is raised before
        ' any edit.
        fileNode = doc.SelectSingleNode("configuration")

        If fileNode Is Nothing Then
            Throw New InvalidOperationException("appSettings section not found in config file.")
        End If


        Try

            For Each elem In fileNode.ChildNodes

                If elem.Name = "system.serviceModel" Then

                    For Each elem1 In elem.ChildNodes
                        If elem1.Name = "client" Then

                            For Each elem2 In elem1.ChildNodes
                                If elem2.Name = "endpoint" Then

                                    ' SetAttribute updates the attribute if it exists and adds it
                                    ' if not. Every endpoint under every client element is
                                    ' changed.
                                    elem2.SetAttribute(key, value)

                                End If
                            Next
                        End If
                    Next

                End If

            Next

            ' The save happens only after the whole walk. An exception earlier leaves the file on
            ' disk unchanged, and the bare Throw rethrows it with its original stack.
            doc.Save(mfileName)

        Catch
            Throw

        End Try


    End Sub

    Public Shared Sub WriteSetting(ByVal mfileName As String, ByRef m_Settings As StringCollection)

      

        Dim doc As XmlDocument
        Dim fileNode As XmlNode
        Dim elem As XmlElement


        doc = loadConfigDocument(mfileName)

        ' "//appSettings" takes the first appSettings element anywhere in the document.
        fileNode = doc.SelectSingleNode("//appSettings")

        If fileNode Is Nothing Then
            Throw New InvalidOperationException("appSettings section not found in config file.")
        End If

        Try

            Dim centerIndex As Integer = 0
            Dim key As String = ""
            Dim value As String = ""

            Dim m_setting As String
            Dim mStrEnum As StringEnumerator = m_Settings.GetEnumerator()
            While mStrEnum.MoveNext()

                m_setting = mStrEnum.Current


                ' Each entry is split at its first comma, so "Timeout,30,5" gives key "Timeout"
                ' and value "30,5". An entry with no comma (-1) or a leading comma (0) is skipped.
                centerIndex = m_setting.IndexOf(",")

                If centerIndex > 0 Then
                    key = m_setting.Substring(0, centerIndex)
                    value = m_setting.Substring(centerIndex + 1)

                    ' The XPath is relative to appSettings and matches an add element whose key
                    ' attribute equals the key exactly.
                    elem = fileNode.SelectSingleNode(String.Format("add[@key='{0}']", key))


                    ' An existing entry has its value replaced. Otherwise a new add element is
                    ' appended at the end of appSettings.
                    If Not (elem Is Nothing) Then
                        elem.SetAttribute("value", value)
                    Else
                        elem = doc.CreateElement("add")
                        elem.SetAttribute("key", key)
                        elem.SetAttribute("value", value)
                        fileNode.AppendChild(elem)
                    End If


                End If
            End While

            ' One save covers all the entries, so a failure part way leaves the file as it was
            ' before the call.
            doc.Save(mfileName)
        Catch
            Throw
        End Try

    End Sub


    '
    ' Remove a setting from the application configuration file.
    '
    ' Parameters:
    '   key: the key to remove.
    '
    Public Shared Sub RemoveSetting(ByVal key As String, ByVal mfileName As String)

        ' The load happens outside the Try, so file errors propagate unchanged.
        Dim doc As XmlDocument = loadConfigDocument(mfileName)
        Dim fileNode As XmlNode = doc.SelectSingleNode("//appSettings")
        Try
            If fileNode Is Nothing Then
                Throw New InvalidOperationException("appSettings section not found in config file.")
            End If
            ' For an absent key the lookup yields Nothing, and the NullReferenceException handler
            ' reports that as a missing key. The InvalidOperationException for a missing section
            ' is not caught by that handler.
            fileNode.RemoveChild(fileNode.SelectSingleNode(String.Format("add[@key='{0}']", key)))
            doc.Save(mfileName)
        Catch e As NullReferenceException
            Throw New Exception(String.Format("The key {0} does not exist.", key), e)
        End Try


    End Sub

    Private Shared Function loadConfigDocument(ByVal mfileName As String) As XmlDocument
        Dim doc As XmlDocument = Nothing
        Try
            doc = New XmlDocument()
            ' With no resolver, external DTDs and entities referenced by the file are not fetched.
            doc.XmlResolver = Nothing
            doc.Load(mfileName)
            Return doc
        Catch e As System.IO.FileNotFoundException
            Throw New Exception("No configuration file found.", e)
        End Try
    End Function



    Private Shared Function getConfigFilePath() As String
        ' Returns the configuration file path set for the current application domain.
        Return AppDomain.CurrentDomain.SetupInformation.ConfigurationFile

    End Function


End Class
