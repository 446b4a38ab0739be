''' <summary>
''' A word found in the text, with the zero-based offset of its first letter.
''' </summary>
Public Structure DocWord
    Public Word As String
    Public Pos As Integer
    ''' <summary>
    ''' The characters the word takes in the text, counting punctuation dropped from inside it.
    ''' </summary>
    Public Length As Integer
    Sub New(mWord As String, mPos As Integer)
        Word = mWord
        Pos = mPos
    End Sub
End Structure
