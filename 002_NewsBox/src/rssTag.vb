''' <summary>
''' Keeps an element generically as name, inner text and attributes so tags nothing else handles can
''' be written back. The empty constructor leaves all three Nothing. The XmlNode constructor copies
''' the name and InnerText, which joins the text of any child elements, and copies each attribute in
''' order into a new list, left empty when there are none.
''' </summary>
Public Class rssTag

    Private mAttributes As List(Of rssAttribute)
    Public Property Attributes() As List(Of rssAttribute)
        Get
            Return mAttributes
        End Get
        Set(ByVal value As List(Of rssAttribute))
            mAttributes = value
        End Set
    End Property
    Private mName As String
    Public Property Name() As String
        Get
            Return mName
        End Get
        Set(ByVal value As String)
            mName = value
        End Set
    End Property


    Private mInnerValue As String
    Public Property InnerValue() As String
        Get
            Return mInnerValue
        End Get
        Set(ByVal value As String)
            mInnerValue = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal node As Xml.XmlNode)
        Name = node.Name
        InnerValue = node.InnerText
        mAttributes = New List(Of rssAttribute)

        If Not IsNothing(node.Attributes) Then
            For Each t As Xml.XmlAttribute In node.Attributes
                Attributes.Add(New rssAttribute(t.Name, t.Value))

            Next
        End If

    End Sub
End Class
