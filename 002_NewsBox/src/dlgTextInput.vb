''' <summary>
''' The class body adds no behaviour of its own to the form.
''' </summary>
Public Class dlgTextInput

End Class
