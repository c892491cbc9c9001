''' <summary>
''' Main runs the message loop on the splash form; its timer, enabled on load, shows form1 and hides
''' the splash when it ticks.
''' </summary>
Public Class splash

    Public Shared Sub Main()
        Application.Run(My.Forms.splash)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        form1.Show()
        Me.Hide()
    End Sub

    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class
