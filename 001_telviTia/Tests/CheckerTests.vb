Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts and ends with no user words (myWords.xml beside the library).
''' </summary>
Public MustInherit Class NoUserWords
    Implements IDisposable

    ''' <summary>
    ''' The file sits beside the library, so every test reads and writes the same user word list.
    ''' xUnit builds a new instance for each test, so deleting the file here and in Dispose keeps
    ''' words one test adds out of the next. Turning off test parallelization keeps tests from
    ''' racing on this file.
    ''' </summary>
    Private ReadOnly myWords As String = App_Path() + "myWords.xml"

    Public Sub New()
        ' File.Delete does nothing when the file is absent, so the first run needs no setup.
        File.Delete(myWords)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(myWords)
    End Sub
End Class

Public Class CheckerTests
    Inherits NoUserWords

    ''' <summary>
    ''' Answers each dlgCorrect with the button, closes the closing message box, and returns the
    ''' words that were offered.
    ''' </summary>
    Private Function Check(ByVal text As String, ByRef result As String, ByVal ParamArray buttons() As String) As List(Of String)
        ' Holds the text each correction dialog showed, in order, so a test can count how many
        ' dialogs appeared and see which words were offered.
        Dim offered As New List(Of String)
        Dim acts As New List(Of Action(Of Form))
        For Each b As String In buttons
            ' Each queued action gets its own copy of the button name to press.
            Dim name As String = b
            acts.Add(Sub(f)
                         offered.Add(Find(f, "rtbPhrase").Text)
                         Press(f, name)
                     End Sub)
        Next
        ' The last queued action closes the message box that ends the check. All actions are
        ' queued before CheckSpelling runs, because the dialogs are modal and the call does not
        ' return until they close.
        acts.Add(Ok())
        Answer(acts.ToArray)
        ' The corrected text goes back through ByRef, because the return value is the list of
        ' offered words.
        result = New dbChecker().CheckSpelling(text)
        Return offered
    End Function

    ''' <summary>
    ''' shown is both how many times the button is pressed and how many dialogs must appear.
    ''' IgnoreOnce on "xqz and xqz" asks twice, but IgnoreAll asks once. The "co.lou" case expects
    ''' the dot inside the word to go in the correction. In "colou or colour", the known "colour" is
    ''' never offered.
    ''' </summary>
    <Theory>
    <InlineData("butIgnoreOnce", "xqz and xqz", "xqz and xqz", 2)>
    <InlineData("butIgnoreAll", "xqz and xqz", "xqz and xqz", 1)>
    <InlineData("butChange", "my colou is red", "my colour is red", 1)>
    <InlineData("butChangeAll", "colou, then colou.", "colour, then colour.", 1)>
    <InlineData("butChange", "my co.lou is red", "my colour is red", 1)>
    <InlineData("butChangeAll", "colou or colour", "colour or colour", 1)>
    Public Sub EachChoiceGivesItsText(ByVal button As String, ByVal text As String, ByVal expected As String, ByVal shown As Integer)
        Dim result As String = Nothing
        ' For example, ("butIgnoreOnce", shown = 2) gives the array {"butIgnoreOnce",
        ' "butIgnoreOnce"}.
        Dim offered = Check(text, result, Enumerable.Repeat(button, shown).ToArray)
        Assert.Equal(expected, result)
        Assert.Equal(shown, offered.Count)
    End Sub

    <Fact>
    Public Sub CancelReturnsTheTextUnchanged()
        Dim result As String = Nothing
        ' Cancel on the second word throws away the Change already made to the first, so the text
        ' comes back as it was given.
        Check("my colou and xqz", result, "butChange", "butCancel")
        Assert.Equal("my colou and xqz", result)
    End Sub

    <Fact>
    Public Sub ChangeAllOfALongerWordKeepsALaterChangeInPlace()
        Dim result As String = Nothing
        ' Change All makes each "colou" two characters longer, which moves "flavou" four places to
        ' the right. The later Change must still replace it at its new place.
        Check("colou is colou not flavou", result, "butChangeAll", "butChange")
        Assert.Equal("colour is colour not flavour", result)
    End Sub

    <Fact>
    Public Sub AddToDictionaryMakesTheWordKnownFromThenOn()
        Dim result As String = Nothing
        Dim offered = Check("zzyzx is zzyzx", result, "butAddToDictionary")
        Assert.Equal({"zzyzx"}, offered)
        Assert.Equal("zzyzx is zzyzx", result)
        ' Asking with a capital letter shows that the lookup ignores case.
        Assert.True(New dbDictionary().Contains("Zzyzx"))
    End Sub

    <Fact>
    Public Sub SuggestionsListWordsStartingWithTheMisspeltWord()
        Dim shown As New List(Of String)
        Answer(Sub(f)
                   ' The suggestions are read before Cancel closes the dialog.
                   shown.AddRange(CType(Find(f, "lbSuggestions"), ListBox).Items.Cast(Of String))
                   Press(f, "butCancel")
               End Sub, Ok())
        Call New dbChecker().CheckSpelling("colou")
        Assert.Equal("colour", shown(0))
        Assert.All(shown, Sub(w) Assert.StartsWith("colou", w))
    End Sub

    <Fact>
    Public Sub OptionsAddsEditsAndRemovesTheUsersWords()
        Dim lists As New List(Of String)
        ' Records the dictionary list box as one comma-joined string at the moment it is called.
        Dim listOf = Sub(f As Form) lists.Add(String.Join(",", CType(Find(f, "lbDict"), ListBox).Items.Cast(Of String)))
        Dim pick = Sub(f As Form, b As String)
                       CType(Find(f, "lbDict"), ListBox).SelectedIndex = 0
                       ' Selects the first word, then runs the form's private timer handler
                       ' through reflection. Whatever the tick works out from the selection then
                       ' happens before the button is pressed.
                       f.GetType().GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                       Press(f, b)
                   End Sub
        ' Forms in order: the correction dialog opens Options, Options opens Add, then the word
        ' dialog, Options listing and opening Edit, the edit dialog, Options listing and closing,
        ' the correction dialog cancelled, and the final message box.
        Answer(Sub(f) Press(f, "butOptions"),
               Sub(f) Press(f, "butAdd"),
               Sub(f)
                   Find(f, "tbWord").Text = "qwxy"
                   Press(f, "butOK")
               End Sub,
               Sub(f)
                   listOf(f)
                   pick(f, "butEdit")
               End Sub,
               Sub(f)
                   lists.Add(Find(f, "tbOldWord").Text)
                   Find(f, "tbWord").Text = "qwxyz"
                   Press(f, "butOK")
               End Sub,
               Sub(f)
                   listOf(f)
                   Press(f, "butClose")
               End Sub,
               Sub(f) Press(f, "butCancel"),
               Ok())
        Call New dbChecker().CheckSpelling("qwxyz")
        ' The three entries trace the word: "qwxy" in the list after Add, "qwxy" as the old word
        ' in the edit dialog, then "qwxyz" in the list after the edit.
        Assert.Equal({"qwxy", "qwxy", "qwxyz"}, lists)

        ' The word added and edited in Options is known at the next check and after a restart.
        Dim result As String = Nothing
        ' An empty list of offered words means no correction dialog opened, so "qwxyz" is now
        ' known.
        Assert.Empty(Check("qwxyz", result))
        ' A fresh dbUserDictionary reads the saved file, so this shows the edit was written to
        ' disk.
        Assert.Equal({"qwxyz"}, New dbUserDictionary().Words)

        ' The Ok() after Remove closes a message box that appears between Remove and the next
        ' listing of Options.
        Answer(Sub(f) Press(f, "butOptions"),
               Sub(f) pick(f, "butRemove"),
               Ok(),
               Sub(f)
                   listOf(f)
                   Press(f, "butClose")
               End Sub,
               Sub(f) Press(f, "butCancel"),
               Ok())
        Call New dbChecker().CheckSpelling("xqz")
        ' An empty string is the snapshot of an empty list box.
        Assert.Equal("", lists.Last)
        Assert.Empty(New dbUserDictionary().Words)
    End Sub

End Class
