Imports System.Reflection

''' <summary>One test for each job of the program, driven through its windows.</summary>
Public Class JobTests

    <Fact>
    Sub StartMakesForm1TheMainForm()
        Run(Sub()
                Dim Start As New WindowsApplication1.My.MyApplication()
                ' OnCreateMainForm is a protected member of the Visual Basic application
                ' framework, so it is reached by reflection with NonPublic Or Instance and invoked
                ' on a fresh application object, without starting the message loop, to let it set
                ' MainForm the way a real start would.
                GetType(WindowsApplication1.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Start, Nothing)
                ' MainForm is a protected property declared on WindowsFormsApplicationBase, so it
                ' is looked up on that base type rather than on the derived application class.
                Dim Main As Object = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Start)
                Assert.IsType(Of Form1)(Main)
                Assert.Equal("Random Loadout Generator", CType(Main, Form1).Text)
            End Sub)
    End Sub

    <Fact>
    Sub RandomizeFillsEverySlotFromTheOneEnabledItem()
        Run(Sub()
                OnlyType("WeapLMGNo")
                Store(0, "WeapLMG", 7)
                Store(0, "ModsP", 5)
                Store(0, "ModsY", 7)
                Store(0, "ModsR", 10)
                Store(0, "ModsB", 9)
                Store(0, "Sec", 13)
                Store(0, "WeapLegSec", 5)
                Store(0, "Nade", 7)
                Store(0, "CharGreen", 8)
                Store(0, "CharBlue", 6)
                ' The assertions below pair each name stored as 1 with one expected picture:
                ' WeapLMG3 with lmg_3, ModsP2 with purple_2, Sec5 with secondary_5, Nade2 with
                ' nade_2, CharGreen3 with charmod_3 and CharBlue4 with charmodb_4; the three
                ' colour flags set to 1 go with the two mod slots expected to show None.
                Store(1, "WeapLMG3", "ModsP2", "Sec5", "Nade2", "CharGreen3", "CharBlue4", "ModsYNo", "ModsRNo", "ModsBNo")
                Dim Main As Form1 = ShownForm1()
                ' These four slots are clicked before the roll, while the weapon and mod slots are
                ' not, yet all of them are expected to be filled afterwards.
                For Each Slot As PictureBox In {Main.picSecondary, Main.picNade, Main.picCharModGreen, Main.picCharModBlue}
                    Click(Slot)
                Next
                ' Button1 is the roll button throughout these tests; each PerformClick is one
                ' roll.
                Main.Button1.PerformClick()
                Assert.Equal("lmg_3", Shown(Main.picWeapon.Image))
                Assert.Equal("purple_2", Shown(Main.picMod1.Image))
                Assert.Equal("None", Shown(Main.picMod2.Image))
                Assert.Equal("None", Shown(Main.picMod3.Image))
                Assert.Equal("secondary_5", Shown(Main.picSecondary.Image))
                Assert.Equal("nade_2", Shown(Main.picNade.Image))
                Assert.Equal("charmod_3", Shown(Main.picCharModGreen.Image))
                Assert.Equal("charmodb_4", Shown(Main.picCharModBlue.Image))
            End Sub)
    End Sub

    <Fact>
    Sub ClickingASlotTakesItOutOfTheRollAndBackIn()
        Run(Sub()
                OnlyType("WeapLMGNo")
                Dim Main As Form1 = ShownForm1()
                Click(Main.picWeapon)
                Click(Main.picMod2)
                ' The weapon slot and a mod slot are expected to show different borders once taken
                ' out of the roll: the plain border and the thick border.
                Assert.Equal("Background_ModBorder", Shown(Main.picWeapon.BackgroundImage))
                Assert.Equal("Background_ModBorderThick", Shown(Main.picMod2.BackgroundImage))
                Main.Button1.PerformClick()
                ' A slot taken out of the roll is expected to show None after a roll rather than
                ' keep a picture.
                Assert.Equal("None", Shown(Main.picWeapon.Image))
                Assert.Equal("None", Shown(Main.picMod2.Image))
                Click(Main.picWeapon)
                Click(Main.picMod2)
                ' Clicking the mod slot back in is expected to show Empty at once, before any roll
                ' fills it.
                Assert.Equal("Empty", Shown(Main.picMod2.Image))
                Main.Button1.PerformClick()
                Assert.StartsWith("lmg_", Shown(Main.picWeapon.Image))
                ' The anchored pattern accepts only a picture name that begins with one of the
                ' four mod colours and an underscore, such as red_9.
                Assert.Matches("^(purple|yellow|red|blue)_", Shown(Main.picMod2.Image))
            End Sub)
    End Sub

    <Fact>
    Sub InventoryOpensFromButtonAndMenuShowingTheStoredChoices()
        Run(Sub()
                ' Only ModsP2 of the purple mods is stored as 0, so ModsP1 is expected to keep the
                ' selected border and ModsP2 to lose it.
                Store(0, "ModsP2", "WeapLMG5", "CharBlue1")
                Store(1, "Challenges")
                Dim Main As Form1 = ShownForm1()
                Main.Button2.PerformClick()
                Assert.True(Inventory.Visible)
                Assert.Equal("Background_ModBorderSelectedThick", Shown(Inventory.picModP1.BackgroundImage))
                Assert.Equal("Background_ModBorderThick", Shown(Inventory.picModP2.BackgroundImage))
                Assert.Equal("Background_ModBorderThick", Shown(Inventory.picLMG5.BackgroundImage))
                Assert.Equal("Background_ModBorderThick", Shown(Inventory.picCharBlue1.BackgroundImage))
                ' The image of a mode switch tells its state: Challenges stored as 1 shows
                ' challengesselected, while EmptyMods, left alone, shows its plain picture.
                Assert.Equal("challengesselected", Shown(Inventory.picChallenges.Image))
                Assert.Equal("emptymods", Shown(Inventory.picEmptyMods.Image))
                Inventory.Close()
                ' The value changes while the inventory is closed, and reopening it from the menu
                ' must show the new value, so the inventory is expected to read the stored values
                ' each time it opens.
                Store(1, "ModsP2")
                Main.InventoryToolStripMenuItem.PerformClick()
                Assert.True(Inventory.Visible)
                Assert.Equal("Background_ModBorderSelectedThick", Shown(Inventory.picModP2.BackgroundImage))
            End Sub)
    End Sub

    <Fact>
    Sub InventoryClickFlipsAndSavesTheItemAndTheRollLeavesItOut()
        Run(Sub()
                OnlyType("WeapLMGNo")
                Dim Main As Form1 = ShownForm1()
                Main.Button2.PerformClick()
                Click(Inventory.picLMG3)
                ' Reload reads the persisted values again, so this check passes only if the click
                ' saved the change rather than just holding it in memory.
                Stored.Reload()
                Assert.Equal(0, Stored.WeapLMG3)
                Assert.Equal("Background_ModBorderThick", Shown(Inventory.picLMG3.BackgroundImage))
                ' One roll could miss lmg_3 by chance, so forty rolls are made, and lmg_3 may show
                ' up in none of them.
                For Roll As Integer = 1 To 40
                    Main.Button1.PerformClick()
                    Assert.NotEqual("lmg_3", Shown(Main.picWeapon.Image))
                Next
                Click(Inventory.picLMG3)
                Stored.Reload()
                Assert.Equal(1, Stored.WeapLMG3)
                Assert.Equal("Background_ModBorderSelectedThick", Shown(Inventory.picLMG3.BackgroundImage))
            End Sub)
    End Sub

    <Fact>
    Sub TabMouseMoveMarksAnEmptyGroupAndTheRollSkipsIt()
        Run(Sub()
                OnlyType("WeapLMGNo")
                Store(0, "WeapAssNo")
                Store(0, "WeapAss", 11)
                Store(0, "ModsP", 5)
                Dim Main As Form1 = ShownForm1()
                ' The same forty-roll check runs before and after the tab mouse moves, so the test
                ' shows the rolls skip the empty groups whether or not their flags are set.
                Dim RollsSkipThem = Sub()
                                        For Roll As Integer = 1 To 40
                                            Main.Button1.PerformClick()
                                            Assert.StartsWith("lmg_", Shown(Main.picWeapon.Image))
                                            For Each Slot As PictureBox In {Main.picMod1, Main.picMod2, Main.picMod3}
                                                Assert.DoesNotContain("purple", Shown(Slot.Image))
                                            Next
                                        Next
                                    End Sub
                ' Before any mouse move the flags are still 0, and the roll skips the groups all the same.
                RollsSkipThem()
                Main.Button2.PerformClick()
                ' Of these three tabs, the assertions expect only the groups stored as all 0
                ' above, assault rifles and purple mods, to get their flag set to 1; yellow, still
                ' enabled, keeps 0.
                MouseMove(Inventory.TabPage9)
                MouseMove(Inventory.TabPage1)
                MouseMove(Inventory.TabPage2)
                Stored.Reload()
                Assert.Equal(1, Stored.WeapAssNo)
                Assert.Equal(1, Stored.ModsPNo)
                Assert.Equal(0, Stored.ModsYNo)
                RollsSkipThem()
            End Sub)
    End Sub

    <Fact>
    Sub NoR195ModsClearsExactlyItsThirteenPicks()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                Main.Button2.PerformClick()
                Inventory.ButtonNoR195.PerformClick()
                Stored.Reload()
                ' These thirteen names are the only settings expected to change; the count matches
                ' the test name.
                Dim Cleared As String() = {"ModsP4", "ModsP5", "ModsY1", "ModsR10", "Sec11", "Nade3", "Nade4", "Nade5", "CharGreen4", "CharGreen5", "CharBlue4", "CharBlue5", "CharBlue6"}
                For Each Setting As Configuration.SettingsProperty In Stored.Properties
                    ' Every setting not listed must still equal its default, so the loop also
                    ' catches a button that clears too much; CInt expects each setting, default
                    ' included, to be a whole number.
                    Dim Expected As Integer = If(Cleared.Contains(Setting.Name), 0, CInt(Setting.DefaultValue))
                    ' The setting name is the failure message, so a failing run names the setting
                    ' that is off.
                    Assert.True(Expected = CInt(Stored(Setting.Name)), Setting.Name)
                Next
                ' CharBlue6 is in the cleared list and is expected to show the unselected border;
                ' CharBlue3 is not, and keeps the selected border.
                Assert.Equal("Background_ModBorderThick", Shown(Inventory.picCharBlue6.BackgroundImage))
                Assert.Equal("Background_ModBorderSelectedThick", Shown(Inventory.picCharBlue3.BackgroundImage))
            End Sub)
    End Sub

    <Fact>
    Sub ModeSwitchesToggleTheirStoredValues()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                Main.Button2.PerformClick()
                Click(Inventory.picEmptyMods)
                Click(Inventory.picChallenges)
                ' Only the HardMode switch is wrapped in Answering, whose list of strings the test
                ' reads as the messages raised by that click.
                Dim Warnings As List(Of String) = Answering(Sub() Click(Inventory.picHardMode))
                Stored.Reload()
                Assert.Equal({1, 1, 1}, {Stored.EmptyMods, Stored.Challenges, Stored.HardMode})
                Assert.Equal("hardmodeselected", Shown(Inventory.picHardMode.Image))
                ' Assert.Single needs exactly one message when HardMode is turned on.
                Assert.StartsWith("Warning!: Warning! Hardmode is very experimental", Assert.Single(Warnings))
                Dim Challenged As Boolean = False
                ' A challenge need not come with every roll, so 200 rolls are made; at least one
                ' must show one, and whenever the first label has text the second must too.
                For Roll As Integer = 1 To 200
                    Main.Button1.PerformClick()
                    If Main.ChallengeLabel1.Text <> "" Then
                        Assert.NotEqual("", Main.ChallengeLabel2.Text)
                        Challenged = True
                    End If
                Next
                Assert.True(Challenged)
                Click(Inventory.picEmptyMods)
                Click(Inventory.picChallenges)
                ' Turning HardMode off again must raise no message at all.
                Assert.Empty(Answering(Sub() Click(Inventory.picHardMode)))
                Stored.Reload()
                Assert.Equal({0, 0, 0}, {Stored.EmptyMods, Stored.Challenges, Stored.HardMode})
                Assert.Equal("challenges", Shown(Inventory.picChallenges.Image))
            End Sub)
    End Sub

    <Fact>
    Sub SaveSetupWritesAPictureOfTheWindowEachTime()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                ' The folder is deleted first so the file count below counts only the saves made
                ' by this test.
                If IO.Directory.Exists(Main.SavedLoadoutsFolder) Then IO.Directory.Delete(Main.SavedLoadoutsFolder, True)
                Main.Button3.PerformClick()
                ' The short pause keeps the two saves from coming at the same instant; each save
                ' must leave its own file.
                Threading.Thread.Sleep(5)
                Main.Button3.PerformClick()
                Dim Saved As String() = IO.Directory.GetFiles(Main.SavedLoadoutsFolder, "*.png")
                Assert.Equal(2, Saved.Length)
                For Each SavedFile As String In Saved
                    Using Picture As Image = Image.FromFile(SavedFile)
                        ' Each saved picture must be exactly the size of the window's client area.
                        Assert.Equal(Main.ClientSize, Picture.Size)
                    End Using
                Next
            End Sub)
    End Sub

    <Fact>
    Sub SavedLoadoutsShowsEverySavedPictureAndOpensEmptyBeforeAny()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                If IO.Directory.Exists(Main.SavedLoadoutsFolder) Then IO.Directory.Delete(Main.SavedLoadoutsFolder, True)
                ' With the folder just deleted, the viewer must open and show no pictures.
                Assert.Empty(SavedLoadoutsPictures(Main))
                Main.Button3.PerformClick()
                Threading.Thread.Sleep(5)
                Main.Button3.PerformClick()
                Assert.Equal(2, SavedLoadoutsPictures(Main).Count)
            End Sub)
    End Sub

    Private Function SavedLoadoutsPictures(Main As Form1) As List(Of PictureBox)
        Main.SavedLoadoutsToolStripMenuItem.PerformClick()
        ' Last takes the most recently opened form with that caption, so a viewer left over from
        ' an earlier open is not picked.
        Dim Viewer As Form = Application.OpenForms.Cast(Of Form).Last(Function(Open) Open.Text = "Saved Loadouts")
        ' The pictures are expected inside the viewer's first child control, not directly on the
        ' form.
        Dim Pictures As List(Of PictureBox) = Viewer.Controls(0).Controls.OfType(Of PictureBox).ToList()
        Assert.All(Pictures, Sub(Picture) Assert.NotNull(Picture.Image))
        ' The viewer is disposed after each look so viewers don't build up between calls.
        Viewer.Dispose()
        Return Pictures
    End Function

    <Fact>
    Sub IFoundABugTellsWhomToTell()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                Dim Boxes As List(Of String) = Answering(Sub() Main.IFoundABugToolStripMenuItem.PerformClick())
                ' Exactly one message is expected, and it must name who to report the bug to.
                Assert.Contains("Calravia", Assert.Single(Boxes))
            End Sub)
    End Sub
End Class
