''' <summary>
''' This is the main window. The three Section buttons and the Settings button share one place
''' below them, where one section or the Settings pane shows at a time.
''' </summary>
Public Class my_Daily_PlannerForm

    Private Sub my_Daily_PlannerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each tab shows the section its setting names; tab 2 or 3 set to "Invisible" is hidden.
        Section1Button.Text = My.Settings.Tab1Section
        Section2Button.Text = My.Settings.Tab2Section
        Section3Button.Text = My.Settings.Tab3Section
        Section2Button.Visible = My.Settings.Tab2Section <> "Invisible"
        Section3Button.Visible = My.Settings.Tab3Section <> "Invisible"
        ShowSection(Section1Button.Text)
        NotifyIcon.Icon = Me.Icon
        NotifyIcon.Visible = My.Settings.EnableHide
        ' Mono draws no right-aligned link text, and the Hide link could then be neither seen nor
        ' clicked.
        SettingsSection.hideLinkLabel.TextAlign = ContentAlignment.MiddleLeft
        ' Mono gives a text box a menu of its own, which a right-click shows instead of the title box's.
        MeetingSection.meetingTitleTextBox.ContextMenu = Nothing

        ' Reads back what the sections saved last time, in the format they write it.
        LoadSlotLabels(MeetingSection.TableLayoutPanel, My.Settings.SaveMeetingsPath, 8, "meeting{0}TitleLabel", "meeting{0}DateLabel", "meeting{0}TimeSLabel", "meeting{0}TimeELabel")
        LoadSlotLabels(TaskSection.TableLayoutPanel, My.Settings.SaveTasksPath, 12, "task{0}Label", "due{0}Label", "sub{0}Label", "imp{0}Label")
        ChangeTaskImportanceColor()
        If My.Computer.FileSystem.FileExists(My.Settings.SaveNotes1Path) Then
            NoteSection.notesRichTextBox.LoadFile(My.Settings.SaveNotes1Path, RichTextBoxStreamType.RichText)
        End If
        NoteSection.noteFileInfoLabel.Text = My.Settings.Notes1Name
        NoteSection.saveNotesButton.Enabled = False
        If My.Computer.FileSystem.FileExists(My.Settings.SaveSubjectsPath) Then
            For Each subject As String In IO.File.ReadAllLines(My.Settings.SaveSubjectsPath)
                If subject <> "" Then TaskSection.subjectComboBox.Items.Add(subject)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills a section's slot labels from its save file, one line a label, slot by slot. Each
    ''' label name holds {0} where the slot number goes. A file that does not exist yet is skipped.
    ''' </summary>
    Private Sub LoadSlotLabels(ByVal slotTable As TableLayoutPanel, ByVal filePath As String, ByVal slotCount As Integer, ByVal ParamArray labelNames() As String)
        If Not My.Computer.FileSystem.FileExists(filePath) Then Exit Sub
        Dim slotReader As New IO.StreamReader(filePath)
        For slot As Integer = 1 To slotCount
            For Each labelName As String In labelNames
                slotTable.Controls(String.Format(labelName, slot)).Text = slotReader.ReadLine
            Next
        Next
        slotReader.Close()
    End Sub

    Private Sub SectionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Section1Button.Click, Section2Button.Click, Section3Button.Click
        ShowSection(CType(sender, Button).Text)
    End Sub

    Private Sub settingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsButton.Click
        ShowSection("")
        SettingsSection.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the section named Tasks, Notes or Meetings and hides the others and the Settings pane.
    ''' </summary>
    Private Sub ShowSection(ByVal sectionName As String)
        TaskSection.Visible = sectionName = "Tasks"
        NoteSection.Visible = sectionName = "Notes"
        MeetingSection.Visible = sectionName = "Meetings"
        SettingsSection.Visible = False
    End Sub

    Private Sub NotifyIcon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon.DoubleClick
        Me.Show()
    End Sub

    ''' <summary>
    ''' Colours each task importance label by its text: High, Medium and Low each have their own
    ''' colour, and anything else gets the labels' plain colour back.
    ''' </summary>
    Public Sub ChangeTaskImportanceColor()
        For slot As Integer = 1 To 12
            Dim impLabel As Control = TaskSection.TableLayoutPanel.Controls("imp" & slot & "Label")
            Select Case impLabel.Text
                Case "High"
                    impLabel.BackColor = Color.LightCoral
                Case "Medium"
                    impLabel.BackColor = Color.Khaki
                Case "Low"
                    impLabel.BackColor = Color.PaleGreen
                Case Else
                    impLabel.BackColor = SystemColors.ControlLight
            End Select
        Next
    End Sub
End Class
