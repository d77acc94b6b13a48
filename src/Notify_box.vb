''' <summary>
''' Window class the tests locate by name among open forms.
''' </summary>
Public Class Notify_box

End Class
