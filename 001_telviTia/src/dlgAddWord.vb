''' <summary>
''' Accepts a word entry and returns OK only when the text box holds more than whitespace.
''' </summary>
Public Class dlgAddWord

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Blank or whitespace-only input shows a warning and leaves the dialog open.
        If tbWord.Text.Trim = "" Then
            MessageBox.Show("Please enter a word first!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
