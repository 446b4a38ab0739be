''' <summary>
''' Shows the startup-tips preference in a checkbox and writes it back on Save. A dirty flag is set
''' by any checkbox change and cleared after loading or saving. A timer polls that flag so Save is
''' enabled only while there are unsaved edits.
''' </summary>
Public Class dlgOptions

    Private hasChanged As Boolean

    Private Sub dlgOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        checkTipsOnStartup.Checked = GetMySetting("ShowTipsOnStartup", True)
        ' Cleared after assigning Checked, because that assignment can raise CheckedChanged and
        ' would mark the form dirty before any edit.
        hasChanged = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        butSave.Enabled = hasChanged
    End Sub

    Private Sub butSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSave.Click
        '// Tips on startup
        SetMySetting("ShowTipsOnStartup", checkTipsOnStartup.Checked)

        hasChanged = False

    End Sub

    Private Sub raiseChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkTipsOnStartup.CheckedChanged
        hasChanged = True
    End Sub

    Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click

        Me.Close()

    End Sub
End Class
