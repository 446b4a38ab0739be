''' <summary>
''' A word found in the text, with the zero-based offset of its first letter.
''' </summary>
Public Structure DocWord
    Public Word As String
    Public Pos As Integer
    Sub New(mWord As String, mPos As Integer)
        Word = mWord
        Pos = mPos
    End Sub
End Structure
