'<image>
'   <title>Coke</title>
'   <url>http://mysite/coke.gif</url>
'   <link>http://www.coke.co.uk/</link>
'   <width>88</width>
'   <height>31</height>
'   <description>Coke</description>
'</image>


Public Structure rssImage
    Public Title As String
    Public Description As String
    Public Link As String
    Public URL As String
    Public Width As Integer
    Public Height As Integer
End Structure
