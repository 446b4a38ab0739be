' A dialog that shows the words of a user dictionary in a list box and lets the user add, edit or
' remove them. The Dictionary property must be set before the form loads, because loading fills
' the list from it. Each change goes through the dictionary first, and then the list is rebuilt
' from dict.Words, so a list position always matches the same position in Words.
Imports System.Windows.Forms
Public Class dlgOptions

    Dim dict As telviTia.dbUserDictionary = Nothing

    Public Property Dictionary() As telviTia.dbUserDictionary
        Set(ByVal value As telviTia.dbUserDictionary)
            dict = value
        End Set
        Get
            Return dict
        End Get
    End Property

    Private Sub dlgOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        refreshList()

    End Sub

    Private Sub refreshList()

        lbDict.Items.Clear()

        ' dict must already be assigned through Dictionary; while it is Nothing, reading
        ' dict.Words throws before any item is added.
        For Each Item As String In dict.Words

            lbDict.Items.Add(Item)

        Next

    End Sub

    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd.Click

        Dim dlg As New dlgAddWord

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            dict.AddWord(dlg.tbWord.Text)

            ' The list is rebuilt so that the word added by AddWord appears in the same order as
            ' it sits in Words.
            refreshList()

        End If

    End Sub

    Private Sub butEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEdit.Click

        Dim dlg As New dlgEditWord

        ' The list box index is used directly as the index into Words. This works only because
        ' refreshList adds the items in Words order.
        dlg.tbOldWord.Text = dict.Words.Item(lbDict.SelectedIndex)
        dlg.tbWord.Text = dict.Words.Item(lbDict.SelectedIndex)

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The word is replaced in place at the same index, saved, and then the list is rebuilt
            ' so it shows the stored value.
            dict.Words.Item(lbDict.SelectedIndex) = dlg.tbWord.Text

            dict.SaveThisDictionary()

            refreshList()

        End If

    End Sub

    Private Sub butRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRemove.Click

        If MessageBox.Show("Are you sure you want to remove word """ & dict.Words.Item(lbDict.SelectedIndex) & """ ?", Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then

            dict.Words.RemoveAt(lbDict.SelectedIndex)

            dict.SaveThisDictionary()

            refreshList()

        End If

    End Sub

    Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click

        Me.Close()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Edit and Remove both read SelectedIndex, so they are enabled only while an item is
        ' selected. This prevents an index of -1 from reaching Words.
        Dim hasSelection As Boolean = lbDict.Items.Count > 0 And lbDict.SelectedItems.Count > 0
        butEdit.Enabled = hasSelection
        butRemove.Enabled = hasSelection

    End Sub
End Class
