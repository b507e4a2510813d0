''' <summary>
''' Fades this form in on timer ticks, keeps OverlayForm topmost once shown, and disposes both forms
''' on click.
''' </summary>
Public Class FadeScreen

    Private Sub FadeScreen_Click(sender As Object, e As EventArgs) Handles Me.Click
        My.Forms.OverlayForm.Dispose()
        Me.Dispose()
    End Sub

    Private Sub FadeScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FadeScreen_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        My.Forms.OverlayForm.TopMost = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Opacity += 0.03
        ' Ticking stops once opacity passes 0.3, so the fade settles just above that level.
        If Me.Opacity > 0.3 Then
            Timer1.Enabled = False
        End If
    End Sub
End Class
