<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteSection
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
        Me.saveNotesButton = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.noteFileInfoLabel = New System.Windows.Forms.Label
        Me.notesRichTextBox = New System.Windows.Forms.RichTextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'saveNotesButton
        '
        Me.saveNotesButton.Enabled = False
        Me.saveNotesButton.Image = My.Resources.Resources.Save24
        Me.saveNotesButton.Location = New System.Drawing.Point(3, 3)
        Me.saveNotesButton.Name = "saveNotesButton"
        Me.saveNotesButton.Size = New System.Drawing.Size(46, 52)
        Me.saveNotesButton.TabIndex = 0
        Me.saveNotesButton.Text = "&Save"
        Me.saveNotesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.saveNotesButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Divider
        Me.PictureBox1.Location = New System.Drawing.Point(53, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'noteFileInfoLabel
        '
        Me.noteFileInfoLabel.AutoSize = True
        Me.noteFileInfoLabel.Location = New System.Drawing.Point(60, 22)
        Me.noteFileInfoLabel.Name = "noteFileInfoLabel"
        Me.noteFileInfoLabel.Size = New System.Drawing.Size(0, 15)
        Me.noteFileInfoLabel.TabIndex = 2
        '
        'notesRichTextBox
        '
        Me.notesRichTextBox.Location = New System.Drawing.Point(3, 61)
        Me.notesRichTextBox.Name = "notesRichTextBox"
        Me.notesRichTextBox.Size = New System.Drawing.Size(736, 292)
        Me.notesRichTextBox.TabIndex = 3
        Me.notesRichTextBox.Text = ""
        '
        'NoteSection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.saveNotesButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.noteFileInfoLabel)
        Me.Controls.Add(Me.notesRichTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "NoteSection"
        Me.Size = New System.Drawing.Size(742, 356)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents saveNotesButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents noteFileInfoLabel As System.Windows.Forms.Label
    Friend WithEvents notesRichTextBox As System.Windows.Forms.RichTextBox

End Class
