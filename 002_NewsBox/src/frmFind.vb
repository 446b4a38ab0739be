''' <summary>
''' Find dialog that hands its search text and case choice to the owning frmMain, which runs the
''' search. Each handler casts Owner to frmMain, so the dialog must be shown with a frmMain as its
''' owner.
''' </summary>
Public Class frmFind

    Private Sub butNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNext.Click
        With CType(Me.Owner, frmMain)
            ' The text is copied before FindNext, so each click searches for what the box holds at
            ' that moment.
            .SearchString = TextBox1.Text
            .FindNext()
        End With
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        With CType(Me.Owner, frmMain)
            .SearchCasing = CheckBox1.Checked
        End With
    End Sub

    Private Sub frmFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With CType(Me.Owner, frmMain)
            ' Reads the owner's stored casing so the checkbox matches it each time the dialog
            ' opens.
            CheckBox1.Checked = .SearchCasing
        End With
    End Sub
End Class
