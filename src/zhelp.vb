''' <summary>
''' A window opened from Form1's Help menu item; its class body is empty.
''' </summary>
Public Class zhelp

End Class
