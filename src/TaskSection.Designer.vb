<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskSection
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
        Me.saveTasksButton = New System.Windows.Forms.Button
        Me.switchTasksButton = New System.Windows.Forms.Button
        Me.taskTextBox = New System.Windows.Forms.TextBox
        Me.taskNumberComboBox = New System.Windows.Forms.ComboBox
        Me.dueDatePicker = New System.Windows.Forms.DateTimePicker
        Me.subjectComboBox = New System.Windows.Forms.ComboBox
        Me.importanceComboBox = New System.Windows.Forms.ComboBox
        Me.addTaskButton = New System.Windows.Forms.Button
        Me.task1Label = New System.Windows.Forms.Label
        Me.due1Label = New System.Windows.Forms.Label
        Me.sub1Label = New System.Windows.Forms.Label
        Me.imp1Label = New System.Windows.Forms.Label
        Me.task2Label = New System.Windows.Forms.Label
        Me.due2Label = New System.Windows.Forms.Label
        Me.sub2Label = New System.Windows.Forms.Label
        Me.imp2Label = New System.Windows.Forms.Label
        Me.task3Label = New System.Windows.Forms.Label
        Me.due3Label = New System.Windows.Forms.Label
        Me.sub3Label = New System.Windows.Forms.Label
        Me.imp3Label = New System.Windows.Forms.Label
        Me.task4Label = New System.Windows.Forms.Label
        Me.due4Label = New System.Windows.Forms.Label
        Me.sub4Label = New System.Windows.Forms.Label
        Me.imp4Label = New System.Windows.Forms.Label
        Me.task5Label = New System.Windows.Forms.Label
        Me.due5Label = New System.Windows.Forms.Label
        Me.sub5Label = New System.Windows.Forms.Label
        Me.imp5Label = New System.Windows.Forms.Label
        Me.task6Label = New System.Windows.Forms.Label
        Me.due6Label = New System.Windows.Forms.Label
        Me.sub6Label = New System.Windows.Forms.Label
        Me.imp6Label = New System.Windows.Forms.Label
        Me.task7Label = New System.Windows.Forms.Label
        Me.due7Label = New System.Windows.Forms.Label
        Me.sub7Label = New System.Windows.Forms.Label
        Me.imp7Label = New System.Windows.Forms.Label
        Me.task8Label = New System.Windows.Forms.Label
        Me.due8Label = New System.Windows.Forms.Label
        Me.sub8Label = New System.Windows.Forms.Label
        Me.imp8Label = New System.Windows.Forms.Label
        Me.task9Label = New System.Windows.Forms.Label
        Me.due9Label = New System.Windows.Forms.Label
        Me.sub9Label = New System.Windows.Forms.Label
        Me.imp9Label = New System.Windows.Forms.Label
        Me.task10Label = New System.Windows.Forms.Label
        Me.due10Label = New System.Windows.Forms.Label
        Me.sub10Label = New System.Windows.Forms.Label
        Me.imp10Label = New System.Windows.Forms.Label
        Me.task11Label = New System.Windows.Forms.Label
        Me.due11Label = New System.Windows.Forms.Label
        Me.sub11Label = New System.Windows.Forms.Label
        Me.imp11Label = New System.Windows.Forms.Label
        Me.task12Label = New System.Windows.Forms.Label
        Me.due12Label = New System.Windows.Forms.Label
        Me.sub12Label = New System.Windows.Forms.Label
        Me.imp12Label = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.taskToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'saveTasksButton
        '
        Me.saveTasksButton.Enabled = False
        Me.saveTasksButton.Image = My.Resources.Resources.Save24
        Me.saveTasksButton.Location = New System.Drawing.Point(3, 3)
        Me.saveTasksButton.Name = "saveTasksButton"
        Me.saveTasksButton.Size = New System.Drawing.Size(46, 52)
        Me.saveTasksButton.TabIndex = 0
        Me.saveTasksButton.Text = "&Save"
        Me.saveTasksButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.taskToolTip.SetToolTip(Me.saveTasksButton, "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saves the current Tasks to file")
        Me.saveTasksButton.UseVisualStyleBackColor = True
        '
        'switchTasksButton
        '
        Me.switchTasksButton.Location = New System.Drawing.Point(60, 3)
        Me.switchTasksButton.Name = "switchTasksButton"
        Me.switchTasksButton.Size = New System.Drawing.Size(106, 26)
        Me.switchTasksButton.TabIndex = 1
        Me.switchTasksButton.Text = "Switch Tasks"
        Me.taskToolTip.SetToolTip(Me.switchTasksButton, "Switch Tasks" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Swaps two task slots")
        Me.switchTasksButton.UseVisualStyleBackColor = True
        '
        'taskTextBox
        '
        Me.taskTextBox.Location = New System.Drawing.Point(183, 6)
        Me.taskTextBox.Name = "taskTextBox"
        Me.taskTextBox.Size = New System.Drawing.Size(294, 23)
        Me.taskTextBox.TabIndex = 2
        '
        'taskNumberComboBox
        '
        Me.taskNumberComboBox.FormattingEnabled = True
        Me.taskNumberComboBox.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.taskNumberComboBox.Location = New System.Drawing.Point(479, 6)
        Me.taskNumberComboBox.Name = "taskNumberComboBox"
        Me.taskNumberComboBox.Size = New System.Drawing.Size(50, 23)
        Me.taskNumberComboBox.TabIndex = 3
        Me.taskNumberComboBox.Text = "#"
        '
        'dueDatePicker
        '
        Me.dueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dueDatePicker.Location = New System.Drawing.Point(183, 32)
        Me.dueDatePicker.Name = "dueDatePicker"
        Me.dueDatePicker.Size = New System.Drawing.Size(99, 23)
        Me.dueDatePicker.TabIndex = 4
        '
        'subjectComboBox
        '
        Me.subjectComboBox.FormattingEnabled = True
        Me.subjectComboBox.Location = New System.Drawing.Point(288, 32)
        Me.subjectComboBox.Name = "subjectComboBox"
        Me.subjectComboBox.Size = New System.Drawing.Size(130, 23)
        Me.subjectComboBox.TabIndex = 5
        '
        'importanceComboBox
        '
        Me.importanceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.importanceComboBox.FormattingEnabled = True
        Me.importanceComboBox.Items.AddRange(New Object() {"High", "Medium", "Low"})
        Me.importanceComboBox.Location = New System.Drawing.Point(424, 32)
        Me.importanceComboBox.Name = "importanceComboBox"
        Me.importanceComboBox.Size = New System.Drawing.Size(105, 23)
        Me.importanceComboBox.TabIndex = 6
        '
        'addTaskButton
        '
        Me.addTaskButton.Image = My.Resources.Resources.Add24
        Me.addTaskButton.Location = New System.Drawing.Point(535, 4)
        Me.addTaskButton.Name = "addTaskButton"
        Me.addTaskButton.Size = New System.Drawing.Size(46, 52)
        Me.addTaskButton.TabIndex = 7
        Me.addTaskButton.Text = "Add"
        Me.addTaskButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.taskToolTip.SetToolTip(Me.addTaskButton, "Add Task" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adds the entered task to the chosen task slot")
        Me.addTaskButton.UseVisualStyleBackColor = True
        '
        'task1Label
        '
        Me.task1Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task1Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task1Label.Location = New System.Drawing.Point(3, 0)
        Me.task1Label.Name = "task1Label"
        Me.task1Label.Size = New System.Drawing.Size(294, 24)
        Me.task1Label.TabIndex = 8
        Me.task1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due1Label
        '
        Me.due1Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due1Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due1Label.Location = New System.Drawing.Point(303, 0)
        Me.due1Label.Name = "due1Label"
        Me.due1Label.Size = New System.Drawing.Size(94, 24)
        Me.due1Label.TabIndex = 9
        Me.due1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub1Label
        '
        Me.sub1Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub1Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub1Label.Location = New System.Drawing.Point(403, 0)
        Me.sub1Label.Name = "sub1Label"
        Me.sub1Label.Size = New System.Drawing.Size(154, 24)
        Me.sub1Label.TabIndex = 10
        Me.sub1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp1Label
        '
        Me.imp1Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp1Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp1Label.Location = New System.Drawing.Point(563, 0)
        Me.imp1Label.Name = "imp1Label"
        Me.imp1Label.Size = New System.Drawing.Size(94, 24)
        Me.imp1Label.TabIndex = 11
        Me.imp1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task2Label
        '
        Me.task2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task2Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task2Label.Location = New System.Drawing.Point(3, 24)
        Me.task2Label.Name = "task2Label"
        Me.task2Label.Size = New System.Drawing.Size(294, 24)
        Me.task2Label.TabIndex = 12
        Me.task2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due2Label
        '
        Me.due2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due2Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due2Label.Location = New System.Drawing.Point(303, 24)
        Me.due2Label.Name = "due2Label"
        Me.due2Label.Size = New System.Drawing.Size(94, 24)
        Me.due2Label.TabIndex = 13
        Me.due2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub2Label
        '
        Me.sub2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub2Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub2Label.Location = New System.Drawing.Point(403, 24)
        Me.sub2Label.Name = "sub2Label"
        Me.sub2Label.Size = New System.Drawing.Size(154, 24)
        Me.sub2Label.TabIndex = 14
        Me.sub2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp2Label
        '
        Me.imp2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp2Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp2Label.Location = New System.Drawing.Point(563, 24)
        Me.imp2Label.Name = "imp2Label"
        Me.imp2Label.Size = New System.Drawing.Size(94, 24)
        Me.imp2Label.TabIndex = 15
        Me.imp2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task3Label
        '
        Me.task3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task3Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task3Label.Location = New System.Drawing.Point(3, 48)
        Me.task3Label.Name = "task3Label"
        Me.task3Label.Size = New System.Drawing.Size(294, 24)
        Me.task3Label.TabIndex = 16
        Me.task3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due3Label
        '
        Me.due3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due3Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due3Label.Location = New System.Drawing.Point(303, 48)
        Me.due3Label.Name = "due3Label"
        Me.due3Label.Size = New System.Drawing.Size(94, 24)
        Me.due3Label.TabIndex = 17
        Me.due3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub3Label
        '
        Me.sub3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub3Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub3Label.Location = New System.Drawing.Point(403, 48)
        Me.sub3Label.Name = "sub3Label"
        Me.sub3Label.Size = New System.Drawing.Size(154, 24)
        Me.sub3Label.TabIndex = 18
        Me.sub3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp3Label
        '
        Me.imp3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp3Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp3Label.Location = New System.Drawing.Point(563, 48)
        Me.imp3Label.Name = "imp3Label"
        Me.imp3Label.Size = New System.Drawing.Size(94, 24)
        Me.imp3Label.TabIndex = 19
        Me.imp3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task4Label
        '
        Me.task4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task4Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task4Label.Location = New System.Drawing.Point(3, 72)
        Me.task4Label.Name = "task4Label"
        Me.task4Label.Size = New System.Drawing.Size(294, 24)
        Me.task4Label.TabIndex = 20
        Me.task4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due4Label
        '
        Me.due4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due4Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due4Label.Location = New System.Drawing.Point(303, 72)
        Me.due4Label.Name = "due4Label"
        Me.due4Label.Size = New System.Drawing.Size(94, 24)
        Me.due4Label.TabIndex = 21
        Me.due4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub4Label
        '
        Me.sub4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub4Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub4Label.Location = New System.Drawing.Point(403, 72)
        Me.sub4Label.Name = "sub4Label"
        Me.sub4Label.Size = New System.Drawing.Size(154, 24)
        Me.sub4Label.TabIndex = 22
        Me.sub4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp4Label
        '
        Me.imp4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp4Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp4Label.Location = New System.Drawing.Point(563, 72)
        Me.imp4Label.Name = "imp4Label"
        Me.imp4Label.Size = New System.Drawing.Size(94, 24)
        Me.imp4Label.TabIndex = 23
        Me.imp4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task5Label
        '
        Me.task5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task5Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task5Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task5Label.Location = New System.Drawing.Point(3, 96)
        Me.task5Label.Name = "task5Label"
        Me.task5Label.Size = New System.Drawing.Size(294, 24)
        Me.task5Label.TabIndex = 24
        Me.task5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due5Label
        '
        Me.due5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due5Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due5Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due5Label.Location = New System.Drawing.Point(303, 96)
        Me.due5Label.Name = "due5Label"
        Me.due5Label.Size = New System.Drawing.Size(94, 24)
        Me.due5Label.TabIndex = 25
        Me.due5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub5Label
        '
        Me.sub5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub5Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub5Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub5Label.Location = New System.Drawing.Point(403, 96)
        Me.sub5Label.Name = "sub5Label"
        Me.sub5Label.Size = New System.Drawing.Size(154, 24)
        Me.sub5Label.TabIndex = 26
        Me.sub5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp5Label
        '
        Me.imp5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp5Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp5Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp5Label.Location = New System.Drawing.Point(563, 96)
        Me.imp5Label.Name = "imp5Label"
        Me.imp5Label.Size = New System.Drawing.Size(94, 24)
        Me.imp5Label.TabIndex = 27
        Me.imp5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task6Label
        '
        Me.task6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task6Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task6Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task6Label.Location = New System.Drawing.Point(3, 120)
        Me.task6Label.Name = "task6Label"
        Me.task6Label.Size = New System.Drawing.Size(294, 24)
        Me.task6Label.TabIndex = 28
        Me.task6Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due6Label
        '
        Me.due6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due6Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due6Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due6Label.Location = New System.Drawing.Point(303, 120)
        Me.due6Label.Name = "due6Label"
        Me.due6Label.Size = New System.Drawing.Size(94, 24)
        Me.due6Label.TabIndex = 29
        Me.due6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub6Label
        '
        Me.sub6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub6Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub6Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub6Label.Location = New System.Drawing.Point(403, 120)
        Me.sub6Label.Name = "sub6Label"
        Me.sub6Label.Size = New System.Drawing.Size(154, 24)
        Me.sub6Label.TabIndex = 30
        Me.sub6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp6Label
        '
        Me.imp6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp6Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp6Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp6Label.Location = New System.Drawing.Point(563, 120)
        Me.imp6Label.Name = "imp6Label"
        Me.imp6Label.Size = New System.Drawing.Size(94, 24)
        Me.imp6Label.TabIndex = 31
        Me.imp6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task7Label
        '
        Me.task7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task7Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task7Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task7Label.Location = New System.Drawing.Point(3, 144)
        Me.task7Label.Name = "task7Label"
        Me.task7Label.Size = New System.Drawing.Size(294, 24)
        Me.task7Label.TabIndex = 32
        Me.task7Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due7Label
        '
        Me.due7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due7Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due7Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due7Label.Location = New System.Drawing.Point(303, 144)
        Me.due7Label.Name = "due7Label"
        Me.due7Label.Size = New System.Drawing.Size(94, 24)
        Me.due7Label.TabIndex = 33
        Me.due7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub7Label
        '
        Me.sub7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub7Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub7Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub7Label.Location = New System.Drawing.Point(403, 144)
        Me.sub7Label.Name = "sub7Label"
        Me.sub7Label.Size = New System.Drawing.Size(154, 24)
        Me.sub7Label.TabIndex = 34
        Me.sub7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp7Label
        '
        Me.imp7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp7Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp7Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp7Label.Location = New System.Drawing.Point(563, 144)
        Me.imp7Label.Name = "imp7Label"
        Me.imp7Label.Size = New System.Drawing.Size(94, 24)
        Me.imp7Label.TabIndex = 35
        Me.imp7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task8Label
        '
        Me.task8Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task8Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task8Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task8Label.Location = New System.Drawing.Point(3, 168)
        Me.task8Label.Name = "task8Label"
        Me.task8Label.Size = New System.Drawing.Size(294, 24)
        Me.task8Label.TabIndex = 36
        Me.task8Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due8Label
        '
        Me.due8Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due8Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due8Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due8Label.Location = New System.Drawing.Point(303, 168)
        Me.due8Label.Name = "due8Label"
        Me.due8Label.Size = New System.Drawing.Size(94, 24)
        Me.due8Label.TabIndex = 37
        Me.due8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub8Label
        '
        Me.sub8Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub8Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub8Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub8Label.Location = New System.Drawing.Point(403, 168)
        Me.sub8Label.Name = "sub8Label"
        Me.sub8Label.Size = New System.Drawing.Size(154, 24)
        Me.sub8Label.TabIndex = 38
        Me.sub8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp8Label
        '
        Me.imp8Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp8Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp8Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp8Label.Location = New System.Drawing.Point(563, 168)
        Me.imp8Label.Name = "imp8Label"
        Me.imp8Label.Size = New System.Drawing.Size(94, 24)
        Me.imp8Label.TabIndex = 39
        Me.imp8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task9Label
        '
        Me.task9Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task9Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task9Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task9Label.Location = New System.Drawing.Point(3, 192)
        Me.task9Label.Name = "task9Label"
        Me.task9Label.Size = New System.Drawing.Size(294, 24)
        Me.task9Label.TabIndex = 40
        Me.task9Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due9Label
        '
        Me.due9Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due9Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due9Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due9Label.Location = New System.Drawing.Point(303, 192)
        Me.due9Label.Name = "due9Label"
        Me.due9Label.Size = New System.Drawing.Size(94, 24)
        Me.due9Label.TabIndex = 41
        Me.due9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub9Label
        '
        Me.sub9Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub9Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub9Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub9Label.Location = New System.Drawing.Point(403, 192)
        Me.sub9Label.Name = "sub9Label"
        Me.sub9Label.Size = New System.Drawing.Size(154, 24)
        Me.sub9Label.TabIndex = 42
        Me.sub9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp9Label
        '
        Me.imp9Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp9Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp9Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp9Label.Location = New System.Drawing.Point(563, 192)
        Me.imp9Label.Name = "imp9Label"
        Me.imp9Label.Size = New System.Drawing.Size(94, 24)
        Me.imp9Label.TabIndex = 43
        Me.imp9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task10Label
        '
        Me.task10Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task10Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task10Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task10Label.Location = New System.Drawing.Point(3, 216)
        Me.task10Label.Name = "task10Label"
        Me.task10Label.Size = New System.Drawing.Size(294, 24)
        Me.task10Label.TabIndex = 44
        Me.task10Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due10Label
        '
        Me.due10Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due10Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due10Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due10Label.Location = New System.Drawing.Point(303, 216)
        Me.due10Label.Name = "due10Label"
        Me.due10Label.Size = New System.Drawing.Size(94, 24)
        Me.due10Label.TabIndex = 45
        Me.due10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub10Label
        '
        Me.sub10Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub10Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub10Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub10Label.Location = New System.Drawing.Point(403, 216)
        Me.sub10Label.Name = "sub10Label"
        Me.sub10Label.Size = New System.Drawing.Size(154, 24)
        Me.sub10Label.TabIndex = 46
        Me.sub10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp10Label
        '
        Me.imp10Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp10Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp10Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp10Label.Location = New System.Drawing.Point(563, 216)
        Me.imp10Label.Name = "imp10Label"
        Me.imp10Label.Size = New System.Drawing.Size(94, 24)
        Me.imp10Label.TabIndex = 47
        Me.imp10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task11Label
        '
        Me.task11Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task11Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task11Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task11Label.Location = New System.Drawing.Point(3, 240)
        Me.task11Label.Name = "task11Label"
        Me.task11Label.Size = New System.Drawing.Size(294, 24)
        Me.task11Label.TabIndex = 48
        Me.task11Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due11Label
        '
        Me.due11Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due11Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due11Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due11Label.Location = New System.Drawing.Point(303, 240)
        Me.due11Label.Name = "due11Label"
        Me.due11Label.Size = New System.Drawing.Size(94, 24)
        Me.due11Label.TabIndex = 49
        Me.due11Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub11Label
        '
        Me.sub11Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub11Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub11Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub11Label.Location = New System.Drawing.Point(403, 240)
        Me.sub11Label.Name = "sub11Label"
        Me.sub11Label.Size = New System.Drawing.Size(154, 24)
        Me.sub11Label.TabIndex = 50
        Me.sub11Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp11Label
        '
        Me.imp11Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp11Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp11Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp11Label.Location = New System.Drawing.Point(563, 240)
        Me.imp11Label.Name = "imp11Label"
        Me.imp11Label.Size = New System.Drawing.Size(94, 24)
        Me.imp11Label.TabIndex = 51
        Me.imp11Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'task12Label
        '
        Me.task12Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.task12Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.task12Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.task12Label.Location = New System.Drawing.Point(3, 264)
        Me.task12Label.Name = "task12Label"
        Me.task12Label.Size = New System.Drawing.Size(294, 24)
        Me.task12Label.TabIndex = 52
        Me.task12Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'due12Label
        '
        Me.due12Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.due12Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.due12Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.due12Label.Location = New System.Drawing.Point(303, 264)
        Me.due12Label.Name = "due12Label"
        Me.due12Label.Size = New System.Drawing.Size(94, 24)
        Me.due12Label.TabIndex = 53
        Me.due12Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sub12Label
        '
        Me.sub12Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sub12Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.sub12Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sub12Label.Location = New System.Drawing.Point(403, 264)
        Me.sub12Label.Name = "sub12Label"
        Me.sub12Label.Size = New System.Drawing.Size(154, 24)
        Me.sub12Label.TabIndex = 54
        Me.sub12Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imp12Label
        '
        Me.imp12Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imp12Label.BackColor = System.Drawing.SystemColors.ControlLight
        Me.imp12Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imp12Label.Location = New System.Drawing.Point(563, 264)
        Me.imp12Label.Name = "imp12Label"
        Me.imp12Label.Size = New System.Drawing.Size(94, 24)
        Me.imp12Label.TabIndex = 55
        Me.imp12Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(31, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 15)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(31, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 15)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(31, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 15)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(31, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 15)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(31, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 15)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(31, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 15)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(31, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 15)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(31, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 15)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(31, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 15)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(25, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 15)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(25, 306)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 15)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(25, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 15)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "12"
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 4
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel.Controls.Add(Me.task1Label, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.due1Label, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.sub1Label, 2, 0)
        Me.TableLayoutPanel.Controls.Add(Me.imp1Label, 3, 0)
        Me.TableLayoutPanel.Controls.Add(Me.task2Label, 0, 1)
        Me.TableLayoutPanel.Controls.Add(Me.due2Label, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.sub2Label, 2, 1)
        Me.TableLayoutPanel.Controls.Add(Me.imp2Label, 3, 1)
        Me.TableLayoutPanel.Controls.Add(Me.task3Label, 0, 2)
        Me.TableLayoutPanel.Controls.Add(Me.due3Label, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.sub3Label, 2, 2)
        Me.TableLayoutPanel.Controls.Add(Me.imp3Label, 3, 2)
        Me.TableLayoutPanel.Controls.Add(Me.task4Label, 0, 3)
        Me.TableLayoutPanel.Controls.Add(Me.due4Label, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.sub4Label, 2, 3)
        Me.TableLayoutPanel.Controls.Add(Me.imp4Label, 3, 3)
        Me.TableLayoutPanel.Controls.Add(Me.task5Label, 0, 4)
        Me.TableLayoutPanel.Controls.Add(Me.due5Label, 1, 4)
        Me.TableLayoutPanel.Controls.Add(Me.sub5Label, 2, 4)
        Me.TableLayoutPanel.Controls.Add(Me.imp5Label, 3, 4)
        Me.TableLayoutPanel.Controls.Add(Me.task6Label, 0, 5)
        Me.TableLayoutPanel.Controls.Add(Me.due6Label, 1, 5)
        Me.TableLayoutPanel.Controls.Add(Me.sub6Label, 2, 5)
        Me.TableLayoutPanel.Controls.Add(Me.imp6Label, 3, 5)
        Me.TableLayoutPanel.Controls.Add(Me.task7Label, 0, 6)
        Me.TableLayoutPanel.Controls.Add(Me.due7Label, 1, 6)
        Me.TableLayoutPanel.Controls.Add(Me.sub7Label, 2, 6)
        Me.TableLayoutPanel.Controls.Add(Me.imp7Label, 3, 6)
        Me.TableLayoutPanel.Controls.Add(Me.task8Label, 0, 7)
        Me.TableLayoutPanel.Controls.Add(Me.due8Label, 1, 7)
        Me.TableLayoutPanel.Controls.Add(Me.sub8Label, 2, 7)
        Me.TableLayoutPanel.Controls.Add(Me.imp8Label, 3, 7)
        Me.TableLayoutPanel.Controls.Add(Me.task9Label, 0, 8)
        Me.TableLayoutPanel.Controls.Add(Me.due9Label, 1, 8)
        Me.TableLayoutPanel.Controls.Add(Me.sub9Label, 2, 8)
        Me.TableLayoutPanel.Controls.Add(Me.imp9Label, 3, 8)
        Me.TableLayoutPanel.Controls.Add(Me.task10Label, 0, 9)
        Me.TableLayoutPanel.Controls.Add(Me.due10Label, 1, 9)
        Me.TableLayoutPanel.Controls.Add(Me.sub10Label, 2, 9)
        Me.TableLayoutPanel.Controls.Add(Me.imp10Label, 3, 9)
        Me.TableLayoutPanel.Controls.Add(Me.task11Label, 0, 10)
        Me.TableLayoutPanel.Controls.Add(Me.due11Label, 1, 10)
        Me.TableLayoutPanel.Controls.Add(Me.sub11Label, 2, 10)
        Me.TableLayoutPanel.Controls.Add(Me.imp11Label, 3, 10)
        Me.TableLayoutPanel.Controls.Add(Me.task12Label, 0, 11)
        Me.TableLayoutPanel.Controls.Add(Me.due12Label, 1, 11)
        Me.TableLayoutPanel.Controls.Add(Me.sub12Label, 2, 11)
        Me.TableLayoutPanel.Controls.Add(Me.imp12Label, 3, 11)
        Me.TableLayoutPanel.Location = New System.Drawing.Point(47, 62)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 12
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(664, 288)
        Me.TableLayoutPanel.TabIndex = 68
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Divider
        Me.PictureBox1.Location = New System.Drawing.Point(53, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 69
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Divider
        Me.PictureBox2.Location = New System.Drawing.Point(172, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 70
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Divider
        Me.PictureBox3.Location = New System.Drawing.Point(585, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'TaskSection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.saveTasksButton)
        Me.Controls.Add(Me.switchTasksButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.taskTextBox)
        Me.Controls.Add(Me.taskNumberComboBox)
        Me.Controls.Add(Me.dueDatePicker)
        Me.Controls.Add(Me.subjectComboBox)
        Me.Controls.Add(Me.importanceComboBox)
        Me.Controls.Add(Me.addTaskButton)
        Me.Controls.Add(Me.TableLayoutPanel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "TaskSection"
        Me.Size = New System.Drawing.Size(742, 356)
        Me.TableLayoutPanel.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents saveTasksButton As System.Windows.Forms.Button
    Friend WithEvents switchTasksButton As System.Windows.Forms.Button
    Friend WithEvents taskTextBox As System.Windows.Forms.TextBox
    Friend WithEvents taskNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents dueDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents subjectComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents importanceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents addTaskButton As System.Windows.Forms.Button
    Friend WithEvents task1Label As System.Windows.Forms.Label
    Friend WithEvents due1Label As System.Windows.Forms.Label
    Friend WithEvents sub1Label As System.Windows.Forms.Label
    Friend WithEvents imp1Label As System.Windows.Forms.Label
    Friend WithEvents task2Label As System.Windows.Forms.Label
    Friend WithEvents due2Label As System.Windows.Forms.Label
    Friend WithEvents sub2Label As System.Windows.Forms.Label
    Friend WithEvents imp2Label As System.Windows.Forms.Label
    Friend WithEvents task3Label As System.Windows.Forms.Label
    Friend WithEvents due3Label As System.Windows.Forms.Label
    Friend WithEvents sub3Label As System.Windows.Forms.Label
    Friend WithEvents imp3Label As System.Windows.Forms.Label
    Friend WithEvents task4Label As System.Windows.Forms.Label
    Friend WithEvents due4Label As System.Windows.Forms.Label
    Friend WithEvents sub4Label As System.Windows.Forms.Label
    Friend WithEvents imp4Label As System.Windows.Forms.Label
    Friend WithEvents task5Label As System.Windows.Forms.Label
    Friend WithEvents due5Label As System.Windows.Forms.Label
    Friend WithEvents sub5Label As System.Windows.Forms.Label
    Friend WithEvents imp5Label As System.Windows.Forms.Label
    Friend WithEvents task6Label As System.Windows.Forms.Label
    Friend WithEvents due6Label As System.Windows.Forms.Label
    Friend WithEvents sub6Label As System.Windows.Forms.Label
    Friend WithEvents imp6Label As System.Windows.Forms.Label
    Friend WithEvents task7Label As System.Windows.Forms.Label
    Friend WithEvents due7Label As System.Windows.Forms.Label
    Friend WithEvents sub7Label As System.Windows.Forms.Label
    Friend WithEvents imp7Label As System.Windows.Forms.Label
    Friend WithEvents task8Label As System.Windows.Forms.Label
    Friend WithEvents due8Label As System.Windows.Forms.Label
    Friend WithEvents sub8Label As System.Windows.Forms.Label
    Friend WithEvents imp8Label As System.Windows.Forms.Label
    Friend WithEvents task9Label As System.Windows.Forms.Label
    Friend WithEvents due9Label As System.Windows.Forms.Label
    Friend WithEvents sub9Label As System.Windows.Forms.Label
    Friend WithEvents imp9Label As System.Windows.Forms.Label
    Friend WithEvents task10Label As System.Windows.Forms.Label
    Friend WithEvents due10Label As System.Windows.Forms.Label
    Friend WithEvents sub10Label As System.Windows.Forms.Label
    Friend WithEvents imp10Label As System.Windows.Forms.Label
    Friend WithEvents task11Label As System.Windows.Forms.Label
    Friend WithEvents due11Label As System.Windows.Forms.Label
    Friend WithEvents sub11Label As System.Windows.Forms.Label
    Friend WithEvents imp11Label As System.Windows.Forms.Label
    Friend WithEvents task12Label As System.Windows.Forms.Label
    Friend WithEvents due12Label As System.Windows.Forms.Label
    Friend WithEvents sub12Label As System.Windows.Forms.Label
    Friend WithEvents imp12Label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents taskToolTip As System.Windows.Forms.ToolTip

End Class
