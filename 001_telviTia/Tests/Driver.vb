''' <summary>
''' Answers the modal forms that a call opens from a WinForms Timer that runs inside their modal
''' loops: each action in turn acts on the topmost modal form, once it is another than the last.
''' </summary>
Public Module Driver

    Public Sub Answer(ByVal ParamArray acts() As Action(Of Form))
        Dim queue As New Queue(Of Action(Of Form))(acts)
        Dim last As Form = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If queue.Count = 0 Then t.Stop() : Return
                               Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                               If top IsNot Nothing AndAlso top IsNot last Then
                                   last = top
                                   ' Run from the message queue, not inside Tick, so that a dialog the act opens
                                   ' gets ticks of its own.
                                   Dim act As Action(Of Form) = queue.Dequeue()
                                   top.BeginInvoke(Sub() act(top))
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' The control named name, or with the text name (ignoring the ampersand), anywhere on f.
    ''' </summary>
    Public Function Find(ByVal f As Control, ByVal name As String) As Control
        For Each c As Control In f.Controls
            If c.Name = name OrElse c.Text.Replace("&", "") = name Then Return c
            Dim inner As Control = Find(c, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Press(ByVal f As Form, ByVal name As String)
        CType(Find(f, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Closes a message box with its first button, and keeps its text.
    ''' </summary>
    Public Function Ok(Optional ByVal said As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(f)
                   ' Mono's message box draws its text, kept in a field of its own.
                   Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   If said IsNot Nothing Then said.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                   f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).First.PerformClick()
               End Sub
    End Function

End Module
