''' <summary>
''' This is the task panel with twelve fixed slots. Each slot is a task, due date, subject and
''' importance label, numbered 1 to 12 in every control name. A slot is empty when its labels hold
''' empty text.
''' </summary>
Public Class TaskSection

    Private Sub addTaskButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addTaskButton.Click
        ' The slot number names the four labels of that slot. "#", the blank item or any other
        ' text names none, and then no slot is changed.
        Dim slot As String = taskNumberComboBox.Text
        If TableLayoutPanel.Controls("task" & slot & "Label") IsNot Nothing Then
            TableLayoutPanel.Controls("task" & slot & "Label").Text = taskTextBox.Text
            TableLayoutPanel.Controls("due" & slot & "Label").Text = dueDatePicker.Text
            TableLayoutPanel.Controls("sub" & slot & "Label").Text = subjectComboBox.Text
            TableLayoutPanel.Controls("imp" & slot & "Label").Text = importanceComboBox.Text
        End If
        saveTasksButton.Enabled = True
        my_Daily_PlannerForm.ChangeTaskImportanceColor()
        taskTextBox.Clear()
        taskTextBox.Focus()
        taskNumberComboBox.Text = "#"
    End Sub

    Private Sub saveTasksButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTasksButton.Click
        ' Four lines a slot in slot order: task, due date, subject, importance. The main window
        ' reads them back in the same order at start.
        Dim fileWriter As New IO.StreamWriter(My.Settings.SaveTasksPath)
        For slot As Integer = 1 To 12
            fileWriter.WriteLine(TableLayoutPanel.Controls("task" & slot & "Label").Text)
            fileWriter.WriteLine(TableLayoutPanel.Controls("due" & slot & "Label").Text)
            fileWriter.WriteLine(TableLayoutPanel.Controls("sub" & slot & "Label").Text)
            fileWriter.WriteLine(TableLayoutPanel.Controls("imp" & slot & "Label").Text)
        Next
        fileWriter.Close()
        saveTasksButton.Enabled = False
        taskTextBox.Focus()
    End Sub

    Private Sub switchTasksButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switchTasksButton.Click
        ' Shown modeless, owned by the main window: the dialog disposes itself on OK and Close,
        ' and under Mono disposing a modal dialog leaves its owner disabled.
        Dim switchForm As New taskSwitchForm
        switchForm.Show(ParentForm)
    End Sub
End Class
