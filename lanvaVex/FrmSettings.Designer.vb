<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSettings
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.LbCallConvertDataTimer = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CallConvertDataTimer1 = New System.Windows.Forms.DateTimePicker
        Me.ForceConvertatTime = New System.Windows.Forms.DateTimePicker
        Me.DeclineConvertFromTime = New System.Windows.Forms.DateTimePicker
        Me.DeclineConvertToTime = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.EnableLog = New System.Windows.Forms.CheckBox
        Me.EnableHold = New System.Windows.Forms.CheckBox
        Me.AutoExitTime1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.TBCallConvertDataTimer1 = New System.Windows.Forms.MaskedTextBox
        Me.TBForceConvertatTime = New System.Windows.Forms.MaskedTextBox
        Me.TBDeclineConvertFromTime = New System.Windows.Forms.MaskedTextBox
        Me.TBDeclineConvertToTime = New System.Windows.Forms.MaskedTextBox
        Me.TBAutoExitTime1 = New System.Windows.Forms.MaskedTextBox
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(173, 214)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(24, 212)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(79, 25)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LbCallConvertDataTimer
        '
        Me.LbCallConvertDataTimer.AutoSize = True
        Me.LbCallConvertDataTimer.Location = New System.Drawing.Point(12, 25)
        Me.LbCallConvertDataTimer.Name = "LbCallConvertDataTimer"
        Me.LbCallConvertDataTimer.Size = New System.Drawing.Size(110, 13)
        Me.LbCallConvertDataTimer.TabIndex = 6
        Me.LbCallConvertDataTimer.Text = "CallConvertDataTimer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "ForceConvertatTime"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "DeclineConvertFromTime"
        '
        'CallConvertDataTimer1
        '
        Me.CallConvertDataTimer1.CustomFormat = ""
        Me.CallConvertDataTimer1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.CallConvertDataTimer1.Location = New System.Drawing.Point(331, 25)
        Me.CallConvertDataTimer1.Name = "CallConvertDataTimer1"
        Me.CallConvertDataTimer1.Size = New System.Drawing.Size(102, 20)
        Me.CallConvertDataTimer1.TabIndex = 12
        Me.CallConvertDataTimer1.Value = New Date(2010, 4, 21, 10, 35, 0, 0)
        Me.CallConvertDataTimer1.Visible = False
        '
        'ForceConvertatTime
        '
        Me.ForceConvertatTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.ForceConvertatTime.Location = New System.Drawing.Point(331, 48)
        Me.ForceConvertatTime.Name = "ForceConvertatTime"
        Me.ForceConvertatTime.Size = New System.Drawing.Size(102, 20)
        Me.ForceConvertatTime.TabIndex = 13
        Me.ForceConvertatTime.Visible = False
        '
        'DeclineConvertFromTime
        '
        Me.DeclineConvertFromTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DeclineConvertFromTime.Location = New System.Drawing.Point(331, 73)
        Me.DeclineConvertFromTime.Name = "DeclineConvertFromTime"
        Me.DeclineConvertFromTime.Size = New System.Drawing.Size(102, 20)
        Me.DeclineConvertFromTime.TabIndex = 14
        Me.DeclineConvertFromTime.Visible = False
        '
        'DeclineConvertToTime
        '
        Me.DeclineConvertToTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DeclineConvertToTime.Location = New System.Drawing.Point(331, 98)
        Me.DeclineConvertToTime.Name = "DeclineConvertToTime"
        Me.DeclineConvertToTime.Size = New System.Drawing.Size(102, 20)
        Me.DeclineConvertToTime.TabIndex = 16
        Me.DeclineConvertToTime.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "DeclineConvertToTime"
        '
        'EnableLog
        '
        Me.EnableLog.AutoSize = True
        Me.EnableLog.Location = New System.Drawing.Point(15, 149)
        Me.EnableLog.Name = "EnableLog"
        Me.EnableLog.Size = New System.Drawing.Size(80, 17)
        Me.EnableLog.TabIndex = 17
        Me.EnableLog.Text = "Enable Log"
        Me.EnableLog.UseVisualStyleBackColor = True
        '
        'EnableHold
        '
        Me.EnableHold.AutoSize = True
        Me.EnableHold.Location = New System.Drawing.Point(15, 172)
        Me.EnableHold.Name = "EnableHold"
        Me.EnableHold.Size = New System.Drawing.Size(84, 17)
        Me.EnableHold.TabIndex = 18
        Me.EnableHold.Text = "Enable Hold"
        Me.EnableHold.UseVisualStyleBackColor = True
        '
        'AutoExitTime1
        '
        Me.AutoExitTime1.AllowDrop = True
        Me.AutoExitTime1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.AutoExitTime1.Location = New System.Drawing.Point(331, 127)
        Me.AutoExitTime1.Name = "AutoExitTime1"
        Me.AutoExitTime1.Size = New System.Drawing.Size(102, 20)
        Me.AutoExitTime1.TabIndex = 20
        Me.AutoExitTime1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Auto Exit Time"
        '
        'TBCallConvertDataTimer1
        '
        Me.TBCallConvertDataTimer1.Location = New System.Drawing.Point(148, 22)
        Me.TBCallConvertDataTimer1.Mask = "00:00"
        Me.TBCallConvertDataTimer1.Name = "TBCallConvertDataTimer1"
        Me.TBCallConvertDataTimer1.Size = New System.Drawing.Size(100, 20)
        Me.TBCallConvertDataTimer1.TabIndex = 21
        Me.TBCallConvertDataTimer1.ValidatingType = GetType(Date)
        '
        'TBForceConvertatTime
        '
        Me.TBForceConvertatTime.Location = New System.Drawing.Point(148, 45)
        Me.TBForceConvertatTime.Mask = "90:00"
        Me.TBForceConvertatTime.Name = "TBForceConvertatTime"
        Me.TBForceConvertatTime.Size = New System.Drawing.Size(100, 20)
        Me.TBForceConvertatTime.TabIndex = 22
        Me.TBForceConvertatTime.ValidatingType = GetType(Date)
        '
        'TBDeclineConvertFromTime
        '
        Me.TBDeclineConvertFromTime.Location = New System.Drawing.Point(148, 70)
        Me.TBDeclineConvertFromTime.Mask = "90:00"
        Me.TBDeclineConvertFromTime.Name = "TBDeclineConvertFromTime"
        Me.TBDeclineConvertFromTime.Size = New System.Drawing.Size(100, 20)
        Me.TBDeclineConvertFromTime.TabIndex = 23
        Me.TBDeclineConvertFromTime.ValidatingType = GetType(Date)
        '
        'TBDeclineConvertToTime
        '
        Me.TBDeclineConvertToTime.Location = New System.Drawing.Point(148, 96)
        Me.TBDeclineConvertToTime.Mask = "90:00"
        Me.TBDeclineConvertToTime.Name = "TBDeclineConvertToTime"
        Me.TBDeclineConvertToTime.Size = New System.Drawing.Size(100, 20)
        Me.TBDeclineConvertToTime.TabIndex = 24
        Me.TBDeclineConvertToTime.ValidatingType = GetType(Date)
        '
        'TBAutoExitTime1
        '
        Me.TBAutoExitTime1.Location = New System.Drawing.Point(148, 122)
        Me.TBAutoExitTime1.Mask = "90:00"
        Me.TBAutoExitTime1.Name = "TBAutoExitTime1"
        Me.TBAutoExitTime1.Size = New System.Drawing.Size(100, 20)
        Me.TBAutoExitTime1.TabIndex = 25
        Me.TBAutoExitTime1.ValidatingType = GetType(Date)
        '
        'FrmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 251)
        Me.Controls.Add(Me.TBAutoExitTime1)
        Me.Controls.Add(Me.TBDeclineConvertToTime)
        Me.Controls.Add(Me.TBDeclineConvertFromTime)
        Me.Controls.Add(Me.TBForceConvertatTime)
        Me.Controls.Add(Me.TBCallConvertDataTimer1)
        Me.Controls.Add(Me.AutoExitTime1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EnableHold)
        Me.Controls.Add(Me.EnableLog)
        Me.Controls.Add(Me.DeclineConvertToTime)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DeclineConvertFromTime)
        Me.Controls.Add(Me.ForceConvertatTime)
        Me.Controls.Add(Me.CallConvertDataTimer1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LbCallConvertDataTimer)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.MaximizeBox = False
        Me.Name = "FrmSettings"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LbCallConvertDataTimer As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CallConvertDataTimer1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ForceConvertatTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents DeclineConvertFromTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents DeclineConvertToTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EnableLog As System.Windows.Forms.CheckBox
    Friend WithEvents EnableHold As System.Windows.Forms.CheckBox
    Friend WithEvents AutoExitTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBCallConvertDataTimer1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TBForceConvertatTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TBDeclineConvertFromTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TBDeclineConvertToTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TBAutoExitTime1 As System.Windows.Forms.MaskedTextBox
End Class
