''' <summary>
''' Help screen, opened from the extras screen: says that the stations play through GSPlayer and
''' where to download it.
''' </summary>
Public Class frmHelp
    Private Sub back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back.Click
        Me.Close()
    End Sub
End Class
