' Shared helpers. Two ShowError extension overloads report an exception in an error message box,
' optionally with its stack trace and a caller label. Small text and path utilities sit alongside
' them, and IsWordLetter builds on TrimPunctuation.
Imports System.Windows.Forms
Public Module modHelpers

    <Runtime.CompilerServices.Extension()>
    Public Sub ShowError(ByVal ex As System.Exception, Optional ByVal ShowStack As Boolean = True)

        If ShowStack Then

            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & ex.StackTrace, "Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            MessageBox.Show(ex.Message, "Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    <Runtime.CompilerServices.Extension()>
    Public Sub ShowError(ByVal ex As System.Exception, ByVal qFrom As String, Optional ByVal showStack As Boolean = True)

        If showStack = True Then

            ' The caller label sits between the message and the stack trace, with blank lines
            ' separating each part.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & qFrom & vbCrLf & vbCrLf & ex.StackTrace, "Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & qFrom, "Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    Public Function TrimPunctuation(ByVal str As String) As String

        ' Only leading and trailing characters from this set are removed; inner ones stay. For
        ' example, "(word)," becomes "word", while "a,b" is unchanged.
        Return str.Trim(New Char() {".", ",", "(", ")", "[", "]", "!", Chr(34), "£", "$"})

    End Function

    Public Function IsWordLetter(ByVal str As Char) As Boolean

        Try

            ' The character becomes a one-letter string. It counts as a word letter unless the
            ' punctuation set or white-space trimming empties it: "," gives "", so False, and "a"
            ' gives True.
            Return TrimPunctuation(str).Trim.Length > 0

        Catch ex As Exception
            ShowError(ex)
        End Try

    End Function

    Public Function App_Path() As String

        ' This is the application's base directory, which normally ends with a path separator.
        Return System.AppDomain.CurrentDomain.BaseDirectory

    End Function

End Module
