Imports System.Data.OleDb
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32
Imports System.Configuration
Imports System.ServiceModel
Imports lanvaVex.VC
Imports System.Collections.ObjectModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxwsBridgeCtl1 As AxWSBRIDGELib.AxwsBridgeCtl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents lblCount As System.Windows.Forms.Label
    Protected WithEvents lblCount2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckTimer As System.Windows.Forms.Timer
    Friend WithEvents AutoConvertTimer As System.Windows.Forms.Timer
    Friend WithEvents ConvertTimer1 As System.Windows.Forms.Timer
    Friend WithEvents TmpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChangeIntervalTimer As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Zero when the form is created; nothing in this class changes it.
    ''' </summary>
    Private FirstDataProduct As Integer = 0
    ''' <summary>
    ''' One WCF client to the service, shared by GetEmployee, ExchangeTable, checkVer and
    ''' ShouldRunApp; ShouldRunApp replaces it once its channel has faulted.
    ''' </summary>
    Dim dalbelio As New VirtualClientClient

    Private m_UseOrderList As Boolean
    ''' <summary>
    ''' Set to True only as the last step of FrmMain_Load, after the settings, database reads,
    ''' bridge start and timers are in place.
    ''' </summary>
    Private m_bRunning As Boolean = False

    ''' <summary>
    ''' These three paths are all built by GetMyPath, which FrmMain_Load calls before anything that
    ''' logs or opens the database.
    ''' </summary>
    Private m_strLogPath As String = ""
    Private m_strBasedataName As String = ""

    Private m_strConvertName As String = ""

    Private m_xmlDocumentReturnOnly As System.Xml.XmlDocument = Nothing
    Private m_nodeRootReturnOnly As System.Xml.XmlNode = Nothing

    ''' <summary>
    ''' These wrap OnBridgeMessageArrived and OnBridgeMessageLeaving; they are built in FrmMain_Load
    ''' after the database reads.
    ''' </summary>
    Private m_methodIn As DelegateForTcpBridge
    Private m_methodOut As DelegateForTcpBridge


    ''' <summary>
    ''' One connection and two commands serve every database method here, and m_readerSelect is the
    ''' single reader they share, so each method closes the old reader before it runs a new query.
    ''' </summary>
    Private m_conBasedata As OleDbConnection = Nothing
    Private m_cmdUpdate As OleDbCommand = Nothing
    Private m_cmdSelect As OleDbCommand = Nothing
    Private m_readerSelect As OleDbDataReader = Nothing
    ''' <summary>
    ''' The local schema number, which CallCheckSchema sets from GetmySchema or, after a conversion,
    ''' from the service.
    ''' </summary>
    Private m_iGSchema As Int32

    ''' <summary>
    ''' The starting values of these print flags and copy counts are the defaults; FrmMain_Load
    ''' passes each field to ReadSetting, so a missing appSettings key keeps the value it has here.
    ''' </summary>
    Private bGNeedPrint As Boolean
    Private bGNeedPrintOnPost As Boolean
    Private bGNeedPrintCCPre As Boolean
    Private bGNeedPrintCCPost As Boolean
    Private bGNeedPrintCCSale As Boolean
    Private iCCPreCopies As Integer = 1
    Private iCCPostCopies As Integer = 1
    Private iCCSaleCopies As Integer = 1
    Private iticketPostCopies As Integer = 1
    Private bNotReady As Boolean = True
    Private bGNeedDelay As Boolean = False
    Private m_GstrMyPath As String
    Private gEnableKick As Boolean
    Private gWaitans As Boolean = False
    Private GEnableAllTicketsinOrderList As Boolean = False
    ''' <summary>
    ''' Set by getConfig from the IsAutoPost row of C_Config.
    ''' </summary>
    Private GAutoPost As Boolean = False
    Private GPrintID As Integer = 1
    ''' <summary>
    ''' Filled by ApplyConvertSettings; the flag is on only when the two decline times differ, and
    ''' both bounds are hours since midnight, e.g. 22:30 gives 22.5.
    ''' </summary>
    Private GEnableDeclineTime As Boolean
    Private gDeclineFromTime As Decimal
    Private gDeclineToTime As Decimal
    ''' <summary>
    ''' Keeps the AutoConvertTimer interval as configured, in milliseconds.
    ''' </summary>
    Private OrgInterval As Integer
    ''' <summary>
    ''' Hours since midnight, read in FrmMain_Load; ChangeIntervalTimer runs only when these two
    ''' differ.
    ''' </summary>
    Private gIntervalFromTime As Decimal
    Private gIntervalToTime As Decimal
    Private GVer3205121later As Boolean = False
    Private GGetAllOpenTicketByName As Boolean = False
    Private GCopies As Integer
    Private GTransactionID As Integer
    Private GCreditSlipPrintid As Integer
    ''' <summary>
    ''' Defaults that the PayCashID and PayCash appSettings can replace.
    ''' </summary>
    Private GsPayCashID As String = "1"
    Private GsPayCash As String = "cash"
    ''' <summary>
    ''' Filled in FrmMain_Load from the PayDef table in SequenceNo order.
    ''' </summary>
    Public DefpayCollection As New Collection(Of Paydefs)

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblCount2 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AutoConvertTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ConvertTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TmpTime = New System.Windows.Forms.DateTimePicker
        Me.ChangeIntervalTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AxwsBridgeCtl1 = New AxWSBRIDGELib.AxwsBridgeCtl
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxwsBridgeCtl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.Gray
        Me.lblCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCount.Location = New System.Drawing.Point(24, 56)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(78, 21)
        Me.lblCount.TabIndex = 0
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCount2
        '
        Me.lblCount2.BackColor = System.Drawing.Color.Gray
        Me.lblCount2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCount2.Location = New System.Drawing.Point(141, 56)
        Me.lblCount2.Name = "lblCount2"
        Me.lblCount2.Size = New System.Drawing.Size(78, 21)
        Me.lblCount2.TabIndex = 2
        Me.lblCount2.Text = "0"
        Me.lblCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(244, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "Settings"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationToolStripMenuItem, Me.ConfigToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.SettingsToolStripMenuItem.Text = "File"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ConfigToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Arrived"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Return"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-3, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Version 3.4.2.7101"
        '
        'ConvertTimer1
        '
        Me.ConvertTimer1.Interval = 1000
        '
        'TmpTime
        '
        Me.TmpTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TmpTime.Location = New System.Drawing.Point(117, 85)
        Me.TmpTime.Name = "TmpTime"
        Me.TmpTime.Size = New System.Drawing.Size(102, 20)
        Me.TmpTime.TabIndex = 7
        Me.TmpTime.Visible = False
        '
        'ChangeIntervalTimer
        '
        Me.ChangeIntervalTimer.Interval = 10000
        '
        'AxwsBridgeCtl1
        '
        Me.AxwsBridgeCtl1.Enabled = True
        Me.AxwsBridgeCtl1.Location = New System.Drawing.Point(0, 0)
        Me.AxwsBridgeCtl1.Name = "AxwsBridgeCtl1"
        Me.AxwsBridgeCtl1.OcxState = CType(resources.GetObject("AxwsBridgeCtl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxwsBridgeCtl1.Size = New System.Drawing.Size(32, 32)
        Me.AxwsBridgeCtl1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 116)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TmpTime)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCount2)
        Me.Controls.Add(Me.AxwsBridgeCtl1)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bridge for Dalbelio"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxwsBridgeCtl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private Sub OnBridgeMessageArrived()
        Dim i As Integer
        ' Int32.Parse needs the label to hold a whole number; it starts as "0" and only this
        ' method writes it, so each arrival adds one, e.g. "4" becomes "5".
        i = Int32.Parse(Me.lblCount.Text) + 1
        Me.lblCount.Text = i.ToString
    End Sub
    Private Sub OnBridgeMessageLeaving()
        Me.lblCount2.Text = WSConvert.ToInt32(Me.lblCount2.Text) + 1
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub GetMyPath()
        m_GstrMyPath = Application.StartupPath 'read current path

        ' Drops one trailing backslash so the folder names appended below are not doubled, e.g.
        ' "C:\POS\Bridge\" becomes "C:\POS\Bridge".
        If m_GstrMyPath.Substring(m_GstrMyPath.Length - 1) = "\" Then m_GstrMyPath = m_GstrMyPath.Substring(0, m_GstrMyPath.Length - 1)
        ' Log files go in a BridgeLog folder under the startup folder; WriteLog creates it when it
        ' is missing.
        m_strLogPath = m_GstrMyPath & "\BridgeLog\"

        m_strConvertName = m_GstrMyPath & "\ConvertData.exe"

        ' The database sits in a BaseData folder beside the startup folder, e.g. startup
        ' "C:\POS\Bridge" gives "C:\POS\BaseData\Basedata.mdb".
        m_strBasedataName = m_GstrMyPath
        ' Cutting at the last backslash drops the startup folder's own name, so the database path
        ' is built from its parent folder.
        Dim iLastIndex As Int32 = m_strBasedataName.LastIndexOf("\"c)
        If iLastIndex <> -1 Then
            m_strBasedataName = m_strBasedataName.Substring(0, iLastIndex)
        End If
        m_strBasedataName = m_strBasedataName & "\BaseData\Basedata.mdb"
    End Sub

    ' <0 means ecounter error
    Private Function GetmySchema(ByRef strErrorMessage As String) As Int32
        ' Returns -1 when the open or the query fails, and also when no SchemaNumber row exists;
        ' in that last case no error message is set.
        Try
            ' The connection is opened only when closed; the Finally block closes it again on
            ' every path, so the caller gets it back closed.
            If m_conBasedata.State = ConnectionState.Closed Then
                Try
                    m_conBasedata.Open()
                Catch ex As Exception
                    strErrorMessage = ex.Message
                    Return -1
                End Try
            End If

            Try
                m_cmdSelect.CommandText = "Select ConfigValue From C_Config where ConfigID='SchemaNumber'"
                m_readerSelect = m_cmdSelect.ExecuteReader()

                ' Stays -1 when the query returns no row.
                Dim iSchema As Integer = -1
                If m_readerSelect.Read() Then
                    iSchema = WSConvert.ToInt32(CStr(m_readerSelect.Item("ConfigValue")))
                End If
                Return iSchema
            Catch ex As Exception
                strErrorMessage = ex.Message
                Return -1
            End Try
        Finally
            Try
                ' The reader is closed before the connection; an error while closing only sets the
                ' message and does not change the returned value.
                m_readerSelect.Close()
            Catch ex As Exception
                strErrorMessage = ex.Message
            End Try
            m_conBasedata.Close()
        End Try
    End Function

    ''' <summary>
    ''' Leaves the connection open after the query; FrmMain_Load depends on this and opens it only
    ''' if it is closed.
    ''' </summary>
    Private Function getConfig(ByVal sID As String, ByRef strErrorMessage As String) As Boolean

        If m_conBasedata.State = ConnectionState.Closed Then
            Try
                m_conBasedata.Open()
            Catch ex As Exception
                strErrorMessage = ex.Message
                Return False
            End Try
        End If

        ' Closes any reader left from an earlier call on the shared command; errors are ignored so
        ' a reader that was never opened does not stop the query.
        Try
            m_readerSelect.Close()
        Catch ex As Exception
        End Try

        Try
            ' OleDb binds parameters by position, so the "?" name does not matter, only the order;
            ' a null ID is sent as an empty string.
            m_cmdSelect.CommandText = "Select ConfigValue From C_Config where ConfigID=?"
            m_cmdSelect.Parameters.Clear()
            m_cmdSelect.Parameters.AddWithValue("?", If(sID, ""))
            m_readerSelect = m_cmdSelect.ExecuteReader()
            ' Parameters are cleared once the reader has been opened, so later queries on this
            ' shared command start with none.
            m_cmdSelect.Parameters.Clear()

            If m_readerSelect.Read() Then
                ' Only the value "1" turns GAutoPost on and any other value turns it off; with no
                ' matching row it keeps its old value and the function still returns True.
                If m_readerSelect.Item("ConfigValue") = "1" Then GAutoPost = True Else GAutoPost = False
            End If

            Return True
        Catch ex As Exception
            strErrorMessage = ex.Message
            Return False
        Finally
            ' Closes the reader on every path; the connection stays open.
            If m_readerSelect IsNot Nothing Then m_readerSelect.Close()
        End Try
    End Function

    ''' <summary>
    ''' Copies the file to a ".ARCHIVED " backup, moves the original to a temp folder, and compacts
    ''' it back to its original path as a Jet 4 database (Engine Type=5); on an exception the original
    ''' is moved back if it is missing and False is returned.
    ''' </summary>
    Private Function CompactAndRepair(ByVal DB As String) As Boolean
        Try
            Dim jetEngine
            jetEngine = New JRO.JetEngineClass
            Try

                ' begin backup code

                FileCopy(DB, DB & ".ARCHIVED ")

                ' MkDir throws when the folder already exists, so it is removed and created again;
                ' the folder is removed together with anything left in it.
                Try
                    MkDir("C:\pst-temp")
                Catch
                    Directory.Delete("C:\pst-temp", True)
                    MkDir("C:\pst-temp")
                End Try
                ' The file must not be open; the caller closes the connection before calling.
                Rename(DB, "C:\pst-temp\tmp.mdb")

                Dim jro1 As JRO.JetEngine
                jro1 = New JRO.JetEngineClass
                ' The compacted copy is written back to the original path; the rename just before
                ' it empties that path, since CompactDatabase needs its destination to be free.
                jro1.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "C:\pst-temp\tmp.mdb", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DB & ";Jet OLEDB:Engine Type=5")
                ' After a good compact the temporary copy is deleted, then the folder; RmDir
                ' removes only an empty folder.
                Kill("C:\pst-temp\tmp.mdb")
                RmDir("C:\pst-temp\")
                Return True

            Catch ex As Exception
                ' The temporary copy is moved back only when nothing sits at the original path, so
                ' a file that already exists there is never overwritten.
                If Not File.Exists(DB) AndAlso File.Exists("C:\pst-temp\tmp.mdb") Then Rename("C:\pst-temp\tmp.mdb", DB)
                Return False
            End Try
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Returns -1 on any error and -2 when the converter is missing; otherwise no Return runs, so
    ''' the result is 0.
    ''' </summary>
    Private Function CallCheckSchema(ByRef errmsg As String) As Int32
        Try
            ' GetmySchema leaves the connection closed; -1 there means no schema row or a database
            ' error, and errmsg carries the message.
            m_iGSchema = GetmySchema(errmsg)
            If m_iGSchema = -1 Then Return -1

            Dim iVCSchema As Int32 = GetVCSchema(errmsg)
            If iVCSchema = -1 Then Return -1

            ' A conversion happens only when the local and service schema numbers differ, e.g.
            ' local 12 against service 13; when they match, nothing else runs.
            If m_iGSchema <> iVCSchema Then
                If File.Exists(m_strConvertName) Then
                    ' The connection is closed so the database file can be renamed and compacted,
                    ' then reopened for later queries.
                    m_conBasedata.Close()
                    CompactAndRepair(m_strBasedataName)
                    m_conBasedata.Open()

                    ' Starts the converter with argument "1" and does not wait for it to exit; the
                    ' 3-second sleep only gives it time to start.
                    Process.Start(m_strConvertName, "1")
                    Thread.Sleep(3000)
                    ' The local schema is taken as the service's straight away, without waiting
                    ' for the converter to finish.
                    m_iGSchema = iVCSchema
                Else
                    errmsg = m_strConvertName & " is not existed"
                    Return -2
                End If
            End If
        Catch ex As Exception
            errmsg = ex.Message
            Return -1
        End Try
    End Function

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must run first, since the log path and the database path used by every later step come
        ' from it.
        GetMyPath()

        Try
            ' All settings are read inside one Try, so if one value can't be parsed the settings
            ' after it keep their defaults and the error is logged.
            ConfigSettings.mSettings.EnableLog = ReadSetting("EnableLog", False)
            ConfigSettings.mSettings.EnableLogdw = ReadSetting("EnableLogdw", False)
            ConfigSettings.mSettings.EnableHold = ReadSetting("EnableHold", False)
            ConfigSettings.mSettings.EnableForceCall = ReadSetting("EnableForceCall", False)
            ConfigSettings.mSettings.CallConvertDataTimer = ReadSetting("CallConvertDataTimer", TimeSpan.Zero)
            ConfigSettings.mSettings.ForceConvertatTime = ReadSetting("ForceConvertatTime", TimeSpan.Zero)
            ConfigSettings.mSettings.DeclineConvertFromTime = ReadSetting("DeclineConvertFromTime", TimeSpan.Zero)
            ConfigSettings.mSettings.DeclineConvertToTime = ReadSetting("DeclineConvertToTime", TimeSpan.Zero)
            ConfigSettings.mSettings.AutoExitTime = ReadSetting("AutoExitTime", TimeSpan.Zero)
            ConfigSettings.ConfigFileReadSetting("address", AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)

            bGNeedPrint = ReadSetting("NeedPrint", bGNeedPrint)
            bGNeedPrintOnPost = ReadSetting("NeedPrintOnPost", bGNeedPrintOnPost)
            bGNeedPrintCCPre = ReadSetting("NeedPrintCCPre", bGNeedPrintCCPre)
            bGNeedPrintCCPost = ReadSetting("NeedPrintCCPost", bGNeedPrintCCPost)
            bGNeedPrintCCSale = ReadSetting("NeedPrintCCSale", bGNeedPrintCCSale)
            iCCPreCopies = ReadSetting("CCPreCopies", iCCPreCopies)
            iCCPostCopies = ReadSetting("CCPostCopies", iCCPostCopies)
            iCCSaleCopies = ReadSetting("CCSaleCopies", iCCSaleCopies)
            iticketPostCopies = ReadSetting("TicketPostCopies", iticketPostCopies)
            GPrintID = ReadSetting("PrintID", GPrintID)
            GEnableAllTicketsinOrderList = ReadSetting("EnableAllTicketsInOrderList", GEnableAllTicketsinOrderList)
            GGetAllOpenTicketByName = ReadSetting("GetAllOpenTicketByName", GGetAllOpenTicketByName)
            GsPayCashID = ReadSetting("PayCashID", GsPayCashID)
            GsPayCash = ReadSetting("PayCash", GsPayCash)
            ' A setting of "01:30" parses to a TimeSpan of 1.5 hours; a missing key gives zero.
            gIntervalFromTime = CDec(ReadSetting("IntervalFromTime", TimeSpan.Zero).TotalHours)
            gIntervalToTime = CDec(ReadSetting("IntervalToTime", TimeSpan.Zero).TotalHours)
            ' The Tag holds the IntervalInWindow value as an Integer, 0 when the key is absent.
            ChangeIntervalTimer.Tag = ReadSetting("IntervalInWindow", 0)

        Catch ex As Exception
            SaveErrorToLog(ex.Message)
        End Try

        Dim strErr As String = ""
        Try
            ' getConfig opens the connection and leaves it open; the check that follows opens it
            ' only if getConfig did not.
            m_conBasedata = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_strBasedataName)
            m_cmdSelect = New OleDbCommand("", m_conBasedata)
            m_cmdUpdate = New OleDbCommand("", m_conBasedata)
            If Not getConfig("IsAutoPost", strErr) Then SaveErrorToLog(strErr)

            If m_conBasedata.State = ConnectionState.Closed Then m_conBasedata.Open()
            m_cmdSelect.CommandText = "Select PayDefID, SequenceNo, DisplayName, PaymentTypeID, PaymentSubTypeID, PayValue From PayDef Order By SequenceNo"
            m_readerSelect = m_cmdSelect.ExecuteReader()
            ' Each PayDef row becomes one Paydefs entry; a null column makes CStr or CInt throw,
            ' which ends the loop, keeps the entries already added and logs the error.
            While m_readerSelect.Read()
                Dim DefPay As New Paydefs
                DefPay.PayDefID = CStr(m_readerSelect.Item("PayDefID"))
                DefPay.SequenceNo = CStr(m_readerSelect.Item("SequenceNo"))
                DefPay.DisplayName = CStr(m_readerSelect.Item("DisplayName"))
                DefPay.PaymentTypeID = CInt(m_readerSelect.Item("PaymentTypeID"))
                DefPay.PaymentSubTypeID = CInt(m_readerSelect.Item("PaymentSubTypeID"))
                DefPay.PayValue = CStr(m_readerSelect.Item("PayValue"))
                DefpayCollection.Add(DefPay)
            End While
            m_readerSelect.Close()
        Catch ex As Exception
            SaveErrorToLog(ex.Message)
        Finally
            ' Closes the connection whether the reads worked or not, so it starts closed for
            ' GetmySchema and getConfig later.
            If m_conBasedata IsNot Nothing Then m_conBasedata.Close()
        End Try

        m_methodIn = New DelegateForTcpBridge(AddressOf OnBridgeMessageArrived)
        m_methodOut = New DelegateForTcpBridge(AddressOf OnBridgeMessageLeaving)
        Try
            ' If the bridge control fails to start, the error is logged and loading goes on.
            AxwsBridgeCtl1.Start()
        Catch ex As Exception
            SaveErrorToLog(ex.Message)
        End Try

        Try
            ' The timer is enabled only if ApplyConvertSettings succeeds; a zero convert interval
            ' makes the Interval setter throw, so the error is logged and AutoConvertTimer stays
            ' off.
            ApplyConvertSettings()
            AutoConvertTimer.Tag = 0
            AutoConvertTimer.Enabled = True
        Catch ex As Exception
            SaveErrorToLog(ex.Message)
        End Try
        ' CheckTimer runs only when EnableForceCall is set.
        CheckTimer.Enabled = ConfigSettings.mSettings.EnableForceCall
        ConvertTimer1.Tag = 0
        ConvertTimer1.Enabled = True
        ' With both interval times at their default of zero, the two values match and
        ' ChangeIntervalTimer stays off.
        ChangeIntervalTimer.Enabled = gIntervalFromTime <> gIntervalToTime
        gEnableKick = True
        m_bRunning = True
    End Sub

    ''' <summary>
    ''' Takes mSettings' convert interval and decline window into the timer and fields that use them.
    ''' </summary>
    Private Sub ApplyConvertSettings()
        ' With both decline times at their default of zero, the flag is False.
        GEnableDeclineTime = ConfigSettings.mSettings.DeclineConvertFromTime <> ConfigSettings.mSettings.DeclineConvertToTime
        gDeclineFromTime = CDec(ConfigSettings.mSettings.DeclineConvertFromTime.TotalHours)
        gDeclineToTime = CDec(ConfigSettings.mSettings.DeclineConvertToTime.TotalHours)
        ' The TimeSpan becomes milliseconds, e.g. "00:05:00" gives 300000; CInt throws for spans
        ' of more than about 24.8 days.
        AutoConvertTimer.Interval = CInt(ConfigSettings.mSettings.CallConvertDataTimer.TotalMilliseconds)
        OrgInterval = AutoConvertTimer.Interval
    End Sub

    ''' <summary>
    ''' The appSetting of that key, converted to the type of value; value when the key is absent.
    ''' </summary>
    Private Function ReadSetting(ByVal key As String, ByVal value As Object) As Object
        ' A key that is missing gives Nothing, and only then is the default returned; a key that
        ' is present but empty goes on to conversion.
        Dim strValue As String = ConfigurationManager.AppSettings(key)
        If strValue Is Nothing Then Return value
        ' TimeSpan is handled apart from the rest, since Convert.ChangeType can't produce a
        ' TimeSpan from a string.
        If TypeOf value Is TimeSpan Then Return TimeSpan.Parse(strValue)
        ' The default's runtime type chooses the conversion, with invariant culture, e.g. "3"
        ' against default 1 gives Integer 3 and "True" against False gives Boolean True.
        Return Convert.ChangeType(strValue, value.GetType(), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub SaveMessageToLog(ByVal strData As String, ByVal index As Short)
        ' The index is written in brackets before the text, e.g. index 2 gives "[2] text".
        WriteLog("BridgeMessage.log", "[" & index & "] " & strData)
    End Sub

    Private Sub SaveErrorToLog(ByVal strMessage As String)
        WriteLog("BridgeError.log", strMessage)
    End Sub

    Private Sub SaveErrorToLogdw(ByVal strMessage As String)
        WriteLog("BridgeDalbelio.log", strMessage)
    End Sub

    ''' <summary>
    ''' Every log line is appended with a millisecond timestamp; errors from creating the folder or
    ''' writing the file are swallowed, so logging can never stop the caller.
    ''' </summary>
    Private Sub WriteLog(ByVal strFileName As String, ByVal strLine As String)
        Try
            Directory.CreateDirectory(m_strLogPath)
            File.AppendAllText(m_strLogPath & strFileName, Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & strLine & vbCrLf)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The text without the characters that XML 1.0 forbids, so LoadXml accepts it.
    ''' </summary>
    Private Function XmlCharacterWhitelist(ByVal strText As String) As String
        If strText Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder(strText.Length)
        Dim i As Integer = 0
        While i < strText.Length
            ' A valid surrogate pair is copied whole and the index skips its second half; a lone
            ' surrogate fails IsXmlChar and is dropped.
            If Char.IsHighSurrogate(strText(i)) AndAlso i + 1 < strText.Length AndAlso Char.IsLowSurrogate(strText(i + 1)) Then
                sb.Append(strText, i, 2)
                i += 1
            ElseIf System.Xml.XmlConvert.IsXmlChar(strText(i)) Then
                sb.Append(strText(i))
            End If
            i += 1
        End While
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Looks the password up among the service's active users. False with the message when the
    ''' call fails; True with an empty user ID and a message when no user has that password.
    ''' </summary>
    Private Function GetEmployee(ByVal sPassword As String, ByRef strUserID As String, ByRef sGroupID As String, ByRef sServerName As String, ByRef sDisplayName As String, ByRef strErrorMessage As String) As Boolean
        Try
            ' When EnableLogdw is on, the "0" and "1" lines bracket the service call, so their
            ' timestamps show how long it took or that it never returned.
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("0 GetAllUsers")
            Dim rep As VC.GetAllUsersResponse = dalbelio.GetAllUsers(New VC.GetAllUsersRequest)
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("1 GetAllUsers")
            strUserID = ""
            For Each user As VC.User In rep.GetAllUsersResult
                ' An empty login never matches, so an empty password finds no user; when two users
                ' share a login, the first one returned wins.
                If user.active AndAlso user.login <> "" AndAlso user.login = sPassword Then
                    strUserID = user.ID
                    ' The other ByRef outputs are written only on a match; with no match they keep
                    ' the caller's values.
                    sGroupID = user.SecurityTemplateID.ToString
                    sServerName = user.username
                    sDisplayName = user.first_name & " " & user.last_name
                    Return True
                End If
            Next
            strErrorMessage = "Invalid password"
            Return True
        Catch ex As Exception
            strErrorMessage = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps between the POS table (TableName, with its area as section) and the table ID that
    ''' devices use. Both stay as they are when no table matches.
    ''' </summary>
    Private Function ExchangeTable(ByVal bToDevice As Boolean, ByRef strTable As String, ByRef strSection As String, ByRef strErrorMessage As String) As Boolean
        Try
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("0 GetTables")
            ' The whole table list is fetched on each call.
            Dim rep As VC.GetTablesResponse = dalbelio.GetTables(New VC.GetTablesRequest(False))
            If ConfigSettings.mSettings.EnableLogdw Then SaveErrorToLogdw("1 GetTables")
            For Each table As VC.Table In rep.GetTablesResult
                If bToDevice Then
                    ' Toward the device, both the name and the area must match; from the device,
                    ' the ID alone is enough, and the name and area both come back.
                    If table.TableName = strTable AndAlso table.areaID = strSection Then
                        strTable = table.ID
                        Return True
                    End If
                ElseIf table.ID = strTable Then
                    strTable = table.TableName
                    strSection = table.areaID
                    Return True
                End If
            Next
            ' False means either no match or a failed call; strErrorMessage is set only for the
            ' failed call.
            Return False
        Catch ex As Exception
            strErrorMessage = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True while the Brain can't be reached. A client whose channel faulted is made anew.
    ''' </summary>
    Private Function ShouldRunApp() As Boolean
        Try
            ' A faulted WCF channel can't be used again, so a new client is made before the
            ' version call is tried.
            If dalbelio.State = CommunicationState.Faulted Then dalbelio = New VirtualClientClient
            dalbelio.GetVersion(New VC.GetVersionRequest)
            Return False
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' True when the service's version is strVersion or later.
    ''' </summary>
    Private Function checkVer(ByVal strVersion As String) As Boolean
        Try
            Dim rep As VC.GetVersionResponse = dalbelio.GetVersion(New VC.GetVersionRequest)
            ' Versions are compared part by part, e.g. "3.4.1" against "3.4" is True; a version
            ' string that can't be parsed throws, is logged, and gives False.
            Return New Version(rep.GetVersionResult) >= New Version(strVersion)
        Catch ex As Exception
            SaveErrorToLog(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The time of day in text written as "{0:T}" writes it in the current culture, in hours.
    ''' </summary>
    Private Function getTime(ByVal strTime As String) As Decimal
        ' "T" is the culture's long time pattern, e.g. "14:30:00" under a pattern of HH:mm:ss
        ' gives 14.5; text in any other form throws FormatException to the caller.
        Return CDec(DateTime.ParseExact(strTime, "T", Globalization.CultureInfo.CurrentCulture).TimeOfDay.TotalHours)
    End Function

End Class
