<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeetingSection
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.clearMeeting8CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting7CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting6CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting5CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting4CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting3CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting2CheckBox = New System.Windows.Forms.CheckBox
        Me.clearMeeting1CheckBox = New System.Windows.Forms.CheckBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.meeting8TimeSLabel = New System.Windows.Forms.Label
        Me.meeting8DateLabel = New System.Windows.Forms.Label
        Me.meeting7TimeSLabel = New System.Windows.Forms.Label
        Me.meeting7DateLabel = New System.Windows.Forms.Label
        Me.meeting6TimeSLabel = New System.Windows.Forms.Label
        Me.meeting6DateLabel = New System.Windows.Forms.Label
        Me.meeting5TimeSLabel = New System.Windows.Forms.Label
        Me.meeting5DateLabel = New System.Windows.Forms.Label
        Me.meeting4TimeSLabel = New System.Windows.Forms.Label
        Me.meeting3TimeSLabel = New System.Windows.Forms.Label
        Me.meeting3DateLabel = New System.Windows.Forms.Label
        Me.meeting2TimeSLabel = New System.Windows.Forms.Label
        Me.meeting1TimeSLabel = New System.Windows.Forms.Label
        Me.meeting1TitleLabel = New System.Windows.Forms.Label
        Me.meeting2TitleLabel = New System.Windows.Forms.Label
        Me.meeting3TitleLabel = New System.Windows.Forms.Label
        Me.meeting4TitleLabel = New System.Windows.Forms.Label
        Me.meeting5TitleLabel = New System.Windows.Forms.Label
        Me.meeting6TitleLabel = New System.Windows.Forms.Label
        Me.meeting7TitleLabel = New System.Windows.Forms.Label
        Me.meeting8TitleLabel = New System.Windows.Forms.Label
        Me.meeting1DateLabel = New System.Windows.Forms.Label
        Me.meeting2DateLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.meeting4DateLabel = New System.Windows.Forms.Label
        Me.meetingTimeSPicker = New System.Windows.Forms.DateTimePicker
        Me.meetingDatePicker = New System.Windows.Forms.DateTimePicker
        Me.meetingNumberComboBox = New System.Windows.Forms.ComboBox
        Me.meetingTitleTextBox = New System.Windows.Forms.TextBox
        Me.rtClickMenuMeetingsTBContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.meeting8TimeELabel = New System.Windows.Forms.Label
        Me.meeting7TimeELabel = New System.Windows.Forms.Label
        Me.meeting6TimeELabel = New System.Windows.Forms.Label
        Me.meeting5TimeELabel = New System.Windows.Forms.Label
        Me.meeting4TimeELabel = New System.Windows.Forms.Label
        Me.meeting3TimeELabel = New System.Windows.Forms.Label
        Me.meeting2TimeELabel = New System.Windows.Forms.Label
        Me.meeting1TimeELabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.meetingTimeEPicker = New System.Windows.Forms.DateTimePicker
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.meetingToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.saveMeetingsButton = New System.Windows.Forms.Button
        Me.clearMeetingsButton = New System.Windows.Forms.Button
        Me.addMeetingButton = New System.Windows.Forms.Button
        Me.selectAllCheckBox = New System.Windows.Forms.CheckBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rtClickMenuMeetingsTBContextMenuStrip.SuspendLayout()
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'clearMeeting8CheckBox
        '
        Me.clearMeeting8CheckBox.AutoSize = True
        Me.clearMeeting8CheckBox.Location = New System.Drawing.Point(3, 171)
        Me.clearMeeting8CheckBox.Name = "clearMeeting8CheckBox"
        Me.clearMeeting8CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting8CheckBox.TabIndex = 49
        Me.clearMeeting8CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting7CheckBox
        '
        Me.clearMeeting7CheckBox.AutoSize = True
        Me.clearMeeting7CheckBox.Location = New System.Drawing.Point(3, 147)
        Me.clearMeeting7CheckBox.Name = "clearMeeting7CheckBox"
        Me.clearMeeting7CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting7CheckBox.TabIndex = 42
        Me.clearMeeting7CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting6CheckBox
        '
        Me.clearMeeting6CheckBox.AutoSize = True
        Me.clearMeeting6CheckBox.Location = New System.Drawing.Point(3, 123)
        Me.clearMeeting6CheckBox.Name = "clearMeeting6CheckBox"
        Me.clearMeeting6CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting6CheckBox.TabIndex = 35
        Me.clearMeeting6CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting5CheckBox
        '
        Me.clearMeeting5CheckBox.AutoSize = True
        Me.clearMeeting5CheckBox.Location = New System.Drawing.Point(3, 99)
        Me.clearMeeting5CheckBox.Name = "clearMeeting5CheckBox"
        Me.clearMeeting5CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting5CheckBox.TabIndex = 28
        Me.clearMeeting5CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting4CheckBox
        '
        Me.clearMeeting4CheckBox.AutoSize = True
        Me.clearMeeting4CheckBox.Location = New System.Drawing.Point(3, 75)
        Me.clearMeeting4CheckBox.Name = "clearMeeting4CheckBox"
        Me.clearMeeting4CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting4CheckBox.TabIndex = 21
        Me.clearMeeting4CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting3CheckBox
        '
        Me.clearMeeting3CheckBox.AutoSize = True
        Me.clearMeeting3CheckBox.Location = New System.Drawing.Point(3, 51)
        Me.clearMeeting3CheckBox.Name = "clearMeeting3CheckBox"
        Me.clearMeeting3CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting3CheckBox.TabIndex = 14
        Me.clearMeeting3CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting2CheckBox
        '
        Me.clearMeeting2CheckBox.AutoSize = True
        Me.clearMeeting2CheckBox.Location = New System.Drawing.Point(3, 27)
        Me.clearMeeting2CheckBox.Name = "clearMeeting2CheckBox"
        Me.clearMeeting2CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting2CheckBox.TabIndex = 7
        Me.clearMeeting2CheckBox.UseVisualStyleBackColor = True
        '
        'clearMeeting1CheckBox
        '
        Me.clearMeeting1CheckBox.AutoSize = True
        Me.clearMeeting1CheckBox.Location = New System.Drawing.Point(3, 3)
        Me.clearMeeting1CheckBox.Name = "clearMeeting1CheckBox"
        Me.clearMeeting1CheckBox.Size = New System.Drawing.Size(14, 14)
        Me.clearMeeting1CheckBox.TabIndex = 0
        Me.clearMeeting1CheckBox.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label54.Location = New System.Drawing.Point(423, 168)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 25)
        Me.Label54.TabIndex = 52
        Me.Label54.Text = "@"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label53.Location = New System.Drawing.Point(423, 144)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 24)
        Me.Label53.TabIndex = 45
        Me.Label53.Text = "@"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label52.Location = New System.Drawing.Point(423, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 24)
        Me.Label52.TabIndex = 38
        Me.Label52.Text = "@"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label51.Location = New System.Drawing.Point(423, 96)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 24)
        Me.Label51.TabIndex = 31
        Me.Label51.Text = "@"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label50.Location = New System.Drawing.Point(423, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(14, 24)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "@"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label49.Location = New System.Drawing.Point(423, 48)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 24)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "@"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(423, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "@"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting8TimeSLabel
        '
        Me.meeting8TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting8TimeSLabel.AutoSize = True
        Me.meeting8TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting8TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting8TimeSLabel.Location = New System.Drawing.Point(443, 168)
        Me.meeting8TimeSLabel.Name = "meeting8TimeSLabel"
        Me.meeting8TimeSLabel.Size = New System.Drawing.Size(94, 25)
        Me.meeting8TimeSLabel.TabIndex = 53
        Me.meeting8TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting8DateLabel
        '
        Me.meeting8DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting8DateLabel.AutoSize = True
        Me.meeting8DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting8DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting8DateLabel.Location = New System.Drawing.Point(323, 168)
        Me.meeting8DateLabel.Name = "meeting8DateLabel"
        Me.meeting8DateLabel.Size = New System.Drawing.Size(94, 25)
        Me.meeting8DateLabel.TabIndex = 51
        Me.meeting8DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting7TimeSLabel
        '
        Me.meeting7TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting7TimeSLabel.AutoSize = True
        Me.meeting7TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting7TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting7TimeSLabel.Location = New System.Drawing.Point(443, 144)
        Me.meeting7TimeSLabel.Name = "meeting7TimeSLabel"
        Me.meeting7TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting7TimeSLabel.TabIndex = 46
        Me.meeting7TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting7DateLabel
        '
        Me.meeting7DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting7DateLabel.AutoSize = True
        Me.meeting7DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting7DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting7DateLabel.Location = New System.Drawing.Point(323, 144)
        Me.meeting7DateLabel.Name = "meeting7DateLabel"
        Me.meeting7DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting7DateLabel.TabIndex = 44
        Me.meeting7DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting6TimeSLabel
        '
        Me.meeting6TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting6TimeSLabel.AutoSize = True
        Me.meeting6TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting6TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting6TimeSLabel.Location = New System.Drawing.Point(443, 120)
        Me.meeting6TimeSLabel.Name = "meeting6TimeSLabel"
        Me.meeting6TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting6TimeSLabel.TabIndex = 39
        Me.meeting6TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting6DateLabel
        '
        Me.meeting6DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting6DateLabel.AutoSize = True
        Me.meeting6DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting6DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting6DateLabel.Location = New System.Drawing.Point(323, 120)
        Me.meeting6DateLabel.Name = "meeting6DateLabel"
        Me.meeting6DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting6DateLabel.TabIndex = 37
        Me.meeting6DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting5TimeSLabel
        '
        Me.meeting5TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting5TimeSLabel.AutoSize = True
        Me.meeting5TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting5TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting5TimeSLabel.Location = New System.Drawing.Point(443, 96)
        Me.meeting5TimeSLabel.Name = "meeting5TimeSLabel"
        Me.meeting5TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting5TimeSLabel.TabIndex = 32
        Me.meeting5TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting5DateLabel
        '
        Me.meeting5DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting5DateLabel.AutoSize = True
        Me.meeting5DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting5DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting5DateLabel.Location = New System.Drawing.Point(323, 96)
        Me.meeting5DateLabel.Name = "meeting5DateLabel"
        Me.meeting5DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting5DateLabel.TabIndex = 30
        Me.meeting5DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting4TimeSLabel
        '
        Me.meeting4TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting4TimeSLabel.AutoSize = True
        Me.meeting4TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting4TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting4TimeSLabel.Location = New System.Drawing.Point(443, 72)
        Me.meeting4TimeSLabel.Name = "meeting4TimeSLabel"
        Me.meeting4TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting4TimeSLabel.TabIndex = 25
        Me.meeting4TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting3TimeSLabel
        '
        Me.meeting3TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting3TimeSLabel.AutoSize = True
        Me.meeting3TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting3TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting3TimeSLabel.Location = New System.Drawing.Point(443, 48)
        Me.meeting3TimeSLabel.Name = "meeting3TimeSLabel"
        Me.meeting3TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting3TimeSLabel.TabIndex = 18
        Me.meeting3TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting3DateLabel
        '
        Me.meeting3DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting3DateLabel.AutoSize = True
        Me.meeting3DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting3DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting3DateLabel.Location = New System.Drawing.Point(323, 48)
        Me.meeting3DateLabel.Name = "meeting3DateLabel"
        Me.meeting3DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting3DateLabel.TabIndex = 16
        Me.meeting3DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting2TimeSLabel
        '
        Me.meeting2TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting2TimeSLabel.AutoSize = True
        Me.meeting2TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting2TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting2TimeSLabel.Location = New System.Drawing.Point(443, 24)
        Me.meeting2TimeSLabel.Name = "meeting2TimeSLabel"
        Me.meeting2TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting2TimeSLabel.TabIndex = 11
        Me.meeting2TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting1TimeSLabel
        '
        Me.meeting1TimeSLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting1TimeSLabel.AutoSize = True
        Me.meeting1TimeSLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting1TimeSLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting1TimeSLabel.Location = New System.Drawing.Point(443, 0)
        Me.meeting1TimeSLabel.Name = "meeting1TimeSLabel"
        Me.meeting1TimeSLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting1TimeSLabel.TabIndex = 4
        Me.meeting1TimeSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting1TitleLabel
        '
        Me.meeting1TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting1TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting1TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting1TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting1TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meeting1TitleLabel.Location = New System.Drawing.Point(23, 0)
        Me.meeting1TitleLabel.Name = "meeting1TitleLabel"
        Me.meeting1TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting1TitleLabel.TabIndex = 1
        Me.meeting1TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting2TitleLabel
        '
        Me.meeting2TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting2TitleLabel.AutoSize = True
        Me.meeting2TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting2TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting2TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting2TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meeting2TitleLabel.Location = New System.Drawing.Point(23, 24)
        Me.meeting2TitleLabel.Name = "meeting2TitleLabel"
        Me.meeting2TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting2TitleLabel.TabIndex = 8
        Me.meeting2TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting3TitleLabel
        '
        Me.meeting3TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting3TitleLabel.AutoSize = True
        Me.meeting3TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting3TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting3TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting3TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meeting3TitleLabel.Location = New System.Drawing.Point(23, 48)
        Me.meeting3TitleLabel.Name = "meeting3TitleLabel"
        Me.meeting3TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting3TitleLabel.TabIndex = 15
        Me.meeting3TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting4TitleLabel
        '
        Me.meeting4TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting4TitleLabel.AutoSize = True
        Me.meeting4TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting4TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting4TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting4TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meeting4TitleLabel.Location = New System.Drawing.Point(23, 72)
        Me.meeting4TitleLabel.Name = "meeting4TitleLabel"
        Me.meeting4TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting4TitleLabel.TabIndex = 22
        Me.meeting4TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting5TitleLabel
        '
        Me.meeting5TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting5TitleLabel.AutoSize = True
        Me.meeting5TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting5TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting5TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting5TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meeting5TitleLabel.Location = New System.Drawing.Point(23, 96)
        Me.meeting5TitleLabel.Name = "meeting5TitleLabel"
        Me.meeting5TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting5TitleLabel.TabIndex = 29
        Me.meeting5TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting6TitleLabel
        '
        Me.meeting6TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting6TitleLabel.AutoSize = True
        Me.meeting6TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting6TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting6TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting6TitleLabel.Location = New System.Drawing.Point(23, 120)
        Me.meeting6TitleLabel.Name = "meeting6TitleLabel"
        Me.meeting6TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting6TitleLabel.TabIndex = 36
        Me.meeting6TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting7TitleLabel
        '
        Me.meeting7TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting7TitleLabel.AutoSize = True
        Me.meeting7TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting7TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting7TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting7TitleLabel.Location = New System.Drawing.Point(23, 144)
        Me.meeting7TitleLabel.Name = "meeting7TitleLabel"
        Me.meeting7TitleLabel.Size = New System.Drawing.Size(294, 24)
        Me.meeting7TitleLabel.TabIndex = 43
        Me.meeting7TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting8TitleLabel
        '
        Me.meeting8TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting8TitleLabel.AutoSize = True
        Me.meeting8TitleLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting8TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting8TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.meeting8TitleLabel.Location = New System.Drawing.Point(23, 168)
        Me.meeting8TitleLabel.Name = "meeting8TitleLabel"
        Me.meeting8TitleLabel.Size = New System.Drawing.Size(294, 25)
        Me.meeting8TitleLabel.TabIndex = 50
        Me.meeting8TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meeting1DateLabel
        '
        Me.meeting1DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting1DateLabel.AutoSize = True
        Me.meeting1DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting1DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting1DateLabel.Location = New System.Drawing.Point(323, 0)
        Me.meeting1DateLabel.Name = "meeting1DateLabel"
        Me.meeting1DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting1DateLabel.TabIndex = 2
        Me.meeting1DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting2DateLabel
        '
        Me.meeting2DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting2DateLabel.AutoSize = True
        Me.meeting2DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting2DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting2DateLabel.Location = New System.Drawing.Point(323, 24)
        Me.meeting2DateLabel.Name = "meeting2DateLabel"
        Me.meeting2DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting2DateLabel.TabIndex = 9
        Me.meeting2DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(423, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "@"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting4DateLabel
        '
        Me.meeting4DateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting4DateLabel.AutoSize = True
        Me.meeting4DateLabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting4DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting4DateLabel.Location = New System.Drawing.Point(323, 72)
        Me.meeting4DateLabel.Name = "meeting4DateLabel"
        Me.meeting4DateLabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting4DateLabel.TabIndex = 23
        Me.meeting4DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meetingTimeSPicker
        '
        Me.meetingTimeSPicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.meetingTimeSPicker.Location = New System.Drawing.Point(305, 32)
        Me.meetingTimeSPicker.Name = "meetingTimeSPicker"
        Me.meetingTimeSPicker.ShowUpDown = True
        Me.meetingTimeSPicker.Size = New System.Drawing.Size(90, 23)
        Me.meetingTimeSPicker.TabIndex = 6
        '
        'meetingDatePicker
        '
        Me.meetingDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.meetingDatePicker.Location = New System.Drawing.Point(183, 32)
        Me.meetingDatePicker.Name = "meetingDatePicker"
        Me.meetingDatePicker.Size = New System.Drawing.Size(99, 23)
        Me.meetingDatePicker.TabIndex = 4
        '
        'meetingNumberComboBox
        '
        Me.meetingNumberComboBox.FormattingEnabled = True
        Me.meetingNumberComboBox.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.meetingNumberComboBox.Location = New System.Drawing.Point(479, 6)
        Me.meetingNumberComboBox.Name = "meetingNumberComboBox"
        Me.meetingNumberComboBox.Size = New System.Drawing.Size(50, 23)
        Me.meetingNumberComboBox.TabIndex = 3
        Me.meetingNumberComboBox.Text = "#"
        '
        'meetingTitleTextBox
        '
        Me.meetingTitleTextBox.ContextMenuStrip = Me.rtClickMenuMeetingsTBContextMenuStrip
        Me.meetingTitleTextBox.Location = New System.Drawing.Point(183, 6)
        Me.meetingTitleTextBox.Name = "meetingTitleTextBox"
        Me.meetingTitleTextBox.Size = New System.Drawing.Size(294, 23)
        Me.meetingTitleTextBox.TabIndex = 2
        '
        'rtClickMenuMeetingsTBContextMenuStrip
        '
        Me.rtClickMenuMeetingsTBContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator1, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ClearAllToolStripMenuItem})
        Me.rtClickMenuMeetingsTBContextMenuStrip.Name = "formatContextMenuStrip"
        Me.rtClickMenuMeetingsTBContextMenuStrip.Size = New System.Drawing.Size(119, 120)
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Undo16
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(115, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.Cut16
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.Copy16
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.Paste16
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ClearAllToolStripMenuItem
        '
        Me.ClearAllToolStripMenuItem.Image = My.Resources.Resources.Clear16
        Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
        Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.ClearAllToolStripMenuItem.Text = "Clear All"
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 7
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel.Controls.Add(Me.Label16, 5, 7)
        Me.TableLayoutPanel.Controls.Add(Me.Label15, 5, 6)
        Me.TableLayoutPanel.Controls.Add(Me.Label13, 5, 5)
        Me.TableLayoutPanel.Controls.Add(Me.Label12, 5, 4)
        Me.TableLayoutPanel.Controls.Add(Me.Label11, 5, 3)
        Me.TableLayoutPanel.Controls.Add(Me.Label10, 5, 2)
        Me.TableLayoutPanel.Controls.Add(Me.Label9, 5, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting8TimeELabel, 6, 7)
        Me.TableLayoutPanel.Controls.Add(Me.meeting7TimeELabel, 6, 6)
        Me.TableLayoutPanel.Controls.Add(Me.meeting6TimeELabel, 6, 5)
        Me.TableLayoutPanel.Controls.Add(Me.meeting5TimeELabel, 6, 4)
        Me.TableLayoutPanel.Controls.Add(Me.meeting4TimeELabel, 6, 3)
        Me.TableLayoutPanel.Controls.Add(Me.meeting3TimeELabel, 6, 2)
        Me.TableLayoutPanel.Controls.Add(Me.meeting2TimeELabel, 6, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting8TimeSLabel, 4, 7)
        Me.TableLayoutPanel.Controls.Add(Me.meeting7TimeSLabel, 4, 6)
        Me.TableLayoutPanel.Controls.Add(Me.meeting6TimeSLabel, 4, 5)
        Me.TableLayoutPanel.Controls.Add(Me.meeting5TimeSLabel, 4, 4)
        Me.TableLayoutPanel.Controls.Add(Me.Label54, 3, 7)
        Me.TableLayoutPanel.Controls.Add(Me.meeting4TimeSLabel, 4, 3)
        Me.TableLayoutPanel.Controls.Add(Me.Label53, 3, 6)
        Me.TableLayoutPanel.Controls.Add(Me.meeting3TimeSLabel, 4, 2)
        Me.TableLayoutPanel.Controls.Add(Me.meeting8DateLabel, 2, 7)
        Me.TableLayoutPanel.Controls.Add(Me.meeting7DateLabel, 2, 6)
        Me.TableLayoutPanel.Controls.Add(Me.meeting2TimeSLabel, 4, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting1TimeSLabel, 4, 0)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting1CheckBox, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting2CheckBox, 0, 1)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting3CheckBox, 0, 2)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting4CheckBox, 0, 3)
        Me.TableLayoutPanel.Controls.Add(Me.Label52, 3, 5)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting5CheckBox, 0, 4)
        Me.TableLayoutPanel.Controls.Add(Me.Label51, 3, 4)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting8CheckBox, 0, 7)
        Me.TableLayoutPanel.Controls.Add(Me.Label50, 3, 3)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting6CheckBox, 0, 5)
        Me.TableLayoutPanel.Controls.Add(Me.meeting6DateLabel, 2, 5)
        Me.TableLayoutPanel.Controls.Add(Me.meeting5DateLabel, 2, 4)
        Me.TableLayoutPanel.Controls.Add(Me.meeting4DateLabel, 2, 3)
        Me.TableLayoutPanel.Controls.Add(Me.clearMeeting7CheckBox, 0, 6)
        Me.TableLayoutPanel.Controls.Add(Me.meeting1TitleLabel, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.meeting2TitleLabel, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting3TitleLabel, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.meeting4TitleLabel, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.meeting5TitleLabel, 1, 4)
        Me.TableLayoutPanel.Controls.Add(Me.Label49, 3, 2)
        Me.TableLayoutPanel.Controls.Add(Me.meeting6TitleLabel, 1, 5)
        Me.TableLayoutPanel.Controls.Add(Me.Label3, 3, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting7TitleLabel, 1, 6)
        Me.TableLayoutPanel.Controls.Add(Me.Label2, 3, 0)
        Me.TableLayoutPanel.Controls.Add(Me.meeting8TitleLabel, 1, 7)
        Me.TableLayoutPanel.Controls.Add(Me.meeting3DateLabel, 2, 2)
        Me.TableLayoutPanel.Controls.Add(Me.meeting2DateLabel, 2, 1)
        Me.TableLayoutPanel.Controls.Add(Me.meeting1DateLabel, 2, 0)
        Me.TableLayoutPanel.Controls.Add(Me.meeting1TimeELabel, 6, 0)
        Me.TableLayoutPanel.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel.Location = New System.Drawing.Point(47, 79)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 8
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(664, 193)
        Me.TableLayoutPanel.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label16.Location = New System.Drawing.Point(543, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 25)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "to"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label15.Location = New System.Drawing.Point(543, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 24)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "to"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label13.Location = New System.Drawing.Point(543, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 24)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "to"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label12.Location = New System.Drawing.Point(543, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 24)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "to"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label11.Location = New System.Drawing.Point(543, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 24)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "to"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(543, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 24)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "to"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label9.Location = New System.Drawing.Point(543, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 24)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "to"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting8TimeELabel
        '
        Me.meeting8TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting8TimeELabel.AutoSize = True
        Me.meeting8TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting8TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting8TimeELabel.Location = New System.Drawing.Point(568, 168)
        Me.meeting8TimeELabel.Name = "meeting8TimeELabel"
        Me.meeting8TimeELabel.Size = New System.Drawing.Size(94, 25)
        Me.meeting8TimeELabel.TabIndex = 55
        Me.meeting8TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting7TimeELabel
        '
        Me.meeting7TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting7TimeELabel.AutoSize = True
        Me.meeting7TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting7TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting7TimeELabel.Location = New System.Drawing.Point(568, 144)
        Me.meeting7TimeELabel.Name = "meeting7TimeELabel"
        Me.meeting7TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting7TimeELabel.TabIndex = 48
        Me.meeting7TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting6TimeELabel
        '
        Me.meeting6TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting6TimeELabel.AutoSize = True
        Me.meeting6TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting6TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting6TimeELabel.Location = New System.Drawing.Point(568, 120)
        Me.meeting6TimeELabel.Name = "meeting6TimeELabel"
        Me.meeting6TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting6TimeELabel.TabIndex = 41
        Me.meeting6TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting5TimeELabel
        '
        Me.meeting5TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting5TimeELabel.AutoSize = True
        Me.meeting5TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting5TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting5TimeELabel.Location = New System.Drawing.Point(568, 96)
        Me.meeting5TimeELabel.Name = "meeting5TimeELabel"
        Me.meeting5TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting5TimeELabel.TabIndex = 34
        Me.meeting5TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting4TimeELabel
        '
        Me.meeting4TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting4TimeELabel.AutoSize = True
        Me.meeting4TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting4TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting4TimeELabel.Location = New System.Drawing.Point(568, 72)
        Me.meeting4TimeELabel.Name = "meeting4TimeELabel"
        Me.meeting4TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting4TimeELabel.TabIndex = 27
        Me.meeting4TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting3TimeELabel
        '
        Me.meeting3TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting3TimeELabel.AutoSize = True
        Me.meeting3TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting3TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting3TimeELabel.Location = New System.Drawing.Point(568, 48)
        Me.meeting3TimeELabel.Name = "meeting3TimeELabel"
        Me.meeting3TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting3TimeELabel.TabIndex = 20
        Me.meeting3TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting2TimeELabel
        '
        Me.meeting2TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting2TimeELabel.AutoSize = True
        Me.meeting2TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting2TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting2TimeELabel.Location = New System.Drawing.Point(568, 24)
        Me.meeting2TimeELabel.Name = "meeting2TimeELabel"
        Me.meeting2TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting2TimeELabel.TabIndex = 13
        Me.meeting2TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'meeting1TimeELabel
        '
        Me.meeting1TimeELabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.meeting1TimeELabel.AutoSize = True
        Me.meeting1TimeELabel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.meeting1TimeELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meeting1TimeELabel.Location = New System.Drawing.Point(568, 0)
        Me.meeting1TimeELabel.Name = "meeting1TimeELabel"
        Me.meeting1TimeELabel.Size = New System.Drawing.Size(94, 24)
        Me.meeting1TimeELabel.TabIndex = 6
        Me.meeting1TimeELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(543, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "to"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(31, 251)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(31, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 15)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(31, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(31, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(31, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "4"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(31, 131)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 15)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(31, 107)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 15)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(31, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 15)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "1"
        '
        'meetingTimeEPicker
        '
        Me.meetingTimeEPicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.meetingTimeEPicker.Location = New System.Drawing.Point(418, 32)
        Me.meetingTimeEPicker.Name = "meetingTimeEPicker"
        Me.meetingTimeEPicker.ShowUpDown = True
        Me.meetingTimeEPicker.Size = New System.Drawing.Size(90, 23)
        Me.meetingTimeEPicker.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(284, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 15)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "@"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(397, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 15)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "to"
        '
        'saveMeetingsButton
        '
        Me.saveMeetingsButton.Enabled = False
        Me.saveMeetingsButton.Image = My.Resources.Resources.Save24
        Me.saveMeetingsButton.Location = New System.Drawing.Point(3, 3)
        Me.saveMeetingsButton.Name = "saveMeetingsButton"
        Me.saveMeetingsButton.Size = New System.Drawing.Size(46, 52)
        Me.saveMeetingsButton.TabIndex = 0
        Me.saveMeetingsButton.Text = "&Save"
        Me.saveMeetingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.meetingToolTip.SetToolTip(Me.saveMeetingsButton, "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saves the current " & _
                "Meetings to file")
        Me.saveMeetingsButton.UseVisualStyleBackColor = True
        '
        'clearMeetingsButton
        '
        Me.clearMeetingsButton.Image = My.Resources.Resources.TrashBlue16
        Me.clearMeetingsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.clearMeetingsButton.Location = New System.Drawing.Point(60, 3)
        Me.clearMeetingsButton.Name = "clearMeetingsButton"
        Me.clearMeetingsButton.Size = New System.Drawing.Size(106, 26)
        Me.clearMeetingsButton.TabIndex = 1
        Me.clearMeetingsButton.Text = "Clear Selected"
        Me.clearMeetingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.meetingToolTip.SetToolTip(Me.clearMeetingsButton, "Clear Selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Removes text from selected meeting slots")
        Me.clearMeetingsButton.UseVisualStyleBackColor = True
        '
        'addMeetingButton
        '
        Me.addMeetingButton.Image = My.Resources.Resources.Add24
        Me.addMeetingButton.Location = New System.Drawing.Point(535, 4)
        Me.addMeetingButton.Name = "addMeetingButton"
        Me.addMeetingButton.Size = New System.Drawing.Size(46, 52)
        Me.addMeetingButton.TabIndex = 9
        Me.addMeetingButton.Text = "Add"
        Me.addMeetingButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.meetingToolTip.SetToolTip(Me.addMeetingButton, "Add Meeting" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adds the entered text to the cho" & _
                "sen meeting slot")
        Me.addMeetingButton.UseVisualStyleBackColor = True
        '
        'selectAllCheckBox
        '
        Me.selectAllCheckBox.AutoSize = True
        Me.selectAllCheckBox.Location = New System.Drawing.Point(50, 62)
        Me.selectAllCheckBox.Name = "selectAllCheckBox"
        Me.selectAllCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.selectAllCheckBox.TabIndex = 10
        Me.selectAllCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Divider
        Me.PictureBox3.Location = New System.Drawing.Point(585, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 94
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Divider
        Me.PictureBox2.Location = New System.Drawing.Point(172, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 93
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Divider
        Me.PictureBox1.Location = New System.Drawing.Point(53, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 92
        Me.PictureBox1.TabStop = False
        '
        'MeetingSection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.selectAllCheckBox)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.meetingTimeEPicker)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TableLayoutPanel)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.saveMeetingsButton)
        Me.Controls.Add(Me.clearMeetingsButton)
        Me.Controls.Add(Me.meetingTimeSPicker)
        Me.Controls.Add(Me.meetingDatePicker)
        Me.Controls.Add(Me.meetingNumberComboBox)
        Me.Controls.Add(Me.addMeetingButton)
        Me.Controls.Add(Me.meetingTitleTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "MeetingSection"
        Me.Size = New System.Drawing.Size(742, 356)
        Me.rtClickMenuMeetingsTBContextMenuStrip.ResumeLayout(False)
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents saveMeetingsButton As System.Windows.Forms.Button
    Friend WithEvents clearMeetingsButton As System.Windows.Forms.Button
    Friend WithEvents clearMeeting8CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents clearMeeting1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents meeting8TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting8DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting7TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting7DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting6TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting6DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting5TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting5DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting4TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting4DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting3TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting3DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting2TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting1TimeSLabel As System.Windows.Forms.Label
    Friend WithEvents meeting1TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting2TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting3TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting4TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting5TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting6TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting7TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting8TitleLabel As System.Windows.Forms.Label
    Friend WithEvents meeting1DateLabel As System.Windows.Forms.Label
    Friend WithEvents meeting2DateLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents meetingTimeSPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents meetingDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents meetingNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents addMeetingButton As System.Windows.Forms.Button
    Friend WithEvents meetingTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents meeting8TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting7TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting6TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting5TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting4TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting3TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting2TimeELabel As System.Windows.Forms.Label
    Friend WithEvents meeting1TimeELabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents meetingTimeEPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents meetingToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents rtClickMenuMeetingsTBContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents selectAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
