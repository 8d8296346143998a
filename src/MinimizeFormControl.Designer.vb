<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinimizeFormControl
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
        Me.minimize1PictureBox = New System.Windows.Forms.PictureBox
        Me.minimize2PictureBox = New System.Windows.Forms.PictureBox
        CType(Me.minimize1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minimize2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'minimize1PictureBox
        '
        Me.minimize1PictureBox.Image = My.Resources.Resources.MinimizeInactive
        Me.minimize1PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.minimize1PictureBox.Name = "minimize1PictureBox"
        Me.minimize1PictureBox.Size = New System.Drawing.Size(29, 20)
        Me.minimize1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.minimize1PictureBox.TabIndex = 0
        Me.minimize1PictureBox.TabStop = False
        '
        'minimize2PictureBox
        '
        Me.minimize2PictureBox.Image = My.Resources.Resources.MinimizeActive
        Me.minimize2PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.minimize2PictureBox.Name = "minimize2PictureBox"
        Me.minimize2PictureBox.Size = New System.Drawing.Size(29, 20)
        Me.minimize2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.minimize2PictureBox.TabIndex = 1
        Me.minimize2PictureBox.TabStop = False
        '
        'MinimizeFormControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.minimize1PictureBox)
        Me.Controls.Add(Me.minimize2PictureBox)
        Me.Name = "MinimizeFormControl"
        Me.Size = New System.Drawing.Size(29, 20)
        CType(Me.minimize1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minimize2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents minimize1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents minimize2PictureBox As System.Windows.Forms.PictureBox

End Class
