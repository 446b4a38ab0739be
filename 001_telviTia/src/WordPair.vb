''' <summary>
''' Represents a pair of Dictionary words that should be replaced. in document
''' </summary>
''' <remarks></remarks>
Public Structure WordPair
    Public Word As String
    Public ReplaceWith As String
    ''' <summary>
    ''' Word is replaced by ReplaceWith at every occurrence in the text, not at one position.
    ''' </summary>
    Sub New(mWord As String, mReplaceWith As String)
        Word = mWord
        ReplaceWith = mReplaceWith
    End Sub
End Structure
