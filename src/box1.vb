''' <summary>
''' Its button shows the default FadeScreen instance first, then the default OverlayForm instance.
''' </summary>
Public Class box1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Forms.FadeScreen.Show()
        My.Forms.OverlayForm.Show()
    End Sub
End Class
