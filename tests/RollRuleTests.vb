''' <summary>The rules the roll rests on: mod colours, switched-off slots, weapon rules, secondaries.</summary>
Public Class RollRuleTests

    Private Shared Function Colour(Slot As PictureBox) As String
        ' The colour is the text before the first underscore: purple_2 gives purple, and None,
        ' having no underscore, gives None.
        Return Shown(Slot.Image).Split("_"c)(0)
    End Function

    ''' <summary>Leaves one weapon in the roll, Number of the type whose flag and settings are named.</summary>
    Private Shared Sub OnlyWeapon(Flag As String, Prefix As String, Count As Integer, Number As Integer)
        ' For example ("WeapLMGNo", "WeapLMG", 7, 3) leads to Store(0, "WeapLMG", 7) and then
        ' Store(1, "WeapLMG3"); the count goes first so the single enabled weapon is not cleared
        ' again.
        OnlyType(Flag)
        Store(0, Prefix, Count)
        Store(1, Prefix & Number)
    End Sub

    <Fact>
    Sub ModSlotsTakeDistinctColoursThatHaveItemsEnabled()
        Run(Sub()
                OnlyWeapon("WeapLMGNo", "WeapLMG", 7, 3)
                ' Purple has nothing enabled, but its flag was never set: the roll replaces it.
                Store(0, "ModsP", 5)
                Dim Main As Form1 = ShownForm1()
                For Roll As Integer = 1 To 30
                    Main.Button1.PerformClick()
                    Dim Colours As String() = {Colour(Main.picMod1), Colour(Main.picMod2), Colour(Main.picMod3)}
                    ' Three different colours must fill the three mod slots on every roll.
                    Assert.Equal(3, Colours.Distinct().Count())
                    ' With purple emptied, only yellow, red and blue are allowed in any slot.
                    Assert.All(Colours, Sub(Picked) Assert.Contains(Picked, {"yellow", "red", "blue"}))
                Next
                ' Two usable colours leave the third slot out, whether or not their flags were set.
                Store(0, "ModsB", 9)
                ' Both flag values, 1 then 0, are tried, and each time with blue also emptied the
                ' roll must give the same result.
                For Each Flag As Integer In {1, 0}
                    Store(Flag, "ModsPNo", "ModsBNo")
                    For Roll As Integer = 1 To 20
                        Main.Button1.PerformClick()
                        ' Sorting removes the slot order from the check; alphabetical order puts
                        ' red before yellow.
                        Assert.Equal({"red", "yellow"}, {Colour(Main.picMod1), Colour(Main.picMod2)}.OrderBy(Function(Picked) Picked))
                        Assert.Equal("None", Shown(Main.picMod3.Image))
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ASwitchedOffModSlotStaysNoneAndTheOthersStayApart()
        Run(Sub()
                OnlyWeapon("WeapLMGNo", "WeapLMG", 7, 3)
                Dim Main As Form1 = ShownForm1()
                ' Only the first mod slot is taken out of the roll.
                Click(Main.picMod1)
                For Roll As Integer = 1 To 20
                    Main.Button1.PerformClick()
                    Assert.Equal("None", Shown(Main.picMod1.Image))
                    ' The two remaining slots must never share a colour.
                    Assert.NotEqual(Colour(Main.picMod2), Colour(Main.picMod3))
                Next
            End Sub)
    End Sub

    <Fact>
    Sub WeaponRulesFixTheirModsOverTheRoll()
        Run(Sub()
                Dim Main As Form1 = ShownForm1()
                ' Each weapon rule must hold on every roll, so each expectation is checked over
                ' ten rolls.
                Dim Expect = Sub(Mod1 As String, Mod2 As String, Mod3 As String)
                                 For Roll As Integer = 1 To 10
                                     Main.Button1.PerformClick()
                                     Assert.Equal({Mod1, Mod2, Mod3}, {Shown(Main.picMod1.Image), Shown(Main.picMod2.Image), Shown(Main.picMod3.Image)})
                                 Next
                             End Sub
                ' Rifle 6 is expected to fix all three mods: silencerp, yellow_4 and red_9.
                OnlyWeapon("WeapRifleNo", "WeapRifle", 6, 6)
                Expect("silencerp", "yellow_4", "red_9")
                ' Shotgun 4 is expected to leave all three mod slots at None.
                OnlyWeapon("WeapShotNo", "WeapShot", 5, 4)
                Expect("None", "None", "None")
                OnlyWeapon("WeapAssNo", "WeapAss", 11, 11)
                Expect("yellow_4", "red_9", "None")
                OnlyWeapon("WeapSMGNo", "WeapSMG", 10, 8)
                Expect("silencer", "None", "None")
                ' Assault rifle 2 fixes its first mod and keeps red out of the other two.
                OnlyWeapon("WeapAssNo", "WeapAss", 11, 2)
                For Roll As Integer = 1 To 30
                    Main.Button1.PerformClick()
                    Assert.Equal("extendedBarrel", Shown(Main.picMod1.Image))
                    Assert.NotEqual("red", Colour(Main.picMod2))
                    Assert.NotEqual("red", Colour(Main.picMod3))
                Next
                ' SMG 6's first variant redraws a blue slot, here as red when red 10 alone is enabled.
                OnlyWeapon("WeapSMGNo", "WeapSMG", 10, 6)
                Store(0, "ModsP", 5)
                Store(0, "ModsY", 7)
                Store(0, "ModsR", 9)
                Store(1, "ModsPNo", "ModsYNo")
                ' The variant comes only on some rolls, so 200 rolls are made; whenever red shows
                ' in the second or third slot it must be red_10, the only red enabled.
                For Roll As Integer = 1 To 200
                    Main.Button1.PerformClick()
                    For Each Slot As PictureBox In {Main.picMod2, Main.picMod3}
                        If Colour(Slot) = "red" Then Assert.Equal("red_10", Shown(Slot.Image))
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Sub LegendarySecondariesShowTheirOwnPictures()
        Run(Sub()
                Store(0, "Sec", 13)
                Store(0, "WeapLegSec", 5)
                ' Only legendary secondary 3 is left enabled, so the roll has one choice.
                Store(1, "WeapLegSec3")
                Dim Main As Form1 = ShownForm1()
                ' The secondary slot is clicked before the first roll and stays that way for the
                ' later rolls.
                Click(Main.picSecondary)
                Main.Button1.PerformClick()
                Assert.Equal("legendarysec_3", Shown(Main.picSecondary.Image))
                ' Swapping the single enabled item to Sec13 must switch the picture to the
                ' ordinary secondary one.
                Store(0, "WeapLegSec3")
                Store(1, "Sec13")
                Main.Button1.PerformClick()
                Assert.Equal("secondary_13", Shown(Main.picSecondary.Image))
                ' With no secondary enabled at all, the slot is expected to show Empty.
                Store(0, "Sec13")
                Main.Button1.PerformClick()
                Assert.Equal("Empty", Shown(Main.picSecondary.Image))
            End Sub)
    End Sub
End Class
