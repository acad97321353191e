''' <summary>
''' Form with no code here; the message box's Help button shows it.
''' </summary>
Public Class HelpForm1

End Class
