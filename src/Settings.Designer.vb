<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.settingsToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.hideLinkLabel = New System.Windows.Forms.LinkLabel
        Me.helpButton = New System.Windows.Forms.Button
        Me.aboutButton = New System.Windows.Forms.Button
        Me.mobileButton = New System.Windows.Forms.Button
        Me.printButton = New System.Windows.Forms.Button
        Me.optionsButton = New System.Windows.Forms.Button
        Me.editorsButton = New System.Windows.Forms.Button
        Me.OptionsSubPanel = New Global.My_Daily_Planner_5.x.optionsSubPanel
        Me.EditorsSubPanel = New Global.My_Daily_Planner_5.x.editorsSubPanel
        Me.PrintSubPanel = New Global.My_Daily_Planner_5.x.printSubPanel
        Me.MobileSubPanel = New Global.My_Daily_Planner_5.x.mobileSubPanel
        Me.AboutSubPanel = New Global.My_Daily_Planner_5.x.aboutSubPanel
        Me.HelpSubPanel = New Global.My_Daily_Planner_5.x.helpSubPanel
        Me.SuspendLayout()
        '
        'FolderBrowserDialog
        '
        '
        'hideLinkLabel
        '
        Me.hideLinkLabel.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.MinimizeArrow
        Me.hideLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hideLinkLabel.Location = New System.Drawing.Point(12, 184)
        Me.hideLinkLabel.Name = "hideLinkLabel"
        Me.hideLinkLabel.Size = New System.Drawing.Size(53, 35)
        Me.hideLinkLabel.TabIndex = 6
        Me.hideLinkLabel.TabStop = True
        Me.hideLinkLabel.Text = "Hide"
        Me.hideLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'helpButton
        '
        Me.helpButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.Help16
        Me.helpButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.helpButton.Location = New System.Drawing.Point(10, 155)
        Me.helpButton.Name = "helpButton"
        Me.helpButton.Size = New System.Drawing.Size(90, 26)
        Me.helpButton.TabIndex = 5
        Me.helpButton.Text = "Help"
        Me.helpButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.helpButton.UseVisualStyleBackColor = True
        '
        'aboutButton
        '
        Me.aboutButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.MDPIcon16
        Me.aboutButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aboutButton.Location = New System.Drawing.Point(10, 126)
        Me.aboutButton.Name = "aboutButton"
        Me.aboutButton.Size = New System.Drawing.Size(90, 26)
        Me.aboutButton.TabIndex = 4
        Me.aboutButton.Text = "About"
        Me.aboutButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aboutButton.UseVisualStyleBackColor = True
        '
        'mobileButton
        '
        Me.mobileButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.MobilePhone16
        Me.mobileButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mobileButton.Location = New System.Drawing.Point(10, 97)
        Me.mobileButton.Name = "mobileButton"
        Me.mobileButton.Size = New System.Drawing.Size(90, 26)
        Me.mobileButton.TabIndex = 3
        Me.mobileButton.Text = "Mobile"
        Me.mobileButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mobileButton.UseVisualStyleBackColor = True
        '
        'printButton
        '
        Me.printButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.Printer16
        Me.printButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.printButton.Location = New System.Drawing.Point(10, 68)
        Me.printButton.Name = "printButton"
        Me.printButton.Size = New System.Drawing.Size(90, 26)
        Me.printButton.TabIndex = 2
        Me.printButton.Text = "Print"
        Me.printButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.printButton.UseVisualStyleBackColor = True
        '
        'optionsButton
        '
        Me.optionsButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.Folder16
        Me.optionsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optionsButton.Location = New System.Drawing.Point(10, 10)
        Me.optionsButton.Name = "optionsButton"
        Me.optionsButton.Size = New System.Drawing.Size(90, 26)
        Me.optionsButton.TabIndex = 1
        Me.optionsButton.Text = "Options"
        Me.optionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optionsButton.UseVisualStyleBackColor = True
        '
        'editorsButton
        '
        Me.editorsButton.Image = Global.My_Daily_Planner_5.x.My.Resources.Resources.Computer16
        Me.editorsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.editorsButton.Location = New System.Drawing.Point(10, 39)
        Me.editorsButton.Name = "editorsButton"
        Me.editorsButton.Size = New System.Drawing.Size(90, 26)
        Me.editorsButton.TabIndex = 0
        Me.editorsButton.Text = "Editors"
        Me.editorsButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editorsButton.UseVisualStyleBackColor = True
        '
        'OptionsSubPanel
        '
        Me.OptionsSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OptionsSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.OptionsSubPanel.Name = "OptionsSubPanel"
        Me.OptionsSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.OptionsSubPanel.TabIndex = 7
        Me.OptionsSubPanel.Visible = False
        '
        'EditorsSubPanel
        '
        Me.EditorsSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EditorsSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorsSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorsSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.EditorsSubPanel.Name = "EditorsSubPanel"
        Me.EditorsSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.EditorsSubPanel.TabIndex = 8
        Me.EditorsSubPanel.Visible = False
        '
        'PrintSubPanel
        '
        Me.PrintSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PrintSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.PrintSubPanel.Name = "PrintSubPanel"
        Me.PrintSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.PrintSubPanel.TabIndex = 9
        Me.PrintSubPanel.Visible = False
        '
        'MobileSubPanel
        '
        Me.MobileSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MobileSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobileSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.MobileSubPanel.Name = "MobileSubPanel"
        Me.MobileSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.MobileSubPanel.TabIndex = 10
        Me.MobileSubPanel.Visible = False
        '
        'AboutSubPanel
        '
        Me.AboutSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AboutSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AboutSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.AboutSubPanel.Name = "AboutSubPanel"
        Me.AboutSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.AboutSubPanel.TabIndex = 11
        Me.AboutSubPanel.Visible = False
        '
        'HelpSubPanel
        '
        Me.HelpSubPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelpSubPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpSubPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpSubPanel.Location = New System.Drawing.Point(121, 3)
        Me.HelpSubPanel.Name = "HelpSubPanel"
        Me.HelpSubPanel.Size = New System.Drawing.Size(618, 350)
        Me.HelpSubPanel.TabIndex = 12
        Me.HelpSubPanel.Visible = False
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.hideLinkLabel)
        Me.Controls.Add(Me.helpButton)
        Me.Controls.Add(Me.aboutButton)
        Me.Controls.Add(Me.mobileButton)
        Me.Controls.Add(Me.printButton)
        Me.Controls.Add(Me.optionsButton)
        Me.Controls.Add(Me.editorsButton)
        Me.Controls.Add(Me.OptionsSubPanel)
        Me.Controls.Add(Me.EditorsSubPanel)
        Me.Controls.Add(Me.PrintSubPanel)
        Me.Controls.Add(Me.MobileSubPanel)
        Me.Controls.Add(Me.AboutSubPanel)
        Me.Controls.Add(Me.HelpSubPanel)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Settings"
        Me.Size = New System.Drawing.Size(742, 356)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents editorsButton As System.Windows.Forms.Button
    Friend WithEvents optionsButton As System.Windows.Forms.Button
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents mobileButton As System.Windows.Forms.Button
    Friend WithEvents aboutButton As System.Windows.Forms.Button
    Friend WithEvents helpButton As System.Windows.Forms.Button
    Friend WithEvents hideLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents settingsToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents HelpSubPanel As Global.My_Daily_Planner_5.x.helpSubPanel
    Friend WithEvents AboutSubPanel As Global.My_Daily_Planner_5.x.aboutSubPanel
    Friend WithEvents MobileSubPanel As Global.My_Daily_Planner_5.x.mobileSubPanel
    Friend WithEvents PrintSubPanel As Global.My_Daily_Planner_5.x.printSubPanel
    Friend WithEvents EditorsSubPanel As Global.My_Daily_Planner_5.x.editorsSubPanel
    Friend WithEvents OptionsSubPanel As Global.My_Daily_Planner_5.x.optionsSubPanel

End Class
