''' <summary>
''' Declares no members of its own; box1's button shows it right after FadeScreen.
''' </summary>
Public Class OverlayForm

End Class
