''' <summary>
''' Drives the settings pane and the notes section of the main window through button clicks, always
''' inside OnUiThread so that Main, Forms and Settings refer to the same default window and
''' settings. Each test starts from a fresh data folder, either with StartWithNewData or with
''' UseNewData followed by Restart, so that the new window reads the settings as set. ShowSettings
''' opens the pane, and the pane's own buttons then open each subpanel before its controls are read.
''' Message boxes are captured and closed through MessageShownBy, so a click that shows one returns
''' and the test goes on.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Main reads the default form of the calling thread, so this must run on the UI thread after
    ''' the window has been (re)started; the returned pane is the one the settings button just
    ''' showed.
    ''' </summary>
    Private Shared Function ShowSettings() As Settings
        Main.settingsButton.PerformClick()
        Return Main.SettingsSection
    End Function

    <Fact>
    Public Sub NotesAreEditedAndSaved()
        ' The body runs on the one shared STA thread, and any failed assertion is rethrown here so
        ' the test fails.
        OnUiThread(Sub()
                       StartWithNewData()
                       Main.Section2Button.PerformClick()
                       Dim notes As NoteSection = Main.NoteSection
                       ' On fresh data the save button starts disabled, is enabled by any text
                       ' change and is disabled again by a save.
                       Assert.False(notes.saveNotesButton.Enabled)
                       notes.notesRichTextBox.Text = "Call Bob"
                       Assert.True(notes.saveNotesButton.Enabled)
                       notes.saveNotesButton.PerformClick()
                       Assert.False(notes.saveNotesButton.Enabled)
                       ' The notes file is written as RTF, so only its header and the contained
                       ' plain text are checked, not the whole file.
                       Assert.StartsWith("{\rtf", File.ReadAllText(Settings.SaveNotes1Path))
                       Assert.Contains("Call Bob", File.ReadAllText(Settings.SaveNotes1Path))
                   End Sub)
    End Sub

    <Fact>
    Public Sub OptionsShowTheCurrentSettings()
        OnUiThread(Sub()
                       ' The data is set up without starting a window, so the settings changed
                       ' below are in place when Restart builds the window that reads them.
                       UseNewData()
                       Settings.UserName = "Ann"
                       Settings.Tab3Section = "Invisible"
                       Settings.UseNotifications = "NO"
                       Restart()
                       Dim pane As Settings = ShowSettings()
                       pane.optionsButton.PerformClick()
                       Dim options As optionsSubPanel = pane.OptionsSubPanel
                       Assert.True(options.Visible)
                       Assert.Equal(Settings.ProgramFolderPath, options.currentProgramFolderDataPathTextBox.Text)
                       Assert.Equal("Ann", options.currentUserNameTextBox.Text)
                       Assert.Equal("Tasks", options.Tab1ComboBox.Text)
                       Assert.Equal("Notes", options.Tab2ComboBox.Text)
                       Assert.True(options.Tab2CheckBox.Checked)
                       Assert.False(options.Tab3CheckBox.Checked)
                       Assert.False(options.Tab3ComboBox.Enabled)
                       ' The taskbar box is expected checked without being set here; this rests on
                       ' the stored TaskbarVisible value, which the last test below also expects
                       ' to be True.
                       Assert.True(options.visibleTaskbarCheckBox.Checked)
                       Assert.False(options.enableHideCheckBox.Checked)
                       Assert.False(options.useNotificationsCheckBox.Checked)

                       ' Tab3Section is still "Invisible" from above, so with tab 2 hidden as
                       ' well, both the tab 2 and tab 3 combo boxes are expected disabled.
                       Settings.Tab2Section = "Invisible"
                       Restart()
                       pane = ShowSettings()
                       pane.optionsButton.PerformClick()
                       Assert.False(pane.OptionsSubPanel.Tab2CheckBox.Checked)
                       Assert.False(pane.OptionsSubPanel.Tab2ComboBox.Enabled)
                       Assert.False(pane.OptionsSubPanel.Tab3ComboBox.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MobileAboutAndPrintOpenTheirPanels()
        OnUiThread(Sub()
                       StartWithNewData()
                       Dim pane As Settings = ShowSettings()
                       pane.mobileButton.PerformClick()
                       ' UseNewData does not set SaveMobileSyncPath, so the box must show whatever
                       ' value the settings already hold.
                       Assert.Equal(Settings.SaveMobileSyncPath, pane.MobileSubPanel.currentWMSyncFolderTextBox.Text)
                       pane.aboutButton.PerformClick()
                       ' Opening one subpanel hides the one shown before it, so only the latest
                       ' panel stays visible.
                       Assert.False(pane.MobileSubPanel.Visible)
                       Assert.Equal("5.5", pane.AboutSubPanel.versionLabel.Text)
                       pane.printButton.PerformClick()
                       Assert.True(pane.PrintSubPanel.Visible)
                       Assert.False(pane.AboutSubPanel.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EditorsLoadTheSubjectsOrSayTheFileIsMissing()
        OnUiThread(Sub()
                       StartWithNewData()
                       Dim pane As Settings = ShowSettings()
                       ' A fresh folder has no Subjects.txt, so the editors button reports it in a
                       ' message box; the panel still opens and shows the stored note name.
                       Assert.Equal("Subject File Load Error: Subjects File Not Found." & vbCrLf & "Check settings for proper location.",
                                    MessageShownBy(Sub() pane.editorsButton.PerformClick()))
                       Assert.Equal(Settings.Notes1Name, pane.EditorsSubPanel.notes1NameTextBox.Text)

                       ' Lines map by position to the subject boxes: the blank second line leaves
                       ' subject2 empty, and slots past the end of the file, such as subject10,
                       ' stay empty. Nothing from MessageShownBy means no box was shown.
                       File.WriteAllLines(Settings.SaveSubjectsPath, New String() {"Work", "", "Home"})
                       Assert.Null(MessageShownBy(Sub() pane.editorsButton.PerformClick()))
                       Assert.Equal("Work", pane.EditorsSubPanel.subject1TextBox.Text)
                       Assert.Equal("", pane.EditorsSubPanel.subject2TextBox.Text)
                       Assert.Equal("Home", pane.EditorsSubPanel.subject3TextBox.Text)
                       Assert.Equal("", pane.EditorsSubPanel.subject10TextBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SavingSubjectsWritesTheFileAndFillsTheTaskSubjectList()
        OnUiThread(Sub()
                       Dim folder As String = StartWithNewData()
                       Dim pane As Settings = ShowSettings()
                       ' This click shows the missing-file box; MessageShownBy closes it so the
                       ' editors panel can be filled in.
                       MessageShownBy(Sub() pane.editorsButton.PerformClick())
                       pane.EditorsSubPanel.subject1TextBox.Text = "Work"
                       pane.EditorsSubPanel.subject4TextBox.Text = "Home"
                       ' With slots 1 and 4 filled, the file gets ten lines, one per subject box,
                       ' with empty ones kept in place ("Home" at index 3). The task subject list,
                       ' by contrast, receives only the non-empty subjects, in order.
                       Assert.Equal("Save/Update Successful: Subject Save/Update Successful.",
                                    MessageShownBy(Sub() pane.EditorsSubPanel.saveSubjectsButton.PerformClick()))
                       Dim lines() As String = File.ReadAllLines(Settings.SaveSubjectsPath)
                       Assert.Equal(10, lines.Length)
                       Assert.Equal("Home", lines(3))
                       Assert.Equal(New Object() {"Work", "Home"}, Main.TaskSection.subjectComboBox.Items.Cast(Of Object)().ToArray())
                       ' A subjects file that cannot be written is reported, and the list is kept.
                       Settings.SaveSubjectsPath = Path.Combine(folder, "missing", "Subjects.txt")
                       ' The target folder does not exist, so the save is reported as an error and
                       ' the task subject list keeps its two earlier items.
                       Assert.Equal("Load Error: Subject Data File Does Not Exist" & vbCrLf & "Update file path in User Settings",
                                    MessageShownBy(Sub() pane.EditorsSubPanel.saveSubjectsButton.PerformClick()))
                       Assert.Equal(2, Main.TaskSection.subjectComboBox.Items.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SavingNoteNamesStoresThemAndReloadsNotesOne()
        ' The note name is read before any change and restored and saved in Finally, because the
        ' save-names button persists it and the value would otherwise carry over to later runs.
        Dim oldName As String = Settings.Notes1Name
        Try
            OnUiThread(Sub()
                           StartWithNewData()
                           Main.Section2Button.PerformClick()
                           Main.NoteSection.notesRichTextBox.Text = "Saved text"
                           Main.NoteSection.saveNotesButton.PerformClick()
                           ' This edit is left unsaved. Saving the note names reloads notes one
                           ' from its file, so the text returns to the saved version and the save
                           ' button is disabled again. TrimEnd ignores trailing whitespace that
                           ' the reload may add.
                           Main.NoteSection.notesRichTextBox.Text = "Unsaved edit"
                           Dim pane As Settings = ShowSettings()
                           MessageShownBy(Sub() pane.editorsButton.PerformClick())
                           pane.EditorsSubPanel.notes1NameTextBox.Text = "Ideas"
                           pane.EditorsSubPanel.saveNoteNamesButton.PerformClick()
                           Assert.Equal("Ideas", Settings.Notes1Name)
                           Assert.Equal("Ideas", Main.NoteSection.noteFileInfoLabel.Text)
                           Assert.Equal("Saved text", Main.NoteSection.notesRichTextBox.Text.TrimEnd())
                           Assert.False(Main.NoteSection.saveNotesButton.Enabled)
                           ' The saved settings read back whole, those still at their defaults too.
                           Settings.Reload()
                           ' Reload reads back the persisted values, so "Ideas" here proves the
                           ' save-names button saved the settings, not just changed them in
                           ' memory.
                           Assert.Equal("Ideas", Settings.Notes1Name)
                           Assert.Equal("5.5", Settings.VersionName)
                           Assert.True(Settings.TaskbarVisible)
                       End Sub)
        Finally
            Settings.Notes1Name = oldName
            Settings.Save()
        End Try
    End Sub
End Class
