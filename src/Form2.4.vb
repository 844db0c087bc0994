Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Toggles whether this submachine gun may be drawn. Every weapon picture below repeats the
    ''' same steps: reload, flip the stored value and border, then save.
    ''' </summary>
    Private Sub picSMG10_Click(sender As Object, e As EventArgs) Handles picSMG10.Click
        ' Reload rereads the stored values and drops any unsaved in-memory changes, so the toggle
        ' starts from the last saved state.
        My.Settings.Reload()
        ' Only 0 counts as unpicked. Any other stored value counts as picked, so a click on it
        ' stores 0.
        If My.Settings.WeapSMG10 = 0 Then
            ' The border image is the only on-screen sign of the choice, so it must change
            ' together with the stored value.
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.WeapSMG10 = 1
        Else
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.WeapSMG10 = 0
        End If
        ' Each click saves at once, so the Reload at the start of any other handler sees this
        ' choice.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Sets WeapSMGNo to 1 when no submachine gun is picked. This runs on every mouse move over the
    ''' tab, rereading and rewriting the settings each time. The flag only reflects a toggle after
    ''' the pointer has moved over this tab again.
    ''' </summary>
    Private Sub TabPage13_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage13.MouseMove
        My.Settings.Reload()
        ' VB And evaluates all ten comparisons without short-circuiting. For example, if only
        ' WeapSMG4 = 1, WeapSMGNo becomes 0. A new submachine gun setting must be added here, or
        ' picking only that weapon would still leave the flag at 1.
        If My.Settings.WeapSMG1 = 0 And My.Settings.WeapSMG2 = 0 And My.Settings.WeapSMG3 = 0 And My.Settings.WeapSMG4 = 0 And My.Settings.WeapSMG5 = 0 And My.Settings.WeapSMG6 = 0 And My.Settings.WeapSMG7 = 0 And My.Settings.WeapSMG8 = 0 And My.Settings.WeapSMG9 = 0 And My.Settings.WeapSMG10 = 0 Then
            My.Settings.WeapSMGNo = 1
        Else : My.Settings.WeapSMGNo = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Sniper toggles follow the same reload, flip and save steps. WeapSniperNo is derived from
    ''' WeapSniper1 to WeapSniper5.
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
    ''' Recomputes WeapSniperNo on every mouse move over this tab, so it lags a toggle until the
    ''' pointer crosses the tab.
    ''' </summary>
    Private Sub TabPage14_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage14.MouseMove
        My.Settings.Reload()
        ' The flag is 1 only when all five sniper values are 0. For example, WeapSniper5 = 1 alone
        ' gives WeapSniperNo = 0.
        If My.Settings.WeapSniper1 = 0 And My.Settings.WeapSniper2 = 0 And My.Settings.WeapSniper3 = 0 And My.Settings.WeapSniper4 = 0 And My.Settings.WeapSniper5 = 0 Then
            My.Settings.WeapSniperNo = 1
        Else : My.Settings.WeapSniperNo = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Legendary primaries feed WeapLegNo only. They have no effect on SecNo.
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
    ''' Legendary secondaries feed SecNo, not WeapLegNo.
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
    ''' Computes two flags from one mouse move: WeapLegNo for legendary primaries and SecNo for all
    ''' secondaries.
    ''' </summary>
    Private Sub TabPage15_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage15.MouseMove
        My.Settings.Reload()
        ' Only WeapLegPrim1 to WeapLegPrim9 are checked. A pick among the legendary secondaries
        ' alone still leaves WeapLegNo at 1.
        If My.Settings.WeapLegPrim1 = 0 And My.Settings.WeapLegPrim2 = 0 And My.Settings.WeapLegPrim3 = 0 And My.Settings.WeapLegPrim4 = 0 And My.Settings.WeapLegPrim5 = 0 And My.Settings.WeapLegPrim6 = 0 And My.Settings.WeapLegPrim7 = 0 And My.Settings.WeapLegPrim8 = 0 And My.Settings.WeapLegPrim9 = 0 Then
            My.Settings.WeapLegNo = 1
        Else : My.Settings.WeapLegNo = 0
        End If
        ' SecNo combines ordinary secondaries Sec1 to Sec13 with legendary secondaries WeapLegSec1
        ' to WeapLegSec5. It is 1 only when all eighteen are 0. For example, WeapLegSec2 = 1 with
        ' every Sec value 0 gives SecNo = 0. Changes to the ordinary secondary picks reach SecNo
        ' when the pointer moves over this tab.
        If My.Settings.Sec1 = 0 And My.Settings.Sec2 = 0 And My.Settings.Sec3 = 0 And My.Settings.Sec4 = 0 And My.Settings.Sec5 = 0 And My.Settings.Sec6 = 0 And My.Settings.Sec7 = 0 And My.Settings.Sec8 = 0 And My.Settings.Sec9 = 0 And My.Settings.Sec10 = 0 And My.Settings.Sec11 = 0 And My.Settings.Sec12 = 0 And My.Settings.Sec13 = 0 And My.Settings.WeapLegSec1 = 0 And My.Settings.WeapLegSec2 = 0 And My.Settings.WeapLegSec3 = 0 And My.Settings.WeapLegSec4 = 0 And My.Settings.WeapLegSec5 = 0 Then
            My.Settings.SecNo = 1
        Else : My.Settings.SecNo = 0
        End If
        ' One save stores both flags together, so they are never written out of step.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Explosive toggles feed WeapExNo, which is derived from WeapEx1 and WeapEx2.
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
    ''' Recomputes WeapExNo on every mouse move over this tab, rereading and saving the settings
    ''' each time.
    ''' </summary>
    Private Sub TabPage16_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPage16.MouseMove
        My.Settings.Reload()
        ' With only two explosives, the flag is 1 only when both are 0. For example, WeapEx1 = 1
        ' and WeapEx2 = 0 give WeapExNo = 0.
        If My.Settings.WeapEx1 = 0 And My.Settings.WeapEx2 = 0 Then
            My.Settings.WeapExNo = 1
        Else : My.Settings.WeapExNo = 0
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Ordinary secondary picks are counted in SecNo, which the TabPage15 mouse-move handler
    ''' recomputes together with the legendary secondaries.
    ''' </summary>
    Private Sub picSecondary1_Click(sender As Object, e As EventArgs) Handles picSecondary1.Click
        My.Settings.Reload()
        If My.Settings.Sec1 = 0 Then
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            My.Settings.Sec1 = 1
        Else
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderThick
            My.Settings.Sec1 = 0
        End If
        My.Settings.Save()
    End Sub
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
End Class
