Partial Public Class Form2

    ''' <summary>
    ''' Ordinary secondary picks are counted in SecNo, which the TabPage15 mouse-move handler
    ''' recomputes together with the legendary secondaries.
    ''' </summary>
    Private Sub picSecondary1_Click(sender As Object, e As EventArgs) Handles picSecondary1.Click
        ' Reading the stored copy first means the branch below is decided by the last saved Sec1,
        ' not by the border the picture shows. The picture is never read, so a border that
        ' disagrees with the stored value is corrected by the first click.
        My.Settings.Reload()
        ' Worked cycle: with Sec1 stored as 0, a click paints the selected border and stores 1.
        ' The next click sees 1, paints the plain border and stores 0. Any nonzero stored value
        ' takes the second branch.
        If My.Settings.Sec1 = 0 Then
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec1 = 1
        Else
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec1 = 0
        End If
        ' Save persists the whole settings object, not only Sec1, so every setting in memory is
        ' written at this point. After the Reload above, those values are the stored ones plus the
        ' new Sec1.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Sec2 runs the same reload, test, paint and save cycle as Sec1. None of these secondary
    ''' handlers touches SecNo. That flag changes only when TabPage6_MouseMove runs, so code that
    ''' reads SecNo right after a click can see the old value.
    ''' </summary>
    Private Sub picSecondary2_Click(sender As Object, e As EventArgs) Handles picSecondary2.Click
        My.Settings.Reload()
        If My.Settings.Sec2 = 0 Then
            picSecondary2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec2 = 1
        Else
            picSecondary2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec2 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The Handles clause ties this method to picSecondary3, and the body ties it to Sec3. Nothing
    ''' else links the control to the setting, so renaming either one means editing this method.
    ''' </summary>
    Private Sub picSecondary3_Click(sender As Object, e As EventArgs) Handles picSecondary3.Click
        My.Settings.Reload()
        If My.Settings.Sec3 = 0 Then
            picSecondary3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec3 = 1
        Else
            picSecondary3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec3 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Every toggle here uses the same two border images, Background_ModBorderSelectedThick and
    ''' Background_ModBorderThick. Changing how a selected secondary looks means changing both image
    ''' references in each handler, this Sec4 one included.
    ''' </summary>
    Private Sub picSecondary4_Click(sender As Object, e As EventArgs) Handles picSecondary4.Click
        My.Settings.Reload()
        If My.Settings.Sec4 = 0 Then
            picSecondary4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec4 = 1
        Else
            picSecondary4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec4 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Save runs at the end of every click, so two quick clicks on picSecondary5 write to the
    ''' settings store twice. They leave Sec5 where it started if it started at 0 or 1.
    ''' </summary>
    Private Sub picSecondary5_Click(sender As Object, e As EventArgs) Handles picSecondary5.Click
        My.Settings.Reload()
        If My.Settings.Sec5 = 0 Then
            picSecondary5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec5 = 1
        Else
            picSecondary5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec5 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' TabPage6_MouseMove treats Sec6 = 1 as enough on its own to make SecNo 0. Selecting only this
    ''' picture therefore clears the empty-secondary flag the next time the pointer moves over the
    ''' page.
    ''' </summary>
    Private Sub picSecondary6_Click(sender As Object, e As EventArgs) Handles picSecondary6.Click
        My.Settings.Reload()
        If My.Settings.Sec6 = 0 Then
            picSecondary6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec6 = 1
        Else
            picSecondary6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec6 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Without the Save at the end, the next Reload would discard the new Sec7 and bring back the
    ''' stored value. That Reload could come from this handler or from TabPage6_MouseMove.
    ''' </summary>
    Private Sub picSecondary7_Click(sender As Object, e As EventArgs) Handles picSecondary7.Click
        My.Settings.Reload()
        If My.Settings.Sec7 = 0 Then
            picSecondary7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec7 = 1
        Else
            picSecondary7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec7 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Nothing here catches an exception. If Save throws, the border is already repainted and Sec8
    ''' has changed only in memory.
    ''' </summary>
    Private Sub picSecondary8_Click(sender As Object, e As EventArgs) Handles picSecondary8.Click
        My.Settings.Reload()
        If My.Settings.Sec8 = 0 Then
            picSecondary8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec8 = 1
        Else
            picSecondary8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec8 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Handlers from Sec11 onward spell out ByVal and System.Object, while these omit them. The
    ''' parameter types are the same, so both groups bind to their Click events in the same way.
    ''' </summary>
    Private Sub picSecondary9_Click(sender As Object, e As EventArgs) Handles picSecondary9.Click
        My.Settings.Reload()
        If My.Settings.Sec9 = 0 Then
            picSecondary9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec9 = 1
        Else
            picSecondary9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec9 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Example with two picks, Sec10 = 1 and Sec11 = 1: clicking picSecondary10 sets Sec10 to 0.
    ''' SecNo still stays 0 on the next page move, because Sec11 is still 1.
    ''' </summary>
    Private Sub picSecondary10_Click(sender As Object, e As EventArgs) Handles picSecondary10.Click
        My.Settings.Reload()
        If My.Settings.Sec10 = 0 Then
            picSecondary10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec10 = 1
        Else
            picSecondary10.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec10 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Every toggle below takes the same steps: reload, flip, repaint, save. Reload comes first so
    ''' the flip starts from the stored value. Any unsaved in-memory change to any setting is
    ''' dropped here. Save comes last, so each click is persisted on its own.
    ''' </summary>
    Private Sub picSecondary11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSecondary11.Click
        My.Settings.Reload()
        ' Only 0 counts as off. A stored 1, 2 or -1 all read as on, and a click then writes 0. So
        ' after one click the setting always holds 0 or 1.
        If My.Settings.Sec11 = 0 Then
            ' The border is set in the same branch as the value, so after a click the picture and
            ' the stored setting agree.
            picSecondary11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec11 = 1
        Else
            picSecondary11.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec11 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Sec12 uses the same convention as the others. Only 0 means unselected, which matches
    ''' TabPage6_MouseMove, where every flag is compared with 0.
    ''' </summary>
    Private Sub picSecondary12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSecondary12.Click
        My.Settings.Reload()
        If My.Settings.Sec12 = 0 Then
            picSecondary12.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec12 = 1
        Else
            picSecondary12.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec12 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Sec13 is the last numbered secondary toggle. A new secondary added after it must also be
    ''' added to the long condition in TabPage6_MouseMove, or selecting only that one would leave
    ''' SecNo at 1.
    ''' </summary>
    Private Sub picSecondary13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSecondary13.Click
        My.Settings.Reload()
        If My.Settings.Sec13 = 0 Then
            picSecondary13.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec13 = 1
        Else
            picSecondary13.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec13 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The empty-category flag is recomputed on mouse movement, not on each click. Movement over a
    ''' picture box raises that box's event, not the page's. So after the last click the flag stays
    ''' stale until the pointer crosses bare page area. Each move event also reloads and saves.
    ''' </summary>
    Private Sub TabPage6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage6.MouseMove
        My.Settings.Reload()
        ' SecNo is 1 only when all eighteen secondary flags are 0. That includes Sec1 to Sec10 and
        ' WeapLegSec1 to WeapLegSec5, which this form never toggles. Example: Sec13 = 1 with every
        ' other flag 0 gives SecNo = 0.
        If My.Settings.Sec1 = 0 And My.Settings.Sec2 = 0 And My.Settings.Sec3 = 0 And My.Settings.Sec4 = 0 And My.Settings.Sec5 = 0 And My.Settings.Sec6 = 0 And My.Settings.Sec7 = 0 And My.Settings.Sec8 = 0 And My.Settings.Sec9 = 0 And My.Settings.Sec10 = 0 And My.Settings.Sec11 = 0 And My.Settings.Sec12 = 0 And My.Settings.Sec13 = 0 And My.Settings.WeapLegSec1 = 0 And My.Settings.WeapLegSec2 = 0 And My.Settings.WeapLegSec3 = 0 And My.Settings.WeapLegSec4 = 0 And My.Settings.WeapLegSec5 = 0 Then
            ' VB's And evaluates every operand with no short-circuit, so all eighteen settings are
            ' read on each move event even after a nonzero one is found. The outcome is the same
            ' as with AndAlso.
            My.Settings.SecNo = 1
        Else
            ' Any flag that is not equal to 0 lands here, including stored values other than 1,
            ' because the test only checks equality with 0.
            My.Settings.SecNo = 0
        End If
        ' Reload ran just before, so this save changes only SecNo in the store, unless another
        ' setting was altered in memory between the two calls.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The seven grenade toggles run the same cycle as the secondaries but feed NadeNo. NadeNo is
    ''' recomputed only in TabPage7_MouseMove, and no secondary flag takes part in it.
    ''' </summary>
    Private Sub picNade1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade1.Click
        My.Settings.Reload()
        If My.Settings.Nade1 = 0 Then
            picNade1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade1 = 1
        Else
            picNade1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade1 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Worked example: a stored Nade2 of 0 becomes 1 and gets the selected border.
    ''' TabPage7_MouseMove then sets NadeNo to 0 on the next move over bare page area.
    ''' </summary>
    Private Sub picNade2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade2.Click
        My.Settings.Reload()
        If My.Settings.Nade2 = 0 Then
            picNade2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade2 = 1
        Else
            picNade2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picNade3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade3.Click
        My.Settings.Reload()
        If My.Settings.Nade3 = 0 Then
            picNade3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade3 = 1
        Else
            picNade3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade3 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Each grenade flag is independent. Selecting Nade4 does not clear any other grenade, so
    ''' several grenade flags can hold 1 at the same time.
    ''' </summary>
    Private Sub picNade4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade4.Click
        My.Settings.Reload()
        If My.Settings.Nade4 = 0 Then
            picNade4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade4 = 1
        Else
            picNade4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picNade5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade5.Click
        My.Settings.Reload()
        If My.Settings.Nade5 = 0 Then
            picNade5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade5 = 1
        Else
            picNade5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade5 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picNade6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade6.Click
        My.Settings.Reload()
        If My.Settings.Nade6 = 0 Then
            picNade6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade6 = 1
        Else
            picNade6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade6 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Nade7 is the last flag in TabPage7_MouseMove's condition. Adding a grenade means adding a
    ''' handler like this one and extending that condition with the new flag.
    ''' </summary>
    Private Sub picNade7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNade7.Click
        My.Settings.Reload()
        If My.Settings.Nade7 = 0 Then
            picNade7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Nade7 = 1
        Else
            picNade7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Nade7 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Reload first so the test reads the flags the grenade clicks saved. NadeNo is only as current
    ''' as the last move over bare TabPage7 area, because hovering a grenade picture raises that
    ''' picture's event instead.
    ''' </summary>
    Private Sub TabPage7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage7.MouseMove
        My.Settings.Reload()
        ' NadeNo is 1 only when all seven grenade flags are 0; any single flag set to 1 gives
        ' NadeNo = 0.
        If My.Settings.Nade1 = 0 And My.Settings.Nade2 = 0 And My.Settings.Nade3 = 0 And My.Settings.Nade4 = 0 And My.Settings.Nade5 = 0 And My.Settings.Nade6 = 0 And My.Settings.Nade7 = 0 Then
            My.Settings.NadeNo = 1
        Else
            My.Settings.NadeNo = 0
        End If
        ' This save writes NadeNo whether or not its value changed, so repeated moves keep
        ' rewriting the same result.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Green characters use CharGreen1 to CharGreen8 and blue ones use CharBlue1 to CharBlue6. Each
    ''' toggle flips only its own flag. The per-team empty flags are recomputed in
    ''' TabPage8_MouseMove.
    ''' </summary>
    Private Sub picCharGreen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen1.Click
        My.Settings.Reload()
        If My.Settings.CharGreen1 = 0 Then
            picCharGreen1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen1 = 1
        Else
            picCharGreen1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen1 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharGreen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen2.Click
        My.Settings.Reload()
        If My.Settings.CharGreen2 = 0 Then
            picCharGreen2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen2 = 1
        Else
            picCharGreen2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharGreen3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen3.Click
        My.Settings.Reload()
        If My.Settings.CharGreen3 = 0 Then
            picCharGreen3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen3 = 1
        Else
            picCharGreen3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen3 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Example: if CharGreen4 is the only green flag at 1, a click here sets it to 0. The next move
    ''' over TabPage8 then sets CharGreenNo back to 1.
    ''' </summary>
    Private Sub picCharGreen4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen4.Click
        My.Settings.Reload()
        If My.Settings.CharGreen4 = 0 Then
            picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen4 = 1
        Else
            picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharGreen5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen5.Click
        My.Settings.Reload()
        If My.Settings.CharGreen5 = 0 Then
            picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen5 = 1
        Else
            picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen5 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharGreen6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen6.Click
        My.Settings.Reload()
        If My.Settings.CharGreen6 = 0 Then
            picCharGreen6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen6 = 1
        Else
            picCharGreen6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen6 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharGreen7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen7.Click
        My.Settings.Reload()
        If My.Settings.CharGreen7 = 0 Then
            picCharGreen7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen7 = 1
        Else
            picCharGreen7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen7 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' CharGreen8 is the last term of the green test in TabPage8_MouseMove. A ninth green character
    ''' would need a matching term there, or selecting it alone would leave CharGreenNo at 1.
    ''' </summary>
    Private Sub picCharGreen8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharGreen8.Click
        My.Settings.Reload()
        If My.Settings.CharGreen8 = 0 Then
            picCharGreen8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharGreen8 = 1
        Else
            picCharGreen8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharGreen8 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Blue toggles follow the same cycle and affect only CharBlueNo, never CharGreenNo, because
    ''' TabPage8_MouseMove tests the two groups in separate conditions.
    ''' </summary>
    Private Sub picCharBlue1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue1.Click
        My.Settings.Reload()
        If My.Settings.CharBlue1 = 0 Then
            picCharBlue1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue1 = 1
        Else
            picCharBlue1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue1 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharBlue2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue2.Click
        My.Settings.Reload()
        If My.Settings.CharBlue2 = 0 Then
            picCharBlue2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue2 = 1
        Else
            picCharBlue2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharBlue3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue3.Click
        My.Settings.Reload()
        If My.Settings.CharBlue3 = 0 Then
            picCharBlue3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue3 = 1
        Else
            picCharBlue3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue3 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharBlue4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue4.Click
        My.Settings.Reload()
        If My.Settings.CharBlue4 = 0 Then
            picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue4 = 1
        Else
            picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue4 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picCharBlue5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue5.Click
        My.Settings.Reload()
        If My.Settings.CharBlue5 = 0 Then
            picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue5 = 1
        Else
            picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue5 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' CharBlue6 is the last term of the blue test. Like every toggle in this class, it writes only
    ''' 0 or 1, so the equality-with-0 test in TabPage8_MouseMove sees it as unselected only after a
    ''' deselecting click.
    ''' </summary>
    Private Sub picCharBlue6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCharBlue6.Click
        My.Settings.Reload()
        If My.Settings.CharBlue6 = 0 Then
            picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.CharBlue6 = 1
        Else
            picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.CharBlue6 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Reload first so both team tests read the toggles the character clicks saved. Moving over a
    ''' character picture does not raise this event, so both team flags keep their last values until
    ''' the pointer reaches bare TabPage8 area.
    ''' </summary>
    Private Sub TabPage8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage8.MouseMove
        My.Settings.Reload()
        ' The two teams are judged separately. With every green flag 0 and CharBlue2 = 1,
        ' CharGreenNo becomes 1 and CharBlueNo becomes 0.
        If My.Settings.CharGreen1 = 0 And My.Settings.CharGreen2 = 0 And My.Settings.CharGreen3 = 0 And My.Settings.CharGreen4 = 0 And My.Settings.CharGreen5 = 0 And My.Settings.CharGreen6 = 0 And My.Settings.CharGreen7 = 0 And My.Settings.CharGreen8 = 0 Then
            ' Example: with all eight green flags at 0, CharGreenNo becomes 1 even if every blue
            ' flag is 1.
            My.Settings.CharGreenNo = 1
        Else
            My.Settings.CharGreenNo = 0
        End If
        ' The blue test runs whatever the green result was, so each move event updates both
        ' CharGreenNo and CharBlueNo before the single save below.
        If My.Settings.CharBlue1 = 0 And My.Settings.CharBlue2 = 0 And My.Settings.CharBlue3 = 0 And My.Settings.CharBlue4 = 0 And My.Settings.CharBlue5 = 0 And My.Settings.CharBlue6 = 0 Then
            My.Settings.CharBlueNo = 1
        Else
            ' Any blue flag other than 0 lands here. With only CharBlue6 = 1, for example,
            ' CharBlueNo becomes 0, while CharGreenNo depends only on the green flags.
            My.Settings.CharBlueNo = 0
        End If
        ' One save covers both team flags, so they are persisted together.
        My.Settings.Save()

    End Sub
End Class
