''' <summary>
''' Exercises the meeting panel: filling slots, the upcoming-meeting notice, loading a meeting back
''' by double-click, clearing ticked slots, the save file layout and the title box's own menu.
''' ShowMeetings starts from fresh data and opens the third tab. AddMeeting fills the title, date
''' and slot number before pressing Add. Each test therefore works on an empty panel.
''' </summary>
Public Class MeetingTests

    ''' <summary>
    ''' With fresh data the third tab names Meetings, which the section-button test in the main
    ''' window tests also relies on.
    ''' </summary>
    Private Shared Function ShowMeetings() As MeetingSection
        StartWithNewData()
        Main.Section3Button.PerformClick()
        Return Main.MeetingSection
    End Function

    Private Shared Sub AddMeeting(ByVal meetings As MeetingSection, ByVal slot As String, ByVal title As String, ByVal day As Date)
        meetings.meetingTitleTextBox.Text = title
        meetings.meetingDatePicker.Value = day
        ' The slot number goes in last and picks the slot to fill. As the test with "#" shows, a
        ' value that is not a number picks no slot.
        meetings.meetingNumberComboBox.Text = slot
        meetings.addMeetingButton.PerformClick()
    End Sub

    <Fact>
    Public Sub AddingMeetingsForTodayFillsTheSlotAndCountsThemInTheNotice()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       AddMeeting(meetings, "3", "Standup", Date.Today)
                       Assert.Equal("Standup", meetings.meeting3TitleLabel.Text)
                       Assert.Equal(meetings.meetingDatePicker.Text, meetings.meeting3DateLabel.Text)
                       Assert.Equal(meetings.meetingTimeSPicker.Text, meetings.meeting3TimeSLabel.Text)
                       ' After Add, the title box is cleared and the slot box is reset to "#", as
                       ' the task panel also does.
                       Assert.Equal("", meetings.meetingTitleTextBox.Text)
                       Assert.Equal("#", meetings.meetingNumberComboBox.Text)
                       Assert.True(meetings.saveMeetingsButton.Enabled)
                       Assert.True(Main.meetingsNotificationLabel.Visible)
                       Assert.Equal("Upcoming Meeting", Main.meetingsNotificationLabel.Text)
                       ' Once the meetings notice shows, the tasks notice is expected at this
                       ' fixed place.
                       Assert.Equal(New Point(470, 24), Main.tasksNotificationLabel.Location)
                       AddMeeting(meetings, "5", "Review", Date.Today)
                       ' A meeting for tomorrow is not counted, so the notice reads 2 for the two
                       ' meetings today.
                       AddMeeting(meetings, "6", "Later", Date.Today.AddDays(1))
                       Assert.Equal("2 Upcoming Meetings", Main.meetingsNotificationLabel.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub WithoutNotificationsNoNoticeShowsAndAddWithoutANumberChangesNoSlot()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       ' Set after ShowMeetings, so the add button must read the setting at the
                       ' time of each add.
                       Settings.UseNotifications = "NO"
                       AddMeeting(meetings, "1", "Standup", Date.Today)
                       Assert.Equal("Standup", meetings.meeting1TitleLabel.Text)
                       Assert.False(Main.meetingsNotificationLabel.Visible)
                       ' "#" names no slot, yet the title box is still cleared.
                       AddMeeting(meetings, "#", "Nowhere", Date.Today)
                       Assert.Equal("Standup", meetings.meeting1TitleLabel.Text)
                       Assert.Equal("", meetings.meetingTitleTextBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingATitleLoadsTheMeetingBack()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       AddMeeting(meetings, "7", "Dentist", Date.Today.AddDays(3))
                       Dim dateAdded As String = meetings.meeting7DateLabel.Text
                       ' The picker is moved to today first, so the check below proves the
                       ' double-click put the saved date back.
                       meetings.meetingDatePicker.Value = Date.Today
                       Raise(meetings.meeting7TitleLabel, "OnDoubleClick", EventArgs.Empty)
                       Assert.Equal("Dentist", meetings.meetingTitleTextBox.Text)
                       Assert.Equal(dateAdded, meetings.meetingDatePicker.Text)
                       Assert.Equal("7", meetings.meetingNumberComboBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesOnlyTickedSlotsAndSelectAllTicksEveryOne()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       AddMeeting(meetings, "1", "Keep", Date.Today)
                       AddMeeting(meetings, "2", "Drop", Date.Today)
                       ' Only slot 2 is ticked, so slot 1 must survive the clear.
                       meetings.clearMeeting2CheckBox.Checked = True
                       meetings.clearMeetingsButton.PerformClick()
                       Assert.Equal("Keep", meetings.meeting1TitleLabel.Text)
                       Assert.Equal("", meetings.meeting2TitleLabel.Text)
                       Assert.Equal("", meetings.meeting2DateLabel.Text)
                       ' The clear also unticks the boxes it acted on.
                       Assert.False(meetings.clearMeeting2CheckBox.Checked)

                       ' Each click on Select All flips every slot box: the first click ticks all
                       ' eight, the next unticks them, and the third ticks them again.
                       Raise(meetings.selectAllCheckBox, "OnClick", EventArgs.Empty)
                       Assert.True(meetings.clearMeeting1CheckBox.Checked)
                       Assert.True(meetings.clearMeeting8CheckBox.Checked)
                       Raise(meetings.selectAllCheckBox, "OnClick", EventArgs.Empty)
                       Assert.False(meetings.clearMeeting1CheckBox.Checked)
                       Raise(meetings.selectAllCheckBox, "OnClick", EventArgs.Empty)
                       meetings.clearMeetingsButton.PerformClick()
                       Assert.Equal("", meetings.meeting1TitleLabel.Text)
                       ' Clearing also resets Select All itself.
                       Assert.False(meetings.selectAllCheckBox.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesFourLinesForEachOfTheEightSlots()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       AddMeeting(meetings, "2", "Standup", Date.Today)
                       meetings.saveMeetingsButton.PerformClick()
                       Dim lines() As String = File.ReadAllLines(Settings.SaveMeetingsPath)
                       ' Eight slots of four lines give 32. Slot n starts at index 4 × (n − 1), so
                       ' slot 2's title is at index 4 and its date at index 5.
                       Assert.Equal(32, lines.Length)
                       Assert.Equal("Standup", lines(4))
                       Assert.Equal(meetings.meeting2DateLabel.Text, lines(5))
                       ' Untouched slot 1 is written as an empty line.
                       Assert.Equal("", lines(0))
                       Assert.False(meetings.saveMeetingsButton.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TheTitleBoxMenuCutsPastesAndClears()
        OnUiThread(Sub()
                       Dim meetings As MeetingSection = ShowMeetings()
                       meetings.meetingTitleTextBox.Text = "Lunch"
                       ' Mono keeps a text box menu of its own here; a right-click would open it, and wait.
                       Assert.True(GetType(Control).GetField("context_menu", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(meetings.meetingTitleTextBox) Is Nothing)
                       Dim rightClick As Message = Message.Create(meetings.meetingTitleTextBox.Handle, &H7B, meetings.meetingTitleTextBox.Handle, New IntPtr(-1))
                       ' Passes the message straight to TextBox.WndProc by reflection, as a
                       ' right-click would deliver it, and then expects the panel's strip to open.
                       GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(meetings.meetingTitleTextBox, New Object() {rightClick})
                       Assert.True(meetings.rtClickMenuMeetingsTBContextMenuStrip.Visible)
                       meetings.rtClickMenuMeetingsTBContextMenuStrip.Close()
                       meetings.meetingTitleTextBox.SelectAll()
                       ' Cut and then Paste go through the clipboard, so the text comes back
                       ' unchanged.
                       meetings.CutToolStripMenuItem.PerformClick()
                       Assert.Equal("", meetings.meetingTitleTextBox.Text)
                       meetings.PasteToolStripMenuItem.PerformClick()
                       Assert.Equal("Lunch", meetings.meetingTitleTextBox.Text)
                       ' Clear All empties the whole box.
                       meetings.ClearAllToolStripMenuItem.PerformClick()
                       Assert.Equal("", meetings.meetingTitleTextBox.Text)
                   End Sub)
    End Sub
End Class
