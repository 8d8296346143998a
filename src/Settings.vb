' Settings pane that shows one of six sub panels at a time and fills it from My.Settings, the main
' planner form and text files on disk. Each category button hides the other five panels before
' loading its own controls, so at most one panel is visible after any button click. Editor
' subjects pass from a file through ten string fields into text boxes, and those fields are then
' emptied. Help topics are read from a list file in the program folder up to a marker line.
' Clicking the pane, or the pane becoming hidden, hides every sub panel.
Imports System.IO
Public Class Settings

#Region " Declares "
    ''' <summary>
    ''' Subject fields hold the ten lines read by LoadSubjects only until editorsButton_Click calls
    ''' ClearLoadStrings; the text boxes keep their copies.
    ''' </summary>
    Private SEsubject1String As String
    Private SEsubject2String As String
    Private SEsubject3String As String
    Private SEsubject4String As String
    Private SEsubject5String As String
    Private SEsubject6String As String
    Private SEsubject7String As String
    Private SEsubject8String As String
    Private SEsubject9String As String
    Private SEsubject10String As String
    ''' <summary>
    ''' Opened per click in editorsButton_Click and used by LoadSubjects, which expects it to be
    ''' open already.
    ''' </summary>
    Private SEsubjectStreamReader As StreamReader
    Private helpTopicsListStreamReader As StreamReader
#End Region

    Private Sub Settings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        'When the setting panel is clicked all setting sub panels are hidden
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = False
    End Sub

    'load Options settings and controls
    Private Sub optionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optionsButton.Click
        OptionsSubPanel.Visible = True
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = False
        ConfigureOptionsControls()
        OptionsSubPanel.newProgramFolderFilePathTextBox.Focus()
    End Sub

#Region " Options Settings Configure "
    ''' <summary>
    ''' Combo boxes show the main form's current section button captions rather than the stored
    ''' setting values. Tab 3 is nested inside tab 2: when Tab2Section is "Invisible", both tab 2
    ''' and tab 3 are unchecked and disabled whatever Tab3Section holds.
    ''' </summary>
    Public Sub ConfigureOptionsControls()
        OptionsSubPanel.currentProgramFolderDataPathTextBox.Text = My.Settings.ProgramFolderPath
        OptionsSubPanel.currentUserNameTextBox.Text = My.Settings.UserName
        OptionsSubPanel.Tab1ComboBox.Text = My_Daily_PlannerForm.Section1Button.Text
        If My.Settings.Tab2Section <> "Invisible" Then
            OptionsSubPanel.Tab2ComboBox.Text = My_Daily_PlannerForm.Section2Button.Text
            If My.Settings.Tab3Section <> "Invisible" Then
                OptionsSubPanel.Tab3ComboBox.Text = My_Daily_PlannerForm.Section3Button.Text
            ElseIf My.Settings.Tab3Section = "Invisible" Then
                OptionsSubPanel.Tab3CheckBox.CheckState = CheckState.Unchecked
                OptionsSubPanel.Tab3ComboBox.Enabled = False
            End If
        ElseIf My.Settings.Tab2Section = "Invisible" Then
            OptionsSubPanel.Tab2CheckBox.CheckState = CheckState.Unchecked
            OptionsSubPanel.Tab2ComboBox.Enabled = False
            OptionsSubPanel.Tab3CheckBox.CheckState = CheckState.Unchecked
            OptionsSubPanel.Tab3ComboBox.Enabled = False
        End If

        ' Boolean settings take exactly one of the two branches, so every checkbox below is set
        ' explicitly except the notifications one.
        If My.Settings.TaskbarVisible = True Then
            OptionsSubPanel.visibleTaskbarCheckBox.CheckState = CheckState.Checked
        ElseIf My.Settings.TaskbarVisible = False Then
            OptionsSubPanel.visibleTaskbarCheckBox.CheckState = CheckState.Unchecked
        End If

        If My.Settings.EnableHide = True Then
            OptionsSubPanel.enableHideCheckBox.CheckState = CheckState.Checked
        ElseIf My.Settings.EnableHide = False Then
            OptionsSubPanel.enableHideCheckBox.CheckState = CheckState.Unchecked
        End If

        If My.Settings.showMobileSync = True Then
            OptionsSubPanel.showMobileSyncCheckBox.CheckState = CheckState.Checked
        ElseIf My.Settings.showMobileSync = False Then
            OptionsSubPanel.showMobileSyncCheckBox.CheckState = CheckState.Unchecked
        End If

        ' UseNotifications is a string setting; a value other than "YES" or "NO" leaves the
        ' checkbox in whatever state it already had.
        If My.Settings.UseNotifications = "YES" Then
            OptionsSubPanel.useNotificationsCheckBox.CheckState = CheckState.Checked
        ElseIf My.Settings.UseNotifications = "NO" Then
            OptionsSubPanel.useNotificationsCheckBox.CheckState = CheckState.Unchecked
        End If
    End Sub
#End Region

    'load Editors settings and controls
    Private Sub editorsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles editorsButton.Click
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = True
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = False

        ' Opening the file and reading it share one bare Catch, so any failure, not only a missing
        ' file, shows the same not-found message.
        Try
            SEsubjectStreamReader = New StreamReader(My.Settings.SaveSubjectsPath)
            LoadSubjects()
            SEsubjectStreamReader.Close()
        Catch
            MessageBox.Show("Subjects File Not Found." & vbCrLf + "Check settings for proper location.", "Subject File Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Runs whether or not loading succeeded; the text boxes already hold the subjects, so the
        ' fields are no longer needed.
        ClearLoadStrings()

        ' Note names come straight from settings and are refreshed on every click, discarding
        ' unsaved edits in these boxes.
        EditorsSubPanel.notes1NameTextBox.Text = My.Settings.Notes1Name
        EditorsSubPanel.notes2NameTextBox.Text = My.Settings.Notes2Name
        EditorsSubPanel.notes3NameTextBox.Text = My.Settings.Notes3Name
        EditorsSubPanel.notes4NameTextBox.Text = My.Settings.Notes4Name

    End Sub

#Region " Subjects Load/Clear Strings "
    ''' <summary>
    ''' Reads exactly the first ten lines in order, one per subject; later lines are ignored. If the
    ''' file has, say, seven lines, ReadLine returns Nothing for subjects eight to ten.
    ''' </summary>
    Private Sub LoadSubjects()
        SEsubject1String = SEsubjectStreamReader.ReadLine
        SEsubject2String = SEsubjectStreamReader.ReadLine
        SEsubject3String = SEsubjectStreamReader.ReadLine
        SEsubject4String = SEsubjectStreamReader.ReadLine
        SEsubject5String = SEsubjectStreamReader.ReadLine
        SEsubject6String = SEsubjectStreamReader.ReadLine
        SEsubject7String = SEsubjectStreamReader.ReadLine
        SEsubject8String = SEsubjectStreamReader.ReadLine
        SEsubject9String = SEsubjectStreamReader.ReadLine
        SEsubject10String = SEsubjectStreamReader.ReadLine

        ' Assigned only after all ten reads, so a read failure leaves every subject box unchanged.
        EditorsSubPanel.subject1TextBox.Text = SEsubject1String
        EditorsSubPanel.subject2TextBox.Text = SEsubject2String
        EditorsSubPanel.subject3TextBox.Text = SEsubject3String
        EditorsSubPanel.subject4TextBox.Text = SEsubject4String
        EditorsSubPanel.subject5TextBox.Text = SEsubject5String
        EditorsSubPanel.subject6TextBox.Text = SEsubject6String
        EditorsSubPanel.subject7TextBox.Text = SEsubject7String
        EditorsSubPanel.subject8TextBox.Text = SEsubject8String
        EditorsSubPanel.subject9TextBox.Text = SEsubject9String
        EditorsSubPanel.subject10TextBox.Text = SEsubject10String
    End Sub

    ''' <summary>
    ''' Resets to empty strings rather than Nothing, so the fields are left in the same state after
    ''' every editors load.
    ''' </summary>
    Private Sub ClearLoadStrings()
        SEsubject1String = ""
        SEsubject2String = ""
        SEsubject3String = ""
        SEsubject4String = ""
        SEsubject5String = ""
        SEsubject6String = ""
        SEsubject7String = ""
        SEsubject8String = ""
        SEsubject9String = ""
        SEsubject10String = ""
    End Sub
#End Region

    'Load print settings and controls
    Private Sub printButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles printButton.Click
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = True
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = False

    End Sub

    'Load Mobile settings and controls
    Private Sub mobileButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mobileButton.Click
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = True
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = False

        ' Only the current sync folder is filled; other mobile controls keep their prior state.
        MobileSubPanel.currentWMSyncFolderTextBox.Text = My.Settings.SaveMobileSyncPath
    End Sub

    'Load About settings and controls
    Private Sub aboutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aboutButton.Click
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = True
        HelpSubPanel.Visible = False

        ' The About panel shows the stored VersionName setting, not assembly version data.
        AboutSubPanel.versionLabel.Text = My.Settings.VersionName
    End Sub

    'Load Help topics for settings pane
    Private Sub helpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpButton.Click
        OptionsSubPanel.Visible = False
        EditorsSubPanel.Visible = False
        PrintSubPanel.Visible = False
        MobileSubPanel.Visible = False
        AboutSubPanel.Visible = False
        HelpSubPanel.Visible = True

        ' Path is built by plain concatenation, so ProgramFolderPath must not end with a backslash
        ' or the result holds a doubled separator.
        Dim helpTopicsListFileString As String = My.Settings.ProgramFolderPath & "\Help Topics\Help Topics List.txt"
        Dim helpTopicsReadLine As String

        If My.Computer.FileSystem.FileExists(helpTopicsListFileString) Then
            Try
                helpTopicsListStreamReader = New StreamReader(helpTopicsListFileString)
                HelpSubPanel.helpTopicsComboBox.Items.Clear()
                ' On the first pass helpTopicsReadLine is Nothing, which VB compares as an empty
                ' string, so the loop always runs at least once.
                Do While helpTopicsReadLine <> "*END*"
                    helpTopicsReadLine = helpTopicsListStreamReader.ReadLine
                    ' The marker line itself is never added; each line before it becomes one combo
                    ' item, with duplicates kept.
                    If helpTopicsReadLine <> "*END*" Then HelpSubPanel.helpTopicsComboBox.Items.Add(helpTopicsReadLine)
                Loop
                helpTopicsListStreamReader.Close()
            Catch ex As Exception
                ' A list without the end marker fails here once ReadLine returns Nothing, so the
                ' file is closed here as well.
                If helpTopicsListStreamReader IsNot Nothing Then helpTopicsListStreamReader.Close()
                MessageBox.Show("Help Topics List File Load Failure", "Error - Help Section", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' Checked before opening so a missing file gives its own message instead of the
            ' load-failure one.
            MessageBox.Show("Help Topics List File Not Found", "Error - Help Section", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    'Hides settings subpanel when main settings is no longer visible, Added because the hide button for subForm "UDMX" was making all sub forms invisible when hidden MDP is return to view
    Private Sub Settings_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Only hiding is handled; when the pane is shown again every sub panel stays hidden until
        ' a category button is clicked.
        If Me.Visible = False Then
            OptionsSubPanel.Visible = False
            EditorsSubPanel.Visible = False
            PrintSubPanel.Visible = False
            MobileSubPanel.Visible = False
            AboutSubPanel.Visible = False
            HelpSubPanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Both branches hide the main form; they differ only in whether the tray icon is turned on
    ''' first, which gives the user a way back.
    ''' </summary>
    Private Sub hideLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles hideLinkLabel.LinkClicked
        ' When hiding is disabled, the tray NotifyIcon is made visible before the main window is
        ' hidden.
        If My.Settings.EnableHide = True Then
            My_Daily_PlannerForm.Hide()
        ElseIf My.Settings.EnableHide = False Then
            My_Daily_PlannerForm.NotifyIcon.Visible = True
            My_Daily_PlannerForm.Hide()
        End If
    End Sub
End Class
