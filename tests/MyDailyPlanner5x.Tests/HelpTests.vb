''' <summary>
''' Tests the help subpanel of the Settings pane: the topic list read from a Help Topics folder, the
''' page shown for a topic, when the video link is enabled, and the error boxes for missing files.
''' Every test runs on the UI thread. OpenHelp opens the Settings pane, presses Help and returns the
''' text of any message that press shows. UseHelpFolder builds a throwaway Help Topics folder and
''' points the program folder setting at it.
''' </summary>
Public Class HelpTests

    Private Shared Function OpenHelp() As String
        Main.settingsButton.PerformClick()
        Return MessageShownBy(Sub() Main.SettingsSection.helpButton.PerformClick())
    End Function

    ''' <summary>
    ''' Makes a program folder whose Help Topics folder holds the given list lines and files.
    ''' </summary>
    Private Shared Sub UseHelpFolder(ByVal listLines() As String, ByVal ParamArray files() As String)
        ' A fresh GUID folder on each call keeps the two folders of the missing-list test from
        ' sharing files.
        Dim topics As String = Path.Combine(Path.GetTempPath(), "planner-tests", Guid.NewGuid().ToString("N"), "Help Topics")
        Directory.CreateDirectory(topics)
        ' Passing Nothing writes no list file at all, which is the case the not-found check needs.
        If listLines IsNot Nothing Then File.WriteAllLines(Path.Combine(topics, "Help Topics List.txt"), listLines)
        For Each fileName As String In files
            ' Every file gets a small RTF body naming itself, the .wmv ones too, because the tests
            ' depend only on which files exist.
            File.WriteAllText(Path.Combine(topics, fileName), "{\rtf1\ansi " & fileName & "\par}")
        Next
        ' Points the setting at the GUID folder, which is the parent of Help Topics.
        Settings.ProgramFolderPath = Path.GetDirectoryName(topics)
    End Sub

    <Fact>
    Public Sub HelpListsTheShippedTopicsAndShowsAPage()
        OnUiThread(Sub()
                       StartWithNewData()
                       Assert.Null(OpenHelp())
                       Dim help As helpSubPanel = Main.SettingsSection.HelpSubPanel
                       Assert.True(help.Visible)
                       Assert.Equal(New Object() {"Tasks", "Notes", "Meetings", "Settings"}, help.helpTopicsComboBox.Items.Cast(Of Object)().ToArray())
                       help.helpTopicsComboBox.SelectedItem = "Meetings"
                       Assert.Contains("Clear Selected", help.helpDisplayRichTextBox.Text)
                       Assert.False(help.videoLinkLabel.Enabled)
                       Assert.False(help.errorsLinkLabel.Visible)
                       Assert.Null(OpenHelp())
                       ' Opening help a second time must not add the four topics again.
                       Assert.Equal(4, help.helpTopicsComboBox.Items.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TheVideoLinkIsEnabledOnlyWhenPageAndVideoExist()
        OnUiThread(Sub()
                       UseNewData()
                       ' The list ends with *END*. Both has a page and a video, PageOnly has just
                       ' a page, and VideoOnly has just a video, named after the topic plus "
                       ' Video.wmv".
                       UseHelpFolder(New String() {"Both", "PageOnly", "VideoOnly", "*END*"}, "Both.rtf", "Both Video.wmv", "PageOnly.rtf", "VideoOnly Video.wmv")
                       Restart()
                       OpenHelp()
                       Dim help As helpSubPanel = Main.SettingsSection.HelpSubPanel
                       help.helpTopicsComboBox.SelectedItem = "Both"
                       Assert.True(help.videoLinkLabel.Enabled)
                       help.helpTopicsComboBox.SelectedItem = "PageOnly"
                       Assert.False(help.videoLinkLabel.Enabled)
                       Assert.Equal("Error - Help Section: Help Topic RichText File for 'VideoOnly' Does Not Exist",
                                    MessageShownBy(Sub() help.helpTopicsComboBox.SelectedItem = "VideoOnly"))
                       Assert.False(help.videoLinkLabel.Enabled)
                       Assert.Equal("", help.helpDisplayRichTextBox.Text)
                       Assert.True(help.errorsLinkLabel.Visible)
                       Assert.StartsWith("Errors? - Information: Check your My Daily Planner folder for the Help Topics folder.",
                                         MessageShownBy(Sub() ClickLink(help.errorsLinkLabel)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub AMissingOrUnendedTopicsListShowsItsErrorBox()
        OnUiThread(Sub()
                       UseNewData()
                       UseHelpFolder(Nothing)
                       Restart()
                       Assert.Equal("Error - Help Section: Help Topics List File Not Found", OpenHelp())
                       ' This list has no *END* line, and the test expects the load-failure box
                       ' rather than a topic list.
                       UseHelpFolder(New String() {"Tasks"}, "Tasks.rtf")
                       Assert.Equal("Error - Help Section: Help Topics List File Load Failure", OpenHelp())
                   End Sub)
    End Sub
End Class
