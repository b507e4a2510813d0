Public Class DimAndDismissTests

    ' Runs the message loop, and so the forms' timers, for the given time.
    Private Shared Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' Raises Click on the form as a mouse click does.
    Private Shared Sub ClickOn(form As Form)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {EventArgs.Empty})
    End Sub

    Private Shared Function ShowBox1AndDim() As box1
        Dim main As New box1()
        main.Show()
        main.Button1.PerformClick()
        Pump(600)
        Return main
    End Function

    <Fact>
    Public Sub ButtonFadesInScreenWithOverlayAbove()
        ShowBox1AndDim()
        Dim fade = SylaFen.My.Forms.FadeScreen
        Assert.True(fade.Visible)
        Assert.True(fade.Opacity > 0.3, "Opacity " & fade.Opacity)
        Assert.False(fade.Timer1.Enabled)
        Assert.True(SylaFen.My.Forms.OverlayForm.Visible)
        Assert.True(SylaFen.My.Forms.OverlayForm.TopMost)
    End Sub

    <Fact>
    Public Sub ClickOnScreenClosesItAndOverlayButNotBox1()
        Dim main = ShowBox1AndDim()
        Dim fade = SylaFen.My.Forms.FadeScreen
        Dim overlay = SylaFen.My.Forms.OverlayForm
        ClickOn(fade)
        Assert.True(fade.IsDisposed)
        Assert.True(overlay.IsDisposed)
        Assert.True(main.Visible)

        main.Button1.PerformClick()
        Pump(100)
        Dim again = SylaFen.My.Forms.FadeScreen
        Assert.NotSame(fade, again)
        Assert.True(again.Visible)

        ' The overlay closed by its own close box first: the click still closes the screen.
        SylaFen.My.Forms.OverlayForm.Close()
        ClickOn(again)
        Assert.True(again.IsDisposed)
    End Sub
End Class
