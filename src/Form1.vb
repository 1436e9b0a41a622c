''' <summary>
''' Keeps a single choice among twenty-nine check boxes, restoring it from My.Settings entries cb1
''' to cb29 when the form loads and writing it back when the form closes. Form1_Load copies each
''' saved value into the box of the same number, and each box's CheckedChanged handler disables the
''' other 28 boxes whenever its own box becomes checked, so after a pick the user cannot click any
''' other box. The handlers never re-enable anything; ButtonX1 enables every box again and clears
''' them all, while ButtonX2 forces box 28 to be the only checked box. Both loading and closing fall
''' back to checking box 28 when no box is checked. The Checked and Enabled values of the boxes are
''' the only state these methods share.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Copies each box's Checked value into the setting with the same number before the fallback
    ''' below runs, so the values assigned are what the user left, including the case where no box
    ''' is checked. The event argument is never read, so closing is never cancelled here, and only
    ''' the in-memory My.Settings values are assigned in this method.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Saves settings on form closes
        My.Settings.cb1 = CheckBoxX1.Checked
        ' The mapping is strictly by number, box n to setting cbn, and Form1_Load reads the same
        ' pairs back; changing one side without the other would restore a choice into a different
        ' box.
        My.Settings.cb2 = CheckBoxX2.Checked
        My.Settings.cb3 = CheckBoxX3.Checked
        My.Settings.cb4 = CheckBoxX4.Checked
        My.Settings.cb5 = CheckBoxX5.Checked
        My.Settings.cb6 = CheckBoxX6.Checked
        My.Settings.cb7 = CheckBoxX7.Checked
        My.Settings.cb8 = CheckBoxX8.Checked
        My.Settings.cb9 = CheckBoxX9.Checked
        My.Settings.cb10 = CheckBoxX10.Checked
        My.Settings.cb11 = CheckBoxX11.Checked
        My.Settings.cb12 = CheckBoxX12.Checked
        My.Settings.cb13 = CheckBoxX13.Checked
        My.Settings.cb14 = CheckBoxX14.Checked
        My.Settings.cb15 = CheckBoxX15.Checked
        My.Settings.cb16 = CheckBoxX16.Checked
        My.Settings.cb17 = CheckBoxX17.Checked
        My.Settings.cb18 = CheckBoxX18.Checked
        My.Settings.cb19 = CheckBoxX19.Checked
        My.Settings.cb20 = CheckBoxX20.Checked
        My.Settings.cb21 = CheckBoxX21.Checked
        My.Settings.cb22 = CheckBoxX22.Checked
        My.Settings.cb23 = CheckBoxX23.Checked
        My.Settings.cb24 = CheckBoxX24.Checked
        My.Settings.cb25 = CheckBoxX25.Checked
        My.Settings.cb26 = CheckBoxX26.Checked
        My.Settings.cb27 = CheckBoxX27.Checked
        My.Settings.cb28 = CheckBoxX28.Checked
        ' Box 29 is the last pair. All 29 values are written on every close, whether or not they
        ' changed, because nothing here tracks which box was touched.
        My.Settings.cb29 = CheckBoxX29.Checked

        'If all are not checked, set active to default (XFM London)
        If CheckBoxX1.Checked = False And CheckBoxX2.Checked = False And CheckBoxX3.Checked = False And CheckBoxX4.Checked = False And CheckBoxX5.Checked = False And _
            CheckBoxX6.Checked = False And CheckBoxX7.Checked = False And CheckBoxX8.Checked = False And CheckBoxX9.Checked = False And CheckBoxX10.Checked = False And _
            CheckBoxX11.Checked = False And CheckBoxX12.Checked = False And CheckBoxX13.Checked = False And CheckBoxX14.Checked = False And CheckBoxX15.Checked = False And _
            CheckBoxX16.Checked = False And CheckBoxX17.Checked = False And CheckBoxX18.Checked = False And CheckBoxX19.Checked = False And CheckBoxX20.Checked = False And _
            CheckBoxX21.Checked = False And CheckBoxX22.Checked = False And CheckBoxX23.Checked = False And CheckBoxX24.Checked = False And CheckBoxX25.Checked = False And _
            CheckBoxX26.Checked = False And CheckBoxX27.Checked = False And CheckBoxX28.Checked = False And CheckBoxX29.Checked = False Then
            ' Runs only when all 29 reads above were False; VB's And evaluates every operand, so
            ' every box is read each time. The settings were assigned before this point, so this
            ' fallback is not among the values written on this close, and the next Form1_Load
            ' reaches the same result through its own check. If the control raises CheckedChanged
            ' for this assignment, box 28's handler disables the other 28 boxes on the closing
            ' form.
            CheckBoxX28.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the last saved choice and then makes sure at least one box is checked. The per-box
    ''' handlers do the locking as a side effect of these Checked assignments, so this method never
    ''' sets an Enabled value itself.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Loads saved settings
        CheckBoxX1.Checked = My.Settings.cb1
        ' The assignments run in numeric order. Any assignment that turns a box on raises that
        ' box's CheckedChanged, provided the control reports changes made in code, as standard
        ' Windows Forms check boxes do. Example: with only cb5 saved True, boxes 1 to 4 get False,
        ' box 5 gets True and its handler disables boxes 1–4 and 6–29, and the remaining False
        ' assignments change nothing.
        CheckBoxX2.Checked = My.Settings.cb2
        CheckBoxX3.Checked = My.Settings.cb3
        CheckBoxX4.Checked = My.Settings.cb4
        CheckBoxX5.Checked = My.Settings.cb5
        CheckBoxX6.Checked = My.Settings.cb6
        CheckBoxX7.Checked = My.Settings.cb7
        CheckBoxX8.Checked = My.Settings.cb8
        CheckBoxX9.Checked = My.Settings.cb9
        CheckBoxX10.Checked = My.Settings.cb10
        CheckBoxX11.Checked = My.Settings.cb11
        CheckBoxX12.Checked = My.Settings.cb12
        CheckBoxX13.Checked = My.Settings.cb13
        CheckBoxX14.Checked = My.Settings.cb14
        CheckBoxX15.Checked = My.Settings.cb15
        CheckBoxX16.Checked = My.Settings.cb16
        CheckBoxX17.Checked = My.Settings.cb17
        CheckBoxX18.Checked = My.Settings.cb18
        CheckBoxX19.Checked = My.Settings.cb19
        CheckBoxX20.Checked = My.Settings.cb20
        CheckBoxX21.Checked = My.Settings.cb21
        CheckBoxX22.Checked = My.Settings.cb22
        CheckBoxX23.Checked = My.Settings.cb23
        CheckBoxX24.Checked = My.Settings.cb24
        CheckBoxX25.Checked = My.Settings.cb25
        CheckBoxX26.Checked = My.Settings.cb26
        CheckBoxX27.Checked = My.Settings.cb27
        CheckBoxX28.Checked = My.Settings.cb28
        ' If two settings are True, say cb5 and cb12, box 5 is checked first and disables the
        ' rest. Box 12 is then still set Checked from code, because none of these assignments
        ' looks at Enabled, and its handler disables box 5 as well. Both boxes end up checked and
        ' all 29 disabled until ButtonX1 enables them again.
        CheckBoxX29.Checked = My.Settings.cb29

        'If all are not checked, set active to default (XFM London)
        If CheckBoxX1.Checked = False And CheckBoxX2.Checked = False And CheckBoxX3.Checked = False And CheckBoxX4.Checked = False And CheckBoxX5.Checked = False And _
            CheckBoxX6.Checked = False And CheckBoxX7.Checked = False And CheckBoxX8.Checked = False And CheckBoxX9.Checked = False And CheckBoxX10.Checked = False And _
            CheckBoxX11.Checked = False And CheckBoxX12.Checked = False And CheckBoxX13.Checked = False And CheckBoxX14.Checked = False And CheckBoxX15.Checked = False And _
            CheckBoxX16.Checked = False And CheckBoxX17.Checked = False And CheckBoxX18.Checked = False And CheckBoxX19.Checked = False And CheckBoxX20.Checked = False And _
            CheckBoxX21.Checked = False And CheckBoxX22.Checked = False And CheckBoxX23.Checked = False And CheckBoxX24.Checked = False And CheckBoxX25.Checked = False And _
            CheckBoxX26.Checked = False And CheckBoxX27.Checked = False And CheckBoxX28.Checked = False And CheckBoxX29.Checked = False Then
            ' Reached only when every saved value was False. One example: the user clicks ButtonX1
            ' and then closes the form, so FormClosing saves all False. Box 28 becomes checked
            ' here, and its handler disables the other boxes.
            CheckBoxX28.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Handles box 1 changing state. Whenever box 1 ends up checked, boxes 2 through 29 are
    ''' disabled so the user cannot pick a second box, while box 1 keeps whatever Enabled value it
    ''' already had.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        ' A change to unchecked skips the block entirely, so unticking box 1 leaves boxes 2–29
        ' disabled; within this class only ButtonX1 sets them back to enabled.
        If CheckBoxX1.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX2.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to a state where any box can be chosen: all 29 enabled and none checked.
    ''' Nothing is written to My.Settings here. If the form then closes with no box checked,
    ''' FormClosing saves all False and only afterwards checks box 28.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        'Resets all checkboxes to enabled and unchecked
        CheckBoxX1.Enabled = True
        ' Enabling comes first, but the order of the two blocks does not change the result. The
        ' unchecking below only raises handlers that see False, and those handlers do nothing.
        CheckBoxX2.Enabled = True
        CheckBoxX3.Enabled = True
        CheckBoxX4.Enabled = True
        CheckBoxX5.Enabled = True
        CheckBoxX6.Enabled = True
        CheckBoxX7.Enabled = True
        CheckBoxX8.Enabled = True
        CheckBoxX9.Enabled = True
        CheckBoxX10.Enabled = True
        CheckBoxX11.Enabled = True
        CheckBoxX12.Enabled = True
        CheckBoxX13.Enabled = True
        CheckBoxX14.Enabled = True
        CheckBoxX15.Enabled = True
        CheckBoxX16.Enabled = True
        CheckBoxX17.Enabled = True
        CheckBoxX18.Enabled = True
        CheckBoxX19.Enabled = True
        CheckBoxX20.Enabled = True
        CheckBoxX21.Enabled = True
        CheckBoxX22.Enabled = True
        CheckBoxX23.Enabled = True
        CheckBoxX24.Enabled = True
        CheckBoxX25.Enabled = True
        CheckBoxX26.Enabled = True
        CheckBoxX27.Enabled = True
        CheckBoxX28.Enabled = True
        ' Once all 29 boxes are enabled, the user may pick any box again, and that box's handler
        ' locks the rest once more.
        CheckBoxX29.Enabled = True

        ' Setting False on a box that is already unchecked raises no change. For the box that was
        ' checked, its handler sees False and returns without touching Enabled, so the boxes
        ' enabled above stay enabled.
        CheckBoxX1.Checked = False
        CheckBoxX2.Checked = False
        CheckBoxX3.Checked = False
        CheckBoxX4.Checked = False
        CheckBoxX5.Checked = False
        CheckBoxX6.Checked = False
        CheckBoxX7.Checked = False
        CheckBoxX8.Checked = False
        CheckBoxX9.Checked = False
        CheckBoxX10.Checked = False
        CheckBoxX11.Checked = False
        CheckBoxX12.Checked = False
        CheckBoxX13.Checked = False
        CheckBoxX14.Checked = False
        CheckBoxX15.Checked = False
        CheckBoxX16.Checked = False
        CheckBoxX17.Checked = False
        CheckBoxX18.Checked = False
        CheckBoxX19.Checked = False
        CheckBoxX20.Checked = False
        CheckBoxX21.Checked = False
        CheckBoxX22.Checked = False
        CheckBoxX23.Checked = False
        CheckBoxX24.Checked = False
        CheckBoxX25.Checked = False
        CheckBoxX26.Checked = False
        CheckBoxX27.Checked = False
        CheckBoxX28.Checked = False
        CheckBoxX29.Checked = False
    End Sub

    ''' <summary>
    ''' The same lock for box 2: checking it disables box 1 and boxes 3–29. Each line assigns False
    ''' outright, so running the block again leaves the same state.
    ''' </summary>
    Private Sub CheckBoxX2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX2.CheckedChanged
        ' Testing the box's own Checked property rather than the sender ties this handler to box 2
        ' alone, which matches its single Handles clause.
        If CheckBoxX2.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Locks out every box but box 3 once box 3 becomes checked. Example: when the user ticks box
    ''' 3, boxes 1, 2 and 4–29 become disabled, and only box 3 stays clickable, provided it was
    ''' enabled before.
    ''' </summary>
    Private Sub CheckBoxX3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX3.CheckedChanged
        ' The unchecked case does nothing, so the lock outlasts the choice that caused it.
        If CheckBoxX3.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 4's lock. The list names box 3 before box 2, but every line is an independent
    ''' assignment, so the order of the 28 disables has no effect on the result.
    ''' </summary>
    Private Sub CheckBoxX4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX4.CheckedChanged
        ' Runs for user clicks and also for Checked set in code, such as the cb4 restore in
        ' Form1_Load, whenever the control reports that change.
        If CheckBoxX4.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disables boxes 1–4 and 6–29 when box 5 becomes checked. Together with Form1_Load, this is
    ''' how a saved cb5 choice comes back already locked.
    ''' </summary>
    Private Sub CheckBoxX5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX5.CheckedChanged
        ' There is no Else branch. Re-enabling is left to ButtonX1, which enables all 29 boxes
        ' before clearing them.
        If CheckBoxX5.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 6's version of the same rule: after box 6 is checked, the user can no longer click any
    ''' other box, because every other box loses Enabled here.
    ''' </summary>
    Private Sub CheckBoxX6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX6.CheckedChanged
        ' Disabled boxes keep their Checked values. This block changes only Enabled, so it never
        ' unchecks anything.
        If CheckBoxX6.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 7 disables the 28 others. If one of them was already checked, for example
    ''' through a second True setting at load, both stay checked, since nothing here clears Checked.
    ''' </summary>
    Private Sub CheckBoxX7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX7.CheckedChanged
        ' Reached on every CheckedChanged of box 7; a change to False is ignored.
        If CheckBoxX7.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 8's handler has the same effect as the others: boxes 1–7 and 9–29 are disabled as soon
    ''' as box 8 is checked.
    ''' </summary>
    Private Sub CheckBoxX8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX8.CheckedChanged
        ' Only Enabled changes inside this block, and changing Enabled does not raise
        ' CheckedChanged, so no other box handler runs from here.
        If CheckBoxX8.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Locks every box but box 9. The handler does not consult My.Settings; the choice reaches
    ''' storage only when FormClosing copies Checked into cb9.
    ''' </summary>
    Private Sub CheckBoxX9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX9.CheckedChanged
        ' Only a change to checked has any effect.
        If CheckBoxX9.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When box 10 becomes checked, boxes 1–9 and 11–29 are disabled. Box 10 stays enabled if it
    ''' was, so the user can still untick it, but unticking alone does not free the other boxes.
    ''' </summary>
    Private Sub CheckBoxX10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX10.CheckedChanged
        ' Unticking arrives here with Checked False and falls through.
        If CheckBoxX10.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 11's lock of the other 28 boxes. Form1_Load and ButtonX2 assign Checked without first
    ''' enabling a box, so a box disabled here can still change state through those paths.
    ''' </summary>
    Private Sub CheckBoxX11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX11.CheckedChanged
        ' The same False pass-through as every other box handler.
        If CheckBoxX11.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 12 disables boxes 1–11 and 13–29. In the load case where cb5 and cb12 are both
    ''' True, this is the handler that also disables box 5, leaving every box disabled.
    ''' </summary>
    Private Sub CheckBoxX12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX12.CheckedChanged
        ' If box 12 was already checked, no change event arrives, so this block does not run
        ' again.
        If CheckBoxX12.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disables every box except box 13 once it is checked. Only Checked is saved, not this Enabled
    ''' pattern, so the lock is rebuilt from cb13 on the next load.
    ''' </summary>
    Private Sub CheckBoxX13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX13.CheckedChanged
        ' Ignored when box 13 is being unchecked, for example by ButtonX1 or ButtonX2.
        If CheckBoxX13.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 14's lock of boxes 1–13 and 15–29. Nothing here touches box 14 itself, so its Enabled
    ''' value is whatever earlier code left.
    ''' </summary>
    Private Sub CheckBoxX14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX14.CheckedChanged
        ' Only the change to checked disables anything.
        If CheckBoxX14.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The same rule for box 15: checking it disables the remaining 28 boxes, 1–14 and 16–29.
    ''' </summary>
    Private Sub CheckBoxX15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX15.CheckedChanged
        ' The lock lasts until ButtonX1 enables all the boxes.
        If CheckBoxX15.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 16 disables every other box. Each of the 28 assignments sets False outright, so
    ''' a box that is already disabled simply stays disabled.
    ''' </summary>
    Private Sub CheckBoxX16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX16.CheckedChanged
        ' A False Checked value skips the block.
        If CheckBoxX16.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 17's handler disables boxes 1–16 and 18–29 when box 17 becomes checked, giving the
    ''' single-pick behaviour for this option.
    ''' </summary>
    Private Sub CheckBoxX17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX17.CheckedChanged
        ' Unchecking box 17 does not restore the other boxes.
        If CheckBoxX17.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disables the 28 boxes other than box 18 once it is checked. Together with the sibling
    ''' handlers, this means that after any sequence of checks, at most the most recently checked
    ''' box can still be enabled.
    ''' </summary>
    Private Sub CheckBoxX18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX18.CheckedChanged
        ' Runs only on the change from False to True.
        If CheckBoxX18.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 19 locks out boxes 1–18 and 20–29 as soon as it becomes checked.
    ''' </summary>
    Private Sub CheckBoxX19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX19.CheckedChanged
        ' Leaving box 19 unchecked, or unchecking it, leaves every box's Enabled value as it was.
        If CheckBoxX19.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 20 disables boxes 1–19 and 21–29. Example: if the user ticks box 20 right after
    ''' ButtonX1, box 20 is the only box still enabled.
    ''' </summary>
    Private Sub CheckBoxX20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX20.CheckedChanged
        ' The False direction needs no work here, because ButtonX1 handles re-enabling.
        If CheckBoxX20.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 21's handler disables the other 28 boxes, leaving box 21's own Enabled value untouched.
    ''' </summary>
    Private Sub CheckBoxX21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX21.CheckedChanged
        ' Runs the block only while box 21 is checked.
        If CheckBoxX21.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When box 22 becomes checked, boxes 1–21 and 23–29 are disabled, so the saved cb22 choice
    ''' reappears locked after Form1_Load.
    ''' </summary>
    Private Sub CheckBoxX22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX22.CheckedChanged
        ' An unchecked box 22 causes no change.
        If CheckBoxX22.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 23's lock of boxes 1–22 and 24–29. Because nothing here unchecks anything, this handler
    ''' cannot by itself turn two checked boxes into one.
    ''' </summary>
    Private Sub CheckBoxX23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX23.CheckedChanged
        ' Acts only on the change to checked.
        If CheckBoxX23.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 24 disables boxes 1–23 and 25–29 in the same way as every other box handler.
    ''' </summary>
    Private Sub CheckBoxX24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX24.CheckedChanged
        ' A change to unchecked leaves the lock in place.
        If CheckBoxX24.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 25 locks out the other 28 boxes once it becomes checked; the lock lasts until ButtonX1
    ''' runs.
    ''' </summary>
    Private Sub CheckBoxX25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX25.CheckedChanged
        ' Only the checked state triggers the disables.
        If CheckBoxX25.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking box 26 disables boxes 1–25 and 27–29, and the list again places box 2 in the slot
    ''' of the handler's own box.
    ''' </summary>
    Private Sub CheckBoxX26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX26.CheckedChanged
        ' A False value skips the block, as in every sibling handler.
        If CheckBoxX26.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 27's handler disables boxes 1–26, 28 and 29. That includes the fallback box 28, so once
    ''' box 27 is picked, box 28 cannot be clicked either.
    ''' </summary>
    Private Sub CheckBoxX27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX27.CheckedChanged
        ' Runs the disables only while box 27 is checked.
        If CheckBoxX27.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX28.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Box 28 is the fallback that other methods choose: Form1_Load and FormClosing check it when
    ''' no box is checked, and ButtonX2 checks it directly. This handler is what locks the other 28
    ''' boxes in those paths, whenever the change event fires.
    ''' </summary>
    Private Sub CheckBoxX28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX28.CheckedChanged
        ' If box 28 was already checked, setting it True again raises no change, which is why
        ' ButtonX2 repeats these disables itself.
        If CheckBoxX28.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The last of the 29 box handlers: checking box 29 disables boxes 1–28, listed here in plain
    ''' numeric order.
    ''' </summary>
    Private Sub CheckBoxX29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX29.CheckedChanged
        ' Unchecking box 29 leaves boxes 1–28 disabled.
        If CheckBoxX29.Checked Then
            'Toggles to allow option to be picked just once
            CheckBoxX1.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX28.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Forces the fallback choice no matter what was picked before: box 28 checked and enabled,
    ''' every other box unchecked and disabled. Any exception in these assignments is caught and
    ''' discarded, so the steps before it stay applied and the rest are skipped without notice.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        'Selects the default station and locks all the others
        Try
            ' Checking box 28 first lets its handler disable the others. If box 28 was already
            ' checked, no change event occurs, and the explicit disables below produce the same
            ' lock.
            CheckBoxX28.Checked = True
            ' Box 28's own handler never touches box 28's Enabled value, so it is enabled
            ' explicitly here. Without this line, box 28 would stay disabled if another box's
            ' handler had locked it earlier.
            CheckBoxX28.Enabled = True
            ' This list disables all boxes except box 28, in the same order as box 28's handler.
            CheckBoxX1.Enabled = False
            CheckBoxX3.Enabled = False
            CheckBoxX4.Enabled = False
            CheckBoxX5.Enabled = False
            CheckBoxX6.Enabled = False
            CheckBoxX7.Enabled = False
            CheckBoxX8.Enabled = False
            CheckBoxX9.Enabled = False
            CheckBoxX10.Enabled = False
            CheckBoxX11.Enabled = False
            CheckBoxX12.Enabled = False
            CheckBoxX13.Enabled = False
            CheckBoxX14.Enabled = False
            CheckBoxX15.Enabled = False
            CheckBoxX16.Enabled = False
            CheckBoxX17.Enabled = False
            CheckBoxX18.Enabled = False
            CheckBoxX19.Enabled = False
            CheckBoxX20.Enabled = False
            CheckBoxX21.Enabled = False
            CheckBoxX22.Enabled = False
            CheckBoxX23.Enabled = False
            CheckBoxX24.Enabled = False
            CheckBoxX25.Enabled = False
            CheckBoxX26.Enabled = False
            CheckBoxX27.Enabled = False
            CheckBoxX2.Enabled = False
            CheckBoxX29.Enabled = False

            ' Clearing the other boxes after box 28 is checked ends with exactly one checked box,
            ' even when another box was checked before. Each of these changes raises a handler
            ' that sees False and does nothing, so the Enabled values set above stay as they are.
            CheckBoxX1.Checked = False
            CheckBoxX3.Checked = False
            CheckBoxX4.Checked = False
            CheckBoxX5.Checked = False
            CheckBoxX6.Checked = False
            CheckBoxX7.Checked = False
            CheckBoxX8.Checked = False
            CheckBoxX9.Checked = False
            CheckBoxX10.Checked = False
            CheckBoxX11.Checked = False
            CheckBoxX12.Checked = False
            CheckBoxX13.Checked = False
            CheckBoxX14.Checked = False
            CheckBoxX15.Checked = False
            CheckBoxX16.Checked = False
            CheckBoxX17.Checked = False
            CheckBoxX18.Checked = False
            CheckBoxX19.Checked = False
            CheckBoxX20.Checked = False
            CheckBoxX21.Checked = False
            CheckBoxX22.Checked = False
            CheckBoxX23.Checked = False
            CheckBoxX24.Checked = False
            CheckBoxX25.Checked = False
            CheckBoxX26.Checked = False
            CheckBoxX27.Checked = False
            CheckBoxX2.Checked = False
            ' After this last clear, box 28 is the only checked box and the only enabled one,
            ' provided no exception skipped a step.
            CheckBoxX29.Checked = False
        Catch ex As Exception

        End Try

    End Sub
End Class
