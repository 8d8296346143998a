<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class taskSwitchForm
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.firstListBox = New System.Windows.Forms.ListBox
        Me.secondListBox = New System.Windows.Forms.ListBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.closeButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First list"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Second list"
        '
        'firstListBox
        '
        Me.firstListBox.FormattingEnabled = True
        Me.firstListBox.ItemHeight = 15
        Me.firstListBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.firstListBox.Location = New System.Drawing.Point(12, 27)
        Me.firstListBox.Name = "firstListBox"
        Me.firstListBox.Size = New System.Drawing.Size(100, 184)
        Me.firstListBox.TabIndex = 1
        '
        'secondListBox
        '
        Me.secondListBox.FormattingEnabled = True
        Me.secondListBox.ItemHeight = 15
        Me.secondListBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.secondListBox.Location = New System.Drawing.Point(130, 27)
        Me.secondListBox.Name = "secondListBox"
        Me.secondListBox.Size = New System.Drawing.Size(100, 184)
        Me.secondListBox.TabIndex = 3
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(12, 220)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(100, 26)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'closeButton
        '
        Me.closeButton.Location = New System.Drawing.Point(130, 220)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(100, 26)
        Me.closeButton.TabIndex = 5
        Me.closeButton.Text = "Close"
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'taskSwitchForm
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CancelButton = Me.closeButton
        Me.ClientSize = New System.Drawing.Size(242, 256)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.firstListBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.secondListBox)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.closeButton)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "taskSwitchForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Switch Tasks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents firstListBox As System.Windows.Forms.ListBox
    Friend WithEvents secondListBox As System.Windows.Forms.ListBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button

End Class
