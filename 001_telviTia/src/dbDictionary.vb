''' <summary>
''' A dictionary class that implements by delegation the Word list from the Dictionary Manager
''' </summary>
''' <remarks></remarks>
Public Class dbDictionary
    Private mWords As New List(Of String)
    Private mUserDict As New dbUserDictionary

    Public ReadOnly Property UserDict As dbUserDictionary
        Get
            Return mUserDict
        End Get
    End Property

    Public ReadOnly Property Words As List(Of String)
        Get
            Return mWords
        End Get
    End Property


    ''' <summary>
    ''' Loads a word list from the embedded resource file
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadDefaultDictionary()
        Try
            ' The resource is split on carriage return only, so Trim removes the line feed left at
            ' the start of each entry and CRLF lines compare as bare words.
            mWords = My.Resources.british.Split(vbCr).ToList
            For ix = 0 To mWords.Count - 1
                mWords(ix) = mWords(ix).Trim()
            Next
        Catch ex As Exception
            ex.ShowError("Dictionary.LoadDefaultDictionary()", True)
        End Try

    End Sub

    ''' <summary>
    '''  Constructor for the classs which loads a default dictionary file or a specified dictionary
    ''' </summary>
    ''' <remarks></remarks>
    Sub New()
        LoadDefaultDictionary()
    End Sub

    Sub New(dictionaryFile As String)
        Dim mText As String
        Try
            ' The file is lowered on load to match the lowercased lookup in Contains; entries in
            ' the built-in list are not lowered, so only its lowercase entries can match.
            mText = My.Computer.FileSystem.ReadAllText(dictionaryFile).ToLower
            mWords = mText.Split(vbCr).ToList
            For ix = 0 To mWords.Count - 1
                mWords(ix) = mWords(ix).Trim
            Next
        Catch ex As Exception
            ex.ShowError("dbDictionary.Load()", True)
        End Try
    End Sub


    ''' <summary>
    '''  Checks if the current dictionary or the user dictionary contains a word
    ''' </summary>
    ''' <param name="str">Word to check in dictionary</param>
    ''' <returns>true if word was found, false if word was not found</returns>
    ''' <remarks>The check is not case sensitive.</remarks>
    Public Function Contains(str As String) As Boolean
        ' A null str throws here, outside the Try.
        Dim ss As String = TrimPunctuation(str.ToLower)
        Try
            ' Or evaluates both sides, so the user list is searched even when the built-in list
            ' already matched.
            Return (mWords.Contains(ss) Or mUserDict.Contains(ss))
        Catch ex As Exception
            ex.ShowError("Dictionary.Contains()", True)
        End Try
    End Function


    ''' <summary>
    ''' Gets a list of similar Expression to replace with current word
    ''' </summary>
    ''' <param name="str">The word partial to find things like words starting with it</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSimilarExpressions(str As String) As List(Of String)
        Dim lst As New List(Of String)
        Try
            ' Like with a trailing * is a prefix match, so "colo" yields "colour" and "colourful".
            Dim mList As IEnumerable(Of String) = From word In mWords _
                                                    Where word.ToLower Like TrimPunctuation(str) + "*"
            For Each word As String In mList
                lst.Add(word)
            Next
            ' User words come after the built-in ones and are skipped if already listed, so each
            ' user word appears at most once.
            For Each userword As String In mUserDict.GetSimilarExpressions(str)
                If Not lst.Contains(userword) Then
                    lst.Add(userword)
                End If
            Next
        Catch ex As Exception
            ex.ShowError("Dictionary.GetSimilarExpressions()", True)
        End Try
        ' If an error occurs, the words gathered so far are returned, and the list may be empty.
        Return lst
    End Function

End Class
