Partial Public Class taskSwitchForm

    ''' <summary>
    ''' Handles OK. It writes the cached name, due, subject and importance strings of the two chosen
    ''' slots back onto the main form's task labels. Then it enables saving, refreshes the
    ''' importance colours and disposes this dialog. Slot numbers arrive as the strings "1" to "12"
    ''' in task1String and task2String. No label is ever read here. Writing one slot therefore
    ''' cannot change the value meant for the other, and no temporary copy is needed.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        'pull the results of what the selected task switch was going to be
        FindFirstTaskSwap()
        FindSecondTaskSwap()

        'now, cross-reference the two
        'if first list is task 1
        If task1String = "1" Then
            ' Every test is whole-string equality, so "10", "11" and "12" never match "1". A
            ' padded value, an empty string or anything outside "1" to "12" in either field
            ' matches no branch. Then no label changes, but the save button, the colour refresh
            ' and Dispose below still run. For second selections "2" to "12" in this row, label 1
            ' ends with the two* strings and the other slot with the one* strings. For example,
            ' "1" and "5" leave twoSubLabelString in sub1Label and oneSubLabelString in sub5Label.
            If task2String = "1" Then 'switching task1 with itself
                ' Both selections are slot 1, so each of the four labels is written twice and only
                ' the later block counts. The two* block runs first and the one* block below
                ' overwrites it, so slot 1 finishes with the one* strings. Swapping the order of
                ' these two blocks would leave the two* strings instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                ' In the "1"/"1" case, due1Label holds twoDueLabelString only from here until the
                ' one* block below writes due1Label again. Nothing between the two writes reads
                ' the label, so the passing value has no effect on the result.
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

                ' Last write for slot 1 in the self case; these are the values left on the labels.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                ' This is the second and final write of due1Label when both selections are "1".
                ' The label ends with oneDueLabelString whatever twoDueLabelString held, because
                ' the assignment replaces the whole Text rather than adding to it.
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

            ElseIf task2String = "2" Then
                ' Distinct slots: each of the eight labels is written exactly once, so the two
                ' blocks could run in either order with the same result.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                ' For "1" and "2", due1Label gets twoDueLabelString here, and due2Label gets
                ' oneDueLabelString in the block below. The other ten slots keep their text,
                ' because this branch touches only the eight labels of slots 1 and 2.
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

                ' Slot 2 takes the one* strings. The "2"/"1" case in the next row writes the same
                ' two slots the other way round. Choosing the same pair in opposite lists
                ' therefore swaps which strings each label keeps.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                ' Here the other slot's block runs before slot 1's, unlike the case above. Both
                ' blocks use only cached strings, so label 3 still ends with the one* strings and
                ' label 1 with the two* strings.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                ' For "1" and "3", due3Label receives oneDueLabelString. Each Text assignment
                ' replaces the label's whole text, so none of slot 3's earlier due text remains
                ' after this line.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                ' In each case of this row from "3" to "12", this slot-1 block is the same four
                ' two* assignments. Only the block before it changes from case to case, and that
                ' block picks which slot receives the one* strings.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                ' The slot-1 writes never vary across these cases, so label 1's final text depends
                ' only on the two* strings. For example, "1"/"4" and "1"/"11" both leave
                ' twoTaskLabelString in task1Label and twoImpLabelString in imp1Label.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                ' With "1" first and "7" second, task7Label gets oneTaskLabelString here. The
                ' "7"/"1" case in slot 7's row instead puts oneTaskLabelString in task1Label and
                ' twoTaskLabelString in task7Label.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' The two-digit slots have their own controls: task10Label, due10Label, sub10Label
                ' and imp10Label. For "1" and "10", sub10Label ends with oneSubLabelString and
                ' sub1Label with twoSubLabelString.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' This is the last test in this row. For "1" and "12", imp12Label ends with
                ' oneImpLabelString. After this case, control passes End If and goes straight to
                ' the save-button line that every row shares.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' In this row's cases "3" to "12" the two* strings are the later write, but in the
                ' "1"/"1" case they are the earlier one. The order only matters where both writes
                ' hit the same labels, and that happens only in the self case.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = twoImpLabelString
            End If

            'if first list is task 2
        ElseIf task1String = "2" Then
            ' First selection 2. For second selections "1" and "3" to "12", label 2 ends with the two*
            ' strings and the named slot with the one* strings. For example, task2String "9" puts
            ' oneDueLabelString in due9Label and twoDueLabelString in due2Label.
            If task2String = "1" Then
                ' For "2" and "1", slot 1 is written first with the one* strings, so due1Label
                ' ends with oneDueLabelString. In the "1"/"2" case above, due1Label ended with
                ' twoDueLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' Slot 2 takes the two* strings in every case of this row except "2"/"2". After
                ' "2"/"1", task2Label shows twoTaskLabelString and imp2Label shows
                ' twoImpLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' Both selections are slot 2. The two* block runs first and the one* block
                ' overwrites it, so slot 2 finishes with the one* strings; only the write order
                ' decides this.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                ' This uses the same two-then-one order as the "1"/"1" case. A self swap of slot 1
                ' or slot 2 therefore ends with the one* strings, while the self cases for slots 3
                ' to 12 end with the two* strings.
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

                ' Later write for slot 2, so these one* strings are what remain.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                ' For "2"/"2", this leaves oneDueLabelString as the final value of due2Label. The
                ' labels of the other eleven slots are not touched by this branch.
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                ' Slot 3 is written before slot 2 here. That is harmless because neither block
                ' reads a label, so the result does not depend on this order.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                ' For "2" and "3", due3Label ends with oneDueLabelString. The block below then
                ' gives all four slot-2 labels the two* strings.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                ' As with slot 1 in the row above, these slot-2 writes are the same in cases "3"
                ' to "12". After "2"/"5" or "2"/"12", task2Label holds twoTaskLabelString either
                ' way.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                ' For "2" and "7", task7Label gets oneTaskLabelString and imp7Label gets
                ' oneImpLabelString. Slot 7's old text is replaced outright, not merged with the
                ' new strings.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' For "2" and "10", due10Label receives oneDueLabelString. This branch is reached
                ' only after the tests for "1" to "9" have failed, and each of those compares the
                ' whole string.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "2" and "12", sub12Label gets oneSubLabelString. This is the last test in
                ' row 2, so after this case only End If and the shared save-button line remain.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' In the "2"/"12" case, imp2Label is the final label written, and it takes
                ' twoImpLabelString. By then slot 12 already holds all four one* strings.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = twoImpLabelString
            End If

            'if first list is task 3
        ElseIf task1String = "3" Then
            ' First selection 3. For second selections "1", "2" and "4" to "12", label 3 ends with the
            ' two* strings and the other slot with the one* strings. For example, "3" and "11"
            ' leave twoImpLabelString in imp3Label and oneImpLabelString in imp11Label.
            If task2String = "1" Then
                ' For "3" and "1", slot 1 is written first with the one* strings, so task1Label
                ' gets oneTaskLabelString. In the "1"/"3" case, task1Label got twoTaskLabelString
                ' instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' Slot 3 then takes the two* strings. After "3"/"1", due3Label ends with
                ' twoDueLabelString and sub3Label with twoSubLabelString.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' Label 3 is written before label 2, the reverse of most neighbouring cases. The
                ' outcome matches the rule above because each label is written once.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                ' For "3" and "2", due3Label receives twoDueLabelString here before slot 2 is
                ' touched. due2Label gets oneDueLabelString in the block below.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

                ' In the "3"/"2" case, slot 2 takes the one* strings, just as slot 3 did in
                ' "2"/"3". For the pair 2 and 3, the order of the two lists alone decides which
                ' label gets the one* strings.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                ' Self case for slot 3. Unlike slots 1 and 2, the one* block runs first and the
                ' two* block overwrites it, so slot 3 finishes with the two* strings. Reordering
                ' these blocks would flip which selection's strings remain.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                ' For "3"/"3", due3Label first receives oneDueLabelString here. The "1"/"1" and
                ' "2"/"2" cases started instead from twoDueLabelString.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                ' Later write for slot 3, so these two* strings are what stay on the labels.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                ' This is the second write of due3Label in the "3"/"3" case, so twoDueLabelString
                ' is its final value.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                ' For "3" and "4", task4Label ends with oneTaskLabelString here. After the next
                ' block, task3Label ends with twoTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                ' This slot-3 block is the same in cases "4" to "12". Label 3 therefore ends with
                ' the two* strings whichever of those slots is the second selection.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                ' With "3" first and "7" second, label 7 ends with the one* strings and label 3
                ' with the two* strings. The "7"/"3" case further down gives the opposite
                ' assignment.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                ' For "3" and "8", sub8Label gets oneSubLabelString. The "8"/"3" case further down
                ' gives sub8Label twoSubLabelString instead.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                ' For "3" and "11", due11Label gets oneDueLabelString. Only slots 3 and 11 are
                ' written in this case, four labels each.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "3" and "12", task12Label gets oneTaskLabelString. This is the last test in
                ' row 3.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' This begins the final block of the "3"/"12" case. Slot 3 ends with the two*
                ' strings; for example, sub3Label holds twoSubLabelString once this block has run.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = twoImpLabelString
            End If

            'if first list is task 4
        ElseIf task1String = "4" Then
            ' First selection 4. For second selections "1" to "3" and "5" to "12", label 4 ends with
            ' the two* strings and the other slot with the one* strings. For example, "4" and "2"
            ' give task4Label twoTaskLabelString and task2Label oneTaskLabelString.
            If task2String = "1" Then
                ' For "4" and "1", imp1Label gets oneImpLabelString. The "1"/"4" case in the first
                ' row gave imp1Label twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' Slot 4 takes the two* strings. After "4"/"1", due4Label holds twoDueLabelString
                ' and task4Label holds twoTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' From row 3 onward, the "2" case writes the first selection's slot before slot 2.
                ' Here due4Label gets twoDueLabelString before slot 2 is changed.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

                ' After "4"/"2", slot 2 holds the one* strings. The "2"/"4" case in row 2 gave
                ' slot 2 the two* strings instead.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                ' Self case for slot 4. The one* block runs first and the two* block overwrites
                ' it, so the two* strings remain.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                ' For "4"/"4", due4Label is first set to oneDueLabelString. The two* block that
                ' follows replaces it, as in every self case from slot 3 on.
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                ' This is the second write of task4Label in the "4"/"4" case, and it leaves
                ' twoTaskLabelString there.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                ' For "4" and "6", sub6Label ends with oneSubLabelString and imp6Label with
                ' oneImpLabelString. The next block then gives slot 4 the two* strings.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' For "4" and "9", due9Label gets oneDueLabelString. The "9"/"4" case later on
                ' gives due9Label twoDueLabelString instead.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "4" and "12", imp12Label gets oneImpLabelString. This is the last test in
                ' row 4.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' In each non-self case of row 4, this slot-4 two* block is the last write, except
                ' in "4"/"2", where slot 2 is written last. Both orders give the same result,
                ' because each label is written only once.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = twoImpLabelString
            End If

            'if first list is task 5
        ElseIf task1String = "5" Then
            ' First selection 5. For second selections "1" to "4" and "6" to "12", label 5 ends
            ' with the two* strings and the other slot with the one* strings. For example, "5" and
            ' "12" put twoDueLabelString in due5Label and oneDueLabelString in due12Label.
            If task2String = "1" Then
                ' For "5" and "1", task1Label gets oneTaskLabelString. In the "1"/"5" case, slot 1
                ' took the two* strings instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "5" and "2", sub5Label gets twoSubLabelString before slot 2 is written. This
                ' follows the same first-slot-first order as the "2" case in rows 3 and 4.
                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

                ' Slot 2 takes the one* strings here, so after "5"/"2" imp2Label holds
                ' oneImpLabelString and task2Label holds oneTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                ' Self case for slot 5. The two* block below is the later write, so slot 5
                ' finishes with the two* strings.
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                ' For "5"/"5", due5Label holds oneDueLabelString only until the two* block below
                ' writes it again.
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                ' In the "5"/"5" case, task5Label ends with twoTaskLabelString, and the next three
                ' lines finish slot 5 with the two* strings.
                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                ' For "5" and "7", due7Label gets oneDueLabelString here, and due5Label gets
                ' twoDueLabelString in the next block.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' For "5" and "9", task9Label gets oneTaskLabelString. The "9"/"5" case gives
                ' task9Label twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "5" and "12", sub12Label gets oneSubLabelString. No slot other than 5 and 12
                ' is written in this case.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' This is the final block of row 5. After "5"/"12", due5Label holds
                ' twoDueLabelString and imp5Label holds twoImpLabelString.
                my_Daily_PlannerForm.TaskSection.task5Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = twoImpLabelString
            End If

            'if first list is task 6
        ElseIf task1String = "6" Then
            ' First selection 6. For second selections "1" to "5" and "7" to "12", label 6 ends
            ' with the two* strings and the other slot with the one* strings. For example, "6" and
            ' "3" put oneSubLabelString in sub3Label and twoSubLabelString in sub6Label.
            If task2String = "1" Then
                ' For "6" and "1", due1Label gets oneDueLabelString. In the "1"/"6" case, slot 1
                ' received the two* strings.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "6" and "2", task6Label gets twoTaskLabelString before slot 2 is touched.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

                ' After "6"/"2", slot 2 holds the one* strings; for example, sub2Label holds
                ' oneSubLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                ' Self case for slot 6. Each label is written twice and the later two* block wins.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                ' For "6"/"6", due6Label first takes oneDueLabelString. The two* block below
                ' replaces it.
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                ' This is the later write of task6Label in the "6"/"6" case, so twoTaskLabelString
                ' remains.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' For "6" and "9", imp9Label gets oneImpLabelString. The "9"/"6" case gives
                ' imp9Label twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                ' For "6" and "11", due11Label gets oneDueLabelString, and due6Label gets
                ' twoDueLabelString in the block that follows.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "6" and "12", task12Label gets oneTaskLabelString. This is the last test in
                ' row 6.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' This is the last block written in row 6's "12" case. The four slot-6 labels end
                ' with the two* strings.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = twoImpLabelString
            End If

            'if first list is task 7
        ElseIf task1String = "7" Then
            ' First selection 7. For second selections "1" to "6" and "8" to "12", label 7 ends
            ' with the two* strings and the other slot with the one* strings. For example, "7" and
            ' "10" put twoImpLabelString in imp7Label and oneImpLabelString in imp10Label.
            If task2String = "1" Then
                ' For "7" and "1", sub1Label gets oneSubLabelString. The "1"/"7" case gave
                ' sub1Label twoSubLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' After "7"/"1", slot 7 holds the two* strings; for example, due7Label holds
                ' twoDueLabelString.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "7" and "2", imp7Label gets twoImpLabelString here, before slot 2's one*
                ' block runs.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

                ' After "7"/"2", slot 2 holds the one* strings; for example, task2Label holds
                ' oneTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                ' Mirror of the "3"/"7" case above. Here label 3 takes the one* strings and label
                ' 7 the two* strings, so which selection comes first decides which strings each
                ' label keeps.
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                ' For "7" and "3", due3Label gets oneDueLabelString. In the "3"/"7" case,
                ' due3Label ended with twoDueLabelString.
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                ' In the "7"/"3" case, slot 7 is the later write and takes the two* strings; for
                ' example, task7Label holds twoTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                ' Self case for slot 7. The one* block runs first and the two* block overwrites
                ' it, so the two* strings remain.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                ' For "7"/"7", due7Label holds oneDueLabelString only until the two* block below
                ' replaces it.
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                ' This is the final write of task7Label in the self case, so twoTaskLabelString
                ' remains.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' For "7" and "9", sub9Label gets oneSubLabelString, and sub7Label gets
                ' twoSubLabelString in the next block.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "7" and "12", imp12Label gets oneImpLabelString. The "12"/"7" case gives
                ' imp12Label twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' This closes row 7's "12" case. task7Label and the other slot-7 labels end with
                ' the two* strings.
                my_Daily_PlannerForm.TaskSection.task7Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = twoImpLabelString
            End If

            'if first list is task 8
        ElseIf task1String = "8" Then
            ' First selection 8. For second selections "1" to "7" and "9" to "12", label 8 ends
            ' with the two* strings and the other slot with the one* strings. For example, "8" and
            ' "4" put oneTaskLabelString in task4Label and twoTaskLabelString in task8Label.
            If task2String = "1" Then
                ' For "8" and "1", task1Label gets oneTaskLabelString. The "1"/"8" case gave it
                ' twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "8" and "2", due8Label gets twoDueLabelString here, before slot 2 is
                ' written.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

                ' After "8"/"2", slot 2 holds the one* strings; for example, imp2Label holds
                ' oneImpLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                ' Self case for slot 8. The later two* block decides what slot 8 holds.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                ' For "8"/"8", due8Label holds oneDueLabelString until the two* block replaces it.
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                ' In the self case, task8Label ends with twoTaskLabelString after this write.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' For "8" and "9", task9Label gets oneTaskLabelString. The "9"/"8" case gives
                ' task9Label twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                ' In the "8"/"10" case, slot 8 is the later write, so sub8Label ends with
                ' twoSubLabelString and sub10Label with oneSubLabelString.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "8" and "12", due12Label gets oneDueLabelString. This is the last test in
                ' row 8.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' After "8"/"12", task8Label holds twoTaskLabelString. No label outside slots 8
                ' and 12 is changed.
                my_Daily_PlannerForm.TaskSection.task8Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = twoImpLabelString
            End If

            'if first list is task 9
        ElseIf task1String = "9" Then
            ' First selection 9. For second selections "1" to "8" and "10" to "12", label 9 ends
            ' with the two* strings and the other slot with the one* strings. For example, "9" and
            ' "2" put twoDueLabelString in due9Label and oneDueLabelString in due2Label.
            If task2String = "1" Then
                ' For "9" and "1", imp1Label gets oneImpLabelString. In "1"/"9", imp1Label got
                ' twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "9" and "2", task9Label gets twoTaskLabelString before slot 2's one* block.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

                ' After "9"/"2", slot 2 holds the one* strings; for example, sub2Label holds
                ' oneSubLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                ' For "9" and "4", due4Label gets oneDueLabelString. In "4"/"9", due4Label ended
                ' with twoDueLabelString instead.
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                ' Self case for slot 9. The one* block runs first, then the two* block overwrites
                ' all four labels.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                ' For "9"/"9", due9Label takes oneDueLabelString here. The two* block below
                ' replaces it.
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                ' This is the second write of task9Label in the self case, so twoTaskLabelString
                ' remains.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' For "9" and "10", task10Label gets oneTaskLabelString, and task9Label gets
                ' twoTaskLabelString in the next block.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "9" and "12", imp12Label gets oneImpLabelString. This is the last test in
                ' row 9.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' After "9"/"12", due9Label holds twoDueLabelString and sub9Label holds
                ' twoSubLabelString.
                my_Daily_PlannerForm.TaskSection.task9Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = twoImpLabelString
            End If

            'if first list is task 10
        ElseIf task1String = "10" Then
            ' First selection 10. This row is reached only when task1String equals "10" exactly,
            ' never through the "1" test. For second selections "1" to "9", "11" and "12", label
            ' 10 ends with the two* strings and the other slot with the one* strings. For example,
            ' "10" and "6" put oneSubLabelString in sub6Label and twoSubLabelString in sub10Label.
            If task2String = "1" Then
                ' For "10" and "1", due1Label gets oneDueLabelString. The "1"/"10" case gave
                ' due1Label twoDueLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' After "10"/"1", slot 10 holds the two* strings; for example, imp10Label holds
                ' twoImpLabelString.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "10" and "2", task10Label gets twoTaskLabelString before slot 2 is written.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

                ' After "10"/"2", slot 2 holds the one* strings; for example, due2Label holds
                ' oneDueLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                ' For "10" and "6", task6Label gets oneTaskLabelString. In "6"/"10", task6Label
                ' ended with twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' Self case for slot 10. The later two* block is what remains on the labels.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                ' For "10"/"10", due10Label takes oneDueLabelString only until the two* block
                ' writes it again.
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                ' This is the final write of task10Label in the self case, leaving
                ' twoTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                ' For "10" and "11", imp11Label gets oneImpLabelString. The "11"/"10" case gives
                ' imp11Label twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "10" and "12", due12Label gets oneDueLabelString. This is the last test in
                ' row 10.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' After "10"/"12", task10Label holds twoTaskLabelString. No slot other than 10 and
                ' 12 is written.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = twoImpLabelString
            End If

            'if first list is task 11
        ElseIf task1String = "11" Then
            ' First selection 11. For second selections "1" to "10" and "12", label 11 ends with
            ' the two* strings and the other slot with the one* strings. For example, "11" and "8"
            ' put twoImpLabelString in imp11Label and oneImpLabelString in imp8Label.
            If task2String = "1" Then
                ' For "11" and "1", sub1Label gets oneSubLabelString. The "1"/"11" case gave
                ' sub1Label twoSubLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "11" and "2", task11Label gets twoTaskLabelString before slot 2's one*
                ' block.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

                ' After "11"/"2", slot 2 holds the one* strings; for example, task2Label holds
                ' oneTaskLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                ' For "11" and "6", due6Label gets oneDueLabelString, and due11Label gets
                ' twoDueLabelString next.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' For "11" and "10", sub10Label gets oneSubLabelString. In "10"/"11", sub10Label
                ' ended with twoSubLabelString instead.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                ' Self case for slot 11. The one* block runs first and the two* block overwrites
                ' it, so the two* strings remain.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                ' For "11"/"11", due11Label holds oneDueLabelString only until the two* block
                ' below.
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                ' This is the later write of task11Label in the self case, so twoTaskLabelString
                ' remains.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' For "11" and "12", task12Label gets oneTaskLabelString. The "12"/"11" case gives
                ' task12Label twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' After "11"/"12", slot 11 holds the two* strings; for example, imp11Label holds
                ' twoImpLabelString.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = twoImpLabelString
            End If

        ElseIf task1String = "12" Then
            ' First selection 12, the last row. No test covers a task1String beyond "12", so such
            ' a value skips every branch. For second selections "1" to "11", label 12 ends with
            ' the two* strings and the other slot with the one* strings. For example, "12" and "7"
            ' put oneTaskLabelString in task7Label and twoTaskLabelString in task12Label.
            If task2String = "1" Then
                ' For "12" and "1", imp1Label gets oneImpLabelString. In "1"/"12", imp1Label ended
                ' with twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task1Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due1Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub1Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp1Label.Text = oneImpLabelString

                ' After "12"/"1", slot 12 holds the two* strings; for example, due12Label holds
                ' twoDueLabelString.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "2" Then
                ' For "12" and "2", sub12Label gets twoSubLabelString before slot 2 is written.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

                ' After "12"/"2", slot 2 holds the one* strings; for example, imp2Label holds
                ' oneImpLabelString.
                my_Daily_PlannerForm.TaskSection.task2Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due2Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub2Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp2Label.Text = oneImpLabelString

            ElseIf task2String = "3" Then
                my_Daily_PlannerForm.TaskSection.task3Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due3Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub3Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp3Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "4" Then
                my_Daily_PlannerForm.TaskSection.task4Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due4Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub4Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp4Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "5" Then
                my_Daily_PlannerForm.TaskSection.task5Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due5Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub5Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp5Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "6" Then
                ' For "12" and "6", imp6Label gets oneImpLabelString. The "6"/"12" case gave
                ' imp6Label twoImpLabelString instead.
                my_Daily_PlannerForm.TaskSection.task6Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due6Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub6Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp6Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "7" Then
                my_Daily_PlannerForm.TaskSection.task7Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due7Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub7Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp7Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "8" Then
                my_Daily_PlannerForm.TaskSection.task8Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due8Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub8Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp8Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "9" Then
                my_Daily_PlannerForm.TaskSection.task9Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due9Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub9Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp9Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "10" Then
                ' For "12" and "10", due10Label gets oneDueLabelString, and due12Label gets
                ' twoDueLabelString in the next block.
                my_Daily_PlannerForm.TaskSection.task10Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due10Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub10Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp10Label.Text = oneImpLabelString

                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "11" Then
                ' For "12" and "11", task11Label gets oneTaskLabelString. In "11"/"12",
                ' task11Label ended with twoTaskLabelString instead.
                my_Daily_PlannerForm.TaskSection.task11Label.Text = oneTaskLabelString
                my_Daily_PlannerForm.TaskSection.due11Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub11Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp11Label.Text = oneImpLabelString

                ' After "12"/"11", slot 12 holds the two* strings; for example, sub12Label holds
                ' twoSubLabelString.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString

            ElseIf task2String = "12" Then
                ' Self case for slot 12. Each label is written twice and the later two* block
                ' wins.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = oneTaskLabelString
                ' For "12"/"12", due12Label takes oneDueLabelString only until the two* block
                ' below writes it again.
                my_Daily_PlannerForm.TaskSection.due12Label.Text = oneDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = oneSubLabelString
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = oneImpLabelString

                ' This is the later write of task12Label in the self case, so twoTaskLabelString
                ' remains.
                my_Daily_PlannerForm.TaskSection.task12Label.Text = twoTaskLabelString
                my_Daily_PlannerForm.TaskSection.due12Label.Text = twoDueLabelString
                my_Daily_PlannerForm.TaskSection.sub12Label.Text = twoSubLabelString
                ' Across the 144 pairs of "1" to "12", 132 cases write eight distinct labels, four
                ' for each slot. The other 12 are the self cases, which write one slot's four
                ' labels twice.
                my_Daily_PlannerForm.TaskSection.imp12Label.Text = twoImpLabelString
            End If
        End If


        ' Runs on every path, including the self cases and values that matched no branch, so
        ' saving is offered even when the labels did not change. It and the colour refresh below
        ' come after all label writes, so the refresh runs against the final label text.
        my_Daily_PlannerForm.TaskSection.saveTasksButton.Enabled = True

        'change the color of the task importance labels
        my_Daily_PlannerForm.ChangeTaskImportanceColor()

        ' Dispose closes this dialog and releases its own controls. It is the last statement, so
        ' nothing in the handler uses the dialog after it. The labels written above belong to
        ' my_Daily_PlannerForm.TaskSection, not to this dialog.
        Me.Dispose()
    End Sub

End Class
