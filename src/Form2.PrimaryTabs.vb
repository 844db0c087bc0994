' Handles the weapon-selection tabs of Form2. Each clickable picture tile toggles one stored 0/1
' flag in My.Settings and swaps its border image to match the new state. Each tab page also has a
' MouseMove handler that recomputes a category flag, which is 1 when no tile in that category is
' selected. Every handler runs in the same order: Reload the settings, read or change them, then
' Save, so each step starts from the stored values. The handlers share no state other than these
' settings. The category flags are refreshed only when the pointer moves over the tab page's own
' surface, because moving over a child PictureBox raises that control's MouseMove, not the page's.
Partial Public Class Form2

#Region "WeaponsTabs"

#Region "PicAss"

    ''' <summary>
    ''' Toggles the first tile in the Ass group. The current stored WeapAss1 value picks the branch,
    ''' the border image and the new value are set together, and the result is saved at once. Two
    ''' clicks in a row return the tile to its starting state. The Ass category flag is not updated
    ''' here; TabPage9_MouseMove derives it later from all eleven WeapAss values.
    ''' </summary>
    Private Sub picAss1_Click(sender As Object, e As EventArgs) Handles picAss1.Click
        ' Reload replaces the in-memory settings with the stored ones, so any change made in
        ' memory but not yet saved is lost before the flag is read. Saving at the end of every
        ' handler keeps that from dropping this form's own changes.
        My.Settings.Reload()
        ' Only an exact 0 counts as unselected; any other stored value takes the Else branch. For
        ' example, a stored 2 becomes 0 on the next click and the tile shows the plain border, so
        ' after one click the flag is always back to 0 or 1.
        If My.Settings.WeapAss1 = 0 Then
            ' The image is changed in the same branch as the flag, so the selected border appears
            ' exactly when the stored value becomes 1. Changing one without the other would let
            ' the tile and the stored choice drift apart.
            picAss1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss1 = 1
        Else
            picAss1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss1 = 0
        End If
        ' Save writes the toggled value to the user settings store right away, so the choice
        ' survives a restart without a separate save step.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same toggle as picAss1, bound to the second tile and the WeapAss2 key. Each tile owns
    ''' exactly one key, so adding a tile means adding a setting, a handler and a term in
    ''' TabPage9_MouseMove.
    ''' </summary>
    Private Sub picAss2_Click(sender As Object, e As EventArgs) Handles picAss2.Click
        My.Settings.Reload()
        If My.Settings.WeapAss2 = 0 Then
            picAss2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss2 = 1
        Else
            picAss2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss2 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picAss3_Click(sender As Object, e As EventArgs) Handles picAss3.Click
        My.Settings.Reload()
        If My.Settings.WeapAss3 = 0 Then
            picAss3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss3 = 1
        Else
            picAss3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss3 = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picAss4_Click(sender As Object, e As EventArgs) Handles picAss4.Click
        My.Settings.Reload()
        If My.Settings.WeapAss4 = 0 Then
            picAss4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss4 = 1
        Else
            picAss4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss4 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The fifth Ass tile uses the same Reload, toggle, Save sequence. Keeping that order matters
    ''' because a Save before the change would store the old value.
    ''' </summary>
    Private Sub picAss5_Click(sender As Object, e As EventArgs) Handles picAss5.Click
        My.Settings.Reload()
        If My.Settings.WeapAss5 = 0 Then
            picAss5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss5 = 1
        Else
            picAss5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss5 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picAss6_Click(sender As Object, e As EventArgs) Handles picAss6.Click
        My.Settings.Reload()
        If My.Settings.WeapAss6 = 0 Then
            picAss6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss6 = 1
        Else
            picAss6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss6 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picAss7_Click(sender As Object, e As EventArgs) Handles picAss7.Click
        My.Settings.Reload()
        If My.Settings.WeapAss7 = 0 Then
            picAss7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss7 = 1
        Else
            picAss7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss7 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Eighth Ass tile, keyed to WeapAss8. Its value takes part in the all-zero test in
    ''' TabPage9_MouseMove like every other WeapAss key.
    ''' </summary>
    Private Sub picAss8_Click(sender As Object, e As EventArgs) Handles picAss8.Click
        My.Settings.Reload()
        If My.Settings.WeapAss8 = 0 Then
            picAss8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss8 = 1
        Else
            picAss8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss8 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picAss9_Click(sender As Object, e As EventArgs) Handles picAss9.Click
        My.Settings.Reload()
        If My.Settings.WeapAss9 = 0 Then
            picAss9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss9 = 1
        Else
            picAss9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss9 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Tenth Ass tile. Its handler and the eleventh are the last keys checked by the Ass category
    ''' test below.
    ''' </summary>
    Private Sub picAss10_Click(sender As Object, e As EventArgs) Handles picAss10.Click
        My.Settings.Reload()
        If My.Settings.WeapAss10 = 0 Then
            picAss10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss10 = 1
        Else
            picAss10.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss10 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picAss11_Click(sender As Object, e As EventArgs) Handles picAss11.Click
        My.Settings.Reload()
        If My.Settings.WeapAss11 = 0 Then
            picAss11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapAss11 = 1
        Else
            picAss11.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapAss11 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Derives WeapAssNo from the eleven WeapAss flags each time the pointer moves across tab page
    ''' 9. The result is 1 only when every flag is 0 and 0 as soon as any flag is nonzero. Because
    ''' this runs on MouseMove rather than on a tile click, WeapAssNo can lag behind the tiles until
    ''' the pointer crosses the page itself.
    ''' </summary>
    Private Sub TabPage9_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage9.MouseMove
        My.Settings.Reload()
        ' VB And on these Boolean comparisons evaluates every operand, so all eleven settings are
        ' read every time. With WeapAss4 = 1 and the rest 0 the whole test is False, and WeapAssNo
        ' becomes 0.
        If My.Settings.WeapAss1 = 0 And My.Settings.WeapAss2 = 0 And My.Settings.WeapAss3 = 0 And My.Settings.WeapAss4 = 0 And My.Settings.WeapAss5 = 0 And My.Settings.WeapAss6 = 0 And My.Settings.WeapAss7 = 0 And My.Settings.WeapAss8 = 0 And My.Settings.WeapAss9 = 0 And My.Settings.WeapAss10 = 0 And My.Settings.WeapAss11 = 0 Then
            ' A value of 1 records that no Ass tile is currently selected.
            My.Settings.WeapAssNo = 1
        Else
            My.Settings.WeapAssNo = 0
        End If
        ' Save runs on every MouseMove event even when WeapAssNo did not change, so the store is
        ' written repeatedly while the pointer moves over the page.
        My.Settings.Save()
    End Sub
#End Region

#Region "PicLMG"
    ''' <summary>
    ''' Toggles the first of the seven LMG tiles through WeapLMG1, using the same pattern as the Ass
    ''' tiles: Reload, flip 0 to 1 or anything else to 0, set the matching border, then Save.
    ''' </summary>
    Private Sub picLMG1_Click(sender As Object, e As EventArgs) Handles picLMG1.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG1 = 0 Then
            picLMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG1 = 1
        Else
            picLMG1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLMG2_Click(sender As Object, e As EventArgs) Handles picLMG2.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG2 = 0 Then
            picLMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG2 = 1
        Else
            picLMG2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLMG3_Click(sender As Object, e As EventArgs) Handles picLMG3.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG3 = 0 Then
            picLMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG3 = 1
        Else
            picLMG3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG3 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLMG4_Click(sender As Object, e As EventArgs) Handles picLMG4.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG4 = 0 Then
            picLMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG4 = 1
        Else
            picLMG4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG4 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fifth LMG tile. Its key WeapLMG5 is one of the seven terms that TabPage10_MouseMove checks.
    ''' </summary>
    Private Sub picLMG5_Click(sender As Object, e As EventArgs) Handles picLMG5.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG5 = 0 Then
            picLMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG5 = 1
        Else
            picLMG5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG5 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLMG6_Click(sender As Object, e As EventArgs) Handles picLMG6.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG6 = 0 Then
            picLMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG6 = 1
        Else
            picLMG6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG6 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Seventh and last LMG tile, and the highest WeapLMG key the category test below reads.
    ''' </summary>
    Private Sub picLMG7_Click(sender As Object, e As EventArgs) Handles picLMG7.Click
        My.Settings.Reload()
        If My.Settings.WeapLMG7 = 0 Then
            picLMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLMG7 = 1
        Else
            picLMG7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLMG7 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Recomputes WeapLMGNo from WeapLMG1 through WeapLMG7 whenever the pointer moves over tab page
    ''' 10. It follows the same all-zero rule and the same save-on-every-move behaviour as the Ass
    ''' page.
    ''' </summary>
    Private Sub TabPage10_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage10.MouseMove
        My.Settings.Reload()
        ' Example: if only WeapLMG7 is 1, the last term fails, the Else branch runs and WeapLMGNo
        ' is stored as 0. Clearing that tile and moving over the page again sets it back to 1.
        If My.Settings.WeapLMG1 = 0 And My.Settings.WeapLMG2 = 0 And My.Settings.WeapLMG3 = 0 And My.Settings.WeapLMG4 = 0 And My.Settings.WeapLMG5 = 0 And My.Settings.WeapLMG6 = 0 And My.Settings.WeapLMG7 = 0 Then
            My.Settings.WeapLMGNo = 1
        Else
            My.Settings.WeapLMGNo = 0
        End If
        My.Settings.Save()
    End Sub
#End Region

#Region "PicRifle"
    ''' <summary>
    ''' First of six Rifle tiles, backed by WeapRifle1. The clicked state reaches WeapRifleNo only
    ''' through TabPage11_MouseMove.
    ''' </summary>
    Private Sub picRifle1_Click(sender As Object, e As EventArgs) Handles picRifle1.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle1 = 0 Then
            picRifle1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle1 = 1
        Else
            picRifle1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle1 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The handler name differs in case from its siblings, but the Handles clause is what binds it
    ''' to picRifle2.Click, so the name has no effect on wiring. It toggles WeapRifle2 like the
    ''' others.
    ''' </summary>
    Private Sub PicRifle2_Click(sender As Object, e As EventArgs) Handles picRifle2.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle2 = 0 Then
            picRifle2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle2 = 1
        Else
            picRifle2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picRifle3_Click(sender As Object, e As EventArgs) Handles picRifle3.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle3 = 0 Then
            picRifle3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle3 = 1
        Else
            picRifle3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle3 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picRifle4_Click(sender As Object, e As EventArgs) Handles picRifle4.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle4 = 0 Then
            picRifle4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle4 = 1
        Else
            picRifle4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle4 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fifth Rifle tile, toggling WeapRifle5 with its border image.
    ''' </summary>
    Private Sub picRifle5_Click(sender As Object, e As EventArgs) Handles picRifle5.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle5 = 0 Then
            picRifle5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle5 = 1
        Else
            picRifle5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle5 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picRifle6_Click(sender As Object, e As EventArgs) Handles picRifle6.Click
        My.Settings.Reload()
        If My.Settings.WeapRifle6 = 0 Then
            picRifle6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapRifle6 = 1
        Else
            picRifle6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapRifle6 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Sets WeapRifleNo to 1 when all six WeapRifle flags are 0, and to 0 otherwise. It is
    ''' refreshed by pointer movement over tab page 11.
    ''' </summary>
    Private Sub TabPage11_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage11.MouseMove
        My.Settings.Reload()
        ' Six terms, one per Rifle tile. A tile added to this tab needs its key added here, or
        ' WeapRifleNo would ignore it.
        If My.Settings.WeapRifle1 = 0 And My.Settings.WeapRifle2 = 0 And My.Settings.WeapRifle3 = 0 And My.Settings.WeapRifle4 = 0 And My.Settings.WeapRifle5 = 0 And My.Settings.WeapRifle6 = 0 Then
            My.Settings.WeapRifleNo = 1
        Else
            My.Settings.WeapRifleNo = 0
        End If
        My.Settings.Save()
    End Sub
#End Region

#Region "PicShot"
    ''' <summary>
    ''' First of the five Shotgun-group tiles, keyed by WeapShot1. It uses the same toggle and
    ''' immediate save as the other groups.
    ''' </summary>
    Private Sub picShot1_Click(sender As Object, e As EventArgs) Handles picShot1.Click
        My.Settings.Reload()
        If My.Settings.WeapShot1 = 0 Then
            picShot1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapShot1 = 1
        Else
            picShot1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapShot1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picShot2_Click(sender As Object, e As EventArgs) Handles picShot2.Click
        My.Settings.Reload()
        If My.Settings.WeapShot2 = 0 Then
            picShot2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapShot2 = 1
        Else
            picShot2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapShot2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picShot3_Click(sender As Object, e As EventArgs) Handles picShot3.Click
        My.Settings.Reload()
        If My.Settings.WeapShot3 = 0 Then
            picShot3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapShot3 = 1
        Else
            picShot3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapShot3 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fourth Shot tile. A stored value other than 0 or 1 is reset to 0 on click, the same as in
    ''' every other toggle.
    ''' </summary>
    Private Sub picShot4_Click(sender As Object, e As EventArgs) Handles picShot4.Click
        My.Settings.Reload()
        If My.Settings.WeapShot4 = 0 Then
            picShot4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapShot4 = 1
        Else
            picShot4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapShot4 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picShot5_Click(sender As Object, e As EventArgs) Handles picShot5.Click
        My.Settings.Reload()
        If My.Settings.WeapShot5 = 0 Then
            picShot5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapShot5 = 1
        Else
            picShot5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapShot5 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Derives WeapShotNo from WeapShot1 to WeapShot5 on MouseMove over tab page 12. The flag is 1
    ''' only when all five are 0.
    ''' </summary>
    Private Sub TabPage12_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage12.MouseMove
        My.Settings.Reload()
        ' Example: WeapShot2 = 1 and WeapShot5 = 1 make the test False, so WeapShotNo is 0. It
        ' returns to 1 only after both tiles are cleared and the pointer crosses the page.
        If My.Settings.WeapShot1 = 0 And My.Settings.WeapShot2 = 0 And My.Settings.WeapShot3 = 0 And My.Settings.WeapShot4 = 0 And My.Settings.WeapShot5 = 0 Then
            My.Settings.WeapShotNo = 1
        Else
            My.Settings.WeapShotNo = 0
        End If
        My.Settings.Save()
    End Sub
#End Region

#Region "PicSMG"
    ''' <summary>
    ''' First of ten SMG tiles, toggling WeapSMG1. The SMG group is the largest single group on
    ''' these tabs along with the eleven Ass tiles.
    ''' </summary>
    Private Sub picSMG1_Click(sender As Object, e As EventArgs) Handles picSMG1.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG1 = 0 Then
            picSMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG1 = 1
        Else
            picSMG1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG2_Click(sender As Object, e As EventArgs) Handles picSMG2.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG2 = 0 Then
            picSMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG2 = 1
        Else
            picSMG2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG3_Click(sender As Object, e As EventArgs) Handles picSMG3.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG3 = 0 Then
            picSMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG3 = 1
        Else
            picSMG3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG3 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG4_Click(sender As Object, e As EventArgs) Handles picSMG4.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG4 = 0 Then
            picSMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG4 = 1
        Else
            picSMG4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG4 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fifth SMG tile, following the same Reload, toggle, Save order.
    ''' </summary>
    Private Sub picSMG5_Click(sender As Object, e As EventArgs) Handles picSMG5.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG5 = 0 Then
            picSMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG5 = 1
        Else
            picSMG5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG5 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG6_Click(sender As Object, e As EventArgs) Handles picSMG6.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG6 = 0 Then
            picSMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG6 = 1
        Else
            picSMG6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG6 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG7_Click(sender As Object, e As EventArgs) Handles picSMG7.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG7 = 0 Then
            picSMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG7 = 1
        Else
            picSMG7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG7 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Eighth SMG tile, keyed to WeapSMG8.
    ''' </summary>
    Private Sub picSMG8_Click(sender As Object, e As EventArgs) Handles picSMG8.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG8 = 0 Then
            picSMG8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG8 = 1
        Else
            picSMG8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG8 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSMG9_Click(sender As Object, e As EventArgs) Handles picSMG9.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG9 = 0 Then
            picSMG9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG9 = 1
        Else
            picSMG9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG9 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Tenth SMG tile. WeapSMG10 is the final term in the SMG category test.
    ''' </summary>
    Private Sub picSMG10_Click(sender As Object, e As EventArgs) Handles picSMG10.Click
        My.Settings.Reload()
        If My.Settings.WeapSMG10 = 0 Then
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG10 = 1
        Else
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG10 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Recomputes WeapSMGNo from the ten WeapSMG flags while the pointer moves over tab page 13,
    ''' setting it to 1 only when none is selected.
    ''' </summary>
    Private Sub TabPage13_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage13.MouseMove
        My.Settings.Reload()
        ' All ten comparisons must hold for WeapSMGNo to be 1. The single-line Else form below
        ' behaves the same as the multi-line Else used on the earlier pages.
        If My.Settings.WeapSMG1 = 0 And My.Settings.WeapSMG2 = 0 And My.Settings.WeapSMG3 = 0 And My.Settings.WeapSMG4 = 0 And My.Settings.WeapSMG5 = 0 And My.Settings.WeapSMG6 = 0 And My.Settings.WeapSMG7 = 0 And My.Settings.WeapSMG8 = 0 And My.Settings.WeapSMG9 = 0 And My.Settings.WeapSMG10 = 0 Then
            My.Settings.WeapSMGNo = 1
        Else : My.Settings.WeapSMGNo = 0
        End If
        ' Persists WeapSMGNo on every movement event, whether or not its value changed.
        My.Settings.Save()
    End Sub

#End Region

    ''' <summary>
    ''' First of five Sniper tiles, toggling WeapSniper1. These handlers sit outside the PicSMG
    ''' region but keep the same pattern.
    ''' </summary>
    Private Sub picSniper1_Click(sender As Object, e As EventArgs) Handles picSniper1.Click
        My.Settings.Reload()
        If My.Settings.WeapSniper1 = 0 Then
            picSniper1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSniper1 = 1
        Else
            picSniper1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSniper1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSniper2_Click(sender As Object, e As EventArgs) Handles picSniper2.Click
        My.Settings.Reload()
        If My.Settings.WeapSniper2 = 0 Then
            picSniper2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSniper2 = 1
        Else
            picSniper2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSniper2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSniper3_Click(sender As Object, e As EventArgs) Handles picSniper3.Click
        My.Settings.Reload()
        If My.Settings.WeapSniper3 = 0 Then
            picSniper3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSniper3 = 1
        Else
            picSniper3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSniper3 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fourth Sniper tile, keyed to WeapSniper4.
    ''' </summary>
    Private Sub picSniper4_Click(sender As Object, e As EventArgs) Handles picSniper4.Click
        My.Settings.Reload()
        If My.Settings.WeapSniper4 = 0 Then
            picSniper4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSniper4 = 1
        Else
            picSniper4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSniper4 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picSniper5_Click(sender As Object, e As EventArgs) Handles picSniper5.Click
        My.Settings.Reload()
        If My.Settings.WeapSniper5 = 0 Then
            picSniper5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSniper5 = 1
        Else
            picSniper5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSniper5 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Sets WeapSniperNo to 1 when WeapSniper1 to WeapSniper5 are all 0, and to 0 otherwise, on
    ''' MouseMove over tab page 14.
    ''' </summary>
    Private Sub TabPage14_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage14.MouseMove
        My.Settings.Reload()
        ' Example: with only WeapSniper3 = 1 the test fails and WeapSniperNo becomes 0.
        If My.Settings.WeapSniper1 = 0 And My.Settings.WeapSniper2 = 0 And My.Settings.WeapSniper3 = 0 And My.Settings.WeapSniper4 = 0 And My.Settings.WeapSniper5 = 0 Then
            My.Settings.WeapSniperNo = 1
        Else : My.Settings.WeapSniperNo = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' First of nine LegPrim tiles, toggling WeapLegPrim1. These tiles share tab page 15 with the
    ''' LegSec tiles, and one MouseMove handler derives flags for both groups.
    ''' </summary>
    Private Sub picLegPrim1_Click(sender As Object, e As EventArgs) Handles picLegPrim1.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim1 = 0 Then
            picLegPrim1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim1 = 1
        Else
            picLegPrim1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim2_Click(sender As Object, e As EventArgs) Handles picLegPrim2.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim2 = 0 Then
            picLegPrim2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim2 = 1
        Else
            picLegPrim2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim3_Click(sender As Object, e As EventArgs) Handles picLegPrim3.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim3 = 0 Then
            picLegPrim3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim3 = 1
        Else
            picLegPrim3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim3 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim4_Click(sender As Object, e As EventArgs) Handles picLegPrim4.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim4 = 0 Then
            picLegPrim4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim4 = 1
        Else
            picLegPrim4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim4 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fifth LegPrim tile, keyed to WeapLegPrim5.
    ''' </summary>
    Private Sub picLegPrim5_Click(sender As Object, e As EventArgs) Handles picLegPrim5.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim5 = 0 Then
            picLegPrim5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim5 = 1
        Else
            picLegPrim5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim5 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim6_Click(sender As Object, e As EventArgs) Handles picLegPrim6.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim6 = 0 Then
            picLegPrim6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim6 = 1
        Else
            picLegPrim6.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim6 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim7_Click(sender As Object, e As EventArgs) Handles picLegPrim7.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim7 = 0 Then
            picLegPrim7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim7 = 1
        Else
            picLegPrim7.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim7 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Eighth LegPrim tile. Its key is among the nine checked for WeapLegNo.
    ''' </summary>
    Private Sub picLegPrim8_Click(sender As Object, e As EventArgs) Handles picLegPrim8.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim8 = 0 Then
            picLegPrim8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim8 = 1
        Else
            picLegPrim8.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim8 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegPrim9_Click(sender As Object, e As EventArgs) Handles picLegPrim9.Click
        My.Settings.Reload()
        If My.Settings.WeapLegPrim9 = 0 Then
            picLegPrim9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegPrim9 = 1
        Else
            picLegPrim9.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegPrim9 = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' First of five LegSec tiles, toggling WeapLegSec1. Unlike the LegPrim tiles, these feed SecNo
    ''' rather than a flag of their own, together with the Sec1 to Sec13 settings.
    ''' </summary>
    Private Sub picLegSec1_Click(sender As Object, e As EventArgs) Handles picLegSec1.Click
        My.Settings.Reload()
        If My.Settings.WeapLegSec1 = 0 Then
            picLegSec1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegSec1 = 1
        Else
            picLegSec1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegSec1 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegSec2_Click(sender As Object, e As EventArgs) Handles picLegSec2.Click
        My.Settings.Reload()
        If My.Settings.WeapLegSec2 = 0 Then
            picLegSec2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegSec2 = 1
        Else
            picLegSec2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegSec2 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegSec3_Click(sender As Object, e As EventArgs) Handles picLegSec3.Click
        My.Settings.Reload()
        If My.Settings.WeapLegSec3 = 0 Then
            picLegSec3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegSec3 = 1
        Else
            picLegSec3.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegSec3 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Fourth LegSec tile, keyed to WeapLegSec4. It uses the same toggle as the other tiles.
    ''' </summary>
    Private Sub picLegSec4_Click(sender As Object, e As EventArgs) Handles picLegSec4.Click
        My.Settings.Reload()
        If My.Settings.WeapLegSec4 = 0 Then
            picLegSec4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegSec4 = 1
        Else
            picLegSec4.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegSec4 = 0
        End If
        My.Settings.Save()
    End Sub
    Private Sub picLegSec5_Click(sender As Object, e As EventArgs) Handles picLegSec5.Click
        My.Settings.Reload()
        If My.Settings.WeapLegSec5 = 0 Then
            picLegSec5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapLegSec5 = 1
        Else
            picLegSec5.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapLegSec5 = 0
        End If
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Derives two flags at once when the pointer moves over tab page 15. WeapLegNo covers the nine
    ''' LegPrim tiles, and SecNo covers eighteen values: Sec1 to Sec13 plus the five WeapLegSec
    ''' tiles. Sec1 to Sec13 are only read here, so their current stored values after Reload decide
    ''' SecNo together with the tiles on this page.
    ''' </summary>
    Private Sub TabPage15_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage15.MouseMove
        My.Settings.Reload()
        ' WeapLegNo depends only on the nine WeapLegPrim flags; the LegSec tiles do not affect it.
        If My.Settings.WeapLegPrim1 = 0 And My.Settings.WeapLegPrim2 = 0 And My.Settings.WeapLegPrim3 = 0 And My.Settings.WeapLegPrim4 = 0 And My.Settings.WeapLegPrim5 = 0 And My.Settings.WeapLegPrim6 = 0 And My.Settings.WeapLegPrim7 = 0 And My.Settings.WeapLegPrim8 = 0 And My.Settings.WeapLegPrim9 = 0 Then
            My.Settings.WeapLegNo = 1
        Else : My.Settings.WeapLegNo = 0
        End If
        ' SecNo is 1 only when all eighteen values are 0. Example: if every Sec value is 0 but
        ' WeapLegSec3 = 1, the test fails and SecNo is stored as 0. A nonzero Sec7 would give the
        ' same result even with every LegSec tile cleared.
        If My.Settings.Sec1 = 0 And My.Settings.Sec2 = 0 And My.Settings.Sec3 = 0 And My.Settings.Sec4 = 0 And My.Settings.Sec5 = 0 And My.Settings.Sec6 = 0 And My.Settings.Sec7 = 0 And My.Settings.Sec8 = 0 And My.Settings.Sec9 = 0 And My.Settings.Sec10 = 0 And My.Settings.Sec11 = 0 And My.Settings.Sec12 = 0 And My.Settings.Sec13 = 0 And My.Settings.WeapLegSec1 = 0 And My.Settings.WeapLegSec2 = 0 And My.Settings.WeapLegSec3 = 0 And My.Settings.WeapLegSec4 = 0 And My.Settings.WeapLegSec5 = 0 Then
            My.Settings.SecNo = 1
        Else : My.Settings.SecNo = 0
        End If
        ' One Save stores both derived flags together after both tests have run.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' First of the two Ex tiles, toggling WeapEx1 with the same border swap and immediate save.
    ''' </summary>
    Private Sub picEx1_Click(sender As Object, e As EventArgs) Handles picEx1.Click
        My.Settings.Reload()
        If My.Settings.WeapEx1 = 0 Then
            picEx1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapEx1 = 1
        Else
            picEx1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapEx1 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Second Ex tile, keyed to WeapEx2.
    ''' </summary>
    Private Sub picEx2_Click(sender As Object, e As EventArgs) Handles picEx2.Click
        My.Settings.Reload()
        If My.Settings.WeapEx2 = 0 Then
            picEx2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapEx2 = 1
        Else
            picEx2.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapEx2 = 0
        End If
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Sets WeapExNo from the two Ex flags on MouseMove over tab page 16, following the same
    ''' all-zero rule as the other pages.
    ''' </summary>
    Private Sub TabPage16_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage16.MouseMove
        My.Settings.Reload()
        ' Both flags must be 0 for WeapExNo to be 1. If either tile is selected, WeapExNo is
        ' stored as 0.
        If My.Settings.WeapEx1 = 0 And My.Settings.WeapEx2 = 0 Then
            My.Settings.WeapExNo = 1
        Else : My.Settings.WeapExNo = 0
        End If
        My.Settings.Save()
    End Sub

#End Region

End Class
