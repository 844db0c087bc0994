' Event handlers for Form2's option controls that change the program's integer settings and keep
' each control's picture in step with the stored value. Every handler first reloads the settings
' from storage, then changes them, then saves them. One button sets a fixed group of thirteen mod,
' secondary, grenade and character settings to 0. Three pictures each flip one on/off setting
' between 0 and 1. The hard mode picture also warns the user when that mode is switched on.
Partial Public Class Form2

    Private Sub ButtonNoR195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNoR195.Click
        ' Reload throws away any unsaved in-memory setting changes, so this reset works from the
        ' last saved state.
        My.Settings.Reload()
        ' Each setting set to 0 is paired with its picture, whose background goes back to the
        ' thick border image.
        My.Settings.ModsP4 = 0
        picModP4.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.ModsP5 = 0
        picModP5.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.ModsY1 = 0
        picModY1.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.ModsR10 = 0
        picModR10.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.Sec11 = 0
        picSecondary11.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.Nade3 = 0
        picNade3.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.Nade4 = 0
        picNade4.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.Nade5 = 0
        picNade5.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.CharGreen4 = 0
        picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.CharGreen5 = 0
        picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.CharBlue4 = 0
        picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.CharBlue5 = 0
        picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderThick
        My.Settings.CharBlue6 = 0
        picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderThick
        ' Only this Save makes the thirteen zeroed values persist.
        My.Settings.Save()
    End Sub

    Private Sub picEmptyMods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEmptyMods.Click
        My.Settings.Reload()
        ' Any value other than 0 counts as on: a stored 2, for example, becomes 0 and shows the
        ' plain image.
        If My.Settings.EmptyMods = 0 Then
            picEmptyMods.Image = My.Resources.emptymodsselected
            My.Settings.EmptyMods = 1
        Else
            picEmptyMods.Image = My.Resources.emptymods
            My.Settings.EmptyMods = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picChallenges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChallenges.Click
        My.Settings.Reload()
        If My.Settings.Challenges = 0 Then
            picChallenges.Image = My.Resources.challengesselected
            My.Settings.Challenges = 1
        Else
            picChallenges.Image = My.Resources.challenges
            My.Settings.Challenges = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub picHardMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHardMode.Click
        My.Settings.Reload()
        If My.Settings.HardMode = 0 Then
            picHardMode.Image = My.Resources.hardmodeselected
            My.Settings.HardMode = 1
            ' The message box blocks until dismissed, so Save runs only after the user closes the
            ' warning.
            MsgBox("Warning! Hardmode is very experimental and it currently ignores all settings made above, use at own risk!", MsgBoxStyle.OkOnly, "Warning!")
        Else
            picHardMode.Image = My.Resources.hardmode
            My.Settings.HardMode = 0
        End If
        My.Settings.Save()
    End Sub
End Class
