''' <summary>
''' The program's settings, kept between runs in Visual Basic's own per-user settings store.
''' </summary>
Public Module modSetting

    Public Function GetMySetting(ByVal name As String, ByVal defaultValue As Object) As Object
        Return GetSetting("NewsBox", "Settings", name, CStr(defaultValue))
    End Function

    Public Sub SetMySetting(ByVal name As String, ByVal value As Object)
        SaveSetting("NewsBox", "Settings", name, CStr(value))
    End Sub

End Module
