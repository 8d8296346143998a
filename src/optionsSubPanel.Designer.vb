<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionsSubPanel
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.currentProgramFolderDataPathTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.newProgramFolderFilePathTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.currentUserNameTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Tab1ComboBox = New System.Windows.Forms.ComboBox
        Me.Tab2CheckBox = New System.Windows.Forms.CheckBox
        Me.Tab2ComboBox = New System.Windows.Forms.ComboBox
        Me.Tab3CheckBox = New System.Windows.Forms.CheckBox
        Me.Tab3ComboBox = New System.Windows.Forms.ComboBox
        Me.visibleTaskbarCheckBox = New System.Windows.Forms.CheckBox
        Me.enableHideCheckBox = New System.Windows.Forms.CheckBox
        Me.showMobileSyncCheckBox = New System.Windows.Forms.CheckBox
        Me.useNotificationsCheckBox = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Program Folder:"
        '
        'currentProgramFolderDataPathTextBox
        '
        Me.currentProgramFolderDataPathTextBox.ReadOnly = True
        Me.currentProgramFolderDataPathTextBox.Location = New System.Drawing.Point(140, 10)
        Me.currentProgramFolderDataPathTextBox.Name = "currentProgramFolderDataPathTextBox"
        Me.currentProgramFolderDataPathTextBox.Size = New System.Drawing.Size(460, 23)
        Me.currentProgramFolderDataPathTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "New Program Folder:"
        '
        'newProgramFolderFilePathTextBox
        '
        Me.newProgramFolderFilePathTextBox.Location = New System.Drawing.Point(140, 39)
        Me.newProgramFolderFilePathTextBox.Name = "newProgramFolderFilePathTextBox"
        Me.newProgramFolderFilePathTextBox.Size = New System.Drawing.Size(460, 23)
        Me.newProgramFolderFilePathTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "User Name:"
        '
        'currentUserNameTextBox
        '
        Me.currentUserNameTextBox.ReadOnly = True
        Me.currentUserNameTextBox.Location = New System.Drawing.Point(140, 68)
        Me.currentUserNameTextBox.Name = "currentUserNameTextBox"
        Me.currentUserNameTextBox.Size = New System.Drawing.Size(200, 23)
        Me.currentUserNameTextBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tab 1:"
        '
        'Tab1ComboBox
        '
        Me.Tab1ComboBox.FormattingEnabled = True
        Me.Tab1ComboBox.Items.AddRange(New Object() {"Tasks", "Notes", "Meetings"})
        Me.Tab1ComboBox.Location = New System.Drawing.Point(140, 110)
        Me.Tab1ComboBox.Name = "Tab1ComboBox"
        Me.Tab1ComboBox.Size = New System.Drawing.Size(121, 23)
        Me.Tab1ComboBox.TabIndex = 7
        '
        'Tab2CheckBox
        '
        Me.Tab2CheckBox.AutoSize = True
        Me.Tab2CheckBox.Checked = True
        Me.Tab2CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tab2CheckBox.Location = New System.Drawing.Point(10, 141)
        Me.Tab2CheckBox.Name = "Tab2CheckBox"
        Me.Tab2CheckBox.Size = New System.Drawing.Size(56, 19)
        Me.Tab2CheckBox.TabIndex = 8
        Me.Tab2CheckBox.Text = "Tab 2:"
        Me.Tab2CheckBox.UseVisualStyleBackColor = True
        '
        'Tab2ComboBox
        '
        Me.Tab2ComboBox.FormattingEnabled = True
        Me.Tab2ComboBox.Items.AddRange(New Object() {"Tasks", "Notes", "Meetings"})
        Me.Tab2ComboBox.Location = New System.Drawing.Point(140, 139)
        Me.Tab2ComboBox.Name = "Tab2ComboBox"
        Me.Tab2ComboBox.Size = New System.Drawing.Size(121, 23)
        Me.Tab2ComboBox.TabIndex = 9
        '
        'Tab3CheckBox
        '
        Me.Tab3CheckBox.AutoSize = True
        Me.Tab3CheckBox.Checked = True
        Me.Tab3CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tab3CheckBox.Location = New System.Drawing.Point(10, 170)
        Me.Tab3CheckBox.Name = "Tab3CheckBox"
        Me.Tab3CheckBox.Size = New System.Drawing.Size(56, 19)
        Me.Tab3CheckBox.TabIndex = 10
        Me.Tab3CheckBox.Text = "Tab 3:"
        Me.Tab3CheckBox.UseVisualStyleBackColor = True
        '
        'Tab3ComboBox
        '
        Me.Tab3ComboBox.FormattingEnabled = True
        Me.Tab3ComboBox.Items.AddRange(New Object() {"Tasks", "Notes", "Meetings"})
        Me.Tab3ComboBox.Location = New System.Drawing.Point(140, 168)
        Me.Tab3ComboBox.Name = "Tab3ComboBox"
        Me.Tab3ComboBox.Size = New System.Drawing.Size(121, 23)
        Me.Tab3ComboBox.TabIndex = 11
        '
        'visibleTaskbarCheckBox
        '
        Me.visibleTaskbarCheckBox.AutoSize = True
        Me.visibleTaskbarCheckBox.Location = New System.Drawing.Point(10, 212)
        Me.visibleTaskbarCheckBox.Name = "visibleTaskbarCheckBox"
        Me.visibleTaskbarCheckBox.Size = New System.Drawing.Size(109, 19)
        Me.visibleTaskbarCheckBox.TabIndex = 12
        Me.visibleTaskbarCheckBox.Text = "Show in taskbar"
        Me.visibleTaskbarCheckBox.UseVisualStyleBackColor = True
        '
        'enableHideCheckBox
        '
        Me.enableHideCheckBox.AutoSize = True
        Me.enableHideCheckBox.Location = New System.Drawing.Point(10, 237)
        Me.enableHideCheckBox.Name = "enableHideCheckBox"
        Me.enableHideCheckBox.Size = New System.Drawing.Size(89, 19)
        Me.enableHideCheckBox.TabIndex = 13
        Me.enableHideCheckBox.Text = "Enable hide"
        Me.enableHideCheckBox.UseVisualStyleBackColor = True
        '
        'showMobileSyncCheckBox
        '
        Me.showMobileSyncCheckBox.AutoSize = True
        Me.showMobileSyncCheckBox.Location = New System.Drawing.Point(10, 262)
        Me.showMobileSyncCheckBox.Name = "showMobileSyncCheckBox"
        Me.showMobileSyncCheckBox.Size = New System.Drawing.Size(120, 19)
        Me.showMobileSyncCheckBox.TabIndex = 14
        Me.showMobileSyncCheckBox.Text = "Show mobile sync"
        Me.showMobileSyncCheckBox.UseVisualStyleBackColor = True
        '
        'useNotificationsCheckBox
        '
        Me.useNotificationsCheckBox.AutoSize = True
        Me.useNotificationsCheckBox.Location = New System.Drawing.Point(10, 287)
        Me.useNotificationsCheckBox.Name = "useNotificationsCheckBox"
        Me.useNotificationsCheckBox.Size = New System.Drawing.Size(121, 19)
        Me.useNotificationsCheckBox.TabIndex = 15
        Me.useNotificationsCheckBox.Text = "Use notifications"
        Me.useNotificationsCheckBox.UseVisualStyleBackColor = True
        '
        'optionsSubPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.currentProgramFolderDataPathTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.newProgramFolderFilePathTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.currentUserNameTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tab1ComboBox)
        Me.Controls.Add(Me.Tab2CheckBox)
        Me.Controls.Add(Me.Tab2ComboBox)
        Me.Controls.Add(Me.Tab3CheckBox)
        Me.Controls.Add(Me.Tab3ComboBox)
        Me.Controls.Add(Me.visibleTaskbarCheckBox)
        Me.Controls.Add(Me.enableHideCheckBox)
        Me.Controls.Add(Me.showMobileSyncCheckBox)
        Me.Controls.Add(Me.useNotificationsCheckBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "optionsSubPanel"
        Me.Size = New System.Drawing.Size(618, 350)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents currentProgramFolderDataPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents newProgramFolderFilePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents currentUserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tab1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Tab2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Tab2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Tab3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Tab3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents visibleTaskbarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents enableHideCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents showMobileSyncCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents useNotificationsCheckBox As System.Windows.Forms.CheckBox

End Class
