''' <summary>
''' Settings dialog whose OK and Cancel buttons set DialogResult, which closes the form when shown
''' with ShowDialog and tells the caller which button was chosen.
''' </summary>
Public Class FrmSettings
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub FrmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the picker show and edit a time of day, not a date.
        Me.CallConvertDataTimer1.Format = DateTimePickerFormat.Time
    End Sub
End Class
