Partial Public Class Form2

    ''' <summary>
    ''' Handles the form's Load event, which WinForms raises once per form instance, before the form
    ''' is first shown. Hiding and reshowing the same instance does not run it again, so the
    ''' highlights refresh only when a new Form2 is created and shown. This method only reads
    ''' settings and never writes or saves them.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reload discards any in-memory settings changes that were never saved and rereads the
        ' stored values. Every check below therefore sees what is persisted, not what another form
        ' changed without calling Save. It has to run before the first read; moved lower, the
        ' earlier boxes would show unsaved values while the later ones show stored values.
        My.Settings.Reload()
        ' Every block follows the same rule. A value of exactly 1 means enabled and shows the
        ' selected border. Any other value, including 0, 2 or a negative number, shows the plain
        ' border. Both branches assign, so a box never keeps its designer image. For example,
        ' ModsP1 = 1 gives the selected border, while ModsP1 = 0 or 5 gives the plain one. This
        ' first attachment group covers P1 to P5.
        If My.Settings.ModsP1 = 1 Then
            ' Taken only when ModsP1 is exactly 1. Setting BackgroundImage makes the PictureBox
            ' draw this bitmap behind any Image it also holds, laid out by whatever
            ' BackgroundImageLayout the box already has. The form is not yet visible while these
            ' assignments run, so the order in which the boxes change is never seen on screen.
            picModP1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' Both border pictures come from My.Resources and are shared by name across all 125
            ' BackgroundImage boxes in this method, so changing the artwork means replacing the
            ' two resources rather than editing any of these branches.
            picModP1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' My.Settings exposes each setting as a generated, strongly typed property, so renaming or
        ' deleting ModsP2 in the settings designer makes this condition fail to compile instead of
        ' silently showing the plain border.
        If My.Settings.ModsP2 = 1 Then
            ' Worked case: with ModsP1 = 1 and ModsP2 = 1 stored, both picModP1 and picModP2 get
            ' the selected border. No block looks at any setting but its own, so nothing limits
            ' how many boxes in a group appear selected together.
            picModP2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' Each picture box is named in both branches, and the two names must match. If this
            ' branch named picModP3 instead, ModsP2 = 1 would highlight P2, while ModsP2 = 0 would
            ' leave P2 untouched and reset P3.
            picModP2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' The test is plain equality, not a flag or bit check, so a stored 3 or 11 does not count
        ' as containing 1 and leads to the plain border.
        If My.Settings.ModsP3 = 1 Then
            picModP3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' Nothing here writes back to ModsP3. The box's look is derived from the setting and
            ' never the reverse, so changing what picModP3 shows from code does not alter the
            ' stored value.
            picModP3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsP4 = 1 Then
            ' Trace: ModsP4 stored as 1 makes the condition True and picModP4 shows the selected
            ' border. Stored as 0, the condition is False and the Else branch below runs instead,
            ' so exactly one of the two assignments executes per block.
            picModP4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModP4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' ModsP5 is the last setting of the first group. The P and Y groups share no state, so the
        ' Y blocks below run the same way whatever P5 holds.
        If My.Settings.ModsP5 = 1 Then
            picModP5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModP5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Seven boxes, Y1 to Y7. Each setting is paired with its picture box by hand through group
        ' letter and index. Adding an attachment therefore means adding a setting, a picture box
        ' and a new If block here.
        If My.Settings.ModsY1 = 1 Then
            ' ModsY1 = 1 leads here. The Y group has no setting of its own that enables or hides
            ' it as a whole, and each of its seven boxes is decided only by its own setting.
            picModY1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY2 = 1 Then
            picModY2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY3 = 1 Then
            picModY3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY4 = 1 Then
            ' Setting a box in one group never touches another group's boxes. ModsY4 = 1 changes
            ' picModY4 alone, while picModR4 and picModB4 are decided by their own settings
            ' further down.
            picModY4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY5 = 1 Then
            picModY5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' A setting added in the settings designer appears on this form only once a block here
            ' reads it, because nothing in this method enumerates the settings.
            picModY5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY6 = 1 Then
            picModY6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsY7 = 1 Then
            picModY7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModY7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Ten boxes, R1 to R10, the largest attachment group. The two-digit R10 is paired by hand
        ' like the rest.
        If My.Settings.ModsR1 = 1 Then
            ' ModsR1 = 1 selects picModR1 only. The digits are part of the property and control
            ' names, so R1 and R10 are separate identifiers; nothing parses the number, and ModsR1
            ' never influences picModR10.
            picModR1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR2 = 1 Then
            picModR2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR3 = 1 Then
            picModR3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR4 = 1 Then
            picModR4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR5 = 1 Then
            picModR5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR6 = 1 Then
            ' ModsR6 pairs with picModR6. These blocks never touch the Image property, so any
            ' picture already in a Mods box stays and is drawn on top of the border, which shows
            ' behind or around it.
            picModR6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR7 = 1 Then
            picModR7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR8 = 1 Then
            ' ModsR8 pairs with picModR8. Copying a block to add a box means changing three names:
            ' the setting and both picture-box references. Changing only the condition would make
            ' the new setting drive an existing box.
            picModR8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR9 = 1 Then
            picModR9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsR10 = 1 Then
            ' ModsR10 = 1 highlights picModR10, while ModsR10 = 10 or 2 does not, because only the
            ' value 1 passes the test regardless of the box's index.
            picModR10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModR10.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Nine boxes, B1 to B9. Together with P, Y and R this makes 5 + 7 + 10 + 9 = 31 attachment
        ' boxes.
        If My.Settings.ModsB1 = 1 Then
            ' B1 starts the last attachment group. It uses the same two border resources as P, Y
            ' and R, so no group has a border of its own.
            picModB1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB2 = 1 Then
            picModB2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB3 = 1 Then
            picModB3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB4 = 1 Then
            ' Example: stored values ModsB3 = 1 and ModsB4 = 0 give B3 the selected border and B4
            ' the plain one, and both boxes are assigned whichever way the tests go.
            picModB4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB5 = 1 Then
            picModB5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB6 = 1 Then
            picModB6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB7 = 1 Then
            ' Only images change here. No click or other handling for picModB7 is wired up in this
            ' method, which affects appearance alone.
            picModB7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB8 = 1 Then
            picModB8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.ModsB9 = 1 Then
            picModB9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picModB9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Weapon settings carry the Weap prefix while their boxes drop it, so WeapAss1 pairs with
        ' picAss1. The same mapping holds for the LMG, Rifle, Shot, SMG and Sniper groups below.
        ' This group has eleven boxes.
        If My.Settings.WeapAss1 = 1 Then
            ' WeapAss1 = 1 leads here, and picAss1 gets the selected border. Only the setting name
            ' carries the Weap prefix, so no control named picWeapAss1 is referenced anywhere in
            ' this method.
            picAss1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss2 = 1 Then
            picAss2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss3 = 1 Then
            picAss3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss4 = 1 Then
            ' The Ass boxes are independent of each other. WeapAss4 = 1 and WeapAss5 = 1 highlight
            ' both, while WeapAss6 = 0 leaves picAss6 plain in the same run.
            picAss4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss5 = 1 Then
            picAss5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss6 = 1 Then
            picAss6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss7 = 1 Then
            picAss7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss8 = 1 Then
            picAss8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss9 = 1 Then
            picAss9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss10 = 1 Then
            ' WeapAss10 and WeapAss11 are separate properties from WeapAss1. The two-digit boxes
            ' picAss10 and picAss11 are set only in this block and the next.
            picAss10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss10.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapAss11 = 1 Then
            picAss11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picAss11.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Seven boxes, LMG1 to LMG7, with WeapLMGn setting picLMGn.
        If My.Settings.WeapLMG1 = 1 Then
            ' First LMG box. WeapLMG1 drives picLMG1, and the LMG part is spelled the same in the
            ' setting and the control, unlike Sec and picSecondary further down.
            picLMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG2 = 1 Then
            picLMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG3 = 1 Then
            picLMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG4 = 1 Then
            ' Worked case: WeapLMG4 = 1 puts the selected border on picLMG4, while WeapLMG4 = 0
            ' sends control to the Else branch below and the plain border. Exactly one of the two
            ' lines runs for each block.
            picLMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG5 = 1 Then
            picLMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG6 = 1 Then
            picLMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLMG7 = 1 Then
            picLMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLMG7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Six boxes, Rifle1 to Rifle6.
        If My.Settings.WeapRifle1 = 1 Then
            ' Rifle1 to Rifle6 follow the Weap-to-pic mapping. WeapRifle1 = 1 sets the selected
            ' border on picRifle1 and changes nothing else on the form.
            picRifle1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapRifle2 = 1 Then
            picRifle2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapRifle3 = 1 Then
            picRifle3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapRifle4 = 1 Then
            ' Each If names its setting by hand rather than through a loop or lookup. A block that
            ' read WeapRifle4 while assigning picRifle5 would still compile and tie two boxes to
            ' one setting, so the pairs can only be checked by reading them.
            picRifle4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapRifle5 = 1 Then
            picRifle5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapRifle6 = 1 Then
            picRifle6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picRifle6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Five boxes, Shot1 to Shot5.
        If My.Settings.WeapShot1 = 1 Then
            ' First Shot block: WeapShot1 = 1 shows picShot1 as selected. The five Shot boxes
            ' follow the same form, and each is set once.
            picShot1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picShot1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapShot2 = 1 Then
            picShot2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picShot2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapShot3 = 1 Then
            picShot3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picShot3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapShot4 = 1 Then
            ' Shot4 trace: a stored WeapShot4 = 2 fails the equality test, so the Else branch
            ' below runs and picShot4 shows the plain border.
            picShot4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picShot4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapShot5 = 1 Then
            picShot5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picShot5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Ten boxes, SMG1 to SMG10. As with R10, the two-digit SMG10 is paired by hand.
        If My.Settings.WeapSMG1 = 1 Then
            ' The SMG group starts here. Reading WeapSMG1 has no side effect on other settings, so
            ' running the SMG blocks in order from 1 to 10 only mirrors the numbering and is not
            ' required.
            picSMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG2 = 1 Then
            picSMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG3 = 1 Then
            picSMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG4 = 1 Then
            picSMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG5 = 1 Then
            ' Example: WeapSMG5 = 1 alone gives picSMG5 the selected border, while SMG1 to SMG4
            ' and SMG6 to SMG10 show plain ones as long as their settings are not 1.
            picSMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG6 = 1 Then
            picSMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG7 = 1 Then
            picSMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG8 = 1 Then
            picSMG8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG9 = 1 Then
            picSMG9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSMG10 = 1 Then
            ' WeapSMG10 = 1 highlights picSMG10. A stored WeapSMG1 = 10 would instead show picSMG1
            ' plain, because 10 is not 1, so a setting's value and its index are never confused.
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSMG10.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Five boxes, Sniper1 to Sniper5. The six groups from Ass to Sniper give 11 + 7 + 6 + 5 +
        ' 10 + 5 = 44 weapon boxes.
        If My.Settings.WeapSniper1 = 1 Then
            ' Sniper1 opens the last Weap group before the Leg entries and maps WeapSniper1 to
            ' picSniper1. Its result depends on no other setting.
            picSniper1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSniper1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSniper2 = 1 Then
            picSniper2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSniper2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSniper3 = 1 Then
            picSniper3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSniper3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSniper4 = 1 Then
            picSniper4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSniper4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapSniper5 = 1 Then
            picSniper5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSniper5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' This run interleaves the LegPrim and LegSec entries, with Sec13 and Ex1 to Ex2 placed
        ' among them. Each block reads one setting and sets one box, so the order does not change
        ' the result; it only affects where an entry is found. LegPrim runs from 1 to 9 and LegSec
        ' from 1 to 5.
        If My.Settings.WeapLegPrim1 = 1 Then
            ' First LegPrim block: WeapLegPrim1 = 1 gives picLegPrim1 the selected border. The Leg
            ' names also keep the Weap prefix on the setting and drop it on the box.
            picLegPrim1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim2 = 1 Then
            picLegPrim2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim3 = 1 Then
            picLegPrim3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' LegSec1 appears between LegPrim3 and LegPrim4 in the source. Its look comes from
        ' WeapLegSec1 alone, whatever the LegPrim values around it hold.
        If My.Settings.WeapLegSec1 = 1 Then
            picLegSec1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegSec1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim4 = 1 Then
            picLegPrim4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim5 = 1 Then
            picLegPrim5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim6 = 1 Then
            picLegPrim6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegSec2 = 1 Then
            ' LegSec2 trace: WeapLegSec2 = 1 puts the selected border on picLegSec2 even if every
            ' LegPrim setting is 0, because primary and secondary Leg boxes never affect each
            ' other.
            picLegSec2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegSec2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim7 = 1 Then
            picLegPrim7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim8 = 1 Then
            picLegPrim8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegSec3 = 1 Then
            picLegSec3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegSec3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegPrim9 = 1 Then
            picLegPrim9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegPrim9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegSec4 = 1 Then
            picLegSec4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegSec4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' Sec13 uses the same naming as Sec1 to Sec12 further down and sets picSecondary13, yet it
        ' sits among the Leg entries. Moving it next to Sec12 would change nothing at runtime.
        If My.Settings.Sec13 = 1 Then
            ' Any change made to the Sec1 to Sec12 blocks, such as a new image or condition, has
            ' to be made here as well, or Sec13 will behave differently from the other secondary
            ' boxes.
            picSecondary13.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary13.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapLegSec5 = 1 Then
            ' WeapLegSec5 is the last Leg secondary. With LegPrim 1 to 9 this gives 14 Leg boxes,
            ' each set from its own setting.
            picLegSec5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picLegSec5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' Ex1 and Ex2 follow the weapon naming, so WeapEx1 sets picEx1 and WeapEx2 sets picEx2.
        If My.Settings.WeapEx1 = 1 Then
            ' WeapEx1 = 1 shows picEx1 as selected. Ex1 and Ex2 use the same two border resources
            ' as every other weapon box.
            picEx1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picEx1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.WeapEx2 = 1 Then
            ' Ex2 trace: WeapEx2 = 1 runs this line. WeapEx2 = 0 runs the Else branch and puts the
            ' plain border on picEx2.
            picEx2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picEx2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Secondary settings are named Sec while their boxes are named picSecondary, so Sec1 pairs
        ' with picSecondary1. Counting Sec13 above, there are 13 secondary boxes.
        If My.Settings.Sec1 = 1 Then
            ' First of the Sec blocks: Sec1 = 1 gives picSecondary1 the selected border. No
            ' setting named Secondary1 and no box named picSec1 is referenced here.
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec2 = 1 Then
            picSecondary2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec3 = 1 Then
            picSecondary3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec4 = 1 Then
            picSecondary4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec5 = 1 Then
            picSecondary5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec6 = 1 Then
            ' Sec6 works alone: Sec6 = 1 and Sec7 = 0 give picSecondary6 the selected border and
            ' picSecondary7 the plain one in the same run.
            picSecondary6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec7 = 1 Then
            picSecondary7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec8 = 1 Then
            picSecondary8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec9 = 1 Then
            picSecondary9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary9.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec10 = 1 Then
            ' Sec10 to Sec12 are two-digit names written out in full, so Sec1 = 1 has no effect on
            ' picSecondary10, 11 or 12.
            picSecondary10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary10.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec11 = 1 Then
            picSecondary11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picSecondary11.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Sec12 = 1 Then
            picSecondary12.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' Plain border for Sec12, the last block in this run of twelve. Sec13 was already
            ' handled among the Leg entries, so all 13 secondary boxes are set once this block
            ' finishes.
            picSecondary12.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Seven grenade boxes, Nade1 to Nade7. Each setting and its box share a name apart from
        ' the pic prefix.
        If My.Settings.Nade1 = 1 Then
            ' Nade1 = 1 highlights picNade1. The grenade boxes use the same thick border pair as
            ' the weapon boxes, so an enabled grenade looks the same as an enabled weapon.
            picNade1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade2 = 1 Then
            picNade2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade3 = 1 Then
            picNade3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade4 = 1 Then
            ' Worked case: Nade4 = 1 and Nade5 = 0 leave picNade4 selected and picNade5 plain. No
            ' grenade block limits how many grenades can be enabled at once.
            picNade4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade5 = 1 Then
            picNade5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade6 = 1 Then
            picNade6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.Nade7 = 1 Then
            ' Nade7 is the last grenade. The blocks that follow read settings with the Char prefix
            ' instead of Weap or Mods, using the same exactly-1 test.
            picNade7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picNade7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' Character boxes come in two sets, Green 1 to 8 and Blue 1 to 6, making 14 in all. They
        ' use the same border images as the loadout boxes, so the enabled look is the same across
        ' the whole form.
        If My.Settings.CharGreen1 = 1 Then
            ' CharGreen1 = 1 highlights picCharGreen1. The Green and Blue sets are separate groups
            ' of settings, and a Green value never decides a Blue box.
            picCharGreen1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen2 = 1 Then
            picCharGreen2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' Plain border for Green2. The blank line after it inside the Else is only whitespace
            ' and does not change which statements the branch runs.
            picCharGreen2.BackgroundImage = My.Resources.Background_ModBorderThick

        End If
        If My.Settings.CharGreen3 = 1 Then
            picCharGreen3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen4 = 1 Then
            picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen5 = 1 Then
            ' Example: CharGreen5 = 1 with every other Char setting at 0 leaves exactly one
            ' character box, picCharGreen5, showing the selected border.
            picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen6 = 1 Then
            picCharGreen6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen7 = 1 Then
            picCharGreen7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharGreen7.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharGreen8 = 1 Then
            picCharGreen8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            ' CharGreen8 ends the Green set at eight boxes, and the Blue set that follows has six.
            picCharGreen8.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        ' The Blue set starts here and uses the same rule. Only a stored value of 1 shows a
        ' character as enabled.
        If My.Settings.CharBlue1 = 1 Then
            picCharBlue1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue1.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharBlue2 = 1 Then
            ' Blue trace: CharBlue2 = 1 puts the selected border on picCharBlue2, while CharBlue2
            ' = 0 takes the Else branch and the plain border.
            picCharBlue2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue2.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharBlue3 = 1 Then
            picCharBlue3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue3.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharBlue4 = 1 Then
            picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharBlue5 = 1 Then
            picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderThick
        End If
        If My.Settings.CharBlue6 = 1 Then
            ' CharBlue6 is the last of the 125 boxes whose BackgroundImage this method sets.
            picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Else
            picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderThick
        End If

        ' The last three options swap the Image property rather than BackgroundImage, and each has
        ' its own pair of pictures. Their background stays as set in the designer, so pointing
        ' these at Background_ModBorderSelectedThick would not change how they look.
        If My.Settings.EmptyMods = 1 Then
            ' EmptyMods = 1 shows emptymodsselected. A PictureBox draws Image on top of
            ' BackgroundImage, so this picture sits over whatever background picEmptyMods has and
            ' is fitted according to the box's SizeMode.
            picEmptyMods.Image = My.Resources.emptymodsselected
        Else
            ' Any EmptyMods value other than 1 shows emptymods. Each option's two pictures are
            ' separate resources, so renaming one in the resource designer breaks only its own
            ' branch, at compile time.
            picEmptyMods.Image = My.Resources.emptymods
        End If
        ' Same rule as the rest: only a stored 1 shows the selected picture, and any other value
        ' shows the plain one.
        If My.Settings.Challenges = 1 Then
            ' Challenges = 1 shows challengesselected on picChallenges. As with EmptyMods, the
            ' selected and plain looks come from their own pair of resources instead of the shared
            ' border pair.
            picChallenges.Image = My.Resources.challengesselected
        Else
            picChallenges.Image = My.Resources.challenges
        End If
        ' HardMode follows the same exactly-1 rule, with its own pair of pictures.
        If My.Settings.HardMode = 1 Then
            ' HardMode = 1 shows hardmodeselected. This is the last selected-branch assignment,
            ' and when this block finishes, all 128 settings read in this method have decided the
            ' look of their boxes.
            picHardMode.Image = My.Resources.hardmodeselected
        Else
            ' Plain HardMode picture for any value other than 1. After this the handler returns,
            ' and the form is shown with every box set.
            picHardMode.Image = My.Resources.hardmode
        End If

    End Sub

End Class
