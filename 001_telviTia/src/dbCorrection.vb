''' <summary>
''' Holds one pending single-occurrence change; CheckSpelling applies these last to first so earlier
''' indexes stay valid.
''' </summary>
Public Structure dbCorrection
    Public oldWord As String
    Public newWord As String
    Public index As Integer
    Sub New(mOld As String, mNew As String, mIndex As Integer)
        oldWord = mOld
        newWord = mNew
        index = mIndex
    End Sub
End Structure
