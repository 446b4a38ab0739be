Imports System.IO
Imports System.Xml

''' <summary>
''' Personal word list kept as myWords.xml in the application folder; every entry is stored
''' lowercase.
''' </summary>
Public Class dbUserDictionary
    Private mWords As New List(Of String)
    Sub New()
        ' A missing file leaves the list empty. Load errors are not caught, so they propagate out
        ' of the constructor.
        Dim wordsFile As String = App_Path() + "myWords.xml"
        If File.Exists(wordsFile) Then
            Dim xmlFile As New XmlDocument
            xmlFile.Load(wordsFile)
            ' Words are the children of the document's first node, matching the single words
            ' element that SaveThisDictionary writes.
            For Each itm As XmlNode In xmlFile.FirstChild.ChildNodes
                mWords.Add(itm.InnerText.ToLower)
            Next
        End If
    End Sub

    Public ReadOnly Property Words As List(Of String)
        Get
            Return mWords
        End Get
    End Property

    ''' <summary>
    '''  Checks if the current dictionary contains a word
    ''' </summary>
    ''' <param name="str">Word to check in dictionary</param>
    ''' <returns>true if word was found, false if word was not found</returns>
    ''' <remarks>The search word is converted to lower case.</remarks>
    Public Function Contains(str As String) As Boolean
        Dim ss As String = TrimPunctuation(str.ToLower)
        Try
            Return mWords.Contains(ss)
        Catch ex As Exception
            ex.ShowError("dbUserDictionary.Contains()", True)
        End Try
    End Function

    ''' <summary>
    ''' Gets a list of similar Expression to user add in current user dictionary
    ''' </summary>
    ''' <param name="str">string to find similar expression</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSimilarExpressions(str As String) As List(Of String)
        Dim lst As New List(Of String)
        Try
            Dim mList As IEnumerable(Of String) = From word In mWords _
                                                    Where word Like TrimPunctuation(str) + "*"
            For Each word As String In mList
                lst.Add(word)
            Next
            Return lst
        Catch ex As Exception
            ex.ShowError("UserDictionary.GetSimilarExpressions()", True)
        End Try
    End Function

    ''' <summary>
    ''' Adds a word to dictionary (converting it to lower case)
    ''' </summary>
    ''' <param name="str">string to be added</param>
    ''' <remarks></remarks>
    Public Sub AddWord(str As String)
        Try
            ' Duplicates are not checked, so adding a word twice stores it twice.
            mWords.Add(LCase(str))
            ' The whole list is rewritten to disk on every addition.
            SaveThisDictionary()
        Catch ex As Exception
            ex.ShowError(True)
        End Try
    End Sub

    ''' <summary>
    '''  Saves the current user dictionary as XML file
    ''' </summary>
    ''' <remarks></remarks>
    Sub SaveThisDictionary()
        ' This is the same path the constructor reads, so saved words are loaded by the next
        ' instance.
        Dim wordsFile As String = App_Path() + "myWords.xml"
        Try
            'Save current dictionary to File (as xml to test later)
            Dim xmlFile As XmlDocument = New XmlDocument
            Dim xmlWords As XmlNode = xmlFile.CreateElement("words")
            For Each w As String In mWords
                Dim xmlWord = xmlFile.CreateElement("word")
                xmlWord.InnerText = w
                xmlWords.AppendChild(xmlWord)
            Next
            xmlFile.AppendChild(xmlWords)
            ' Save overwrites any existing file. If it fails, the error is shown but the word
            ' stays in memory for this dictionary instance.
            xmlFile.Save(wordsFile)
        Catch ex As Exception
            ex.ShowError(True)
        End Try

    End Sub

End Class
