''' <summary>
''' Confirmation dialog: Button1 stops installger's timer and re-enables its Button1 before hiding,
''' while Button2 only hides.
''' </summary>
Public Class cancelform

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        installger.Timer1.Stop()
        installger.Button1.Enabled = True
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
