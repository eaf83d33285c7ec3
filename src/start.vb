''' <summary>
''' Each Timer1 tick shows Main; a Timer2 tick switches Timer2 off and hides this form.
''' </summary>
Public Class start

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Main.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Me.Visible = False
    End Sub
End Class
