''' <summary>
''' Keeps up to eight meeting slots. Each slot is held only as four label texts: title, date, start
''' time and end time. Add copies the entry controls into the slot named by the number combo box,
''' and double-clicking a slot title copies that slot back into the editor. Save writes all 32 label
''' texts to one file, and Clear blanks the slots whose checkboxes are ticked. Add and Clear enable
''' the save button and Save disables it. After an add, if the UseNotifications setting is "YES",
''' the code counts the slots dated today (read through my_Daily_PlannerForm.MeetingSection rather
''' than Me) and updates that form's meetings notification label.
''' </summary>
Public Class MeetingSection

    'Meeting Section
    Private Sub addMeetingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addMeetingButton.Click
        'Meeting1
        If meetingNumberComboBox.Text = "1" Then
            ' The combo box text is compared as a string, "1" to "8". Any other text, such as the
            ' "#" placeholder, matches no branch, so no slot changes, but the steps after the If
            ' chain still run. The date and times are copied as the pickers' displayed text, not
            ' as Date values.
            meeting1TitleLabel.Text = meetingTitleTextBox.Text
            meeting1DateLabel.Text = meetingDatePicker.Text
            meeting1TimeSLabel.Text = meetingTimeSPicker.Text
            meeting1TimeELabel.Text = meetingTimeEPicker.Text
        Else
            'Meeting2
            If meetingNumberComboBox.Text = "2" Then
                ' Slot 2 gets the same four copies as slot 1, as does each slot below.
                meeting2TitleLabel.Text = meetingTitleTextBox.Text
                meeting2DateLabel.Text = meetingDatePicker.Text
                meeting2TimeSLabel.Text = meetingTimeSPicker.Text
                meeting2TimeELabel.Text = meetingTimeEPicker.Text
            Else
                'Meeting3
                If meetingNumberComboBox.Text = "3" Then
                    meeting3TitleLabel.Text = meetingTitleTextBox.Text
                    meeting3DateLabel.Text = meetingDatePicker.Text
                    meeting3TimeSLabel.Text = meetingTimeSPicker.Text
                    meeting3TimeELabel.Text = meetingTimeEPicker.Text
                Else
                    'Meeting4
                    If meetingNumberComboBox.Text = "4" Then
                        meeting4TitleLabel.Text = meetingTitleTextBox.Text
                        meeting4DateLabel.Text = meetingDatePicker.Text
                        meeting4TimeSLabel.Text = meetingTimeSPicker.Text
                        meeting4TimeELabel.Text = meetingTimeEPicker.Text
                    Else
                        'meeting5
                        If meetingNumberComboBox.Text = "5" Then
                            meeting5TitleLabel.Text = meetingTitleTextBox.Text
                            meeting5DateLabel.Text = meetingDatePicker.Text
                            meeting5TimeSLabel.Text = meetingTimeSPicker.Text
                            meeting5TimeELabel.Text = meetingTimeEPicker.Text
                        Else
                            'Meeting6
                            If meetingNumberComboBox.Text = "6" Then
                                meeting6TitleLabel.Text = meetingTitleTextBox.Text
                                meeting6DateLabel.Text = meetingDatePicker.Text
                                meeting6TimeSLabel.Text = meetingTimeSPicker.Text
                                meeting6TimeELabel.Text = meetingTimeEPicker.Text
                            Else
                                'Meeting7
                                If meetingNumberComboBox.Text = "7" Then
                                    meeting7TitleLabel.Text = meetingTitleTextBox.Text
                                    meeting7DateLabel.Text = meetingDatePicker.Text
                                    meeting7TimeSLabel.Text = meetingTimeSPicker.Text
                                    meeting7TimeELabel.Text = meetingTimeEPicker.Text
                                Else
                                    'Meeting8
                                    If meetingNumberComboBox.Text = "8" Then
                                        ' This is the last branch. When the combo text is not "1"
                                        ' to "8", no slot is written.
                                        meeting8TitleLabel.Text = meetingTitleTextBox.Text
                                        meeting8DateLabel.Text = meetingDatePicker.Text
                                        meeting8TimeSLabel.Text = meetingTimeSPicker.Text
                                        meeting8TimeELabel.Text = meetingTimeEPicker.Text
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The notification count runs only when the setting equals the exact string "YES". It runs
        ' after the slot is written, so a slot just added for today is counted.
        If My.Settings.UseNotifications = "YES" Then
            CheckNotificationsForUpdates()
        End If
        ' The save button is enabled even when no branch matched and nothing changed.
        saveMeetingsButton.Enabled = True
        meetingTitleTextBox.Clear()
        meetingTitleTextBox.Focus()
        ' Resetting to "#" means a later Add without a new number choice matches no slot, so a
        ' filled slot is not overwritten by accident.
        meetingNumberComboBox.Text = "#"
    End Sub
    Private Sub CheckNotificationsForUpdates()
        ' The Date has a midnight time part, so converting it to String gives only the date. A
        ' slot counts only when its date label text equals this string character for character,
        ' which needs the date picker's display format to match.
        Dim todayDate As String = My.Computer.Clock.LocalTime.Date
        ' The count starts at 0, and each of the eight checks adds at most 1, so it ends between 0
        ' and 8.
        Dim count As Integer
        If my_Daily_PlannerForm.MeetingSection.meeting1DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting2DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting3DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting4DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting5DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting6DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting7DateLabel.Text = todayDate Then
            count += 1
        End If
        If my_Daily_PlannerForm.MeetingSection.meeting8DateLabel.Text = todayDate Then
            count += 1
        End If
        ' The tasks label is moved only while the meetings label is still hidden, which in this
        ' code is just before its first display. It is then made visible, so later calls skip the
        ' move.
        If my_Daily_PlannerForm.meetingsNotificationLabel.Visible = False Then
            my_Daily_PlannerForm.tasksNotificationLabel.Location = New Point(470, 24)
        End If
        my_Daily_PlannerForm.meetingsNotificationLabel.Visible = True
        ' For example, if slots 2 and 5 carry today's date, count is 2 and the label reads "2
        ' Upcoming Meetings". A count of exactly 1 drops the number.
        If count = 1 Then
            my_Daily_PlannerForm.meetingsNotificationLabel.Text = "Upcoming Meeting"
            my_Daily_PlannerForm.meetingsNotificationLabel.BackColor = Color.MistyRose
        ElseIf count > 1 Then
            my_Daily_PlannerForm.meetingsNotificationLabel.Text = count & " Upcoming Meetings"
            my_Daily_PlannerForm.meetingsNotificationLabel.BackColor = Color.MistyRose
        ElseIf count = 0 Then
            ' The zero case sets only the text and leaves BackColor alone, so a MistyRose set by
            ' an earlier call stays.
            my_Daily_PlannerForm.meetingsNotificationLabel.Text = "No Upcoming Meetings"
        End If
    End Sub
    Private Sub saveMeetingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveMeetingsButton.Click
        ' This StreamWriter constructor overwrites any existing file at the path. If it throws,
        ' nothing below runs, and the save button stays enabled.
        Dim fileWriter As New IO.StreamWriter(My.Settings.SaveMeetingsPath)
        ' The file holds 32 lines, four per slot in the order title, date, start, end, for slots 1
        ' through 8. Blank slots still write empty lines so every slot keeps its fixed position,
        ' which any reader of this file must follow.
        fileWriter.WriteLine(meeting1TitleLabel.Text)
        fileWriter.WriteLine(meeting1DateLabel.Text)
        fileWriter.WriteLine(meeting1TimeSLabel.Text)
        fileWriter.WriteLine(meeting1TimeELabel.Text)
        fileWriter.WriteLine(meeting2TitleLabel.Text)
        fileWriter.WriteLine(meeting2DateLabel.Text)
        fileWriter.WriteLine(meeting2TimeSLabel.Text)
        fileWriter.WriteLine(meeting2TimeELabel.Text)
        fileWriter.WriteLine(meeting3TitleLabel.Text)
        fileWriter.WriteLine(meeting3DateLabel.Text)
        fileWriter.WriteLine(meeting3TimeSLabel.Text)
        fileWriter.WriteLine(meeting3TimeELabel.Text)
        fileWriter.WriteLine(meeting4TitleLabel.Text)
        fileWriter.WriteLine(meeting4DateLabel.Text)
        fileWriter.WriteLine(meeting4TimeSLabel.Text)
        fileWriter.WriteLine(meeting4TimeELabel.Text)
        fileWriter.WriteLine(meeting5TitleLabel.Text)
        fileWriter.WriteLine(meeting5DateLabel.Text)
        fileWriter.WriteLine(meeting5TimeSLabel.Text)
        fileWriter.WriteLine(meeting5TimeELabel.Text)
        fileWriter.WriteLine(meeting6TitleLabel.Text)
        fileWriter.WriteLine(meeting6DateLabel.Text)
        fileWriter.WriteLine(meeting6TimeSLabel.Text)
        fileWriter.WriteLine(meeting6TimeELabel.Text)
        fileWriter.WriteLine(meeting7TitleLabel.Text)
        fileWriter.WriteLine(meeting7DateLabel.Text)
        fileWriter.WriteLine(meeting7TimeSLabel.Text)
        fileWriter.WriteLine(meeting7TimeELabel.Text)
        fileWriter.WriteLine(meeting8TitleLabel.Text)
        fileWriter.WriteLine(meeting8DateLabel.Text)
        fileWriter.WriteLine(meeting8TimeSLabel.Text)
        fileWriter.WriteLine(meeting8TimeELabel.Text)
        ' Closing flushes the buffered lines to disk and releases the file.
        fileWriter.Close()
        ' A disabled save button marks everything as written. Add and Clear enable it again.
        saveMeetingsButton.Enabled = False
        meetingTitleTextBox.Focus()

    End Sub
    Private Sub clearMeetingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearMeetingsButton.Click
        ' Select-all is unchecked first. Setting Checked from code does not raise its Click
        ' handler, so the eight boxes are not reset by this line; each one is reset below, after
        ' its slot is cleared.
        selectAllCheckBox.Checked = False
        'Meeting1
        If clearMeeting1CheckBox.Checked = True Then
            ' Only slots whose checkbox is ticked are blanked, and the checkbox is then unticked.
            ' Unticked slots keep their text.
            meeting1TitleLabel.Text = ""
            meeting1DateLabel.Text = ""
            meeting1TimeSLabel.Text = ""
            meeting1TimeELabel.Text = ""
            clearMeeting1CheckBox.Checked = False
        End If
        'Meeting2
        If clearMeeting2CheckBox.Checked = True Then
            meeting2TitleLabel.Text = ""
            meeting2DateLabel.Text = ""
            meeting2TimeSLabel.Text = ""
            meeting2TimeELabel.Text = ""
            clearMeeting2CheckBox.Checked = False
        End If
        'Meeting3
        If clearMeeting3CheckBox.Checked = True Then
            meeting3TitleLabel.Text = ""
            meeting3DateLabel.Text = ""
            meeting3TimeSLabel.Text = ""
            meeting3TimeELabel.Text = ""
            clearMeeting3CheckBox.Checked = False
        End If
        'Meeting4
        If clearMeeting4CheckBox.Checked = True Then
            meeting4TitleLabel.Text = ""
            meeting4DateLabel.Text = ""
            meeting4TimeSLabel.Text = ""
            meeting4TimeELabel.Text = ""
            clearMeeting4CheckBox.Checked = False
        End If
        'Meeting5
        If clearMeeting5CheckBox.Checked = True Then
            meeting5TitleLabel.Text = ""
            meeting5DateLabel.Text = ""
            meeting5TimeSLabel.Text = ""
            meeting5TimeELabel.Text = ""
            clearMeeting5CheckBox.Checked = False
        End If
        'Meeting6
        If clearMeeting6CheckBox.Checked = True Then
            meeting6TitleLabel.Text = ""
            meeting6DateLabel.Text = ""
            meeting6TimeSLabel.Text = ""
            meeting6TimeELabel.Text = ""
            clearMeeting6CheckBox.Checked = False
        End If
        'Meeting7
        If clearMeeting7CheckBox.Checked = True Then
            meeting7TitleLabel.Text = ""
            meeting7DateLabel.Text = ""
            meeting7TimeSLabel.Text = ""
            meeting7TimeELabel.Text = ""
            clearMeeting7CheckBox.Checked = False
        End If
        'Meeting8
        If clearMeeting8CheckBox.Checked = True Then
            meeting8TitleLabel.Text = ""
            meeting8DateLabel.Text = ""
            meeting8TimeSLabel.Text = ""
            meeting8TimeELabel.Text = ""
            clearMeeting8CheckBox.Checked = False
        End If
        ' Save is enabled even when no box was ticked and nothing was cleared.
        saveMeetingsButton.Enabled = True
    End Sub
    Private Sub meeting1TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting1TitleLabel.DoubleClick
        ' Double-clicking slot 1's title loads all four fields into the editor so they can be
        ' changed and added back.
        meetingTitleTextBox.Text = meeting1TitleLabel.Text
        meetingDatePicker.Text = meeting1DateLabel.Text
        meetingTimeSPicker.Text = meeting1TimeSLabel.Text
        meetingTimeEPicker.Text = meeting1TimeELabel.Text
        ' The integer 1 is converted to the text "1", so the next Add click writes the edited
        ' values back into slot 1.
        meetingNumberComboBox.Text = 1
    End Sub
    Private Sub meeting2TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting2TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting2TitleLabel.Text
        meetingDatePicker.Text = meeting2DateLabel.Text
        meetingTimeSPicker.Text = meeting2TimeSLabel.Text
        meetingTimeEPicker.Text = meeting2TimeELabel.Text
        meetingNumberComboBox.Text = 2
    End Sub
    Private Sub meeting3TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting3TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting3TitleLabel.Text
        meetingDatePicker.Text = meeting3DateLabel.Text
        meetingTimeSPicker.Text = meeting3TimeSLabel.Text
        meetingTimeEPicker.Text = meeting3TimeELabel.Text
        meetingNumberComboBox.Text = 3
    End Sub
    Private Sub meeting4TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting4TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting4TitleLabel.Text
        meetingDatePicker.Text = meeting4DateLabel.Text
        meetingTimeSPicker.Text = meeting4TimeSLabel.Text
        meetingTimeEPicker.Text = meeting4TimeELabel.Text
        meetingNumberComboBox.Text = 4
    End Sub
    Private Sub meeting5TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting5TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting5TitleLabel.Text
        meetingDatePicker.Text = meeting5DateLabel.Text
        meetingTimeSPicker.Text = meeting5TimeSLabel.Text
        meetingTimeEPicker.Text = meeting5TimeELabel.Text
        meetingNumberComboBox.Text = 5
    End Sub
    Private Sub meeting6TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting6TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting6TitleLabel.Text
        meetingDatePicker.Text = meeting6DateLabel.Text
        meetingTimeSPicker.Text = meeting6TimeSLabel.Text
        meetingTimeEPicker.Text = meeting6TimeELabel.Text
        meetingNumberComboBox.Text = 6
    End Sub
    Private Sub meeting7TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting7TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting7TitleLabel.Text
        meetingDatePicker.Text = meeting7DateLabel.Text
        meetingTimeSPicker.Text = meeting7TimeSLabel.Text
        meetingTimeEPicker.Text = meeting7TimeELabel.Text
        meetingNumberComboBox.Text = 7
    End Sub
    ''' <summary>
    ''' Slot 8 follows the same load pattern as slots 1 to 7, with its number put in the combo box
    ''' so Add targets it.
    ''' </summary>
    Private Sub meeting8TitleLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meeting8TitleLabel.DoubleClick
        meetingTitleTextBox.Text = meeting8TitleLabel.Text
        meetingDatePicker.Text = meeting8DateLabel.Text
        meetingTimeSPicker.Text = meeting8TimeSLabel.Text
        meetingTimeEPicker.Text = meeting8TimeELabel.Text
        meetingNumberComboBox.Text = 8
    End Sub
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        ' All five edit menu items act only on the title text box, not on the pickers.
        meetingTitleTextBox.Undo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        meetingTitleTextBox.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        meetingTitleTextBox.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        meetingTitleTextBox.Paste()
    End Sub

    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
        ' This empties only the title box. Slot labels are cleared through the clear checkboxes
        ' and the Clear button.
        meetingTitleTextBox.Clear()
    End Sub
    Private Sub selectAllCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectAllCheckBox.Click
        ' The select-all state is copied onto all eight clear checkboxes. The ElseIf always holds
        ' when the first test fails. Ticking boxes one by one never updates select-all.
        If selectAllCheckBox.Checked = True Then
            clearMeeting1CheckBox.Checked = True
            clearMeeting2CheckBox.Checked = True
            clearMeeting3CheckBox.Checked = True
            clearMeeting4CheckBox.Checked = True
            clearMeeting5CheckBox.Checked = True
            clearMeeting6CheckBox.Checked = True
            clearMeeting7CheckBox.Checked = True
            clearMeeting8CheckBox.Checked = True
        ElseIf selectAllCheckBox.Checked = False Then
            ' Unticking select-all unticks every slot box, including any the user ticked by hand.
            clearMeeting1CheckBox.Checked = False
            clearMeeting2CheckBox.Checked = False
            clearMeeting3CheckBox.Checked = False
            clearMeeting4CheckBox.Checked = False
            clearMeeting5CheckBox.Checked = False
            clearMeeting6CheckBox.Checked = False
            clearMeeting7CheckBox.Checked = False
            clearMeeting8CheckBox.Checked = False
        End If
    End Sub
End Class
