''' <summary>
''' Shows tips stored as "title|tip" entries in ListBox1, stepping through them in order and
''' wrapping around, starting from a random early entry. The checkbox saves whether tips appear on
''' startup.
''' </summary>
Public Class dlgTip
    Dim sIndex As Integer = 0
    Public Function CurrentTitle() As String
        ' The title is the text before the first "|" in the current entry, with spaces trimmed.
        Return ListBox1.Items(sIndex).ToString().Split("|")(0).Trim()
    End Function

    Public Function CurrentTip() As String
        Return ListBox1.Items(sIndex).ToString().Split("|")(1).Trim()
    End Function

    Private Sub dlgTip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oRand As New Random
        Randomize()

        ' Next(0, 2) yields 0 or 1, and nextTip increments before showing, so the first tip shown
        ' is entry 1 or 2.
        sIndex = oRand.Next(0, 2)
        nextTip()
    End Sub

    Public Sub nextTip()
        sIndex += 1
        ' Wraps around after the last entry: with 5 items, index 4 becomes 5, which resets to 0.
        If Not (sIndex < ListBox1.Items.Count) Then sIndex = 0
        lbTitle.Text = CurrentTitle()
        lbTip.Text = CurrentTip()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nextTip()
    End Sub

    Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        modSetting.SetMySetting("ShowTipsOnStartup", CheckBox1.Checked)
    End Sub
End Class
