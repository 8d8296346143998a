Partial Public Class taskSwitchForm

    ''' <summary>
    ''' Each field holds a task number as text, "1" to "12", and must be set before the matching
    ''' Find...TaskSwap method runs. Each Find method reads only its own field.
    ''' </summary>
    Private task1String As String
    ''' <summary>
    ''' Filled by secondListBox_SelectedIndexChanged from the list's Text. When the selection is
    ''' cleared, a ListBox reports an empty string, and no branch of FindSecondTaskSwap matches
    ''' that.
    ''' </summary>
    Private task2String As String
    ''' <summary>
    ''' These are snapshots of the label text taken when FindFirstTaskSwap runs. Strings are
    ''' immutable, so later changes to the planner's labels do not alter them.
    ''' </summary>
    Private oneTaskLabelString As String
    ''' <summary>
    ''' Holds the due label's text as the task panel's add button wrote it. That button copies
    ''' dueDatePicker.Text, so the value follows the picker's display format rather than being a
    ''' parsed date.
    ''' </summary>
    Private oneDueLabelString As String
    ''' <summary>
    ''' Holds whatever the subject box held when the task was added, typed text included, so it need
    ''' not be one of the subject list's items.
    ''' </summary>
    Private oneSubLabelString As String
    ''' <summary>
    ''' Holds the importance text. The main window colours a label by this text only for the exact
    ''' words High, Medium or Low, so a copied value keeps its colour only if it is unchanged.
    ''' </summary>
    Private oneImpLabelString As String
    ''' <summary>
    ''' These are snapshots for the second task and are filled only by FindSecondTaskSwap.
    ''' </summary>
    Private twoTaskLabelString As String
    ''' <summary>
    ''' Second-task counterpart of oneDueLabelString, filled only when task2String matches a branch.
    ''' Until then it stays Nothing.
    ''' </summary>
    Private twoDueLabelString As String
    ''' <summary>
    ''' Subject text of the second task. An empty slot yields an empty string here, which is not the
    ''' same as the Nothing left when no branch has run.
    ''' </summary>
    Private twoSubLabelString As String
    ''' <summary>
    ''' Importance text of the second task, under the same High, Medium or Low colouring rule as
    ''' oneImpLabelString.
    ''' </summary>
    Private twoImpLabelString As String

    ''' <summary>
    ''' Only the exact text "1" through "12" matches a branch. Nothing, "01", " 1" or "13" falls
    ''' through every test, so the four one...LabelString fields keep whatever they held before, or
    ''' Nothing if they were never set.
    ''' </summary>
    Private Sub FindFirstTaskSwap()
        'find first label strings based upon task selected.
        If task1String = "1" Then
            ' Task number N maps to taskNLabel, dueNLabel, subNLabel and impNLabel. For example,
            ' "4" reads task4Label, due4Label, sub4Label and imp4Label. Any new task slot needs a
            ' branch here and in FindSecondTaskSwap.
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task1Label.Text
            ' my_Daily_PlannerForm here is the Visual Basic default form instance. It is the same
            ' object TaskSection reaches when it calls ChangeTaskImportanceColor, so these reads
            ' see the live labels.
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due1Label.Text
            ' Reads each control by its declared name, not through the TableLayoutPanel.Controls
            ' lookups the task panel and main window use, so renaming a label breaks this line at
            ' compile time.
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub1Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp1Label.Text
        ElseIf task1String = "2" Then
            ' Visual Basic compares strings exactly and by binary order by default, so "2" matches
            ' here but "02" or "2 " does not.
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task2Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due2Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub2Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp2Label.Text
        ElseIf task1String = "3" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task3Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due3Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub3Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp3Label.Text
        ElseIf task1String = "4" Then
            ' Worked case: task1String = "4" fails the tests for "1" to "3", lands here and copies
            ' slot 4's four labels. Later branches are not checked.
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task4Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due4Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub4Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp4Label.Text
        ElseIf task1String = "5" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task5Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due5Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub5Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp5Label.Text
        ElseIf task1String = "6" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task6Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due6Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub6Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp6Label.Text
        ElseIf task1String = "7" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task7Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due7Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub7Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp7Label.Text
        ElseIf task1String = "8" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task8Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due8Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub8Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp8Label.Text
        ElseIf task1String = "9" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task9Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due9Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub9Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp9Label.Text
        ElseIf task1String = "10" Then
            ' From "10" on the number has two characters. Every test is a whole-string equality,
            ' so "1" never matches "10" or "11" by prefix.
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task10Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due10Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub10Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp10Label.Text
        ElseIf task1String = "11" Then
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task11Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due11Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub11Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp11Label.Text
        ElseIf task1String = "12" Then
            ' Last branch. Slot 12 is the highest slot the task panel builds, matching its loop of
            ' 1 To 12.
            oneTaskLabelString = my_Daily_PlannerForm.TaskSection.task12Label.Text
            oneDueLabelString = my_Daily_PlannerForm.TaskSection.due12Label.Text
            oneSubLabelString = my_Daily_PlannerForm.TaskSection.sub12Label.Text
            oneImpLabelString = my_Daily_PlannerForm.TaskSection.imp12Label.Text
        End If
    End Sub

    ''' <summary>
    ''' Mirrors FindFirstTaskSwap but fills the two...LabelString fields. If both numbers are the
    ''' same, both sets end up with the same task's values.
    ''' </summary>
    Private Sub FindSecondTaskSwap()
        'find second label strings based upon task selected.

        If task2String = "1" Then
            ' Same mapping as the first-task branch for "1", but the values go into the two...
            ' fields, so the first snapshot is left untouched.
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task1Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due1Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub1Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp1Label.Text
        ElseIf task2String = "2" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task2Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due2Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub2Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp2Label.Text
        ElseIf task2String = "3" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task3Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due3Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub3Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp3Label.Text
        ElseIf task2String = "4" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task4Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due4Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub4Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp4Label.Text
        ElseIf task2String = "5" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task5Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due5Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub5Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp5Label.Text
        ElseIf task2String = "6" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task6Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due6Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub6Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp6Label.Text
        ElseIf task2String = "7" Then
            ' The two Find methods share no state beyond the planner's labels. They can run in
            ' either order, and each reflects the labels at the moment it runs.
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task7Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due7Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub7Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp7Label.Text
        ElseIf task2String = "8" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task8Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due8Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub8Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp8Label.Text
        ElseIf task2String = "9" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task9Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due9Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub9Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp9Label.Text
        ElseIf task2String = "10" Then
            ' Reading a label's Text does not change the label, so running this method alone
            ' alters nothing on the planner.
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task10Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due10Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub10Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp10Label.Text
        ElseIf task2String = "11" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task11Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due11Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub11Label.Text
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp11Label.Text
        ElseIf task2String = "12" Then
            twoTaskLabelString = my_Daily_PlannerForm.TaskSection.task12Label.Text
            twoDueLabelString = my_Daily_PlannerForm.TaskSection.due12Label.Text
            twoSubLabelString = my_Daily_PlannerForm.TaskSection.sub12Label.Text
            ' An empty task2String from a cleared selection leaves all four second-task fields as
            ' they were, so a snapshot from an earlier run can remain.
            twoImpLabelString = my_Daily_PlannerForm.TaskSection.imp12Label.Text

        End If
    End Sub

    ''' <summary>
    ''' Handles only closeButton and writes none of the snapshot fields back to the task panel
    ''' before the dialog ends.
    ''' </summary>
    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        ' Dispose closes the dialog and releases it along with all the task strings it holds. This
        ' instance cannot be shown again after this.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fires for a user click, for a selection set from code and when the selection is cleared.
    ''' Each time, the field is overwritten.
    ''' </summary>
    Private Sub firstListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstListBox.SelectedIndexChanged
        ' ListBox.Text gives the selected item's text, so the field holds the item as displayed.
        ' An item text of "1" through "12" is what FindFirstTaskSwap expects.
        task1String = firstListBox.Text
    End Sub

    ''' <summary>
    ''' Handler for the second list. It is independent of the first, so picking the same number in
    ''' both lists is allowed.
    ''' </summary>
    Private Sub secondListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles secondListBox.SelectedIndexChanged
        ' Same rule as for the first list: the displayed item text becomes task2String unchanged,
        ' with no trimming or range check.
        task2String = secondListBox.Text
    End Sub
End Class
