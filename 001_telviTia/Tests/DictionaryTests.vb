''' <summary>
''' Tests how the checker splits text into words and how the dictionaries answer lookups.
''' StringToDictionary strips outer punctuation and gives each word's zero-based start. For example,
''' "(Hello), big" puts Hello at 1 and big at 9, and a CR or LF ends a word just as a space does.
''' Lookups ignore case. The user's words are saved in lowercase, and they follow the built-in
''' suggestions with no repeats.
''' </summary>
Public Class DictionaryTests
    Inherits NoUserWords

    <Fact>
    Public Sub WordsEndAtSpacesAndLineEndsWithTheirPlaces()
        Dim words = New dbChecker().StringToDictionary("(Hello), big" & vbCr & "world." & vbLf & "end")
        Assert.Equal({"Hello", "big", "world", "end"}, words.Select(Function(w) w.Word))
        Assert.Equal({1, 9, 13, 20}, words.Select(Function(w) w.Pos))
        Assert.Empty(New dbChecker().StringToDictionary(""))
    End Sub

    <Fact>
    Public Sub ContainsIgnoresCaseAndOuterPunctuation()
        Dim d As New dbDictionary
        Assert.True(d.Contains("Colour"))
        Assert.True(d.Contains("(colour),"))
        Assert.False(d.Contains("colou"))
    End Sub

    <Fact>
    Public Sub SuggestionsListUserWordsAfterBuiltInOnesOnce()
        Dim u As New dbUserDictionary
        u.AddWord("colourzz")
        u.AddWord("colour")
        Dim s = New dbDictionary().GetSimilarExpressions("colou")
        Assert.Equal("colourzz", s.Last)
        Assert.Equal(1, s.Where(Function(w) w = "colour").Count)
    End Sub

    <Fact>
    Public Sub TheUsersWordsAreSavedLowercaseAndLoadBack()
        Dim u As New dbUserDictionary
        u.AddWord("Zyxw")
        u.AddWord("qpqp")
        Assert.Equal({"zyxw", "qpqp"}, New dbUserDictionary().Words)
        Assert.True(New dbDictionary().Contains("ZYXW"))
    End Sub

End Class
