''' <summary>
''' Confirmation dialog whose Button1 hides it and ends the whole program, while Button2 only closes
''' it.
''' </summary>
Public Class cancelform

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        End
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
