''' <summary>
''' Drives the main window through its controls to check section switching, tab settings, hiding to
''' the tray, Settings sub-panels, minimizing, and that saved data loads back. Each test starts from
''' fresh data on the UI thread. Tests that change settings call Restart so the window's Load
''' handler reads them again. The last test saves through the sections' own buttons before
''' restarting, so Load must read each file in the order it was written.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub SectionButtonsShowTheirSectionAndTheSettingsButtonThePane()
        OnUiThread(Sub()
                       StartWithNewData()
                       ' With fresh data the first tab names Tasks, so Load's ShowSection shows
                       ' the task panel.
                       Assert.True(Main.TaskSection.Visible)
                       Main.Section3Button.PerformClick()
                       Assert.True(Main.MeetingSection.Visible)
                       Assert.False(Main.TaskSection.Visible)
                       ' The Settings button hides every section before showing the pane, so
                       ' Meetings becomes hidden.
                       Main.settingsButton.PerformClick()
                       Assert.True(Main.SettingsSection.Visible)
                       Assert.False(Main.MeetingSection.Visible)
                       Main.Section2Button.PerformClick()
                       Assert.True(Main.NoteSection.Visible)
                       Assert.False(Main.SettingsSection.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TabSettingsRenameTabsAndHideAnInvisibleOne()
        OnUiThread(Sub()
                       StartWithNewData()
                       Settings.Tab1Section = "Meetings"
                       Settings.Tab2Section = "Tasks"
                       Settings.Tab3Section = "Invisible"
                       ' Restart lets Load apply the three tab settings. An "Invisible" third tab
                       ' hides only its button.
                       Restart()
                       Assert.Equal("Meetings", Main.Section1Button.Text)
                       Assert.True(Main.MeetingSection.Visible)
                       Assert.False(Main.Section3Button.Visible)
                       Main.Section2Button.PerformClick()
                       Assert.Equal("Tasks", Main.Section2Button.Text)
                       Assert.True(Main.TaskSection.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HideHidesTheWindowAndTheTrayIconBringsItBack()
        OnUiThread(Sub()
                       StartWithNewData()
                       ' Fresh data leaves EnableHide off, and Load copies that setting to the
                       ' tray icon's visibility.
                       Assert.False(Main.NotifyIcon.Visible)
                       Main.settingsButton.PerformClick()
                       ClickLink(Main.SettingsSection.hideLinkLabel)
                       Assert.False(Main.Visible)
                       Assert.True(Main.NotifyIcon.Visible)
                       ' Raising the icon's double-click reaches NotifyIcon_DoubleClick, which
                       ' shows the window again.
                       Raise(Main.NotifyIcon, "OnDoubleClick", EventArgs.Empty)
                       Assert.True(Main.Visible)

                       Settings.EnableHide = True
                       ' With EnableHide on, Load makes the icon visible before any hiding
                       ' happens.
                       Restart()
                       Assert.True(Main.NotifyIcon.Visible)
                       Main.settingsButton.PerformClick()
                       ClickLink(Main.SettingsSection.hideLinkLabel)
                       Assert.False(Main.Visible)
                       Raise(Main.NotifyIcon, "OnDoubleClick", EventArgs.Empty)
                       Assert.True(Main.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSubPanelsCloseOnTheBackgroundAndWhenThePaneIsLeft()
        OnUiThread(Sub()
                       StartWithNewData()
                       Dim pane As Settings = Main.SettingsSection
                       Main.settingsButton.PerformClick()
                       pane.printButton.PerformClick()
                       Assert.True(pane.PrintSubPanel.Visible)
                       ' A click on the pane background is expected to close an open sub-panel.
                       Raise(pane, "OnClick", EventArgs.Empty)
                       Assert.False(pane.PrintSubPanel.Visible)
                       pane.printButton.PerformClick()
                       ' Leaving the pane and then returning must also leave the sub-panel closed.
                       Main.Section1Button.PerformClick()
                       Main.settingsButton.PerformClick()
                       Assert.False(pane.PrintSubPanel.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TheMinimizeControlMinimizesTheWindow()
        OnUiThread(Sub()
                       StartWithNewData()
                       Dim minimize As MinimizeFormControl = Main.MinimizeFormControl
                       ' Moving the pointer over the first picture is expected to reveal the
                       ' second, which then takes the click.
                       Raise(minimize.minimize1PictureBox, "OnMouseEnter", EventArgs.Empty)
                       Assert.True(minimize.minimize2PictureBox.Visible)
                       Raise(minimize.minimize2PictureBox, "OnClick", EventArgs.Empty)
                       ' The window manager answers through X events, so they are let in first.
                       Dim waited As Integer
                       ' Polls every 50 ms for at most 5000 ms, about 100 rounds, and pumps
                       ' messages each time.
                       Do Until Main.WindowState = FormWindowState.Minimized OrElse waited > 5000
                           Application.DoEvents()
                           Threading.Thread.Sleep(50)
                           waited += 50
                       Loop
                       Assert.Equal(FormWindowState.Minimized, Main.WindowState)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SavedMeetingsTasksNotesAndSubjectsComeBackAtTheNextStart()
        OnUiThread(Sub()
                       Dim folder As String = StartWithNewData()
                       Main.Section3Button.PerformClick()
                       Dim meetings As MeetingSection = Main.MeetingSection
                       meetings.meetingTitleTextBox.Text = "Review"
                       meetings.meetingNumberComboBox.Text = "8"
                       meetings.addMeetingButton.PerformClick()
                       meetings.saveMeetingsButton.PerformClick()
                       Main.Section1Button.PerformClick()
                       Dim tasks As TaskSection = Main.TaskSection
                       tasks.taskTextBox.Text = "Report"
                       tasks.subjectComboBox.Text = "Work"
                       tasks.importanceComboBox.SelectedItem = "High"
                       tasks.taskNumberComboBox.Text = "12"
                       tasks.addTaskButton.PerformClick()
                       tasks.saveTasksButton.PerformClick()
                       Main.Section2Button.PerformClick()
                       Main.NoteSection.notesRichTextBox.Text = "Call Bob"
                       Main.NoteSection.saveNotesButton.PerformClick()
                       ' The blank middle line checks that Load skips empty subject lines, leaving
                       ' only Work and Home.
                       File.WriteAllLines(Settings.SaveSubjectsPath, New String() {"Work", "", "Home"})
                       ' The date is kept as label text before Restart because the label holds the
                       ' picker's text, not a date value.
                       Dim dateSaved As String = meetings.meeting8DateLabel.Text

                       Restart()
                       Assert.Equal("Review", Main.MeetingSection.meeting8TitleLabel.Text)
                       Assert.Equal(dateSaved, Main.MeetingSection.meeting8DateLabel.Text)
                       Assert.Equal("Report", Main.TaskSection.task12Label.Text)
                       Assert.Equal("High", Main.TaskSection.imp12Label.Text)
                       ' Slot 12 holds High and gets its colour, while empty slot 1 keeps the
                       ' plain colour, so the two differ.
                       Assert.NotEqual(Main.TaskSection.imp1Label.BackColor, Main.TaskSection.imp12Label.BackColor)
                       ' TrimEnd allows for line breaks that the rich-text save and load may add
                       ' at the end.
                       Assert.Equal("Call Bob", Main.NoteSection.notesRichTextBox.Text.TrimEnd())
                       Assert.Equal(Settings.Notes1Name, Main.NoteSection.noteFileInfoLabel.Text)
                       ' LoadFile raises TextChanged, which enables the save button. Load then
                       ' turns the button off, and this line checks that.
                       Assert.False(Main.NoteSection.saveNotesButton.Enabled)
                       Assert.Equal(New Object() {"Work", "Home"}, Main.TaskSection.subjectComboBox.Items.Cast(Of Object)().ToArray())
                   End Sub)
    End Sub
End Class
