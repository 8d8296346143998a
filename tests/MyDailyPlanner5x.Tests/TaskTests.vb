''' <summary>
''' Exercises the task section's twelve numbered slots, each shown as a task, due, subject and
''' importance label inside its TableLayoutPanel. AddTask fills the input controls and clicks Add,
''' in the same way a user would. Slot reads one slot's task, subject and importance labels by name
''' as "task|subject|importance". The switch dialog is found in Application.OpenForms right after
''' its button is clicked, so it is shown modeless; SwitchTasks confirms it with OK, while the close
''' button dismisses it without changes.
''' </summary>
Public Class TaskTests

    ''' <summary>
    ''' The slot is given as the number combo box's text, where "#" selects no slot. The importance
    ''' is set through SelectedItem, so passing Nothing clears it.
    ''' </summary>
    Private Shared Sub AddTask(ByVal slot As String, ByVal task As String, ByVal subject As String, ByVal importance As String)
        Dim tasks As TaskSection = Main.TaskSection
        tasks.taskTextBox.Text = task
        tasks.subjectComboBox.Text = subject
        tasks.importanceComboBox.SelectedItem = importance
        tasks.taskNumberComboBox.Text = slot
        tasks.addTaskButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens the switch dialog with the Switch Tasks button and chooses the two slots.
    ''' </summary>
    Private Shared Function OpenSwitch(ByVal first As String, ByVal second As String) As taskSwitchForm
        Main.TaskSection.switchTasksButton.PerformClick()
        ' Single fails when no switch dialog or more than one is open, so each earlier dialog must
        ' already have been closed by OK or by its close button.
        Dim switchForm As taskSwitchForm = Application.OpenForms.OfType(Of taskSwitchForm)().Single()
        ' Both list boxes hold the slot numbers as strings, so the slots are chosen by their text,
        ' for example "3" and "7".
        switchForm.firstListBox.SelectedItem = first
        switchForm.secondListBox.SelectedItem = second
        Return switchForm
    End Function

    Private Shared Sub SwitchTasks(ByVal first As String, ByVal second As String)
        OpenSwitch(first, second).OKButton.PerformClick()
    End Sub

    ''' <summary>
    ''' The labels are looked up by the names task{n}Label, sub{n}Label and imp{n}Label. For
    ''' example, after AddTask("2", "Report", "Work", "High"), Slot(2) is "Report|Work|High", and an
    ''' empty importance leaves a trailing "|".
    ''' </summary>
    Private Shared Function Slot(ByVal number As Integer) As String
        Dim slotTable As TableLayoutPanel = Main.TaskSection.TableLayoutPanel
        Return String.Join("|", slotTable.Controls("task" & number & "Label").Text, slotTable.Controls("sub" & number & "Label").Text, slotTable.Controls("imp" & number & "Label").Text)
    End Function

    <Fact>
    Public Sub AddingTasksFillsTheSlotAndColoursEachImportance()
        OnUiThread(Sub()
                       StartWithNewData()
                       Dim tasks As TaskSection = Main.TaskSection
                       ' Slot 11 is included to check a two-digit label name.
                       AddTask("2", "Report", "Work", "High")
                       AddTask("3", "Shop", "Home", "Medium")
                       AddTask("11", "Read", "Home", "Low")
                       Assert.Equal("Report|Work|High", Slot(2))
                       Assert.Equal(tasks.dueDatePicker.Text, tasks.due2Label.Text)
                       Assert.Equal("", tasks.taskTextBox.Text)
                       ' After an add, the task text is cleared and the slot combo returns to "#",
                       ' while the due label takes the date picker's text.
                       Assert.Equal("#", tasks.taskNumberComboBox.Text)
                       Assert.True(tasks.saveTasksButton.Enabled)
                       ' Slot 1 is still empty, so its colour is the plain one; no importance,
                       ' High, Medium and Low must give four different colours.
                       Dim plain As Color = tasks.imp1Label.BackColor
                       Dim colours() As Color = {plain, tasks.imp2Label.BackColor, tasks.imp3Label.BackColor, tasks.imp11Label.BackColor}
                       Assert.Equal(4, colours.Distinct().Count())
                       ' Adding again to the same slot with no importance overwrites it and brings
                       ' back the plain colour.
                       AddTask("2", "Report", "Work", Nothing)
                       Assert.Equal(plain, tasks.imp2Label.BackColor)
                       ' A "#" slot adds nowhere, so slot 2 keeps "Report|Work|" with its empty
                       ' importance.
                       AddTask("#", "Nowhere", "Work", "Low")
                       Assert.Equal("Report|Work|", Slot(2))
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesFourLinesForEachOfTheTwelveSlots()
        OnUiThread(Sub()
                       StartWithNewData()
                       AddTask("12", "Report", "Work", "High")
                       Main.TaskSection.saveTasksButton.PerformClick()
                       Dim lines() As String = File.ReadAllLines(Settings.SaveTasksPath)
                       ' Twelve slots of four lines each make 48 lines. Slot 12 starts at index 11
                       ' × 4 = 44 and holds the task, due date, subject and importance, in that
                       ' order.
                       Assert.Equal(48, lines.Length)
                       Assert.Equal(New String() {"Report", Main.TaskSection.due12Label.Text, "Work", "High"}, lines.Skip(44).ToArray())
                       Assert.False(Main.TaskSection.saveTasksButton.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingTwoTasksSwapsThemInEitherOrderAndEnablesSaving()
        OnUiThread(Sub()
                       StartWithNewData()
                       AddTask("1", "A", "Work", "High")
                       AddTask("3", "C", "Home", "Low")
                       AddTask("5", "E", "Work", "Medium")
                       AddTask("7", "G", "Home", "High")
                       ' Saving first disables the save button, so the check below shows that the
                       ' switch itself enables it.
                       Main.TaskSection.saveTasksButton.PerformClick()
                       SwitchTasks("3", "7")
                       Assert.Equal("G|Home|High", Slot(3))
                       Assert.Equal("C|Home|Low", Slot(7))
                       ' The importance colour moves with the task: slot 3 now holds a High task,
                       ' the same importance as slot 1.
                       Assert.Equal(Main.TaskSection.imp1Label.BackColor, Main.TaskSection.imp3Label.BackColor)
                       Assert.True(Main.TaskSection.saveTasksButton.Enabled)
                       ' The higher slot is chosen first here, and the lower one first just below,
                       ' so the swap is checked in both orders.
                       SwitchTasks("5", "1")
                       Assert.Equal("E|Work|Medium", Slot(1))
                       Assert.Equal("A|Work|High", Slot(5))
                       SwitchTasks("1", "5")
                       Assert.Equal("A|Work|High", Slot(1))
                       Assert.Equal("E|Work|Medium", Slot(5))
                   End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingATaskWithItselfOrClosingTheDialogLeavesTheTasks()
        OnUiThread(Sub()
                       StartWithNewData()
                       AddTask("4", "D", "Work", "Low")
                       AddTask("9", "I", "Home", "High")
                       ' Choosing the same slot in both lists leaves that slot unchanged.
                       SwitchTasks("4", "4")
                       Assert.Equal("D|Work|Low", Slot(4))
                       SwitchTasks("9", "9")
                       Assert.Equal("I|Home|High", Slot(9))
                       ' Closing without OK disposes the dialog and swaps nothing.
                       Dim switchForm As taskSwitchForm = OpenSwitch("4", "9")
                       switchForm.closeButton.PerformClick()
                       Assert.True(switchForm.IsDisposed)
                       Assert.Equal("D|Work|Low", Slot(4))
                   End Sub)
    End Sub
End Class
