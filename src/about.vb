''' <summary>
''' Dialog type that the File About menu item opens and its OK button closes.
''' </summary>
Public Class about

End Class
