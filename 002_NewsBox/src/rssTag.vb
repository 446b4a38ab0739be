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
        Dim a As New rssTag
        Dim t As Xml.XmlAttribute
        Dim r As rssTag = Me

        r.Name = node.Name
        r.InnerValue = node.InnerText
        r.mAttributes = New List(Of rssAttribute)

        If Not IsNothing(node.Attributes) Then
            For Each nAttributes As Xml.XmlAttribute In node.Attributes
                t = CType(nAttributes, Xml.XmlAttribute)
                r.Attributes.Add(New rssAttribute(t.Name, t.Value))

            Next
        End If
        r = Nothing

    End Sub
End Class
