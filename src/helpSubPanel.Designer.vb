<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class helpSubPanel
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
        Me.components = New System.ComponentModel.Container()
        Me.helpDisplayRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.helpTopicsComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.videoLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.errorsLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'helpDisplayRichTextBox
        '
        Me.helpDisplayRichTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.helpDisplayRichTextBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.helpDisplayRichTextBox.Location = New System.Drawing.Point(4, 30)
        Me.helpDisplayRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.helpDisplayRichTextBox.Name = "helpDisplayRichTextBox"
        Me.helpDisplayRichTextBox.ReadOnly = True
        Me.helpDisplayRichTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.helpDisplayRichTextBox.Size = New System.Drawing.Size(610, 316)
        Me.helpDisplayRichTextBox.TabIndex = 0
        Me.helpDisplayRichTextBox.Text = ""
        '
        'helpTopicsComboBox
        '
        Me.helpTopicsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.helpTopicsComboBox.FormattingEnabled = True
        Me.helpTopicsComboBox.Location = New System.Drawing.Point(77, 3)
        Me.helpTopicsComboBox.Name = "helpTopicsComboBox"
        Me.helpTopicsComboBox.Size = New System.Drawing.Size(204, 23)
        Me.helpTopicsComboBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Help Topic:"
        '
        'videoLinkLabel
        '
        Me.videoLinkLabel.Enabled = False
        Me.videoLinkLabel.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.videoLinkLabel.Image = My.Resources.Resources.Video16
        Me.videoLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.videoLinkLabel.Location = New System.Drawing.Point(548, 4)
        Me.videoLinkLabel.Name = "videoLinkLabel"
        Me.videoLinkLabel.Size = New System.Drawing.Size(66, 20)
        Me.videoLinkLabel.TabIndex = 5
        Me.videoLinkLabel.TabStop = True
        Me.videoLinkLabel.Text = "Video"
        Me.videoLinkLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.videoLinkLabel, "Opens video related to currently selected Help Topic in default video player .")
        '
        'errorsLinkLabel
        '
        Me.errorsLinkLabel.AutoSize = True
        Me.errorsLinkLabel.Location = New System.Drawing.Point(287, 6)
        Me.errorsLinkLabel.Name = "errorsLinkLabel"
        Me.errorsLinkLabel.Size = New System.Drawing.Size(42, 15)
        Me.errorsLinkLabel.TabIndex = 6
        Me.errorsLinkLabel.TabStop = True
        Me.errorsLinkLabel.Text = "Errors?"
        Me.errorsLinkLabel.Visible = False
        '
        'helpSubPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.errorsLinkLabel)
        Me.Controls.Add(Me.videoLinkLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.helpTopicsComboBox)
        Me.Controls.Add(Me.helpDisplayRichTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "helpSubPanel"
        Me.Size = New System.Drawing.Size(618, 350)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents helpDisplayRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents helpTopicsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents videoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents errorsLinkLabel As System.Windows.Forms.LinkLabel

End Class
