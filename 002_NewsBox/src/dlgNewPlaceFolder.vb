''' <summary>
''' Asks for a name and accepts only a non-blank one; otherwise it warns and keeps the dialog open.
''' </summary>
Public Class dlgNewPlaceFolder

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOK.Click
        If TextBox1.Text.Trim = "" Then
            MessageBox.Show("Name cannot be empty!")
            Me.DialogResult = Windows.Forms.DialogResult.None
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
