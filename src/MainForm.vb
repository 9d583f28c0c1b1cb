''' <summary>
''' Opens a modal dialog from either of two buttons. When the user confirms with non-empty text, it
''' appends the entry to a list box: a word goes to one list, and an error and correction pair,
''' joined by an arrow, goes to the other.
''' </summary>
Public Class MainForm

    Private Sub btAddWord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAddWord.Click
        Using dialog As New AddWordDialog
            ' AndAlso reads NewWord only after OK, and Using disposes the dialog once its values
            ' are read.
            If dialog.ShowDialog(Me) = DialogResult.OK AndAlso dialog.NewWord <> "" Then
                lbUserDictionary.Items.Add(dialog.NewWord)
            End If
        End Using
    End Sub

    Private Sub btAddAutoCorrection_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAddAutoCorrection.Click
        Using dialog As New AddAutoCorrection
            If dialog.ShowDialog(Me) = DialogResult.OK AndAlso dialog.ErrorToBeCorrected <> "" AndAlso dialog.Correction <> "" Then
                lbAutoCorrections.Items.Add(dialog.ErrorToBeCorrected & " -> " & dialog.Correction)
            End If
        End Using
    End Sub

End Class
