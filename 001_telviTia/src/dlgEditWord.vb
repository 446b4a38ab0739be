Public Class dlgEditWord

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Whitespace-only input counts as empty.
        If tbWord.Text.Trim = "" Then
            MessageBox.Show("Please enter a word first!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Setting DialogResult closes the form; butOK sets none of its own.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
