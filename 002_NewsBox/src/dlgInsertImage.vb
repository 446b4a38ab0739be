''' <summary>
''' OK and Cancel close through designer DialogResults; the caller reads the boxes.
''' </summary>
Public Class dlgInsertImage

End Class
