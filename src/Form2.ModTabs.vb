' Each picture box on four tab pages works as a two-state toggle whose state is kept in an
' application setting as 0 or 1. A click reloads the settings from storage, flips that box's flag,
' swaps the box background between the selected and unselected border images, and saves at once.
' The flags come in four groups: P has five, Y seven, R ten and B nine. Each tab page's MouseMove
' handler recomputes a summary flag for its group, which is 1 only when every flag in that group
' is 0. Every handler reloads before reading and saves after writing, so the persisted store, not
' memory, is the state they share. The summary flags change only when the mouse moves over their
' tab page, so they can lag behind the per-box flags until then.
Partial Public Class Form2

#Region "Mod Images"

    Private Sub picModP1_Click(sender As Object, e As EventArgs) Handles picModP1.Click
        ' Reload rereads the persisted values and drops unsaved in-memory edits, so the toggle
        ' below is decided against the stored state. A setting changed elsewhere without a call to
        ' Save is lost here.
        My.Settings.Reload()
        ' Only exactly 0 counts as unselected. Any other stored value, such as 2, takes the Else
        ' branch, which shows the unselected border and writes 0, so one click brings an odd value
        ' back into the 0/1 range.
        If My.Settings.ModsP1 = 0 Then
            ' The image and the flag change together in each branch, so the picture matches the
            ' stored value as long as it matched before the click.
            picModP1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsP1 = 1
        Else
            picModP1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsP1 = 0
        End If
        ' Saving on every click makes the toggle persist immediately. Without it, the Reload at
        ' the start of the next handler would revert this change.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same toggle as the first box but tied to ModsP2. Each box owns its own setting, so
    ''' selections within a group are independent of one another.
    ''' </summary>
    Private Sub picModP2_Click(sender As Object, e As EventArgs) Handles picModP2.Click
        My.Settings.Reload()
        If My.Settings.ModsP2 = 0 Then
            picModP2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsP2 = 1
        Else
            picModP2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsP2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModP3_Click(sender As Object, e As EventArgs) Handles picModP3.Click
        My.Settings.Reload()
        If My.Settings.ModsP3 = 0 Then
            picModP3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsP3 = 1
        Else
            picModP3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsP3 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModP4_Click(sender As Object, e As EventArgs) Handles picModP4.Click
        My.Settings.Reload()
        If My.Settings.ModsP4 = 0 Then
            picModP4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsP4 = 1
        Else
            picModP4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsP4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModP5_Click(sender As Object, e As EventArgs) Handles picModP5.Click
        My.Settings.Reload()
        If My.Settings.ModsP5 = 0 Then
            picModP5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsP5 = 1
        Else
            picModP5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsP5 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Recomputes ModsPNo from ModsP1 through ModsP5 on every mouse movement over the tab page,
    ''' doing a reload and a save each time. It does not fire while the pointer is over a child
    ''' control, because that control raises its own MouseMove.
    ''' </summary>
    Private Sub TabPage1_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage1.MouseMove
        My.Settings.Reload()
        ' VB's And evaluates all five comparisons with no short-circuit, and the result is 1 only
        ' when all are 0. For example, ModsP1=0 and ModsP3=1 gives ModsPNo=0. If ModsP3 is then
        ' clicked back to 0, ModsPNo stays 0 until the next mouse move here sets it to 1.
        If My.Settings.ModsP1 = 0 And My.Settings.ModsP2 = 0 And My.Settings.ModsP3 = 0 And My.Settings.ModsP4 = 0 And My.Settings.ModsP5 = 0 Then
            My.Settings.ModsPNo = 1
        Else
            My.Settings.ModsPNo = 0
        End If
        ' Persists the summary alongside the per-box flags the click handlers already saved, so
        ' later readers of the store see a summary computed from the latest reload.
        My.Settings.Save()
    End Sub

    'Mods Yellow

    Private Sub picModY1_Click(sender As Object, e As EventArgs) Handles picModY1.Click
        ' The Y group has seven boxes, ModsY1 to ModsY7, and follows the same reload, flip, image
        ' swap and save order. Keeping Reload before the test and Save after the assignment lets
        ' each handler see the flags saved by the others.
        My.Settings.Reload()
        If My.Settings.ModsY1 = 0 Then
            picModY1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY1 = 1
        Else
            picModY1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY1 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModY2_Click(sender As Object, e As EventArgs) Handles picModY2.Click
        My.Settings.Reload()
        If My.Settings.ModsY2 = 0 Then
            picModY2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY2 = 1
        Else
            picModY2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModY3_Click(sender As Object, e As EventArgs) Handles picModY3.Click
        My.Settings.Reload()
        If My.Settings.ModsY3 = 0 Then
            picModY3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY3 = 1
        Else
            picModY3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY3 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' A second click on the same box restores both its flag and its border, because each branch
    ''' exactly undoes the other.
    ''' </summary>
    Private Sub picModY4_Click(sender As Object, e As EventArgs) Handles picModY4.Click
        My.Settings.Reload()
        If My.Settings.ModsY4 = 0 Then
            picModY4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY4 = 1
        Else
            picModY4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModY5_Click(sender As Object, e As EventArgs) Handles picModY5.Click
        My.Settings.Reload()
        If My.Settings.ModsY5 = 0 Then
            picModY5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY5 = 1
        Else
            picModY5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY5 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModY6_Click(sender As Object, e As EventArgs) Handles picModY6.Click
        My.Settings.Reload()
        If My.Settings.ModsY6 = 0 Then
            picModY6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY6 = 1
        Else
            picModY6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY6 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Last box of the Y group. A box added to this group also needs its setting added to the
    ''' TabPage2 test, or the summary will report nothing selected while that box is set.
    ''' </summary>
    Private Sub picModY7_Click(sender As Object, e As EventArgs) Handles picModY7.Click
        My.Settings.Reload()
        If My.Settings.ModsY7 = 0 Then
            picModY7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsY7 = 1
        Else
            picModY7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsY7 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' ModsYNo is written 1 only when all seven Y flags are 0, and it is refreshed only by mouse
    ''' movement over TabPage2.
    ''' </summary>
    Private Sub TabPage2_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage2.MouseMove
        My.Settings.Reload()
        ' Starting from all zeros, one click on picModY4 stores ModsY4=1. The next mouse move here
        ' then fails this test and writes ModsYNo=0.
        If My.Settings.ModsY1 = 0 And My.Settings.ModsY2 = 0 And My.Settings.ModsY3 = 0 And My.Settings.ModsY4 = 0 And My.Settings.ModsY5 = 0 And My.Settings.ModsY6 = 0 And My.Settings.ModsY7 = 0 Then
            My.Settings.ModsYNo = 1
        Else
            My.Settings.ModsYNo = 0
        End If
        My.Settings.Save()
    End Sub

    'Mods Red

    Private Sub picModR1_Click(sender As Object, e As EventArgs) Handles picModR1.Click
        ' The R group is the largest, with ten boxes, ModsR1 to ModsR10, each a separate named
        ' setting rather than an indexed entry. Every box therefore needs its own handler and its
        ' own operand in the summary test.
        My.Settings.Reload()
        If My.Settings.ModsR1 = 0 Then
            picModR1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR1 = 1
        Else
            picModR1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR1 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR2_Click(sender As Object, e As EventArgs) Handles picModR2.Click
        My.Settings.Reload()
        If My.Settings.ModsR2 = 0 Then
            picModR2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR2 = 1
        Else
            picModR2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR3_Click(sender As Object, e As EventArgs) Handles picModR3.Click
        My.Settings.Reload()
        If My.Settings.ModsR3 = 0 Then
            picModR3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR3 = 1
        Else
            picModR3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR3 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR4_Click(sender As Object, e As EventArgs) Handles picModR4.Click
        My.Settings.Reload()
        If My.Settings.ModsR4 = 0 Then
            picModR4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR4 = 1
        Else
            picModR4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR5_Click(sender As Object, e As EventArgs) Handles picModR5.Click
        My.Settings.Reload()
        If My.Settings.ModsR5 = 0 Then
            picModR5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR5 = 1
        Else
            picModR5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR5 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Flips ModsR6 against the value just reloaded, so two quick clicks end at the original state.
    ''' Each click saves before the next one reloads.
    ''' </summary>
    Private Sub picModR6_Click(sender As Object, e As EventArgs) Handles picModR6.Click
        My.Settings.Reload()
        If My.Settings.ModsR6 = 0 Then
            picModR6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR6 = 1
        Else
            picModR6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR6 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR7_Click(sender As Object, e As EventArgs) Handles picModR7.Click
        My.Settings.Reload()
        If My.Settings.ModsR7 = 0 Then
            picModR7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR7 = 1
        Else
            picModR7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR7 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR8_Click(sender As Object, e As EventArgs) Handles picModR8.Click
        My.Settings.Reload()
        If My.Settings.ModsR8 = 0 Then
            picModR8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR8 = 1
        Else
            picModR8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR8 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModR9_Click(sender As Object, e As EventArgs) Handles picModR9.Click
        My.Settings.Reload()
        If My.Settings.ModsR9 = 0 Then
            picModR9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR9 = 1
        Else
            picModR9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR9 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' ModsR10 is the highest index in any group and is the last operand of the TabPage3 test.
    ''' </summary>
    Private Sub picModR10_Click(sender As Object, e As EventArgs) Handles picModR10.Click
        My.Settings.Reload()
        If My.Settings.ModsR10 = 0 Then
            picModR10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsR10 = 1
        Else
            picModR10.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsR10 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Summary for the R group: ModsRNo reflects whether any of the ten R boxes is selected as of
    ''' the most recent reload.
    ''' </summary>
    Private Sub TabPage3_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage3.MouseMove
        My.Settings.Reload()
        ' With ten operands, a single set flag is enough to fail the test. For example, only
        ' ModsR10=1 gives ModsRNo=0, and it takes all ten at 0 to give 1.
        If My.Settings.ModsR1 = 0 And My.Settings.ModsR2 = 0 And My.Settings.ModsR3 = 0 And My.Settings.ModsR4 = 0 And My.Settings.ModsR5 = 0 And My.Settings.ModsR6 = 0 And My.Settings.ModsR7 = 0 And My.Settings.ModsR8 = 0 And My.Settings.ModsR9 = 0 And My.Settings.ModsR10 = 0 Then
            My.Settings.ModsRNo = 1
        Else
            My.Settings.ModsRNo = 0
        End If
        ' Saving here is what makes the summary visible in the store. The click handlers never
        ' write ModsRNo themselves.
        My.Settings.Save()
    End Sub

    'Mods Blue

    Private Sub picModB1_Click(sender As Object, e As EventArgs) Handles picModB1.Click
        ' The B group has nine boxes, ModsB1 to ModsB9, with the same toggle. The default on a
        ' flag of 0 is the unselected state, so the first click on a fresh box selects it.
        My.Settings.Reload()
        If My.Settings.ModsB1 = 0 Then
            picModB1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB1 = 1
        Else
            picModB1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB1 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB2_Click(sender As Object, e As EventArgs) Handles picModB2.Click
        My.Settings.Reload()
        If My.Settings.ModsB2 = 0 Then
            picModB2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB2 = 1
        Else
            picModB2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB3_Click(sender As Object, e As EventArgs) Handles picModB3.Click
        My.Settings.Reload()
        If My.Settings.ModsB3 = 0 Then
            picModB3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB3 = 1
        Else
            picModB3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB3 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB4_Click(sender As Object, e As EventArgs) Handles picModB4.Click
        My.Settings.Reload()
        If My.Settings.ModsB4 = 0 Then
            picModB4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB4 = 1
        Else
            picModB4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB4 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Any non-zero stored ModsB5 is treated as selected, so this click clears it to 0 and shows
    ''' the thick unselected border.
    ''' </summary>
    Private Sub picModB5_Click(sender As Object, e As EventArgs) Handles picModB5.Click
        My.Settings.Reload()
        If My.Settings.ModsB5 = 0 Then
            picModB5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB5 = 1
        Else
            picModB5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB5 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB6_Click(sender As Object, e As EventArgs) Handles picModB6.Click
        My.Settings.Reload()
        If My.Settings.ModsB6 = 0 Then
            picModB6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB6 = 1
        Else
            picModB6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB6 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB7_Click(sender As Object, e As EventArgs) Handles picModB7.Click
        My.Settings.Reload()
        If My.Settings.ModsB7 = 0 Then
            picModB7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB7 = 1
        Else
            picModB7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB7 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picModB8_Click(sender As Object, e As EventArgs) Handles picModB8.Click
        My.Settings.Reload()
        If My.Settings.ModsB8 = 0 Then
            picModB8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB8 = 1
        Else
            picModB8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB8 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Last box of the B group, and its setting is the final operand of the TabPage4 test.
    ''' </summary>
    Private Sub picModB9_Click(sender As Object, e As EventArgs) Handles picModB9.Click
        My.Settings.Reload()
        If My.Settings.ModsB9 = 0 Then
            picModB9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.ModsB9 = 1
        Else
            picModB9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.ModsB9 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Recomputes ModsBNo on mouse movement over TabPage4. Like the other summaries, it reads flags
    ''' saved by the click handlers, not the images on the boxes.
    ''' </summary>
    Private Sub TabPage4_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage4.MouseMove
        My.Settings.Reload()
        ' ModsBNo becomes 1 only when all nine B flags are 0. For example, ModsB2=1 and the rest 0
        ' gives ModsBNo=0, and clicking picModB2 again leaves the summary at 0 until the pointer
        ' next moves over this tab page.
        If My.Settings.ModsB1 = 0 And My.Settings.ModsB2 = 0 And My.Settings.ModsB3 = 0 And My.Settings.ModsB4 = 0 And My.Settings.ModsB5 = 0 And My.Settings.ModsB6 = 0 And My.Settings.ModsB7 = 0 And My.Settings.ModsB8 = 0 And My.Settings.ModsB9 = 0 Then
            My.Settings.ModsBNo = 1
        Else
            My.Settings.ModsBNo = 0
        End If
        ' Persisting here keeps ModsBNo consistent with the nine B flags as of this handler's
        ' reload. A click saved after that leaves it stale until the next mouse move.
        My.Settings.Save()
    End Sub

#End Region
End Class
