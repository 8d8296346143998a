''' <summary>
''' This is the notes panel. It shows one notes file at a time, named by noteFileInfoLabel.
''' </summary>
Public Class NoteSection

    Private Sub notesRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notesRichTextBox.TextChanged
        saveNotesButton.Enabled = True
    End Sub

    Private Sub saveNotesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveNotesButton.Click
        notesRichTextBox.SaveFile(My.Settings.SaveNotes1Path, RichTextBoxStreamType.RichText)
        saveNotesButton.Enabled = False
    End Sub
End Class
