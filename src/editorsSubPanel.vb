Public Class editorsSubPanel
    Dim subjectStreamReader As System.IO.StreamReader

    ''' <summary>
    ''' Saves the ten subject boxes to the subjects file, then rebuilds the task subject list from
    ''' that file.
    ''' </summary>
    Private Sub saveSubjectsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveSubjectsButton.Click
        Try
            ' This constructor overwrites the file, so it always holds exactly ten lines in box order,
            ' blanks included.
            Dim subjectStreamWriter As New System.IO.StreamWriter(My.Settings.SaveSubjectsPath) 'Instantiate a StreamWriter Object
            subjectStreamWriter.WriteLine(subject1TextBox.Text) 'Write line 1
            subjectStreamWriter.WriteLine(subject2TextBox.Text) 'Write line 2
            subjectStreamWriter.WriteLine(subject3TextBox.Text) 'Write line 3
            subjectStreamWriter.WriteLine(subject4TextBox.Text) 'Write line 4
            subjectStreamWriter.WriteLine(subject5TextBox.Text) 'Write line 5
            subjectStreamWriter.WriteLine(subject6TextBox.Text) 'Write line 6
            subjectStreamWriter.WriteLine(subject7TextBox.Text) 'Write line 7
            subjectStreamWriter.WriteLine(subject8TextBox.Text) 'Write line 8
            subjectStreamWriter.WriteLine(subject9TextBox.Text) 'Write line 9
            subjectStreamWriter.WriteLine(subject10TextBox.Text) 'Write line 10
            subjectStreamWriter.Close() 'Close the StreamWriter
            'Clears the Subject Combo Box so that no repeated TaskSection Subject Combo Box items occur
            my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Clear()
            Dim subject1 As String = "" 'First subject line
            Dim subject2 As String = "" 'Second subject line
            Dim subject3 As String = "" 'Third subject line
            Dim subject4 As String = "" 'Fourth subject line
            Dim subject5 As String = "" 'Fifth subject line
            Dim subject6 As String = "" 'Sixth subject line
            Dim subject7 As String = "" 'Seventh subject line
            Dim subject8 As String = "" 'Eighth subject line
            Dim subject9 As String = "" 'Ninth subject line
            Dim subject10 As String = "" 'Tenth subject line
            ' Reads back the file just written, so the combo box shows what is on disk rather than
            ' the text boxes.
            subjectStreamReader = New System.IO.StreamReader(My.Settings.SaveSubjectsPath) 'Instantiate a StreamReader Object
            subject1 = subjectStreamReader.ReadLine 'Store first line
            subject2 = subjectStreamReader.ReadLine 'Store second line
            subject3 = subjectStreamReader.ReadLine 'Store third line
            subject4 = subjectStreamReader.ReadLine 'Store fourth line
            subject5 = subjectStreamReader.ReadLine 'Store fifth line
            subject6 = subjectStreamReader.ReadLine 'Store sixth line
            subject7 = subjectStreamReader.ReadLine 'Store seventh line
            subject8 = subjectStreamReader.ReadLine 'Store eighth line
            subject9 = subjectStreamReader.ReadLine 'Store ninth line
            subject10 = subjectStreamReader.ReadLine 'Store tenth line
            ' ReadLine returns Nothing past the end of a short file, and Nothing = "" is True in
            ' Visual Basic, so missing lines are skipped like blank ones.
            If subject1 = "" Then
            Else
                'Add the first subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject1)
            End If
            ' Blank subjects are skipped, so item positions do not follow box numbers. With only
            ' boxes 1 and 3 filled, the list holds two items at indices 0 and 1.
            If subject2 = "" Then
            Else
                'Add the second subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject2)
            End If
            If subject3 = "" Then
            Else
                'Add the third subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject3)
            End If
            If subject4 = "" Then
            Else
                'Add the fourth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject4)
            End If
            If subject5 = "" Then
            Else
                'Add the fifth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject5)
            End If
            If subject6 = "" Then
            Else
                'Add the sixth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject6)
            End If
            If subject7 = "" Then
            Else
                'Add the seventh subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject7)
            End If
            If subject8 = "" Then
            Else
                'Add the eighth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject8)
            End If
            If subject9 = "" Then
            Else
                'Add the ninth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject9)
            End If
            If subject10 = "" Then
            Else
                'Add the tenth subject to the TaskSection Subject Combo Box if it is not blank
                my_Daily_PlannerForm.TaskSection.subjectComboBox.Items.Add(subject10)
            End If
            subjectStreamReader.Close() 'Close the Stream Reader 
            'Clear all string variables
            subject1 = "" 'First subject
            subject2 = "" 'Second subject
            subject3 = "" 'Third subject
            subject4 = "" 'Fourth subject
            subject5 = "" 'Fifth subject
            subject6 = "" 'Sixth subject
            subject7 = "" 'Seventh subject
            subject8 = "" 'Eighth subject
            subject9 = "" 'Ninth subject
            subject10 = "" 'Tenth subject
            ' Shown only when the read-back and all the adds completed.
            MessageBox.Show("Subject Save/Update Successful.", "Save/Update Successful", MessageBoxButtons.OK, MessageBoxIcon.Information) 'Confirmation to the user that the save was successful
        Catch ex As Exception 'Catch the exception 
            ' A file that cannot be written lands here before the subject list is cleared; a
            ' failure during the read-back lands here after it, and the list stays cleared.
            MessageBox.Show("Subject Data File Does Not Exist" + vbCrLf + "Update file path in User Settings", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error) 'Show error message to The User
        End Try
    End Sub

    ''' <summary>
    ''' Stores the four note section names in user settings, then reopens the notes section on notes
    ''' 1. Empty names are stored as given.
    ''' </summary>
    Private Sub saveNoteNamesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveNoteNamesButton.Click
        My.Settings.Notes1Name = notes1NameTextBox.Text 'Sets the Notes1Name settings variable defining the note one title
        My.Settings.Notes2Name = notes2NameTextBox.Text 'Sets the Notes2Name settings variable defining the note two title
        My.Settings.Notes3Name = notes3NameTextBox.Text 'Sets the Notes3Name settings variable defining the note three title
        My.Settings.Notes4Name = notes4NameTextBox.Text 'Sets the Notes4Name settings variable defining the note four title
        ' Writes the new names to the user settings store at this point, before the notes section
        ' is refreshed.
        My.Settings.Save() 'Save the value given to the note name user settings variables.
        ' Notes 1 is shown here because notes 1 is the file reloaded below, whichever section was
        ' open before.
        my_Daily_PlannerForm.NoteSection.noteFileInfoLabel.Text = My.Settings.Notes1Name 'This sets the section label of the note section to notes 1 name.
        Try
            ' LoadFile replaces the box contents, so unsaved edits in whichever notes section was
            ' open are discarded.
            my_Daily_PlannerForm.NoteSection.notesRichTextBox.LoadFile(My.Settings.SaveNotes1Path, RichTextBoxStreamType.RichText) 'Loads the notes one file into the notes text box
        Catch ex As Exception
            MessageBox.Show("Notes Data File Does Not Exist" + vbCrLf + "Update file path in User Settings", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error) 'Show error message to The User
        End Try
        ' Runs even when the load failed, so the save button is disabled in both cases.
        my_Daily_PlannerForm.NoteSection.saveNotesButton.Enabled = False 'Sets save notes button (since there aren't any changes to save) as disabled
    End Sub
End Class
