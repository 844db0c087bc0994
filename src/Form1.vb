''' <summary>
''' Rolls a random game loadout into a window of picture boxes and keeps screenshots of it. Eight
''' Boolean fields record which slots take part. Each picture box's click handler flips its field
''' and swaps the border and placeholder image. Button1_Click reads those fields and the enabled
''' items in My.Settings, then picks categories, items and a challenge, writing resource images that
''' later steps may overwrite. Button2 and the Inventory menu item show Form2, and every roll
''' reloads My.Settings first. Save Setup copies the window from the screen into a PNG in
''' SavedLoadoutsFolder, and Saved Loadouts reads every PNG there into a new scrolling window.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Read at the start of the weapon step. When False, no type is drawn, picWeapon is set to
    ''' Empty and TypeRnd stays 0, so the weapon rules at the end replace that with None and hard
    ''' mode finds no case. It also gates the full blanking of weapon and mods in the empty-mods
    ''' step.
    ''' </summary>
    Dim StatWeapon As Boolean = True 'Shows if weapon is rolled, true = 1, false = 0
    ''' <summary>
    ''' When False, the roll sets Mod1Category to 0 only after the categories have been made
    ''' distinct, so slot 1 still takes part in that step. Code 0 then matches no case when the slot
    ''' is resolved, leaving the None image set at the start of the roll. The weapon rules write
    ''' slot images without reading this flag, so a fixed attachment can still appear in a
    ''' switched-off slot.
    ''' </summary>
    Dim StatMod1 As Boolean = True
    ''' <summary>
    ''' Same rule as StatMod1 for slot 2. The blanking step also reads it and acts only when all
    ''' three mod flags and StatWeapon are True.
    ''' </summary>
    Dim StatMod2 As Boolean = True
    ''' <summary>
    ''' Same rule for slot 3, whose Select has a Case Else that writes None for code 0.
    ''' </summary>
    Dim StatMod3 As Boolean = True
    ''' <summary>
    ''' Starts False, like the secondary and both character-mod flags, so a roll leaves those boxes
    ''' untouched until their picture box is clicked on. With both StatSec and StatNade True, the
    ''' blanking step can empty secondary and grenade together.
    ''' </summary>
    Dim StatNade As Boolean = False 'Shows wether nade is rolled, false at launch
    ''' <summary>
    ''' Gates the secondary draw. While False the roll writes nothing to picSecondary, so it keeps
    ''' the image its click handler last set.
    ''' </summary>
    Dim StatSec As Boolean = False
    ''' <summary>
    ''' Gates the green character-mod draw. Together with StatCharBlue it also decides whether the
    ''' blanking step may empty both character-mod boxes.
    ''' </summary>
    Dim StatCharGreen As Boolean = False
    ''' <summary>
    ''' Gates the blue character-mod draw, with the same role in the blanking step as StatCharGreen.
    ''' </summary>
    Dim StatCharBlue As Boolean = False

    ''' <summary>
    ''' Rolls a full loadout into the picture boxes. The steps run in a fixed order, and later steps
    ''' overwrite earlier images: mod categories for the three slots, the item in each slot,
    ''' primary, secondary, grenade, character mods, challenge text, the random blanking when empty
    ''' mods are allowed, hard mode, and last the weapon rules. Moving a step changes
    ''' which picture wins.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Every draw in the handler comes from this one instance. Next(a, b) returns a value from
        ' a up to b minus 1, so Next(1, 6) yields 1 to 5; most bounds below are one past the
        ' highest code or item number they should reach.
        Dim rnd As New Random() 'Random sequence randomizer THING, IMPORTANT
        Dim ChallengeRnd As Integer
        ' SectionRnd is reused: first it picks the challenge text, later it is drawn again for the
        ' blanking step.
        Dim SectionRnd As Integer
        Dim Mod2Rnd As Integer
        Dim Mod1Rnd As Integer
        Dim Mod3Rnd As Integer
        Dim BlueRnd As Integer
        Dim GreenRnd As Integer
        Dim PrimRnd As Integer
        Dim SecRnd As Integer
        Dim NadeRnd As Integer
        ' TypeRnd holds the primary's weapon type from 1 to 8, or 0 when the weapon is off or
        ' every type is excluded. Hard mode and the weapon rules both branch on it, so nothing
        ' between the draw and those steps may change it.
        Dim TypeRnd As Integer
        ' Scratch die for hard mode. Each branch draws it with its own range to set the odds of a
        ' change, e.g. 1 to 4 for one chance in four.
        Dim ModRefresh As Integer
        ' Category codes per slot as the Selects below read them: 1 purple, 2 yellow, 3 red, 4
        ' blue, 5 the Empty picture, and 0 for no category, which leaves None.
        Dim Mod1Category As Integer
        Dim Mod2Category As Integer
        Dim Mod3Category As Integer
        ' The eight type checks are set afresh on each roll, but only when StatWeapon is True;
        ' otherwise they stay 0 and are not read.
        Dim WeapAssCheck As Integer
        Dim WeapLMGCheck As Integer
        Dim WeapRifleCheck As Integer
        Dim WeapShotCheck As Integer
        Dim WeapSMGCheck As Integer
        Dim WeapSniperCheck As Integer
        Dim WeapLegCheck As Integer
        Dim WeapExCheck As Integer
        ' Counts how many of the four colour lists hold at least one enabled item. The weapon
        ' rules recompute it at their label and lower it when a rule bans a colour that has items.
        Dim sectiontrue As Integer
        ' The four colour lists are filled once per roll from My.Settings. Slot resolution, hard
        ' mode and the weapon rules all read them, so every step agrees on which items are
        ' enabled.
        Dim ValuePurple As New List(Of Integer)
        Dim ValueYellow As New List(Of Integer)
        Dim ValueRed As New List(Of Integer)
        Dim ValueBlue As New List(Of Integer)
        ' PrimList is shared. The primary draw and the secondary draw each clear it before
        ' filling, so neither sees the other's numbers.
        Dim PrimList As New List(Of Integer)
        Dim NadeList As New List(Of Integer)
        ' ValueCharMod is likewise shared by the green and blue character mods and cleared around
        ' each use.
        Dim ValueCharMod As New List(Of Integer)


        'RESET MODS AND WEAPONS IF NOT SELECTED
        Dim ModNumAllowed As Integer
        ' Starts at the four mod categories. Each category switched off or with no item enabled
        ' below takes one away, leaving the number of distinct categories the slots can share. The
        ' items are read too, since the No flags change only on a mouse move in the Inventory.
        Dim ModAmount As Integer = 4

        ' Reload rereads the persisted settings, so values stored since the previous roll are what
        ' the draws below use.
        My.Settings.Reload()
        'DO I WANT MODS?
        ModNumAllowed = My.Settings.EmptyMods
        ' Each slot starts at None. A slot whose code ends as 0 is matched by no case in slots 1
        ' and 2, so this line decides what they show in that state.
        picMod1.Image = My.Resources.None
        picMod2.Image = My.Resources.None
        picMod3.Image = My.Resources.None
        ' EmptyMods 1 widens each draw to 1 to 5, where 5 stands for the Empty picture; otherwise
        ' only the four colours 1 to 4 can come out. The three draws are independent, so
        ' duplicates are normal here and are resolved below.
        If ModNumAllowed = 1 Then
            Mod1Category = rnd.Next(1, 6)
            Mod2Category = rnd.Next(1, 6)
            Mod3Category = rnd.Next(1, 6)
        Else
            Mod1Category = rnd.Next(1, 5)
            Mod2Category = rnd.Next(1, 5)
            Mod3Category = rnd.Next(1, 5)
        End If

        My.Settings.Reload()

        ' Purple counts as unavailable when its No flag is 1 or all five of its items are 0. VB's
        ' Or and And evaluate every operand, so each setting is read either way.
        If My.Settings.ModsPNo = 1 Or (My.Settings.ModsP1 = 0 And My.Settings.ModsP2 = 0 And My.Settings.ModsP3 = 0 And My.Settings.ModsP4 = 0 And My.Settings.ModsP5 = 0) Then
            ModAmount -= 1
        End If
        If My.Settings.ModsYNo = 1 Or (My.Settings.ModsY1 = 0 And My.Settings.ModsY2 = 0 And My.Settings.ModsY3 = 0 And My.Settings.ModsY4 = 0 And My.Settings.ModsY5 = 0 And My.Settings.ModsY6 = 0 And My.Settings.ModsY7 = 0) Then
            ModAmount -= 1
        End If
        If My.Settings.ModsRNo = 1 Or (My.Settings.ModsR1 = 0 And My.Settings.ModsR2 = 0 And My.Settings.ModsR3 = 0 And My.Settings.ModsR4 = 0 And My.Settings.ModsR5 = 0 And My.Settings.ModsR6 = 0 And My.Settings.ModsR7 = 0 And My.Settings.ModsR8 = 0 And My.Settings.ModsR9 = 0 And My.Settings.ModsR10 = 0) Then
            ModAmount -= 1
        End If
        ' With all four colours unavailable ModAmount reaches 0; with none unavailable it stays at
        ' 4.
        If My.Settings.ModsBNo = 1 Or (My.Settings.ModsB1 = 0 And My.Settings.ModsB2 = 0 And My.Settings.ModsB3 = 0 And My.Settings.ModsB4 = 0 And My.Settings.ModsB5 = 0 And My.Settings.ModsB6 = 0 And My.Settings.ModsB7 = 0 And My.Settings.ModsB8 = 0 And My.Settings.ModsB9 = 0) Then
            ModAmount -= 1
        End If

        ' ModAmount decides how many slots get a category. Example: purple and red unavailable
        ' gives 2, so slot 2 is made to differ from slot 1 and slot 3 is cleared to 0. The codes
        ' kept may still name an unavailable colour, since the draws above ignore availability;
        ' resolution at SelectModsAgain redraws those.
        If ModAmount = 0 Then
            Mod1Category = 0
            Mod2Category = 0
            Mod3Category = 0
        ElseIf ModAmount = 1 Then
            ' Only one colour is usable, so slots 2 and 3 get 0 and only slot 1 is resolved.
            Mod2Category = 0
            Mod3Category = 0
        ElseIf ModAmount = 2 Then
            ' A duplicate is replaced only when slot 2 equals slot 1. With EmptyMods on, a shared
            ' 5 is left, so both slots show Empty. Any other duplicate is redrawn from 1 to 5,
            ' excluding slot 1's code and 5. Example: both at 3 gives a new code of 1, 2 or 4.
            If Mod2Category = Mod1Category Then
                If ModNumAllowed = 1 Then
                    If Mod2Category <> 5 Then
                        Do
                            Mod2Category = rnd.Next(1, 6)
                        Loop While Mod2Category = Mod1Category Or Mod2Category = 5
                    End If
                Else
                    ' Without EmptyMods the redraw is 1 to 4 excluding slot 1's code, so two
                    ' distinct colours result.
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop While Mod2Category = Mod1Category
                End If
            End If
            ' Slot 3 is cleared because only two colours are usable.
            Mod3Category = 0
        Else
            ' Three or four usable colours. Here the slot 2 redraw excludes only slot 1's code, so
            ' it may come out as 5 and show Empty.
            If Mod2Category = Mod1Category Then
                If ModNumAllowed = 1 Then
                    If Mod2Category <> 5 Then
                        Do
                            Mod2Category = rnd.Next(1, 6)
                        Loop While Mod2Category = Mod1Category
                    End If
                Else
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop While Mod2Category = Mod1Category
                End If
            End If
            ' Slot 3 is redrawn when it matches either other slot, unless it is 5 with EmptyMods
            ' on. At most two codes are excluded from a range of four or five, so at least two
            ' stay possible and the loop ends.
            If Mod3Category = Mod2Category Or Mod3Category = Mod1Category Then
                If ModNumAllowed = 1 Then
                    If Mod3Category <> 5 Then
                        Do
                            Mod3Category = rnd.Next(1, 6)
                        Loop While Mod3Category = Mod2Category Or Mod3Category = Mod1Category
                    End If
                Else
                    Do
                        Mod3Category = rnd.Next(1, 5)
                    Loop While Mod3Category = Mod2Category Or Mod3Category = Mod1Category
                End If
            End If
        End If

        ' The slot flags apply after the distinct-category step. Assigning "0" stores Integer 0
        ' through VB's implicit conversion. Example: slot 1 off with code 2 still kept slots 2 and
        ' 3 off yellow above, then becomes 0 and shows None.
        If StatMod1 = False Then
            Mod1Category = "0"
        End If
        If StatMod2 = False Then
            Mod2Category = "0"
        End If
        If StatMod3 = False Then
            Mod3Category = "0"
        End If


        ModAmount = 0
        ' Each list receives the numbers whose setting is 1, in ascending order. A number matches
        ' the resource suffix, so 3 in ValuePurple names purple_3.
        ValuePurple.Clear() 'CLEAR ALL VALUES
        ValueYellow.Clear() 'CLEAR ALL VALUES
        ValueRed.Clear() 'CLEAR ALL VALUES
        ValueBlue.Clear() 'CLEAR ALL VALUES
        'SETTINGS
        If My.Settings.ModsP1 = 1 Then ValuePurple.Add(1)
        If My.Settings.ModsP2 = 1 Then ValuePurple.Add(2)
        If My.Settings.ModsP3 = 1 Then ValuePurple.Add(3)
        If My.Settings.ModsP4 = 1 Then ValuePurple.Add(4)
        If My.Settings.ModsP5 = 1 Then ValuePurple.Add(5)
        If My.Settings.ModsY1 = 1 Then ValueYellow.Add(1)
        If My.Settings.ModsY2 = 1 Then ValueYellow.Add(2)
        If My.Settings.ModsY3 = 1 Then ValueYellow.Add(3)
        If My.Settings.ModsY4 = 1 Then ValueYellow.Add(4)
        If My.Settings.ModsY5 = 1 Then ValueYellow.Add(5)
        If My.Settings.ModsY6 = 1 Then ValueYellow.Add(6)
        If My.Settings.ModsY7 = 1 Then ValueYellow.Add(7)
        If My.Settings.ModsR1 = 1 Then ValueRed.Add(1)
        If My.Settings.ModsR2 = 1 Then ValueRed.Add(2)
        If My.Settings.ModsR3 = 1 Then ValueRed.Add(3)
        If My.Settings.ModsR4 = 1 Then ValueRed.Add(4)
        If My.Settings.ModsR5 = 1 Then ValueRed.Add(5)
        If My.Settings.ModsR6 = 1 Then ValueRed.Add(6)
        If My.Settings.ModsR7 = 1 Then ValueRed.Add(7)
        If My.Settings.ModsR8 = 1 Then ValueRed.Add(8)
        If My.Settings.ModsR9 = 1 Then ValueRed.Add(9)
        If My.Settings.ModsR10 = 1 Then ValueRed.Add(10)
        If My.Settings.ModsB1 = 1 Then ValueBlue.Add(1)
        If My.Settings.ModsB2 = 1 Then ValueBlue.Add(2)
        If My.Settings.ModsB3 = 1 Then ValueBlue.Add(3)
        If My.Settings.ModsB4 = 1 Then ValueBlue.Add(4)
        If My.Settings.ModsB5 = 1 Then ValueBlue.Add(5)
        If My.Settings.ModsB6 = 1 Then ValueBlue.Add(6)
        If My.Settings.ModsB7 = 1 Then ValueBlue.Add(7)
        If My.Settings.ModsB8 = 1 Then ValueBlue.Add(8)
        If My.Settings.ModsB9 = 1 Then ValueBlue.Add(9)

' Resolution restarts here whenever a slot's colour has no enabled items. That slot's code is
' first redrawn from 1 to 4, away from its old code and the other two slots' codes. Then all three
' slots are resolved again from slot 1, so slot 1's item is drawn anew on every restart.
SelectModsAgain:
        My.Settings.Reload()
        ' The quoted case labels are compared with the Integer through VB's implicit conversion,
        ' so "1" matches 1. The same holds for every Select and comparison with quoted numbers
        ' below.
        Select Case Mod1Category
            Case "1"
                ' Example: slot 1 purple with no purple items, slot 2 yellow and slot 3 red. The
                ' loop accepts only 4, so slot 1 becomes blue and the restart resolves it as blue.
                If ValuePurple.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod1Category = rnd.Next(1, 5)
                    Loop Until Mod1Category <> "1" And Mod1Category <> Mod2Category And Mod1Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    ' Draws until the number is an enabled item. The list is non-empty here and
                    ' all its members lie in 1 to 5, so the loop ends. Example: ValuePurple {2, 5}
                    ' rejects draws of 1, 3 and 4 and keeps the first 2 or 5.
                    Do
                        Mod1Rnd = rnd.Next(1, 6)
                    Loop While ValuePurple.Contains(Mod1Rnd) = False
                End If
                ' Mod1Rnd holds slot 1's item number whatever the category. Mod2Rnd does the
                ' same for slot 2 and Mod3Rnd for slot 3. Hard mode reads these values later.
                picMod1.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod1Rnd.ToString)
            Case "2"
                If ValueYellow.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod1Category = rnd.Next(1, 5)
                    Loop Until Mod1Category <> "2" And Mod1Category <> Mod2Category And Mod1Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        ' Yellow items run 1 to 7, so the bound is 8.
                        Mod1Rnd = rnd.Next(1, 8)
                    Loop While ValueYellow.Contains(Mod1Rnd) = False
                End If
                picMod1.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod1Rnd.ToString)
            Case "3"
                If ValueRed.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod1Category = rnd.Next(1, 5)
                    Loop Until Mod1Category <> "3" And Mod1Category <> Mod2Category And Mod1Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        ' Red items run 1 to 10, so the bound is 11.
                        Mod1Rnd = rnd.Next(1, 11)
                    Loop While ValueRed.Contains(Mod1Rnd) = False
                End If
                picMod1.Image = My.Resources.ResourceManager.GetObject("red_" + Mod1Rnd.ToString)
            Case "4"
                If ValueBlue.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod1Category = rnd.Next(1, 5)
                    Loop Until Mod1Category <> "4" And Mod1Category <> Mod2Category And Mod1Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        ' Blue items run 1 to 9, so the bound is 10.
                        Mod1Rnd = rnd.Next(1, 10)
                    Loop While ValueBlue.Contains(Mod1Rnd) = False
                End If
                picMod1.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod1Rnd.ToString)
            ' Code 5 shows Empty. Code 0 falls through every case here and keeps the None set at
            ' the start.
            Case "5"
                picMod1.Image = My.Resources.Empty
        End Select

        ' Slot 2 follows the same rules. Its failed-colour redraw avoids the codes of slots 1 and
        ' 3.
        My.Settings.Reload()
        Select Case Mod2Category
            Case "1"
                If ValuePurple.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop Until Mod2Category <> "1" And Mod2Category <> Mod1Category And Mod2Category <> Mod3Category
                    ' The jump goes back above slot 1, so slot 1's image is rolled again before
                    ' slot 2 is reached.
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod2Rnd = rnd.Next(1, 6)
                    Loop While ValuePurple.Contains(Mod2Rnd) = False
                End If

                picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
            Case "2"
                If ValueYellow.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop Until Mod2Category <> "2" And Mod2Category <> Mod1Category And Mod2Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod2Rnd = rnd.Next(1, 8)
                    Loop While ValueYellow.Contains(Mod2Rnd) = False
                End If

                picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
            Case "3"
                If ValueRed.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop Until Mod2Category <> "3" And Mod2Category <> Mod1Category And Mod2Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod2Rnd = rnd.Next(1, 11)
                    Loop While ValueRed.Contains(Mod2Rnd) = False
                End If

                picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
            Case "4"
                If ValueBlue.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod2Category = rnd.Next(1, 5)
                    Loop Until Mod2Category <> "4" And Mod2Category <> Mod1Category And Mod2Category <> Mod3Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod2Rnd = rnd.Next(1, 10)
                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                End If

                picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
            Case "5"
                picMod2.Image = My.Resources.Empty
        End Select

        ' Slot 3 differs from the other two slots only by its Case Else.
        My.Settings.Reload()
        Select Case Mod3Category
            Case "1"
                If ValuePurple.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod3Category = rnd.Next(1, 5)
                    Loop Until Mod3Category <> "1" And Mod3Category <> Mod1Category And Mod3Category <> Mod2Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod3Rnd = rnd.Next(1, 6)
                    Loop While ValuePurple.Contains(Mod3Rnd) = False
                End If
                picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)

            Case "2"
                If ValueYellow.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod3Category = rnd.Next(1, 5)
                    Loop Until Mod3Category <> "2" And Mod3Category <> Mod1Category And Mod3Category <> Mod2Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod3Rnd = rnd.Next(1, 8)
                    Loop While ValueYellow.Contains(Mod3Rnd) = False
                End If
                picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)

            Case "3"
                If ValueRed.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod3Category = rnd.Next(1, 5)
                    Loop Until Mod3Category <> "3" And Mod3Category <> Mod1Category And Mod3Category <> Mod2Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod3Rnd = rnd.Next(1, 11)
                    Loop While ValueRed.Contains(Mod3Rnd) = False
                End If

                picMod3.Image = My.Resources.ResourceManager.GetObject("red_" + Mod3Rnd.ToString)
            Case "4"
                If ValueBlue.Count = 0 Then
                    'Reset value (No mods if empty)
                    Do
                        Mod3Category = rnd.Next(1, 5)
                    Loop Until Mod3Category <> "4" And Mod3Category <> Mod1Category And Mod3Category <> Mod2Category
                    GoTo SelectModsAgain
                Else
                    Do
                        Mod3Rnd = rnd.Next(1, 10)
                    Loop While ValueBlue.Contains(Mod3Rnd) = False
                End If
                picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
            Case "5"
                picMod3.Image = My.Resources.Empty
            Case Else
                ' Code 0 lands here and resets slot 3 to None.
                picMod3.Image = My.Resources.None
        End Select

        ' The type settings are read afresh on every roll. With the flag off, control goes
        ' straight to the Else branch.
        If StatWeapon = True Then 'IF BUTTON IS LIT
            ' An excluded type stores its own type number and an allowed type stores 0. The draw
            ' below is 1 to 8, so a 0 never blocks anything. Example: with LMG and sniper excluded
            ' the checks are 0, 2, 0, 0, 0, 6, 0, 0, and TypeRnd is redrawn until it is neither 2
            ' nor 6. A type is excluded when its flag is set or none of its weapons is enabled, as
            ' the mod categories are above.
            If My.Settings.WeapAssNo = 1 Or (My.Settings.WeapAss1 = 0 And My.Settings.WeapAss2 = 0 And My.Settings.WeapAss3 = 0 And My.Settings.WeapAss4 = 0 And My.Settings.WeapAss5 = 0 And My.Settings.WeapAss6 = 0 And My.Settings.WeapAss7 = 0 And My.Settings.WeapAss8 = 0 And My.Settings.WeapAss9 = 0 And My.Settings.WeapAss10 = 0 And My.Settings.WeapAss11 = 0) Then WeapAssCheck = 1 Else WeapAssCheck = 0
            ' An excluded LMG stores 2, its case number in the draw below.
            If My.Settings.WeapLMGNo = 1 Or (My.Settings.WeapLMG1 = 0 And My.Settings.WeapLMG2 = 0 And My.Settings.WeapLMG3 = 0 And My.Settings.WeapLMG4 = 0 And My.Settings.WeapLMG5 = 0 And My.Settings.WeapLMG6 = 0 And My.Settings.WeapLMG7 = 0) Then WeapLMGCheck = 2 Else WeapLMGCheck = 0
            If My.Settings.WeapRifleNo = 1 Or (My.Settings.WeapRifle1 = 0 And My.Settings.WeapRifle2 = 0 And My.Settings.WeapRifle3 = 0 And My.Settings.WeapRifle4 = 0 And My.Settings.WeapRifle5 = 0 And My.Settings.WeapRifle6 = 0) Then WeapRifleCheck = 3 Else WeapRifleCheck = 0
            If My.Settings.WeapShotNo = 1 Or (My.Settings.WeapShot1 = 0 And My.Settings.WeapShot2 = 0 And My.Settings.WeapShot3 = 0 And My.Settings.WeapShot4 = 0 And My.Settings.WeapShot5 = 0) Then WeapShotCheck = 4 Else WeapShotCheck = 0
            If My.Settings.WeapSMGNo = 1 Or (My.Settings.WeapSMG1 = 0 And My.Settings.WeapSMG2 = 0 And My.Settings.WeapSMG3 = 0 And My.Settings.WeapSMG4 = 0 And My.Settings.WeapSMG5 = 0 And My.Settings.WeapSMG6 = 0 And My.Settings.WeapSMG7 = 0 And My.Settings.WeapSMG8 = 0 And My.Settings.WeapSMG9 = 0 And My.Settings.WeapSMG10 = 0) Then WeapSMGCheck = 5 Else WeapSMGCheck = 0
            If My.Settings.WeapSniperNo = 1 Or (My.Settings.WeapSniper1 = 0 And My.Settings.WeapSniper2 = 0 And My.Settings.WeapSniper3 = 0 And My.Settings.WeapSniper4 = 0 And My.Settings.WeapSniper5 = 0) Then WeapSniperCheck = 6 Else WeapSniperCheck = 0
            If My.Settings.WeapLegNo = 1 Or (My.Settings.WeapLegPrim1 = 0 And My.Settings.WeapLegPrim2 = 0 And My.Settings.WeapLegPrim3 = 0 And My.Settings.WeapLegPrim4 = 0 And My.Settings.WeapLegPrim5 = 0 And My.Settings.WeapLegPrim6 = 0 And My.Settings.WeapLegPrim7 = 0 And My.Settings.WeapLegPrim8 = 0 And My.Settings.WeapLegPrim9 = 0) Then WeapLegCheck = 7 Else WeapLegCheck = 0
            ' Explosives have only two items, so both at 0 excludes the type.
            If My.Settings.WeapExNo = 1 Or (My.Settings.WeapEx1 = 0 And My.Settings.WeapEx2 = 0) Then WeapExCheck = 8 Else WeapExCheck = 0

            ' With every type excluded TypeRnd stays 0. Hard mode then matches no case, and the
            ' weapon rules show None.
            If WeapAssCheck = 1 And WeapLMGCheck = 2 And WeapRifleCheck = 3 And WeapShotCheck = 4 And WeapSMGCheck = 5 And WeapSniperCheck = 6 And WeapLegCheck = 7 And WeapExCheck = 8 Then
                TypeRnd = 0
            Else
                Do
                    ' In this branch at least one check is 0, so a drawable type exists and the
                    ' loop ends. Next(1, 9) gives 1 to 8.
                    TypeRnd = rnd.Next(1, 9)
                Loop Until TypeRnd <> WeapAssCheck And TypeRnd <> WeapLMGCheck And TypeRnd <> WeapRifleCheck And TypeRnd <> WeapShotCheck And TypeRnd <> WeapSMGCheck And TypeRnd <> WeapSniperCheck And TypeRnd <> WeapLegCheck And TypeRnd <> WeapExCheck

                ' Each case lists the enabled weapons of the drawn type and samples one by
                ' rejection, as the mod slots do. The list is non-empty because the type passed
                ' the exclusion test above.
                Select Case TypeRnd
                    Case "1"
                        ' Cleared first because PrimList is also the secondary's list.
                        PrimList.Clear()
                        If My.Settings.WeapAss1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapAss2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapAss3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapAss4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapAss5 = 1 Then PrimList.Add(5)
                        If My.Settings.WeapAss6 = 1 Then PrimList.Add(6)
                        If My.Settings.WeapAss7 = 1 Then PrimList.Add(7)
                        If My.Settings.WeapAss8 = 1 Then PrimList.Add(8)
                        If My.Settings.WeapAss9 = 1 Then PrimList.Add(9)
                        If My.Settings.WeapAss10 = 1 Then PrimList.Add(10)
                        If My.Settings.WeapAss11 = 1 Then PrimList.Add(11)
                        Do
                            ' Eleven assault rifles, so the bound is 12.
                            PrimRnd = rnd.Next(1, 12)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        ' PrimRnd keeps the weapon number. Hard mode and the weapon rules key
                        ' them on TypeRnd together with PrimRnd, so these numbers must stay
                        ' aligned with the resource suffixes.
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("asrifle_" + PrimRnd.ToString)
                    Case "2"
                        PrimList.Clear()
                        If My.Settings.WeapLMG1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapLMG2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapLMG3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapLMG4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapLMG5 = 1 Then PrimList.Add(5)
                        If My.Settings.WeapLMG6 = 1 Then PrimList.Add(6)
                        If My.Settings.WeapLMG7 = 1 Then PrimList.Add(7)
                        Do
                            ' Seven LMGs, bound 8.
                            PrimRnd = rnd.Next(1, 8)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("lmg_" + PrimRnd.ToString)
                    Case "3"
                        PrimList.Clear()
                        If My.Settings.WeapRifle1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapRifle2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapRifle3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapRifle4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapRifle5 = 1 Then PrimList.Add(5)
                        If My.Settings.WeapRifle6 = 1 Then PrimList.Add(6)
                        Do
                            ' Six rifles, bound 7.
                            PrimRnd = rnd.Next(1, 7)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("rifle_" + PrimRnd.ToString)
                    Case "4"
                        PrimList.Clear()
                        If My.Settings.WeapShot1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapShot2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapShot3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapShot4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapShot5 = 1 Then PrimList.Add(5)
                        Do
                            ' Five shotguns, bound 6.
                            PrimRnd = rnd.Next(1, 6)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("shotgun_" + PrimRnd.ToString)
                    Case "5"
                        PrimList.Clear()
                        If My.Settings.WeapSMG1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapSMG2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapSMG3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapSMG4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapSMG5 = 1 Then PrimList.Add(5)
                        If My.Settings.WeapSMG6 = 1 Then PrimList.Add(6)
                        If My.Settings.WeapSMG7 = 1 Then PrimList.Add(7)
                        If My.Settings.WeapSMG8 = 1 Then PrimList.Add(8)
                        If My.Settings.WeapSMG9 = 1 Then PrimList.Add(9)
                        If My.Settings.WeapSMG10 = 1 Then PrimList.Add(10)
                        Do
                            ' Ten SMGs, bound 11.
                            PrimRnd = rnd.Next(1, 11)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("smg_" + PrimRnd.ToString)
                    Case "6"
                        PrimList.Clear()
                        If My.Settings.WeapSniper1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapSniper2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapSniper3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapSniper4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapSniper5 = 1 Then PrimList.Add(5)
                        Do
                            ' Five snipers, bound 6.
                            PrimRnd = rnd.Next(1, 6)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("sniper_" + PrimRnd.ToString)
                    Case "7"
                        PrimList.Clear()
                        If My.Settings.WeapLegPrim1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapLegPrim2 = 1 Then PrimList.Add(2)
                        If My.Settings.WeapLegPrim3 = 1 Then PrimList.Add(3)
                        If My.Settings.WeapLegPrim4 = 1 Then PrimList.Add(4)
                        If My.Settings.WeapLegPrim5 = 1 Then PrimList.Add(5)
                        If My.Settings.WeapLegPrim6 = 1 Then PrimList.Add(6)
                        If My.Settings.WeapLegPrim7 = 1 Then PrimList.Add(7)
                        If My.Settings.WeapLegPrim8 = 1 Then PrimList.Add(8)
                        If My.Settings.WeapLegPrim9 = 1 Then PrimList.Add(9)
                        Do
                            ' The bound 13 allows 10 to 12, which are never in this list of nine.
                            ' Those draws are rejected, and the result is one of the enabled 1 to
                            ' 9.
                            PrimRnd = rnd.Next(1, 13)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("legendaryprim_" + PrimRnd.ToString)
                    Case "8"
                        PrimList.Clear()
                        If My.Settings.WeapEx1 = 1 Then PrimList.Add(1)
                        If My.Settings.WeapEx2 = 1 Then PrimList.Add(2)
                        Do
                            ' Explosives: 1 or 2.
                            PrimRnd = rnd.Next(1, 3)
                        Loop While PrimList.Contains(PrimRnd) = False
                        PrimList.Clear()
                        picWeapon.Image = My.Resources.ResourceManager.GetObject("explosive_" + PrimRnd.ToString)


                    Case Else
                        MsgBox("Error, something went horribly wrong! A team of highly professional edgy quickswitchers is trying to resolve the issue, please restart the program for your own safety!")
                End Select
            End If

        Else
            ' Empty here lasts only until the weapon rules. TypeRnd stays 0 in this branch, so
            ' they set picWeapon to None.
            picWeapon.Image = My.Resources.Empty
        End If
        ' Secondaries share one numbering: standard ones take 1 to 13 and legendary ones 14 to 18,
        ' so one rejection draw picks uniformly across both pools. Example: Sec2 and WeapLegSec1
        ' enabled gives {2, 14}, each with even odds.
        If StatSec = True Then
            PrimList.Clear()
            If My.Settings.Sec1 = 1 Then PrimList.Add(1)
            If My.Settings.Sec2 = 1 Then PrimList.Add(2)
            If My.Settings.Sec3 = 1 Then PrimList.Add(3)
            If My.Settings.Sec4 = 1 Then PrimList.Add(4)
            If My.Settings.Sec5 = 1 Then PrimList.Add(5)
            If My.Settings.Sec6 = 1 Then PrimList.Add(6)
            If My.Settings.Sec7 = 1 Then PrimList.Add(7)
            If My.Settings.Sec8 = 1 Then PrimList.Add(8)
            If My.Settings.Sec9 = 1 Then PrimList.Add(9)
            If My.Settings.Sec10 = 1 Then PrimList.Add(10)
            If My.Settings.Sec11 = 1 Then PrimList.Add(11)
            If My.Settings.Sec12 = 1 Then PrimList.Add(12)
            If My.Settings.Sec13 = 1 Then PrimList.Add(13)
            If My.Settings.WeapLegSec1 = 1 Then PrimList.Add(14)
            If My.Settings.WeapLegSec2 = 1 Then PrimList.Add(15)
            If My.Settings.WeapLegSec3 = 1 Then PrimList.Add(16)
            If My.Settings.WeapLegSec4 = 1 Then PrimList.Add(17)
            If My.Settings.WeapLegSec5 = 1 Then PrimList.Add(18)
            ' With no secondary enabled the box shows Empty, and no draw is made.
            If PrimList.Count = 0 Then
                picSecondary.Image = My.Resources.Empty
            Else

                Do
                    SecRnd = rnd.Next(1, 19)
                Loop While PrimList.Contains(SecRnd) = False
                ' Numbers 14 to 18 map to legendarysec_1 to _5, that is the number minus 13; the
                ' rest use secondary_N directly.
                Select Case SecRnd
                    Case "14"
                        picSecondary.Image = My.Resources.legendarysec_1
                    Case "15"
                        picSecondary.Image = My.Resources.legendarysec_2
                    Case "16"
                        picSecondary.Image = My.Resources.legendarysec_3
                    Case "17"
                        picSecondary.Image = My.Resources.legendarysec_4
                    Case "18"
                        picSecondary.Image = My.Resources.legendarysec_5
                    Case Else
                        picSecondary.Image = My.Resources.ResourceManager.GetObject("secondary_" + SecRnd.ToString)
                End Select

                ' Cleared in this branch; in the empty branch the list is already empty.
                PrimList.Clear()
            End If
        End If
        ' Grenades 1 to 7 follow the same pattern: Empty when none is enabled, otherwise nade_N.
        If StatNade = True Then
            NadeList.Clear()
            If My.Settings.Nade1 = 1 Then NadeList.Add(1)
            If My.Settings.Nade2 = 1 Then NadeList.Add(2)
            If My.Settings.Nade3 = 1 Then NadeList.Add(3)
            If My.Settings.Nade4 = 1 Then NadeList.Add(4)
            If My.Settings.Nade5 = 1 Then NadeList.Add(5)
            If My.Settings.Nade6 = 1 Then NadeList.Add(6)
            If My.Settings.Nade7 = 1 Then NadeList.Add(7)

            If NadeList.Count = 0 Then
                picNade.Image = My.Resources.Empty
            Else
                Do
                    NadeRnd = rnd.Next(1, 8)
                Loop While NadeList.Contains(NadeRnd) = False
                picNade.Image = My.Resources.ResourceManager.GetObject("nade_" + NadeRnd.ToString)
            End If
            NadeList.Clear()

        End If
        ' Green character mods 1 to 8 map to charmod_N, with Empty when none is enabled.
        If StatCharGreen = True Then
            ValueCharMod.Clear()
            If My.Settings.CharGreen1 = 1 Then ValueCharMod.Add(1)
            If My.Settings.CharGreen2 = 1 Then ValueCharMod.Add(2)
            If My.Settings.CharGreen3 = 1 Then ValueCharMod.Add(3)
            If My.Settings.CharGreen4 = 1 Then ValueCharMod.Add(4)
            If My.Settings.CharGreen5 = 1 Then ValueCharMod.Add(5)
            If My.Settings.CharGreen6 = 1 Then ValueCharMod.Add(6)
            If My.Settings.CharGreen7 = 1 Then ValueCharMod.Add(7)
            If My.Settings.CharGreen8 = 1 Then ValueCharMod.Add(8)
            If ValueCharMod.Count = 0 Then
                picCharModGreen.Image = My.Resources.Empty
            Else
                Do
                    GreenRnd = rnd.Next(1, 9)
                Loop While ValueCharMod.Contains(GreenRnd) = False
                picCharModGreen.Image = My.Resources.ResourceManager.GetObject("charmod_" + GreenRnd.ToString)
            End If
            ValueCharMod.Clear()
        End If
        If StatCharBlue = True Then
            ValueCharMod.Clear()
            If My.Settings.CharBlue1 = 1 Then ValueCharMod.Add(1)
            If My.Settings.CharBlue2 = 1 Then ValueCharMod.Add(2)
            If My.Settings.CharBlue3 = 1 Then ValueCharMod.Add(3)
            If My.Settings.CharBlue4 = 1 Then ValueCharMod.Add(4)
            If My.Settings.CharBlue5 = 1 Then ValueCharMod.Add(5)
            If My.Settings.CharBlue6 = 1 Then ValueCharMod.Add(6)
            If ValueCharMod.Count = 0 Then
                picCharModBlue.Image = My.Resources.Empty
            Else
                Do
                    ' Only six blue settings exist, but the draw covers 1 to 8. Draws of 7 and 8
                    ' are never in the list and are drawn again. Results map to charmodb_N.
                    BlueRnd = rnd.Next(1, 9)
                Loop While ValueCharMod.Contains(BlueRnd) = False
                picCharModBlue.Image = My.Resources.ResourceManager.GetObject("charmodb_" + BlueRnd.ToString)
            End If
            ValueCharMod.Clear()
        End If
        'BEGIN OF CHALLENGES
        If My.Settings.Challenges = 1 Then
            ' A challenge shows with odds 1 in 3, since ChallengeRnd runs 1 to 3 and only 1 picks
            ' one. Both labels are set on every path, so text from an earlier roll does not stay.
            ChallengeRnd = rnd.Next(1, 4)
            If ChallengeRnd = 1 Then
                ' Next(1, 26) gives 1 to 25, so each of the 25 text pairs has odds 1 in 25 once a
                ' challenge is chosen.
                SectionRnd = rnd.Next(1, 26)
                Select Case SectionRnd
                    Case "1"
                        ChallengeLabel1.Text = "It's in the workshop!"
                        ChallengeLabel2.Text = "Unequip your player vehicle"
                    Case "2"
                        ChallengeLabel1.Text = "You can't buy a new car for 100$!"
                        ChallengeLabel2.Text = "Don't use car spawn stations!"
                    Case "3"
                        ChallengeLabel1.Text = "Be realistic for a second..."
                        ChallengeLabel2.Text = "Only shoot while in marksman-mode"
                    Case "4"
                        ChallengeLabel1.Text = "Damn I feel sluggish"
                        ChallengeLabel2.Text = "Don't sprint for an entire mission"
                    Case "5"
                        ChallengeLabel1.Text = "Reverse Quickswitcher"
                        ChallengeLabel2.Text = "Must use Primary + Secondary to kill someone"
                    Case "6"
                        ChallengeLabel1.Text = "Spin to win! First kill someone with your"
                        ChallengeLabel2.Text = "primary, then secondary, then nade and repeat"
                    Case "7"
                        ChallengeLabel1.Text = "GET NOSCOOOOPED"
                        ChallengeLabel2.Text = "Don't use marksman-mode"
                    Case "8"
                        ChallengeLabel1.Text = "A trainy-day"
                        ChallengeLabel2.Text = "Don't use your V-button"
                    Case "9"
                        ChallengeLabel1.Text = "Come at me bro!"
                        ChallengeLabel2.Text = "Teabag enemies visibly before shooting"
                    Case "10"
                        ChallengeLabel1.Text = "This isn't CSS bunnyhop!"
                        ChallengeLabel2.Text = "Don't use your jump-key"
                    Case "11"
                        ChallengeLabel1.Text = "My knees don't work like they used to"
                        ChallengeLabel2.Text = "Don't use your crouch button"
                    Case "12"
                        ChallengeLabel1.Text = "Didn't mean to go there"
                        ChallengeLabel2.Text = "Swap your keys for walking left and right"
                    Case "13"
                        ChallengeLabel1.Text = "No going back!"
                        ChallengeLabel2.Text = "Unbind your walk backwards key!"
                    Case "14"
                        ChallengeLabel1.Text = "A real classic"
                        ChallengeLabel2.Text = "Secondary only time!"
                    Case "15"
                        ChallengeLabel1.Text = "How do gaem wurk"
                        ChallengeLabel2.Text = "Don't use consumables or orange char mods"
                    Case "16"
                        ChallengeLabel1.Text = "No Magazine left behind!"
                        ChallengeLabel2.Text = "Unbind your reload-button for a mission"
                    Case "17"
                        ChallengeLabel1.Text = "You decide!"
                        ChallengeLabel2.Text = "Do not select your spawn!"
                    Case "18"
                        ChallengeLabel1.Text = "No boom for you"
                        ChallengeLabel2.Text = "Unequip your grenades for a mission"
                    Case "19"
                        ChallengeLabel1.Text = "Make your presence heard!"
                        ChallengeLabel2.Text = "Shoot when you respawn and walk back to the spot"
                    Case "20"
                        ChallengeLabel1.Text = "When you've got time: 'Yeah I've got time'"
                        ChallengeLabel2.Text = "Only do objectives in the last minute"
                    Case "21"
                        ChallengeLabel1.Text = "I'll never learn"
                        ChallengeLabel2.Text = "Always approach a spot from the same direction"
                    Case "22"
                        ChallengeLabel1.Text = "SPEAK UP!"
                        ChallengeLabel2.Text = "Turn your game volume to 0"
                    Case "23"
                        ChallengeLabel1.Text = "What are you, a camper?"
                        ChallengeLabel2.Text = "Constantly switch positions every 10 seconds"
                    Case "24"
                        ChallengeLabel1.Text = "I don't have my license yet"
                        ChallengeLabel2.Text = "You can only carsurf or be a passenger, no driving"
                    Case "25"
                        ChallengeLabel1.Text = "Get off the sidewalk you maniac!"
                        ChallengeLabel2.Text = "Only drive on the road, no sidewalk or back alleys!"
                    Case "26"
                        ChallengeLabel1.Text = ""
                        ChallengeLabel2.Text = ""
                    Case Else
                        ChallengeLabel1.Text = ""
                        ChallengeLabel2.Text = ""
                End Select
            Else
                ' ChallengeRnd 2 or 3: no challenge this roll.
                ChallengeLabel1.Text = ""
                ChallengeLabel2.Text = ""
            End If
        Else
            ' Challenges switched off in settings.
            ChallengeLabel1.Text = ""
            ChallengeLabel2.Text = ""
        End If
        'END OF CHALLENGES

        If ModNumAllowed = 1 Then
            ' Only with EmptyMods on, SectionRnd is drawn from 1 to 15, and values 1 to 3 each
            ' blank one group. Each group has odds 1 in 15, and nothing is blanked 12 times in 15.
            ' Category codes stay unchanged here, so hard mode and the weapon rules can still
            ' write mod images afterwards.
            SectionRnd = rnd.Next(1, 16)

            Select Case SectionRnd
                Case "1"
                    ' Weapon and all three mod slots must be switched on, so a partly disabled
                    ' loadout is not blanked this way.
                    If StatWeapon = True And StatMod1 = True And StatMod2 = True And StatMod3 = True Then
                        picWeapon.Image = My.Resources.Empty
                        picMod1.Image = My.Resources.Empty
                        picMod2.Image = My.Resources.Empty
                        picMod3.Image = My.Resources.Empty
                    End If
                Case "2"
                    ' Secondary and grenade are blanked only when both are switched on.
                    If StatSec = True And StatNade = True Then
                        picSecondary.Image = My.Resources.Empty
                        picNade.Image = My.Resources.Empty
                    End If
                Case "3"
                    ' Both character mods must be on to be blanked together.
                    If StatCharBlue = True And StatCharGreen = True Then
                        picCharModBlue.Image = My.Resources.Empty
                        picCharModGreen.Image = My.Resources.Empty
                    End If
            End Select

        End If

        ' Hard mode runs after every picture is set and before the weapon rules. It can replace
        ' rolled mods, but the weapon rules still override it.
        If My.Settings.HardMode = 1 Then
            ' Hard mode changes a slot only when its category code shows the colour involved, and
            ' among such slots only the first in slot order.
            Select Case TypeRnd
                Case "1"
                    ' Assault rifles with a yellow slot: ModRefresh runs 1 to 4. On 1, if any of
                    ' yellow 5 to 7 is enabled, the first yellow slot is redrawn from those. On 2,
                    ' if yellow 1 is enabled, that slot is set to yellow_1. On 3 or 4 nothing
                    ' changes.
                    If Mod1Category = "2" Or Mod2Category = "2" Or Mod3Category = "2" Then
                        ModRefresh = rnd.Next(1, 5)
                        If ModRefresh = "1" And (ValueYellow.Contains(5) Or ValueYellow.Contains(6) Or ValueYellow.Contains(7)) Then

                            If Mod1Category = "2" Then
                                Do
                                    ' Next(5, 8) gives 5 to 7. The guard above ensures one of them
                                    ' is enabled, so the loop ends.
                                    Mod1Rnd = rnd.Next(5, 8)
                                Loop While ValueYellow.Contains(Mod1Rnd) = False
                                picMod1.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod1Rnd.ToString)

                            ElseIf Mod2Category = "2" Then
                                Do
                                    Mod2Rnd = rnd.Next(5, 8)
                                Loop While ValueYellow.Contains(Mod2Rnd) = False
                                picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)

                            ElseIf Mod3Category = "2" Then
                                Do
                                    Mod3Rnd = rnd.Next(5, 8)
                                Loop While ValueYellow.Contains(Mod3Rnd) = False
                                picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                            End If
                        ElseIf ModRefresh = "2" Then
                            'NOW THIS IS SPARTAAA
                            If ValueYellow.Contains("1") Then
                                ' Contains("1") above passes a string that VB converts to the
                                ' Integer 1. Only the picture changes here; the slot's Rnd
                                ' variable keeps its earlier item.
                                If Mod1Category = "2" Then
                                    picMod1.Image = My.Resources.yellow_1
                                ElseIf Mod2Category = "2" Then
                                    picMod2.Image = My.Resources.yellow_1
                                ElseIf Mod3Category = "2" Then
                                    picMod3.Image = My.Resources.yellow_1
                                End If
                            End If
                        End If
                    End If

                    ' Assault rifle 2 with blue in slot 2 or 3: odds 1 in 2 that the first of
                    ' those slots is redrawn from blue 7 to 9, provided one of them is enabled.
                    ' Slot 1 is not considered.
                    If PrimRnd = "2" And (Mod2Category = "4" Or Mod3Category = "4") Then
                        ModRefresh = rnd.Next(1, 3) '50% chance to be reversed
                        If ModRefresh = "1" And (ValueBlue.Contains(7) Or ValueBlue.Contains(8) Or ValueBlue.Contains(9)) Then

                            If Mod2Category = "4" Then
                                Do
                                    Mod2Rnd = rnd.Next(7, 10)
                                Loop While ValueBlue.Contains(Mod2Rnd) = False
                                picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)

                            ElseIf Mod3Category = "4" Then
                                Do
                                    Mod3Rnd = rnd.Next(7, 10)
                                Loop While ValueBlue.Contains(Mod3Rnd) = False
                                picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                            End If
                        End If
                    End If


                Case "4"
                    If Mod1Category = "2" Or Mod2Category = "2" Or Mod3Category = "2" Then
                        ' Shotguns: ModRefresh runs 1 to 3, giving yellow 2 to 4 with odds 1 in 3
                        ' and yellow_1 with odds 1 in 3, each only if those items are enabled.
                        ModRefresh = rnd.Next(1, 4)
                        If ModRefresh = "1" And (ValueYellow.Contains(2) Or ValueYellow.Contains(3) Or ValueYellow.Contains(4)) Then

                            If Mod1Category = "2" Then
                                Do
                                    Mod1Rnd = rnd.Next(2, 5)
                                Loop While ValueYellow.Contains(Mod1Rnd) = False
                                picMod1.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod1Rnd.ToString)

                            ElseIf Mod2Category = "2" Then
                                Do
                                    Mod2Rnd = rnd.Next(2, 5)
                                Loop While ValueYellow.Contains(Mod2Rnd) = False
                                picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)

                            ElseIf Mod3Category = "2" Then
                                Do
                                    Mod3Rnd = rnd.Next(2, 5)
                                Loop While ValueYellow.Contains(Mod3Rnd) = False
                                picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                            End If
                        ElseIf ModRefresh = "2" Then
                            'SHORTENED OVERLOAD
                            If ValueYellow.Contains("1") Then
                                If Mod1Category = "2" Then
                                    picMod1.Image = My.Resources.yellow_1
                                ElseIf Mod2Category = "2" Then
                                    picMod2.Image = My.Resources.yellow_1
                                ElseIf Mod3Category = "2" Then
                                    picMod3.Image = My.Resources.yellow_1
                                End If
                            End If
                        End If
                    End If

                Case "5"
                    If TypeRnd = "5" Then
                        ' SMG 1 gets the same 1-in-2 redraw from blue 7 to 9 as assault rifle 2.
                        If PrimRnd = "1" And (Mod2Category = "4" Or Mod3Category = "4") Then
                            ModRefresh = rnd.Next(1, 3)
                            If ModRefresh = "1" And (ValueBlue.Contains(7) Or ValueBlue.Contains(8) Or ValueBlue.Contains(9)) Then

                                If Mod2Category = "4" Then
                                    Do
                                        Mod2Rnd = rnd.Next(7, 10)
                                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)

                                ElseIf Mod3Category = "4" Then
                                    Do
                                        Mod3Rnd = rnd.Next(7, 10)
                                    Loop While ValueBlue.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                End If
                            End If
                        End If
                    End If
                Case "6"
                    If Mod1Category = "2" Or Mod2Category = "2" Or Mod3Category = "2" Then
                        ' Snipers: the first yellow slot holding item 1 to 4 gets a draw from 5 to
                        ' 7, taken straight from the range rather than from ValueYellow. The test
                        ' reads the Rnd variables, which still hold that slot's item from
                        ' resolution.
                        If (Mod1Rnd = "1" Or Mod1Rnd = "2" Or Mod1Rnd = "3" Or Mod1Rnd = "4") And Mod1Category = "2" Then
                            Mod1Rnd = rnd.Next(5, 8)
                            picMod1.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod1Rnd.ToString)
                        ElseIf (Mod2Rnd = "1" Or Mod2Rnd = "2" Or Mod2Rnd = "3" Or Mod2Rnd = "4") And Mod2Category = "2" Then
                            Mod2Rnd = rnd.Next(5, 8)
                            picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                        ElseIf (Mod3Rnd = "1" Or Mod3Rnd = "2" Or Mod3Rnd = "3" Or Mod3Rnd = "4") And Mod3Category = "2" Then
                            Mod3Rnd = rnd.Next(5, 8)
                            picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                        End If
                    End If
            End Select


            ' For every type, including 0, a yellow slot then has odds 1 in 3 that the first one
            ' shows yellow_1. This step does not read ValueYellow, and it can replace a change
            ' made just above.
            If Mod1Category = "2" Or Mod2Category = "2" Or Mod3Category = "2" Then
                ModRefresh = rnd.Next(1, 4)
                If ModRefresh = "1" Then
                    If Mod1Category = "2" Then
                        picMod1.Image = My.Resources.yellow_1
                    ElseIf Mod2Category = "2" Then
                        picMod2.Image = My.Resources.yellow_1
                    ElseIf Mod3Category = "2" Then
                        picMod3.Image = My.Resources.yellow_1
                    End If
                End If
            End If
        End If

' Target of the GoTo in the rules below. A rule that lands on a colour with no items resets its
' code and jumps here to run the whole rule again.
WeaponRules:
        ' Recounted on every pass, so the decrement a rule makes does not pile up across jumps.
        sectiontrue = 0
        If ValuePurple.Count <> 0 Then
            sectiontrue = sectiontrue + 1
        End If
        If ValueYellow.Count <> 0 Then
            sectiontrue = sectiontrue + 1
        End If
        If ValueRed.Count <> 0 Then
            sectiontrue = sectiontrue + 1
        End If
        If ValueBlue.Count <> 0 Then
            sectiontrue = sectiontrue + 1
        End If

        ' Weapon-specific mod rules run last, so their fixed attachments win over everything
        ' rolled before. Inside a rule the slot codes are remapped to the categories still allowed
        ' for that weapon. Once a rule has run, Mod2Category and Mod3Category no longer follow the
        ' 1 to 4 category codes used above.
        Select Case TypeRnd
            ' No type: the weapon is off or every type is excluded.
            Case "0"
                picWeapon.Image = My.Resources.None
            Case "1" 'ASSAULT RIFLE BRANCHING
                ' Assault rifle 2 fixes slot 1 to extendedBarrel and keeps red out of slots 2 and
                ' 3. When either holds red, both are redrawn from the other three colours, coded
                ' here 1 purple, 2 yellow, 3 blue. Sum is non-zero exactly when the list is
                ' non-empty, since items start at 1, so sectiontrue becomes the number of those
                ' colours with items.
                If PrimRnd = "2" Then
                    If Mod2Category = "3" Or Mod3Category = "3" Then
                        If ValueRed.Sum <> 0 Then sectiontrue = sectiontrue - 1
                        ' No other colour has items, so slot 2 shows Empty. Example: only red
                        ' enabled gives sectiontrue 1, lowered to 0.
                        If sectiontrue < 1 Then
                            picMod2.Image = My.Resources.Empty
                        Else
                            Mod2Category = rnd.Next(1, 4)
                            If Mod2Category = "1" Then
                                If ValuePurple.Count = 0 Then
                                    ' Resetting the code to 3 keeps the test above true, so after
                                    ' the jump to WeaponRules this slot is redrawn. The jump also
                                    ' re-runs the slot 3 redraw, because both sit inside the same
                                    ' block.
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 6)
                                    Loop While ValuePurple.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "2" Then
                                If ValueYellow.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                End If
                            End If
                        End If

                        ' Slot 3 needs a second colour with items, so with sectiontrue 1 it shows
                        ' Empty. Otherwise it is drawn from 1 to 3 until it differs from slot 2's
                        ' new code.
                        If sectiontrue < 2 Then
                            picMod3.Image = My.Resources.Empty
                        Else
                            Do
                                Mod3Category = rnd.Next(1, 4)
                            Loop While Mod3Category = Mod2Category
                            If Mod3Category = "1" Then
                                If ValuePurple.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 6)
                                    Loop While ValuePurple.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)
                                End If
                            ElseIf Mod3Category = "2" Then
                                If ValueYellow.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                End If
                            ElseIf Mod3Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                End If
                            End If
                        End If
                    End If
                    ' Set after the redraws, so slot 1 ends as extendedBarrel whatever it was
                    ' rolled as.
                    picMod1.Image = My.Resources.extendedBarrel
                ElseIf PrimRnd = "9" Then 'OVERRIDE 1
                    ' Assault rifle 9 fixes slot 1 to silencerp and slot 3 to None, and keeps
                    ' purple out of slot 2. A slot 1 roll of yellow, red or blue is first copied
                    ' into slot 2, so it survives slot 1's override. The copy does not change
                    ' Mod2Category.
                    If Mod1Category = "2" Or Mod1Category = "3" Or Mod1Category = "4" Then
                        picMod2.Image = picMod1.Image
                    End If
                    ' A purple slot 2 is redrawn from the other colours, coded 1 yellow, 2 red, 3
                    ' blue; its reset code is 1. Example: slot 1 red_3 and slot 2 purple_2 first
                    ' give slot 2 red_3, then code 1 remains, so slot 2 is redrawn. sectiontrue is
                    ' not lowered in this rule.
                    If Mod2Category = "1" Then
                        If sectiontrue < 1 Then
                            picMod2.Image = My.Resources.Empty
                        Else
                            Mod2Category = rnd.Next(1, 4)
                            If Mod2Category = "1" Then
                                If ValueYellow.Count = 0 Then
                                    Mod2Category = 1
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "2" Then
                                If ValueRed.Count = 0 Then
                                    Mod2Category = 1
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 11)
                                    Loop While ValueRed.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod2Category = 1
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                End If
                            End If
                        End If
                    End If
                    picMod1.Image = My.Resources.silencerp
                    picMod3.Image = My.Resources.None

                ElseIf PrimRnd = "11" Then 'OVERRIDE 2 DBZ BANG BANG
                    ' Assault rifle 11 has a fully fixed set in all three slots.
                    picMod1.Image = My.Resources.yellow_4
                    picMod2.Image = My.Resources.red_9
                    picMod3.Image = My.Resources.None
                End If

            Case "2" 'LMG BRANCHING
                If PrimRnd = "7" Then 'OVERRIDE 3
                    ' LMG 7 keeps slots 1 and 2 as rolled and clears slot 3.
                    picMod3.Image = My.Resources.None
                End If
            Case "3" 'RIFLE BRANCHING
                If PrimRnd = "6" Then 'OVERRIDE 3
                    ' Rifle 6 has a fully fixed set.
                    picMod1.Image = My.Resources.silencerp
                    picMod2.Image = My.Resources.yellow_4
                    picMod3.Image = My.Resources.red_9
                End If

            Case "4" 'SHOTGUN
                If PrimRnd = "3" Then
                    'FULLY SELESTED, NO REDUNDANT VALUES
                    picMod1.Image = My.Resources.yellow_4
                    picMod2.Image = My.Resources.purple_4
                    picMod3.Image = My.Resources.red_9
                ElseIf PrimRnd = "4" Then
                    ' Shotgun 4 takes no mods at all.
                    picMod1.Image = My.Resources.None
                    picMod2.Image = My.Resources.None
                    picMod3.Image = My.Resources.None


                End If
            Case "5" 'SMG
                ' SMG 1 applies the assault rifle 2 rule, with shortenedBarrel in slot 1.
                If PrimRnd = "1" Then
                    If Mod2Category = "3" Or Mod3Category = "3" Then
                        If ValueRed.Sum <> 0 Then sectiontrue = sectiontrue - 1
                        If sectiontrue < 1 Then
                            picMod2.Image = My.Resources.Empty
                        Else
                            Mod2Category = rnd.Next(1, 4)
                            If Mod2Category = "1" Then
                                If ValuePurple.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 6)
                                    Loop While ValuePurple.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "2" Then
                                If ValueYellow.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                End If
                            End If
                        End If

                        If sectiontrue < 2 Then
                            picMod3.Image = My.Resources.Empty
                        Else
                            Do
                                Mod3Category = rnd.Next(1, 4)
                            Loop While Mod3Category = Mod2Category
                            If Mod3Category = "1" Then
                                If ValuePurple.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 6)
                                    Loop While ValuePurple.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)
                                End If
                            ElseIf Mod3Category = "2" Then
                                If ValueYellow.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                End If
                            ElseIf Mod3Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod3Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod3Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod3Rnd) = False
                                    picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                End If
                            End If
                        End If
                    End If
                    picMod1.Image = My.Resources.shortenedBarrel
                ElseIf PrimRnd = "3" Then
                    ' SMG 3 clears slot 3 only.
                    picMod3.Image = My.Resources.None
                ElseIf PrimRnd = "6" Then
                    ' Picks one of four variants, each 1 in 4. Mod1Rnd is reused as the selector
                    ' because slot 1's item is replaced in every variant.
                    Mod1Rnd = rnd.Next(1, 5)
                    Select Case Mod1Rnd
                        Case "1"
                            ' Variant 1 keeps blue out of slots 2 and 3, with codes 1 purple, 2
                            ' yellow, 3 red and reset code 4. The selector draw sits inside this
                            ' branch, so a jump back to WeaponRules also picks the variant again.
                            If Mod2Category = "4" Or Mod3Category = "4" Then
                                If ValueBlue.Sum <> 0 Then sectiontrue = sectiontrue - 1
                                If sectiontrue < 1 Then
                                    picMod2.Image = My.Resources.Empty
                                Else
                                    Mod2Category = rnd.Next(1, 4)
                                    If Mod2Category = "1" Then
                                        If ValuePurple.Count = 0 Then
                                            Mod2Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 6)
                                            Loop While ValuePurple.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "2" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod2Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "3" Then
                                        If ValueRed.Count = 0 Then
                                            Mod2Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 11)
                                            Loop While ValueRed.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                        End If
                                    End If
                                End If

                                If sectiontrue < 2 Then
                                    picMod3.Image = My.Resources.Empty
                                Else
                                    Do
                                        Mod3Category = rnd.Next(1, 4)
                                    Loop While Mod3Category = Mod2Category
                                    If Mod3Category = "1" Then
                                        If ValuePurple.Count = 0 Then
                                            Mod3Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 6)
                                            Loop While ValuePurple.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "2" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod3Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "3" Then
                                        If ValueRed.Count = 0 Then
                                            Mod3Category = 4
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 11)
                                            Loop While ValueRed.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("red_" + Mod3Rnd.ToString)
                                        End If
                                    End If
                                End If
                            End If
                            ' Variant 1 ends with norseman1 in slot 1.
                            picMod1.Image = My.Resources.gunmod_norseman1
                        Case "2"
                            ' Variant 2 keeps red out, with codes 1 purple, 2 yellow, 3 blue and
                            ' reset code 3, and ends with norseman2 in slot 1.
                            If Mod2Category = "3" Or Mod3Category = "3" Then
                                If ValueRed.Sum <> 0 Then sectiontrue = sectiontrue - 1
                                If sectiontrue < 1 Then
                                    picMod2.Image = My.Resources.Empty
                                Else
                                    Mod2Category = rnd.Next(1, 4)
                                    If Mod2Category = "1" Then
                                        If ValuePurple.Count = 0 Then
                                            Mod2Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 6)
                                            Loop While ValuePurple.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "2" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod2Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "3" Then
                                        If ValueBlue.Count = 0 Then
                                            Mod2Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 10)
                                            Loop While ValueBlue.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                        End If
                                    End If
                                End If

                                If sectiontrue < 2 Then
                                    picMod3.Image = My.Resources.Empty
                                Else
                                    Do
                                        Mod3Category = rnd.Next(1, 4)
                                    Loop While Mod3Category = Mod2Category
                                    If Mod3Category = "1" Then
                                        If ValuePurple.Count = 0 Then
                                            Mod3Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 6)
                                            Loop While ValuePurple.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "2" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod3Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "3" Then
                                        If ValueBlue.Count = 0 Then
                                            Mod3Category = 3
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 10)
                                            Loop While ValueBlue.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                        End If
                                    End If
                                End If
                            End If
                            picMod1.Image = My.Resources.gunmod_norseman2
                        Case "3"
                            ' Variant 3 keeps purple out, with codes 1 yellow, 2 red, 3 blue and
                            ' reset code 1, and ends with norseman3 in slot 1.
                            If Mod2Category = "1" Or Mod3Category = "1" Then
                                If ValuePurple.Sum <> 0 Then sectiontrue = sectiontrue - 1
                                If sectiontrue < 1 Then
                                    picMod2.Image = My.Resources.Empty
                                Else
                                    Mod2Category = rnd.Next(1, 4)
                                    If Mod2Category = "1" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod2Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "2" Then
                                        If ValueRed.Count = 0 Then
                                            Mod2Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 11)
                                            Loop While ValueRed.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                        End If
                                    ElseIf Mod2Category = "3" Then
                                        If ValueBlue.Count = 0 Then
                                            Mod2Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod2Rnd = rnd.Next(1, 10)
                                            Loop While ValueBlue.Contains(Mod2Rnd) = False
                                            picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                        End If
                                    End If
                                End If

                                If sectiontrue < 2 Then
                                    picMod3.Image = My.Resources.Empty
                                Else
                                    Do
                                        Mod3Category = rnd.Next(1, 4)
                                    Loop While Mod3Category = Mod2Category
                                    If Mod3Category = "1" Then
                                        If ValueYellow.Count = 0 Then
                                            Mod3Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 8)
                                            Loop While ValueYellow.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "2" Then
                                        If ValueRed.Count = 0 Then
                                            Mod3Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 11)
                                            Loop While ValueRed.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("red_" + Mod3Rnd.ToString)
                                        End If
                                    ElseIf Mod3Category = "3" Then
                                        If ValueBlue.Count = 0 Then
                                            Mod3Category = 1
                                            GoTo WeaponRules
                                        Else
                                            Do
                                                Mod3Rnd = rnd.Next(1, 10)
                                            Loop While ValueBlue.Contains(Mod3Rnd) = False
                                            picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                        End If
                                    End If
                                End If
                            End If
                            picMod1.Image = My.Resources.gunmod_norseman3

                        Case Else 'NORMAL VERSION
                            ' Selector 4 replaces all three slots with the odin set.
                            picMod1.Image = My.Resources.gunmod_odin1
                            picMod2.Image = My.Resources.gunmod_odin2
                            picMod3.Image = My.Resources.gunmod_odin3

                    End Select
                ElseIf PrimRnd = "8" Then
                    ' SMG 8: silencer in slot 1, the other slots None.
                    picMod1.Image = My.Resources.silencer
                    picMod2.Image = My.Resources.None
                    picMod3.Image = My.Resources.None
                ElseIf PrimRnd = "10" Then
                    ' SMG 10: silencer and yellow_4, slot 3 None.
                    picMod1.Image = My.Resources.silencer
                    picMod2.Image = My.Resources.yellow_4
                    picMod3.Image = My.Resources.None
                End If
            Case "6" 'SNIPER
                If PrimRnd = "3" Then

                    ' Sniper 3 fixes slot 1 to silencer and slot 3 to None, and keeps red out of
                    ' slot 2. A non-red slot 1 roll is copied into slot 2 first. A red slot 2 is
                    ' redrawn with codes 1 purple, 2 yellow, 3 blue.
                    If Mod1Category = "1" Or Mod1Category = "2" Or Mod1Category = "4" Then
                        picMod2.Image = picMod1.Image
                    End If
                    If Mod2Category = "3" Then
                        If sectiontrue < 1 Then
                            picMod2.Image = My.Resources.Empty
                        Else
                            Mod2Category = rnd.Next(1, 4)
                            If Mod2Category = "1" Then
                                If ValuePurple.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 6)
                                    Loop While ValuePurple.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "2" Then
                                If ValueYellow.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 8)
                                    Loop While ValueYellow.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                End If
                            ElseIf Mod2Category = "3" Then
                                If ValueBlue.Count = 0 Then
                                    Mod2Category = 3
                                    GoTo WeaponRules
                                Else
                                    Do
                                        Mod2Rnd = rnd.Next(1, 10)
                                    Loop While ValueBlue.Contains(Mod2Rnd) = False
                                    picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                End If
                            End If
                        End If
                    End If
                    picMod1.Image = My.Resources.silencer
                    picMod3.Image = My.Resources.None


                ElseIf PrimRnd = "4" Then
                    ' Sniper 4 takes no mods.
                    picMod1.Image = My.Resources.None
                    picMod2.Image = My.Resources.None
                    picMod3.Image = My.Resources.None

                End If

            Case "7" 'LEGENDARY PRIMARY
                ' Legendary primaries 1 to 8 each pin one or two slots to a fixed picture and
                ' allow only some colours in the slot left free. A rolled slot 1 picture of an
                ' allowed colour is copied to the free slot before slot 1 is overwritten.
                ' Legendary 9 has no case, so its rolled mods stay.
                Select Case PrimRnd
                    ' Legendary 1: ml_1 in slot 1, slot 3 None, no purple in slot 2. Codes are 1
                    ' yellow, 2 red, 3 blue, and the reset code is 1.
                    Case "1"
                        If Mod1Category = "2" Or Mod1Category = "3" Or Mod1Category = "4" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "1" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod2Category = 1
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueRed.Count = 0 Then
                                        Mod2Category = 1
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 11)
                                        Loop While ValueRed.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueBlue.Count = 0 Then
                                        Mod2Category = 1
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 10)
                                        Loop While ValueBlue.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If
                        picMod1.Image = My.Resources.ml_1
                        picMod3.Image = My.Resources.None
                    Case "2"
                        ' Legendary 2 fills slots 1 and 2 and leaves slot 3 for yellow or blue
                        ' only. The first of slot 1 or 2 that rolled one of those is copied into
                        ' slot 3. A purple or red slot 3 is redrawn from Next(1, 3), coded 1
                        ' yellow, 2 blue. Example: slot 1 yellow_6 and slot 3 red_2 give slot 3
                        ' yellow_6, then a redraw, since its code is still 3.
                        If Mod1Category = "2" Or Mod1Category = "4" Then
                            picMod3.Image = picMod1.Image
                        ElseIf Mod2Category = "2" Or Mod2Category = "4" Then
                            picMod3.Image = picMod2.Image
                        End If
                        If Mod3Category = "1" Or Mod3Category = "3" Then
                            If sectiontrue < 1 Then
                                picMod3.Image = My.Resources.Empty
                            Else
                                Mod3Category = rnd.Next(1, 3)
                                If Mod3Category = "1" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod3Category = 1
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod3Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod3Rnd) = False
                                        picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                    End If
                                ElseIf Mod3Category = "2" Then
                                    If ValueBlue.Count = 0 Then
                                        Mod3Category = 1
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod3Rnd = rnd.Next(1, 10)
                                        Loop While ValueBlue.Contains(Mod3Rnd) = False
                                        picMod3.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod3Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If

                        picMod1.Image = My.Resources.silencer
                        picMod2.Image = My.Resources.ml_2
                    Case "3"
                        ' Legendary 3: ml_3, no yellow in slot 2. Codes are 1 purple, 2 red, 3
                        ' blue, and the reset code is 2.
                        If Mod1Category = "1" Or Mod1Category = "3" Or Mod1Category = "4" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "2" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueRed.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 11)
                                        Loop While ValueRed.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueBlue.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 10)
                                        Loop While ValueBlue.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If
                        picMod1.Image = My.Resources.ml_3
                        picMod3.Image = My.Resources.None
                    Case "4"
                        ' Legendary 4: ml_4, no blue in slot 2. Codes are 1 purple, 2 yellow, 3
                        ' red, and the reset code is 4.
                        If Mod1Category = "1" Or Mod1Category = "2" Or Mod1Category = "3" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "4" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueRed.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 11)
                                        Loop While ValueRed.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If
                        picMod1.Image = My.Resources.ml_4
                        picMod3.Image = My.Resources.None

                    Case "5"
                        ' Legendary 5 puts ml_5 and ml_6 in slots 1 and 2 and allows only purple
                        ' or yellow in slot 3, copied from the first of slot 1 or 2 holding one. A
                        ' red or blue slot 3 is redrawn with codes 1 purple, 2 yellow; the reset
                        ' code 3 keeps the test true.
                        If Mod1Category = "1" Or Mod1Category = "2" Then
                            picMod3.Image = picMod1.Image
                        ElseIf Mod2Category = "1" Or Mod2Category = "2" Then
                            picMod3.Image = picMod2.Image
                        End If
                        If Mod3Category = "3" Or Mod3Category = "4" Then
                            If sectiontrue < 1 Then
                                picMod3.Image = My.Resources.Empty
                            Else
                                Mod3Category = rnd.Next(1, 3)
                                If Mod3Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod3Category = 3
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod3Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod3Rnd) = False
                                        picMod3.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod3Rnd.ToString)
                                    End If
                                ElseIf Mod3Category = "2" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod3Category = 3
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod3Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod3Rnd) = False
                                        picMod3.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod3Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If

                        picMod1.Image = My.Resources.ml_5
                        picMod2.Image = My.Resources.ml_6
                    Case "6"
                        ' Legendary 6: ml_7, no yellow in slot 2. Codes are 1 purple, 2 red, 3
                        ' blue.
                        If Mod1Category = "1" Or Mod1Category = "3" Or Mod1Category = "4" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "2" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueRed.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 11)
                                        Loop While ValueRed.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueBlue.Count = 0 Then
                                        Mod2Category = 2
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 10)
                                        Loop While ValueBlue.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If

                        picMod1.Image = My.Resources.ml_7
                        picMod3.Image = My.Resources.None
                    Case "7"
                        ' Legendary 7: ml_8, no blue in slot 2. Codes are 1 purple, 2 yellow, 3
                        ' red.
                        If Mod1Category = "1" Or Mod1Category = "2" Or Mod1Category = "3" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "4" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueRed.Count = 0 Then
                                        Mod2Category = 4
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 11)
                                        Loop While ValueRed.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("red_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If

                        picMod1.Image = My.Resources.ml_8
                        picMod3.Image = My.Resources.None
                    Case "8"
                        ' Legendary 8: ml_9, no red in slot 2. Codes are 1 purple, 2 yellow, 3
                        ' blue.
                        If Mod1Category = "1" Or Mod1Category = "2" Or Mod1Category = "4" Then
                            picMod2.Image = picMod1.Image
                        End If
                        If Mod2Category = "3" Then
                            If sectiontrue < 1 Then
                                picMod2.Image = My.Resources.Empty
                            Else
                                Mod2Category = rnd.Next(1, 4)
                                If Mod2Category = "1" Then
                                    If ValuePurple.Count = 0 Then
                                        Mod2Category = 3
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 6)
                                        Loop While ValuePurple.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("purple_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "2" Then
                                    If ValueYellow.Count = 0 Then
                                        Mod2Category = 3
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 8)
                                        Loop While ValueYellow.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("yellow_" + Mod2Rnd.ToString)
                                    End If
                                ElseIf Mod2Category = "3" Then
                                    If ValueBlue.Count = 0 Then
                                        Mod2Category = 3
                                        GoTo WeaponRules
                                    Else
                                        Do
                                            Mod2Rnd = rnd.Next(1, 10)
                                        Loop While ValueBlue.Contains(Mod2Rnd) = False
                                        picMod2.Image = My.Resources.ResourceManager.GetObject("blue_" + Mod2Rnd.ToString)
                                    End If
                                End If
                            End If
                        End If

                        picMod1.Image = My.Resources.ml_9
                        picMod3.Image = My.Resources.None
                End Select
            ' Explosives have no rule, so their rolled mods stay.
            Case "8"
            Case Else
                MsgBox("Damn son, you have an error right here. Please let Calravia know his program is going haywire for no fucking reason.", MsgBoxStyle.OkOnly, "Critical Error.")
        End Select
        ValuePurple.Clear()
        ValueYellow.Clear()
        ValueRed.Clear()
        ValueBlue.Clear()
        sectiontrue = 0
    End Sub
    ''' <summary>
    ''' Toggles whether the primary is rolled. On shows the selected border and the Empty
    ''' placeholder; off shows the plain border and None. Nothing is rolled here; Button1_Click
    ''' reads StatWeapon on its next click.
    ''' </summary>
    Private Sub picWeapon_Click(sender As Object, e As EventArgs) Handles picWeapon.Click
        If StatWeapon = False Then
            StatWeapon = True
            picWeapon.BackgroundImage = My.Resources.Background_ModBorderSelected
            picWeapon.Image = My.Resources.Empty
        ElseIf StatWeapon = True Then
            'Disable stuff, REPURPOSE EMPTY = NONE (CHANGED) but stat value changes back to 0
            StatWeapon = False
            picWeapon.BackgroundImage = My.Resources.Background_ModBorder
            picWeapon.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for mod slot 1, with the thick border pair. Switching a slot off does not stop
    ''' the weapon rules from writing a fixed attachment into it on the next roll.
    ''' </summary>
    Private Sub picMod1_Click(sender As Object, e As EventArgs) Handles picMod1.Click
        If StatMod1 = False Then
            StatMod1 = True
            picMod1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            picMod1.Image = My.Resources.Empty
        ElseIf StatMod1 = True Then
            'Disable stuff, REPURPOSE EMPTY = NONE (CHANGED) but stat value changes back to 0
            StatMod1 = False
            picMod1.BackgroundImage = My.Resources.Background_ModBorderThick
            picMod1.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Toggle for mod slot 2. Its flag also gates the full blanking step.
    ''' </summary>
    Private Sub picMod2_Click(sender As Object, e As EventArgs) Handles picMod2.Click
        If StatMod2 = False Then
            StatMod2 = True
            picMod2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            picMod2.Image = My.Resources.Empty
        ElseIf StatMod2 = True Then
            'Disable stuff, REPURPOSE EMPTY = NONE (CHANGED) but stat value changes back to 0
            StatMod2 = False
            picMod2.BackgroundImage = My.Resources.Background_ModBorderThick
            picMod2.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Toggle for mod slot 3.
    ''' </summary>
    Private Sub picMod3_Click(sender As Object, e As EventArgs) Handles picMod3.Click
        If StatMod3 = False Then
            StatMod3 = True
            picMod3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
            picMod3.Image = My.Resources.Empty
        ElseIf StatMod3 = True Then
            'Disable stuff, REPURPOSE EMPTY = NONE (CHANGED) but stat value changes back to 0
            StatMod3 = False
            picMod3.BackgroundImage = My.Resources.Background_ModBorderThick
            picMod3.Image = My.Resources.None
        End If
    End Sub
    ''' <summary>
    ''' Toggle for the green character mod. It starts off, so the first click turns it on.
    ''' </summary>
    Private Sub picCharModGreen_Click(sender As Object, e As EventArgs) Handles picCharModGreen.Click
        If StatCharGreen = False Then
            StatCharGreen = True
            picCharModGreen.BackgroundImage = My.Resources.Background_ModBorderSelected
            picCharModGreen.Image = My.Resources.Empty
        ElseIf StatCharGreen = True Then
            StatCharGreen = False
            picCharModGreen.BackgroundImage = My.Resources.Background_ModBorder
            picCharModGreen.Image = My.Resources.None
        End If
    End Sub
    ''' <summary>
    ''' Toggle for the blue character mod, which also starts off.
    ''' </summary>
    Private Sub picCharModBlue_Click(sender As Object, e As EventArgs) Handles picCharModBlue.Click
        If StatCharBlue = False Then
            StatCharBlue = True
            picCharModBlue.BackgroundImage = My.Resources.Background_ModBorderSelected
            picCharModBlue.Image = My.Resources.Empty
        ElseIf StatCharBlue = True Then
            StatCharBlue = False
            picCharModBlue.BackgroundImage = My.Resources.Background_ModBorder
            picCharModBlue.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Toggle for the secondary. While off, the roll leaves its image as this handler set it.
    ''' </summary>
    Private Sub picSecondary_Click(sender As Object, e As EventArgs) Handles picSecondary.Click
        If StatSec = False Then
            StatSec = True
            picSecondary.BackgroundImage = My.Resources.Background_ModBorderSelected
            picSecondary.Image = My.Resources.Empty
        ElseIf StatSec = True Then
            StatSec = False
            picSecondary.BackgroundImage = My.Resources.Background_ModBorder
            picSecondary.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Toggle for the grenade, which starts off.
    ''' </summary>
    Private Sub picNade_Click(sender As Object, e As EventArgs) Handles picNade.Click
        If StatNade = False Then
            StatNade = True
            picNade.BackgroundImage = My.Resources.Background_ModBorderSelected
            picNade.Image = My.Resources.Empty
        ElseIf StatNade = True Then
            StatNade = False
            picNade.BackgroundImage = My.Resources.Background_ModBorder
            picNade.Image = My.Resources.None
        End If
    End Sub

    ''' <summary>
    ''' Shows the default Form2 instance, the same one the Inventory menu item shows.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Only shows a message box; nothing is read or changed.
    ''' </summary>
    Private Sub IFoundABugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IFoundABugToolStripMenuItem.Click
        MsgBox("Found a bug? Please let Calravia know what went wrong and what you did before it happened.", MsgBoxStyle.OkOnly, "I found a bug")
    End Sub
    ''' <summary>
    ''' Same as Button2.
    ''' </summary>
    Private Sub InventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryToolStripMenuItem.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Shows every loadout that Save Setup wrote, in a scrolling window built here, oldest first.
    ''' </summary>
    Private Sub SavedLoadoutsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavedLoadoutsToolStripMenuItem.Click
        ' CreateDirectory returns the folder whether or not it already existed, so first use gives
        ' an empty list instead of failing. The names are fixed-width timestamps, so sorting by
        ' name sorts by save time.
        Dim SavedFiles As String() = IO.Directory.GetFiles(IO.Directory.CreateDirectory(SavedLoadoutsFolder).FullName, "*.png")
        Array.Sort(SavedFiles)
        ' A plain Form built in code, so each click opens a new window.
        Dim SavedLoadouts As New Form With {.Text = "Saved Loadouts", .Size = New Size(820, 600)}
        Dim Pictures As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        For Each SavedFile As String In SavedFiles
            ' Image.FromFile keeps each file open while its image is alive. Zoom scales each
            ' screenshot to fit its 380 by 312 tile, and the flow panel wraps the tiles into rows
            ' and scrolls them.
            Pictures.Controls.Add(New PictureBox With {.Image = Image.FromFile(SavedFile), .Size = New Size(380, 312), .SizeMode = PictureBoxSizeMode.Zoom})
        Next
        SavedLoadouts.Controls.Add(Pictures)
        SavedLoadouts.Show()
    End Sub

    ''' <summary>
    ''' Saves a picture of the window, and so of the loadout it shows, as a PNG named by the date
    ''' and time, so that one save never overwrites another.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sized to the client area only, so the title bar and borders are not captured.
        Dim Setup As New Bitmap(ClientSize.Width, ClientSize.Height)
        ' Mono's DrawToBitmap leaves out the child controls, so the picture is taken from the screen.
        Using Shot As Graphics = Graphics.FromImage(Setup)
            ' PointToScreen turns the client origin into screen coordinates. CopyFromScreen copies
            ' whatever pixels are on screen there, so the form must be visible and uncovered for
            ' the picture to show the loadout.
            Shot.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        End Using
        ' The name runs from year down to millisecond, with hyphens where times usually use
        ' colons, which file names on Windows cannot contain.
        Setup.Save(IO.Path.Combine(IO.Directory.CreateDirectory(SavedLoadoutsFolder).FullName, Date.Now.ToString("yyyy-MM-dd HH-mm-ss-fff") + ".png"), Imaging.ImageFormat.Png)
        ' Releases the bitmap once the file is written.
        Setup.Dispose()
    End Sub

    ''' <summary>
    ''' Where Save Setup writes and Saved Loadouts reads, in the user's application-data folder.
    ''' </summary>
    Friend ReadOnly Property SavedLoadoutsFolder As String
        Get
            ' UserAppDataPath is built from the application's company, product and version names
            ' and is created when read. Both handlers create the subfolder themselves before using
            ' it.
            Return IO.Path.Combine(Application.UserAppDataPath, "Saved Loadouts")
        End Get
    End Property
End Class
