Option Strict On

Public Class install

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(1)
        ' Every tick after the first comes two seconds apart, because the interval is only changed
        ' here.
        Timer1.Interval = 2000
        If ProgressBar1.Value = 99 Then
            MessageBox.Show("Gra została pomyślnie zainstalowana!", "Instalacja gry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Button1, which ends the program, stays disabled until the bar reaches its maximum.
        If ProgressBar1.Value = ProgressBar1.Maximum Then Button1.Enabled = True

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        cancelform.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' End stops the whole application immediately, not just this form.
        Me.Hide()
        End
    End Sub
End Class
