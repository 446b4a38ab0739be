' Shows one flagged word with suggestions from a dictionary and records which correction the user
' chose. The caller calls Notify before showing the dialog, then reads xActionType, xNewWord and
' xWord after it closes. Decide sets these from whichever button was clicked and closes the dialog
' with OK.
Option Strict On
Public Class dlgCorrect

    Private myWord As DocWord = Nothing
    Private myNewWord As String = String.Empty
    Private myActionType As dbActionType = dbActionType.None

    ReadOnly Property xWord() As DocWord
        Get
            Return myWord
        End Get
    End Property

    ReadOnly Property xActionType() As dbActionType
        Get
            Return myActionType
        End Get
    End Property

    ReadOnly Property xNewWord() As String
        Get
            Return myNewWord
        End Get
    End Property

    Public Sub Notify(ByVal word As DocWord, ByVal dict As dbDictionary)
        rtbPhrase.Text = word.Word
        myWord = word
        ' Suggestions are looked up by the lowercased word and are listed in the order they are
        ' returned.
        Dim vList As List(Of String) = dict.GetSimilarExpressions(word.Word.ToLower)
        For Each m As String In vList
            lbSuggestions.Items.Add(m)
        Next
        If lbSuggestions.Items.Count > 0 Then
            lbSuggestions.SelectedIndex = 0
            tbReplace.Text = CStr(lbSuggestions.SelectedItem)
            butChange.Select()
        Else
            tbReplace.Text = myWord.Word
        End If
    End Sub

    Public Sub Decide(ByVal sender As Object, ByVal e As System.EventArgs) Handles butIgnoreOnce.Click, butIgnoreAll.Click, butAddToDictionary.Click, butChange.Click, butChangeAll.Click
        Dim b As Button = DirectCast(sender, Button)
        ' The Case strings must match the designer button names; a name that matches none leaves
        ' the action unchanged but still closes with OK.
        Select Case b.Name
            Case "butIgnoreOnce"
                myActionType = dbActionType.IgnoreOnce
            Case "butIgnoreAll"
                myActionType = dbActionType.IgnoreAll
            Case "butAddToDictionary"
                myActionType = dbActionType.AddToDictionary
                ' The flagged word itself is what the dictionary takes.
                myNewWord = myWord.Word
            Case "butChange"
                myActionType = dbActionType.ChangeOnce
                myNewWord = tbReplace.Text
            Case "butChangeAll"
                myActionType = dbActionType.ChangeAll
                myNewWord = tbReplace.Text
        End Select
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lbSuggestions_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSuggestions.SelectedIndexChanged
        ' Picking a suggestion overwrites anything typed into the replace box.
        tbReplace.Text = CStr(lbSuggestions.SelectedItem)
    End Sub

    Private Sub dlgCorrect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cbLanguage.SelectedIndex = 0
    End Sub

    Private Sub butOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOptions.Click
        Dim myForm As New dlgOptions
        myForm.Dictionary = New dbUserDictionary
        myForm.ShowDialog()
        ' ShowDialog does not dispose the form, so it is disposed here after it closes.
        myForm.Dispose()
    End Sub
End Class
