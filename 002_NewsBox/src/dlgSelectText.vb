''' <summary>
''' Lets the user mark text in a textbox and accepts only a selection that is not blank. Two buttons
''' select all text or clear the selection, then refocus the textbox.
''' </summary>
Public Class dlgSelectText

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        If tbSelect.SelectedText.Trim.Length = 0 Then
            MessageBox.Show("Please select some text first!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Resetting to None keeps the dialog open so the user can select again.
            Me.DialogResult = Windows.Forms.DialogResult.None
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.tbSelect.SelectAll()
        ' Focusing the box keeps the new selection visible.
        Me.tbSelect.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.tbSelect.SelectionLength = 0
        Me.tbSelect.Select()
    End Sub
End Class
