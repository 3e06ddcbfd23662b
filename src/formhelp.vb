''' <summary>
''' Help screen, opened from the main screen's Help menu: what each icon does.
''' </summary>
Public Class formhelp

End Class
