' A wait dialog whose constructor builds its controls through InitializeComponent. FrmMain's
' convert timer shows it modally and exits the application when it returns Abort.
Partial Public Class FrmWait

    Public Sub New()
        Me.InitializeComponent()

    End Sub


    Private iCount As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

   

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub FrmWait_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
End Class
