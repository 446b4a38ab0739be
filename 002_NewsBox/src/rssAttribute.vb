''' <summary>
''' Holds one XML attribute as a name and a value.
''' </summary>
Public Structure rssAttribute
    Public Name As String
    Public Value As String

    Public Sub New(ByVal iName As String, ByVal iValue As String)
        Name = iName
        Value = iValue
    End Sub
End Structure
