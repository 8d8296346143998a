''' <summary>
''' Shows help topics stored as rich-text files in the program folder's Help Topics subfolder,
''' chosen by the combo box's text, and offers a matching video. Selecting a topic loads its file,
''' or reports the missing file and reveals a link explaining where the files belong. The video link
''' rebuilds the same path from the current text, so it relies on the selection handler having
''' enabled it.
''' </summary>
Public Class helpSubPanel

    Private Sub helpTopicsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpTopicsComboBox.SelectedIndexChanged
        Dim rtfPath As String

        rtfPath = My.Settings.ProgramFolderPath & "\Help Topics\" & helpTopicsComboBox.Text & ".rtf"
        Dim videoPath As String = My.Settings.ProgramFolderPath & "\Help Topics\" & helpTopicsComboBox.Text & " Video.wmv"

        ' An empty selection clears the display silently, though the file checks below still run
        ' on the resulting paths.
        If helpTopicsComboBox.Text = "" Then
            helpDisplayRichTextBox.Clear()
        Else


            If My.Computer.FileSystem.FileExists(rtfPath) Then
                helpDisplayRichTextBox.LoadFile(rtfPath)
            Else
                MessageBox.Show("Help Topic RichText File for '" & helpTopicsComboBox.Text & "' Does Not Exist", "Error - Help Section", MessageBoxButtons.OK, MessageBoxIcon.Error)
                helpDisplayRichTextBox.Clear()
                ' Once shown, the errors link stays visible; nothing here hides it again.
                errorsLinkLabel.Visible = True
            End If


        End If

        ' The video link is enabled only when both files exist, so a topic with a video but no
        ' rich-text file leaves it disabled.
        If My.Computer.FileSystem.FileExists(rtfPath) And My.Computer.FileSystem.FileExists(videoPath) Then
            videoLinkLabel.Enabled = True
        Else
            videoLinkLabel.Enabled = False
        End If

        helpDisplayRichTextBox.Focus()

    End Sub

    Private Sub videoLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles videoLinkLabel.LinkClicked
        Dim videoLocation As String = My.Settings.ProgramFolderPath & "\Help Topics\" & helpTopicsComboBox.Text & " Video.wmv"
        ' Opens the video with whatever program the system associates with its file type.
        Process.Start(videoLocation)
    End Sub

    Private Sub errorsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles errorsLinkLabel.LinkClicked
        MessageBox.Show("Check your My Daily Planner folder for the Help Topics folder." & vbNewLine & "Please visit the website for the Help Topics files and more information." & vbNewLine & "See 'About' for website links.", "Errors? - Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
