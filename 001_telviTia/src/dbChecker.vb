''' <summary>
''' SpellChecker class that checks a string against a Dictionary and suggests corrections
''' </summary>
''' <remarks></remarks>
Public Class dbChecker

    ''' <summary>
    ''' Lowercased words to skip for the rest of one CheckSpelling run; cleared at the start of each
    ''' call.
    ''' </summary>
    Private mIgnoreWords As New List(Of String)

    Function CheckSpelling(str As String) As String
        Dim xform As dlgCorrect = Nothing
        ' A new instance per call reloads the built-in list and the user file every time.
        Dim dbDict As New dbDictionary
        Dim lst As New List(Of dbCorrection)
        Dim word2ReplaceList As New List(Of WordPair)
        Dim result As String = str

        mIgnoreWords = New List(Of String)

        Dim xDocWords As List(Of DocWord) = StringToDictionary(str)
        For ix As Integer = 0 To xDocWords.Count - 1
            Dim xDocWord = xDocWords(ix)
            With xDocWord
                ' Once a word is ignored or changed everywhere, its later occurrences are not
                ' offered again.
                If mIgnoreWords.Contains(.Word.ToLower) Then
                    Continue For
                End If
                If dbDict.Contains(.Word) = False Then
                    xform = New dlgCorrect
                    xform.Notify(xDocWord, dbDict)
                    Dim res As DialogResult = xform.ShowDialog
                    xform.Dispose()
                    If res = Windows.Forms.DialogResult.Cancel Then
                        MsgBox("Canceled!")
                        ' Cancel discards all choices made so far and returns the input unchanged,
                        ' but words already added to the user dictionary stay saved.
                        Return str
                    End If
                    Select Case xform.xActionType
                        Case dbActionType.IgnoreOnce
                            ' Leaves just this occurrence alone.
                        Case dbActionType.IgnoreAll
                            'Add word to Ignore List
                            mIgnoreWords.Add(.Word.ToLower)
                        Case dbActionType.ChangeOnce
                            lst.Add(New dbCorrection(str.Substring(.Pos, .Length), xform.xNewWord, .Pos))
                        Case dbActionType.ChangeAll
                            word2ReplaceList.Add(New WordPair(.Word, xform.xNewWord))
                            mIgnoreWords.Add(.Word.ToLower)
                        ' The word is saved at once, so later occurrences pass Contains through
                        ' the user list.
                        Case dbActionType.AddToDictionary
                            'Add word to user dictionary
                            dbDict.UserDict.AddWord(.Word)
                    End Select
                End If
            End With
        Next

        'Replace All current Word from last to first
        For ix As Integer = lst.Count - 1 To 0 Step -1
            Dim itm As dbCorrection = lst(ix)
            'Change the only if it meets a specific position foe correction
            result = result.Remove(itm.index, itm.oldWord.Length)
            result = result.Insert(itm.index, itm.newWord)
        Next

        'Replace All Examples
        For Each pr As WordPair In word2ReplaceList
            ' Case-sensitive, and whole words only, so "colou" leaves "colour" alone.
            result = Regex.Replace(result, "(?<!\w)" & Regex.Escape(pr.Word) & "(?!\w)", Function(m) pr.ReplaceWith)
        Next

        MsgBox("Done!")
        Return result
    End Function

    ''' <summary>
    ''' Only a space or a line end ends a word. Other non-letters are dropped and the word
    ''' continues after them.
    ''' </summary>
    Public Function StringToDictionary(str As String) As List(Of DocWord)
        Dim xlist As New List(Of DocWord)
        Dim mStart, mEnd, ix As Integer
        Dim xword As String
        Dim lStarted As Boolean
        Try
            xword = ""
            For ix = 0 To str.Length - 1
                If IsWordLetter(str(ix)) Then
                    If Not lStarted Then
                        lStarted = True
                        mStart = ix
                        xword = xword + str(ix)
                    Else
                        xword = xword + str(ix)
                    End If
                    mEnd = ix + 1
                Else
                    ' For example, "e.g. go" yields "eg" at 0, 3 long, and "go" at 5.
                    If (str(ix) = " " Or str(ix) = vbCr Or str(ix) = vbLf) And lStarted Then
                        xlist.Add(New DocWord(xword, mStart) With {.Length = mEnd - mStart})
                        lStarted = False
                        xword = ""
                    End If
                End If
            Next
            ' Adds a word that runs to the end of the text with no trailing separator.
            If lStarted Then
                xlist.Add(New DocWord(xword, mStart) With {.Length = mEnd - mStart})
            End If
        Catch ex As Exception
            ex.ShowError("StringToDictionary()", True)
        End Try
        ' Empty input gives an empty list.
        Return xlist
    End Function

End Class
