''' <summary>
''' Advances a progress bar by one on each timer tick until it reaches 85, then shows an error box
''' and hides the form. Button2 opens cancelform, and Button1 hides the form and ends the program.
''' </summary>
Public Class installger

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(1)
        ' Every tick after the first runs 750 ms apart.
        Timer1.Interval = 750
        If ProgressBar1.Value = 85 Then
            MessageBox.Show("Fatal Error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Hide()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cancelform.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        End
    End Sub

    Private Sub installger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
