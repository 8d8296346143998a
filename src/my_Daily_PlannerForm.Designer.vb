<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class my_Daily_PlannerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Section1Button = New System.Windows.Forms.Button
        Me.Section2Button = New System.Windows.Forms.Button
        Me.Section3Button = New System.Windows.Forms.Button
        Me.settingsButton = New System.Windows.Forms.Button
        Me.tasksNotificationLabel = New System.Windows.Forms.Label
        Me.meetingsNotificationLabel = New System.Windows.Forms.Label
        Me.MinimizeFormControl = New Global.My_Daily_Planner_5.x.MinimizeFormControl
        Me.TaskSection = New Global.My_Daily_Planner_5.x.TaskSection
        Me.NoteSection = New Global.My_Daily_Planner_5.x.NoteSection
        Me.MeetingSection = New Global.My_Daily_Planner_5.x.MeetingSection
        Me.SettingsSection = New Global.My_Daily_Planner_5.x.Settings
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SuspendLayout()
        '
        'Section1Button
        '
        Me.Section1Button.Location = New System.Drawing.Point(4, 20)
        Me.Section1Button.Name = "Section1Button"
        Me.Section1Button.Size = New System.Drawing.Size(90, 26)
        Me.Section1Button.TabIndex = 0
        Me.Section1Button.UseVisualStyleBackColor = True
        '
        'Section2Button
        '
        Me.Section2Button.Location = New System.Drawing.Point(96, 20)
        Me.Section2Button.Name = "Section2Button"
        Me.Section2Button.Size = New System.Drawing.Size(90, 26)
        Me.Section2Button.TabIndex = 1
        Me.Section2Button.UseVisualStyleBackColor = True
        '
        'Section3Button
        '
        Me.Section3Button.Location = New System.Drawing.Point(188, 20)
        Me.Section3Button.Name = "Section3Button"
        Me.Section3Button.Size = New System.Drawing.Size(90, 26)
        Me.Section3Button.TabIndex = 2
        Me.Section3Button.UseVisualStyleBackColor = True
        '
        'settingsButton
        '
        Me.settingsButton.Location = New System.Drawing.Point(280, 20)
        Me.settingsButton.Name = "settingsButton"
        Me.settingsButton.Size = New System.Drawing.Size(90, 26)
        Me.settingsButton.TabIndex = 3
        Me.settingsButton.Text = "Settings"
        Me.settingsButton.UseVisualStyleBackColor = True
        '
        'tasksNotificationLabel
        '
        Me.tasksNotificationLabel.AutoSize = True
        Me.tasksNotificationLabel.Location = New System.Drawing.Point(600, 24)
        Me.tasksNotificationLabel.Name = "tasksNotificationLabel"
        Me.tasksNotificationLabel.Size = New System.Drawing.Size(0, 15)
        Me.tasksNotificationLabel.TabIndex = 4
        '
        'meetingsNotificationLabel
        '
        Me.meetingsNotificationLabel.AutoSize = True
        Me.meetingsNotificationLabel.Location = New System.Drawing.Point(600, 24)
        Me.meetingsNotificationLabel.Name = "meetingsNotificationLabel"
        Me.meetingsNotificationLabel.Size = New System.Drawing.Size(0, 15)
        Me.meetingsNotificationLabel.TabIndex = 5
        Me.meetingsNotificationLabel.Visible = False
        '
        'MinimizeFormControl
        '
        Me.MinimizeFormControl.Location = New System.Drawing.Point(717, 2)
        Me.MinimizeFormControl.Name = "MinimizeFormControl"
        Me.MinimizeFormControl.Size = New System.Drawing.Size(29, 20)
        Me.MinimizeFormControl.TabIndex = 6
        '
        'TaskSection
        '
        Me.TaskSection.Location = New System.Drawing.Point(4, 52)
        Me.TaskSection.Name = "TaskSection"
        Me.TaskSection.TabIndex = 7
        '
        'NoteSection
        '
        Me.NoteSection.Location = New System.Drawing.Point(4, 52)
        Me.NoteSection.Name = "NoteSection"
        Me.NoteSection.TabIndex = 8
        '
        'MeetingSection
        '
        Me.MeetingSection.Location = New System.Drawing.Point(4, 52)
        Me.MeetingSection.Name = "MeetingSection"
        Me.MeetingSection.TabIndex = 9
        '
        'SettingsSection
        '
        Me.SettingsSection.Location = New System.Drawing.Point(4, 52)
        Me.SettingsSection.Name = "SettingsSection"
        Me.SettingsSection.TabIndex = 10
        Me.SettingsSection.Visible = False
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Text = "Daily Planner"
        '
        'my_Daily_PlannerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(750, 412)
        Me.Controls.Add(Me.Section1Button)
        Me.Controls.Add(Me.Section2Button)
        Me.Controls.Add(Me.Section3Button)
        Me.Controls.Add(Me.settingsButton)
        Me.Controls.Add(Me.tasksNotificationLabel)
        Me.Controls.Add(Me.meetingsNotificationLabel)
        Me.Controls.Add(Me.MinimizeFormControl)
        Me.Controls.Add(Me.TaskSection)
        Me.Controls.Add(Me.NoteSection)
        Me.Controls.Add(Me.MeetingSection)
        Me.Controls.Add(Me.SettingsSection)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "my_Daily_PlannerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily Planner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Section1Button As System.Windows.Forms.Button
    Friend WithEvents Section2Button As System.Windows.Forms.Button
    Friend WithEvents Section3Button As System.Windows.Forms.Button
    Friend WithEvents settingsButton As System.Windows.Forms.Button
    Friend WithEvents tasksNotificationLabel As System.Windows.Forms.Label
    Friend WithEvents meetingsNotificationLabel As System.Windows.Forms.Label
    Friend WithEvents MinimizeFormControl As Global.My_Daily_Planner_5.x.MinimizeFormControl
    Friend WithEvents TaskSection As Global.My_Daily_Planner_5.x.TaskSection
    Friend WithEvents NoteSection As Global.My_Daily_Planner_5.x.NoteSection
    Friend WithEvents MeetingSection As Global.My_Daily_Planner_5.x.MeetingSection
    Friend WithEvents SettingsSection As Global.My_Daily_Planner_5.x.Settings
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon

End Class
