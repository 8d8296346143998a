<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editorsSubPanel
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
        Me.subjectEditorGroupBox = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.saveSubjectsButton = New System.Windows.Forms.Button
        Me.subject10TextBox = New System.Windows.Forms.TextBox
        Me.subject9TextBox = New System.Windows.Forms.TextBox
        Me.subject8TextBox = New System.Windows.Forms.TextBox
        Me.subject7TextBox = New System.Windows.Forms.TextBox
        Me.subject6TextBox = New System.Windows.Forms.TextBox
        Me.subject5TextBox = New System.Windows.Forms.TextBox
        Me.subject4TextBox = New System.Windows.Forms.TextBox
        Me.subject3TextBox = New System.Windows.Forms.TextBox
        Me.subject2TextBox = New System.Windows.Forms.TextBox
        Me.subject1TextBox = New System.Windows.Forms.TextBox
        Me.noteNameEditorGroupBox = New System.Windows.Forms.GroupBox
        Me.saveNoteNamesButton = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.notes4NameTextBox = New System.Windows.Forms.TextBox
        Me.notes3NameTextBox = New System.Windows.Forms.TextBox
        Me.notes2NameTextBox = New System.Windows.Forms.TextBox
        Me.notes1NameTextBox = New System.Windows.Forms.TextBox
        Me.subjectEditorGroupBox.SuspendLayout()
        Me.noteNameEditorGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'subjectEditorGroupBox
        '
        Me.subjectEditorGroupBox.Controls.Add(Me.Label28)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label29)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label30)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label31)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label32)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label33)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label34)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label35)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label36)
        Me.subjectEditorGroupBox.Controls.Add(Me.Label37)
        Me.subjectEditorGroupBox.Controls.Add(Me.saveSubjectsButton)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject10TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject9TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject8TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject7TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject6TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject5TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject4TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject3TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject2TextBox)
        Me.subjectEditorGroupBox.Controls.Add(Me.subject1TextBox)
        Me.subjectEditorGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.subjectEditorGroupBox.Location = New System.Drawing.Point(10, 10)
        Me.subjectEditorGroupBox.Name = "subjectEditorGroupBox"
        Me.subjectEditorGroupBox.Size = New System.Drawing.Size(256, 211)
        Me.subjectEditorGroupBox.TabIndex = 24
        Me.subjectEditorGroupBox.TabStop = False
        Me.subjectEditorGroupBox.Text = "Subject Editor"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(131, 126)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 15)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "10"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(131, 100)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 15)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "9"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(131, 74)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 15)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "8"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(131, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 15)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "7"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(131, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 15)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "6"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(11, 126)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 15)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "5"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(11, 100)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 15)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(11, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 15)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(11, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 15)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(11, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "1"
        '
        'saveSubjectsButton
        '
        Me.saveSubjectsButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.saveSubjectsButton.Image = My.Resources.Resources.Save24
        Me.saveSubjectsButton.Location = New System.Drawing.Point(142, 153)
        Me.saveSubjectsButton.Name = "saveSubjectsButton"
        Me.saveSubjectsButton.Size = New System.Drawing.Size(108, 52)
        Me.saveSubjectsButton.TabIndex = 0
        Me.saveSubjectsButton.Text = "Save/Update Subjects"
        Me.saveSubjectsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saveSubjectsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveSubjectsButton.UseVisualStyleBackColor = True
        '
        'subject10TextBox
        '
        Me.subject10TextBox.Location = New System.Drawing.Point(150, 123)
        Me.subject10TextBox.Name = "subject10TextBox"
        Me.subject10TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject10TextBox.TabIndex = 19
        '
        'subject9TextBox
        '
        Me.subject9TextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subject9TextBox.Location = New System.Drawing.Point(150, 97)
        Me.subject9TextBox.Name = "subject9TextBox"
        Me.subject9TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject9TextBox.TabIndex = 17
        '
        'subject8TextBox
        '
        Me.subject8TextBox.Location = New System.Drawing.Point(150, 71)
        Me.subject8TextBox.Name = "subject8TextBox"
        Me.subject8TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject8TextBox.TabIndex = 15
        '
        'subject7TextBox
        '
        Me.subject7TextBox.Location = New System.Drawing.Point(150, 45)
        Me.subject7TextBox.Name = "subject7TextBox"
        Me.subject7TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject7TextBox.TabIndex = 13
        '
        'subject6TextBox
        '
        Me.subject6TextBox.Location = New System.Drawing.Point(150, 19)
        Me.subject6TextBox.Name = "subject6TextBox"
        Me.subject6TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject6TextBox.TabIndex = 11
        '
        'subject5TextBox
        '
        Me.subject5TextBox.Location = New System.Drawing.Point(29, 123)
        Me.subject5TextBox.Name = "subject5TextBox"
        Me.subject5TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject5TextBox.TabIndex = 9
        '
        'subject4TextBox
        '
        Me.subject4TextBox.Location = New System.Drawing.Point(29, 97)
        Me.subject4TextBox.Name = "subject4TextBox"
        Me.subject4TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject4TextBox.TabIndex = 7
        '
        'subject3TextBox
        '
        Me.subject3TextBox.Location = New System.Drawing.Point(29, 71)
        Me.subject3TextBox.Name = "subject3TextBox"
        Me.subject3TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject3TextBox.TabIndex = 5
        '
        'subject2TextBox
        '
        Me.subject2TextBox.Location = New System.Drawing.Point(29, 45)
        Me.subject2TextBox.Name = "subject2TextBox"
        Me.subject2TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject2TextBox.TabIndex = 3
        '
        'subject1TextBox
        '
        Me.subject1TextBox.Location = New System.Drawing.Point(29, 19)
        Me.subject1TextBox.Name = "subject1TextBox"
        Me.subject1TextBox.Size = New System.Drawing.Size(96, 23)
        Me.subject1TextBox.TabIndex = 1
        '
        'noteNameEditorGroupBox
        '
        Me.noteNameEditorGroupBox.Controls.Add(Me.saveNoteNamesButton)
        Me.noteNameEditorGroupBox.Controls.Add(Me.Label41)
        Me.noteNameEditorGroupBox.Controls.Add(Me.Label40)
        Me.noteNameEditorGroupBox.Controls.Add(Me.Label39)
        Me.noteNameEditorGroupBox.Controls.Add(Me.Label21)
        Me.noteNameEditorGroupBox.Controls.Add(Me.notes4NameTextBox)
        Me.noteNameEditorGroupBox.Controls.Add(Me.notes3NameTextBox)
        Me.noteNameEditorGroupBox.Controls.Add(Me.notes2NameTextBox)
        Me.noteNameEditorGroupBox.Controls.Add(Me.notes1NameTextBox)
        Me.noteNameEditorGroupBox.Location = New System.Drawing.Point(278, 10)
        Me.noteNameEditorGroupBox.Name = "noteNameEditorGroupBox"
        Me.noteNameEditorGroupBox.Size = New System.Drawing.Size(193, 211)
        Me.noteNameEditorGroupBox.TabIndex = 23
        Me.noteNameEditorGroupBox.TabStop = False
        Me.noteNameEditorGroupBox.Text = "Note Names Editor"
        '
        'saveNoteNamesButton
        '
        Me.saveNoteNamesButton.Image = My.Resources.Resources.Save24
        Me.saveNoteNamesButton.Location = New System.Drawing.Point(79, 153)
        Me.saveNoteNamesButton.Name = "saveNoteNamesButton"
        Me.saveNoteNamesButton.Size = New System.Drawing.Size(108, 52)
        Me.saveNoteNamesButton.TabIndex = 8
        Me.saveNoteNamesButton.Text = "Save/Update Notes"
        Me.saveNoteNamesButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saveNoteNamesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveNoteNamesButton.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 118)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 15)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Notes 4:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 89)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 15)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "Notes 3:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 60)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 15)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Notes 2:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 15)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Notes 1:"
        '
        'notes4NameTextBox
        '
        Me.notes4NameTextBox.Location = New System.Drawing.Point(71, 115)
        Me.notes4NameTextBox.Name = "notes4NameTextBox"
        Me.notes4NameTextBox.Size = New System.Drawing.Size(106, 23)
        Me.notes4NameTextBox.TabIndex = 3
        '
        'notes3NameTextBox
        '
        Me.notes3NameTextBox.Location = New System.Drawing.Point(71, 86)
        Me.notes3NameTextBox.Name = "notes3NameTextBox"
        Me.notes3NameTextBox.Size = New System.Drawing.Size(106, 23)
        Me.notes3NameTextBox.TabIndex = 2
        '
        'notes2NameTextBox
        '
        Me.notes2NameTextBox.Location = New System.Drawing.Point(71, 57)
        Me.notes2NameTextBox.Name = "notes2NameTextBox"
        Me.notes2NameTextBox.Size = New System.Drawing.Size(106, 23)
        Me.notes2NameTextBox.TabIndex = 1
        '
        'notes1NameTextBox
        '
        Me.notes1NameTextBox.Location = New System.Drawing.Point(71, 28)
        Me.notes1NameTextBox.Name = "notes1NameTextBox"
        Me.notes1NameTextBox.Size = New System.Drawing.Size(106, 23)
        Me.notes1NameTextBox.TabIndex = 0
        '
        'editorsSubPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.subjectEditorGroupBox)
        Me.Controls.Add(Me.noteNameEditorGroupBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "editorsSubPanel"
        Me.Size = New System.Drawing.Size(618, 350)
        Me.subjectEditorGroupBox.ResumeLayout(False)
        Me.subjectEditorGroupBox.PerformLayout()
        Me.noteNameEditorGroupBox.ResumeLayout(False)
        Me.noteNameEditorGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents subjectEditorGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents saveSubjectsButton As System.Windows.Forms.Button
    Friend WithEvents subject10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents subject1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents noteNameEditorGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents saveNoteNamesButton As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents notes4NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents notes3NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents notes2NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents notes1NameTextBox As System.Windows.Forms.TextBox
End Class
