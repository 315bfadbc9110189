Partial Public Class SummonersRift

    ''' <summary>
    ''' SpellStart goes into the saved file without quotes (see MetroButton1_Click), so index 2
    ''' gives Spell = _W and index 0 gives Spell = None, both bare names rather than strings.
    ''' </summary>
    Private Sub StartingSpellBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StartingSpellBox.SelectedIndexChanged

        ' Index 0, and -1 when nothing is selected, both fall through to "None". Indices 1 to 4
        ' map to the four skill suffixes in order.
        If StartingSpellBox.SelectedIndex = 1 Then
            SpellStart = "_Q"
        ElseIf StartingSpellBox.SelectedIndex = 2 Then
            SpellStart = "_W"
        ElseIf StartingSpellBox.SelectedIndex = 3 Then
            SpellStart = "_E"
        ElseIf StartingSpellBox.SelectedIndex = 4 Then
            SpellStart = "_R"
        Else
            SpellStart = "None"
        End If

    End Sub

    ''' <summary>
    ''' Each scroll updates both the stored delay and its label. MetroButton1_Click later turns a
    ''' comma in this value into a dot, so the file reads the same on any culture; for example, 2,5
    ''' is saved as '2.5'.
    ''' </summary>
    Private Sub MetroTrackBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles MetroTrackBar1.Scroll
        ' In VB, / on two integers yields a Double, which is then stored as a Decimal. For
        ' example, a Value of 250 gives 2.5 and the label reads "Delay: 2.5 second(s)".
        delay = MetroTrackBar1.Value / 100
        ' The Decimal is turned into text with the current culture, so the decimal separator can
        ' differ between machines.
        DelayValue.Text = "Delay: " & delay & " second(s)"
    End Sub

#Region "Checkstuff"
    ''' <summary>
    ''' The parameter is untyped, so the Checked access is late-bound. This only compiles with
    ''' Option Strict Off, and it fails at run time if the object has no Checked property.
    ''' </summary>
    Public Sub ToggleChecked(box)
        If box.Checked Then
            ' Setting Checked raises CheckStateChanged. A click on a picture therefore goes
            ' through the same budget check as ticking the box directly, and a refused purchase is
            ' unticked again.
            box.Checked = False
        Else
            box.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Each picture click toggles its matching checkbox, so the picture and the box stay in step.
    ''' </summary>
    Private Sub Trinketward_Click(sender As Object, e As EventArgs) Handles Trinketward.Click
        ToggleChecked(WardTrinket)
    End Sub

    Private Sub BlueElixir_Click(sender As Object, e As EventArgs) Handles BlueElixir.Click
        ToggleChecked(MPelixir)
    End Sub

    Private Sub RedElixiri_Click(sender As Object, e As EventArgs) Handles RedElixiri.Click
        ToggleChecked(HPelixir)
    End Sub

    Private Sub PWardi2_Click(sender As Object, e As EventArgs) Handles PWardi2.Click
        ToggleChecked(PWard2)
    End Sub

    Private Sub PWardi1_Click(sender As Object, e As EventArgs) Handles PWardi1.Click
        ToggleChecked(PWard1)
    End Sub

    Private Sub Wardi3_Click(sender As Object, e As EventArgs) Handles Wardi3.Click
        ToggleChecked(NWard3)
    End Sub

    Private Sub Wardi1_Click(sender As Object, e As EventArgs) Handles Wardi1.Click
        ToggleChecked(NWard1)
    End Sub

    Private Sub MPpoti5_Click(sender As Object, e As EventArgs) Handles MPpoti5.Click
        ToggleChecked(MPpot5)
    End Sub

    Private Sub MPpoti4_Click(sender As Object, e As EventArgs) Handles MPpoti4.Click
        ToggleChecked(MPpot4)
    End Sub

    Private Sub MPpoti3_Click(sender As Object, e As EventArgs) Handles MPpoti3.Click
        ToggleChecked(MPpot3)
    End Sub

    Private Sub MPpoti2_Click(sender As Object, e As EventArgs) Handles MPpoti2.Click
        ToggleChecked(MPpot2)
    End Sub

    Private Sub MPpoti1_Click(sender As Object, e As EventArgs) Handles MPpoti1.Click
        ToggleChecked(MPpot1)
    End Sub

    Private Sub HPpoti5_Click(sender As Object, e As EventArgs) Handles HPpoti5.Click
        ToggleChecked(HPpot5)
    End Sub

    Private Sub HPpoti4_Click(sender As Object, e As EventArgs) Handles HPpoti4.Click
        ToggleChecked(HPpot4)
    End Sub

    Private Sub HPpoti3_Click(sender As Object, e As EventArgs) Handles HPpoti3.Click
        ToggleChecked(HPpot3)
    End Sub

    Private Sub HPpoti2_Click(sender As Object, e As EventArgs) Handles HPpoti2.Click
        ToggleChecked(HPpot2)
    End Sub

    Private Sub HPpoti1_Click(sender As Object, e As EventArgs) Handles HPpoti1.Click
        ToggleChecked(HPpot1)
    End Sub


    Private Sub Crysflask_Click(sender As Object, e As EventArgs) Handles Crysflask.Click
        ToggleChecked(CrystalineFlask)
    End Sub

    Private Sub manaregenthing_Click(sender As Object, e As EventArgs) Handles manaregenthing.Click
        ToggleChecked(ManaRegenStuff)
    End Sub

    Private Sub rejubBead_Click(sender As Object, e As EventArgs) Handles rejubBead.Click
        ToggleChecked(Rejubead)
    End Sub

    Private Sub ancient_Click(sender As Object, e As EventArgs) Handles ancient.Click
        ToggleChecked(AncientCoin)
    End Sub

    Private Sub LongS_Click(sender As Object, e As EventArgs) Handles LongS.Click
        ToggleChecked(Longsword)
    End Sub

    Private Sub ClothA_Click(sender As Object, e As EventArgs) Handles ClothA.Click
        ToggleChecked(Clotharmor)
    End Sub

    Private Sub MagicR_Click(sender As Object, e As EventArgs) Handles MagicR.Click
        ToggleChecked(MagicResistStuff)
    End Sub

    Private Sub botas_Click(sender As Object, e As EventArgs) Handles botas.Click
        ToggleChecked(Boots)
    End Sub

    Private Sub brofis_Click(sender As Object, e As EventArgs) Handles brofis.Click
        ToggleChecked(Brofist)
    End Sub

    Private Sub Ampton_Click(sender As Object, e As EventArgs) Handles Ampton.Click
        ToggleChecked(Amptone)
    End Sub

    Private Sub adaga_Click(sender As Object, e As EventArgs) Handles adaga.Click
        ToggleChecked(Dagger)
    End Sub

    Private Sub Relic_Click(sender As Object, e As EventArgs) Handles Relic.Click
        ToggleChecked(RelicShield)
    End Sub

    Private Sub SpellThief_Click(sender As Object, e As EventArgs) Handles SpellThief.Click
        ToggleChecked(SpellsThief)
    End Sub

    Private Sub SaphC_Click(sender As Object, e As EventArgs) Handles SaphC.Click
        ToggleChecked(SapphireCrystal)
    End Sub

    Private Sub RubyC_Click(sender As Object, e As EventArgs) Handles RubyC.Click
        ToggleChecked(RubyCrystal)
    End Sub

    Private Sub hunter_Click(sender As Object, e As EventArgs) Handles hunter.Click
        ToggleChecked(HunterMachete)
    End Sub

    Private Sub doranring_Click(sender As Object, e As EventArgs) Handles doranring.Click
        ToggleChecked(DoransRing)
    End Sub

    Private Sub doranshield_Click(sender As Object, e As EventArgs) Handles doranshield.Click
        ToggleChecked(DoransShield)
    End Sub

    Private Sub doranblade_Click(sender As Object, e As EventArgs) Handles doranblade.Click
        ToggleChecked(DoransBlade)
    End Sub

    ''' <summary>
    ''' Picture and box names don't always line up. This orb picture drives VisionTrinket, saved as
    ''' item20, while RedTrinket below drives ScanTrinket, saved as item19.
    ''' </summary>
    Private Sub ScryingOrb_Click(sender As Object, e As EventArgs) Handles ScryingOrb.Click
        ToggleChecked(VisionTrinket)
    End Sub

    Private Sub RedTrinket_Click(sender As Object, e As EventArgs) Handles RedTrinket.Click
        ToggleChecked(ScanTrinket)
    End Sub

    Private Sub Wardi2_Click(sender As Object, e As EventArgs) Handles Wardi2.Click
        ToggleChecked(NWard2)
    End Sub

    ''' <summary>
    ''' Switches to the other map's form in the same place on screen.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        HowlingAbyss.Location = Me.Location
        ' Opacity starts at 0 so the new form is invisible the moment Show runs.
        HowlingAbyss.Opacity = 0
        HowlingAbyss.Show()
        ' The two fades run one after the other, not together. fade_out blocks until this form
        ' reaches Opacity 0, and only then does fade_in raise the other form to 1. Each fade takes
        ' ten steps of 15 ms plus a repaint, so the switch lasts at least 0.3 s. Both loops sleep
        ' on the UI thread, so no other events are handled during it.
        fade_out()
        fade_in(HowlingAbyss)
        ' Finished is set before Close so anything reading it once this form closes sees False.
        Finished = False
        ' Close runs only after fade_in returns. By then this form is already at Opacity 0, so its
        ' closing can't be seen.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fades this form out through its Opacity.
    ''' </summary>
    Private Sub fade_out()
        ' There are ten steps, from 0.9 down to 0.0. The loop ends at Opacity 0, so the form is
        ' fully gone before the caller closes it. level / 100 is a Double, which is what Opacity
        ' takes.
        For level As Integer = 90 To 0 Step -10
            Me.Opacity = level / 100
            ' Refresh forces a repaint at each step, because the sleeping loop keeps the message
            ' loop from painting on its own.
            Me.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub

    ''' <summary>
    ''' Fades the given form in through its Opacity.
    ''' </summary>
    Private Sub fade_in(ByVal form As Form)
        ' There are ten steps, from 0.1 up to 1.0, ending fully opaque. Label3_Click sets Opacity
        ' to 0 before Show, so the form rises from nothing instead of flashing in at full opacity.
        For level As Integer = 10 To 100 Step 10
            form.Opacity = level / 100
            form.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub


#End Region


    ''' <summary>
    ''' CInt(Nothing) gives 0 in VB, so clearing the selection counts the budget as 0 gold. An item
    ''' whose text isn't a whole number makes CInt throw.
    ''' </summary>
    Private Sub Startinggold_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Startinggold.SelectedIndexChanged
        ' The picks stay, so the label can go below zero when a smaller amount is chosen.
        GoldTotal = CInt(Startinggold.SelectedItem)
        ' Remaining gold is the chosen total less the three running cost totals. For example, 500
        ' with 150 in pots, 75 in wards and 0 in items gives 275, and the label shows that same
        ' number.
        GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
        goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
    End Sub

    ''' <summary>
    ''' Unticks every item box, so that each box's own handler clears its cost and ID.
    ''' </summary>
    Private Sub Resetbtn_Click(sender As Object, e As EventArgs) Handles Resetbtn.Click
        ' OfType walks only the direct children of MetroPanel6, so a box inside a nested container
        ' there is left as it is. A box that is already unticked raises no CheckedChanged, so only
        ' ticked boxes run their handlers.
        For Each box As MetroFramework.Controls.MetroCheckBox In MetroPanel6.Controls.OfType(Of MetroFramework.Controls.MetroCheckBox)()
            box.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Reads the fields that this form's other handlers keep up to date (position, team, spell,
    ''' delay and the item IDs) and writes them all to one file in a single pass.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Dim output As String
        ' The path is the current user's roaming application-data folder plus a fixed relative
        ' name, so every save goes to the same file.
        Dim SavePath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Bol\FSS.txt"
        ' The text is a Lua-style table literal that the reading script gets back through return.
        ' X, Z, Spell and every item field go in unquoted, so they are read as numbers or names
        ' (myHero.x, _Q, None). Only team and Delay are quoted strings. Each box keeps its own
        ' fixed slot, item1 to item39. With bluemid chosen and no spell, the text begins return {X
        ' = 6050, Z = 6335, team = 'blue', Spell = None.
        output = "return {X = " & positionx & ", Z = " & positiony & ", team = '" & team & "', Spell = " & SpellStart & ", Delay = '" & _
        Replace(delay.ToString, ",", ".") & "', Items = {item1 = " & HPpot1ID & ",item2 = " & HPpot2ID & ",item3 = " & HPpot3ID & _
        ",item4 = " & HPpot4ID & ",item5 = " & HPpot5ID & ",item6 = " & MPpot1ID & ",item7 = " & MPpot2ID & ",item8 = " & MPpot3ID & _
        ",item9 = " & MPpot4ID & ",item10 = " & MPpot5ID & ",item11 = " & NWard1ID & ",item12 = " & NWard2ID & ",item13 = " & NWard3ID & _
        ",item14 = " & PWard1ID & ",item15 = " & PWard2ID & ",item16 = " & MPelixirID & ",item17 = " & HPelixirID & ",item18 = " & WardTrinketID & _
        ",item19 = " & ScanTrinketID & ",item20 = " & VisionTrinketID & ",item21 = " & DoransBladeID & ",item22 = " & DoransShieldID & _
        ",item23 = " & DoransRingID & ",item24 = " & HunterMacheteID & ",item25 = " & RubyCrystalID & ",item26 = " & SapphireCrystalID & _
        ",item27 = " & SpellsThiefID & ",item28 = " & RelicShieldID & ",item29 = " & AncientCoinID & ",item30 = " & LongSwordID & _
        ",item31 = " & ClothArmorID & ",item32 = " & MagicResistStuffID & ",item33 = " & BootsID & ",item34 = " & BrofistID & _
        ",item35 = " & AmptoneID & ",item36 = " & DaggerID & ",item37 = " & RejubeadID & ",item38 = " & ManaRegenStuffID & _
        ",item39 = " & CrystalineFlaskID & "}" & _
        ", mapindex = " & MapIndex & "}"
        ' Passing append False replaces any earlier file at this path. If the write throws, Form3
        ' below is never shown.
        My.Computer.FileSystem.WriteAllText(SavePath, output, False)
        Form3.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Application.Exit closes every open form, not just this one, which ends the program.
        Application.Exit()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Dragging the title panel with the left button moves the window as far as the pointer moves
    ''' from where it was pressed.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' X and Y hold the press point relative to Panel1, and MouseMove measures how far the
        ' pointer has moved from it.
        X = e.X
        Y = e.Y
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' e.X and e.Y are relative to Panel1, which moves with the form. After each move the
        ' pointer sits on the pressed spot again, so the next delta starts fresh. For example,
        ' pressed at (10,5) with the pointer now at (25,8), the form moves 15 right and 3 down.
        If e.Button = MouseButtons.Left Then
            ' Location is a Point structure, so it is copied, changed and assigned back. VB won't
            ' allow assigning to Me.Location.X directly.
            NewPoint = Me.Location
            NewPoint.X += e.X - X
            NewPoint.Y += e.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

#Region "Positions"
    ''' <summary>
    ''' The fountains write expressions that the script evaluates, so the start is wherever the hero
    ''' stands. Every other spot writes its place on the map, scaled from the picture to the map's
    ''' 14800 units and rounded to 5. River spots keep the team that was last set.
    ''' </summary>
    Private Sub bluefountain_CheckedChanged(sender As Object, e As EventArgs) Handles bluefountain.CheckedChanged
        ' Every spot handler also runs when its control is unchecked. The If skips that case, so
        ' positionx, positiony and team end up holding the spot that was ticked last.
        If bluefountain.Checked = True Then
            positionx = "myHero.x"
            ' positiony is saved as the Z field, because the ground plane here is x and z, as in
            ' myHero.x and myHero.z.
            positiony = "myHero.z"
            team = "blue"
        End If
    End Sub
    Private Sub blueblue_CheckedChanged(sender As Object, e As EventArgs) Handles blueblue.CheckedChanged
        If blueblue.Checked = True Then
            ' Coordinates are kept as strings because they go straight into the file text, here as
            ' X = 3430, Z = 7685.
            positionx = "3430"
            positiony = "7685"
            team = "blue"
        End If
    End Sub
    Private Sub blueblueprotection_CheckedChanged(sender As Object, e As EventArgs) Handles blueblueprotection.CheckedChanged
        If blueblueprotection.Checked = True Then
            positionx = "3945"
            positiony = "9190"
            team = "blue"
        End If
    End Sub
    Private Sub bluebananabush_CheckedChanged(sender As Object, e As EventArgs) Handles bluebananabush.CheckedChanged
        If bluebananabush.Checked = True Then
            positionx = "5060"
            positiony = "8515"
            team = "blue"
        End If
    End Sub
    Private Sub bluetop_CheckedChanged(sender As Object, e As EventArgs) Handles bluetop.CheckedChanged
        If bluetop.Checked = True Then
            positionx = "1675"
            positiony = "10855"
            team = "blue"
        End If
    End Sub
    Private Sub bluemid_CheckedChanged(sender As Object, e As EventArgs) Handles bluemid.CheckedChanged
        If bluemid.Checked = True Then
            positionx = "6050"
            positiony = "6335"
            team = "blue"
        End If
    End Sub
    Private Sub bluered_CheckedChanged(sender As Object, e As EventArgs) Handles bluered.CheckedChanged
        If bluered.Checked = True Then
            positionx = "7810"
            positiony = "3325"
            team = "blue"
        End If
    End Sub
    Private Sub blueredbush_CheckedChanged(sender As Object, e As EventArgs) Handles blueredbush.CheckedChanged
        If blueredbush.Checked = True Then
            positionx = "8195"
            positiony = "4415"
            team = "blue"
        End If
    End Sub
    Private Sub bluetribush_CheckedChanged(sender As Object, e As EventArgs) Handles bluetribush.CheckedChanged
        If bluetribush.Checked = True Then
            positionx = "10210"
            positiony = "2910"
            team = "blue"
        End If
    End Sub
    Private Sub bluebot_CheckedChanged(sender As Object, e As EventArgs) Handles bluebot.CheckedChanged
        If bluebot.Checked = True Then
            positionx = "10125"
            positiony = "1245"
            team = "blue"
        End If
    End Sub
    Private Sub redfountain_CheckedChanged(sender As Object, e As EventArgs) Handles redfountain.CheckedChanged
        ' This gives the same X and Z as the blue fountain; the two differ only in team.
        If redfountain.Checked = True Then
            positionx = "myHero.x"
            positiony = "myHero.z"
            team = "red"
        End If
    End Sub
    Private Sub redblue_CheckedChanged(sender As Object, e As EventArgs) Handles redblue.CheckedChanged
        If redblue.Checked = True Then
            positionx = "11370"
            positiony = "6960"
            team = "red"
        End If
    End Sub
    Private Sub redblueprotect_CheckedChanged(sender As Object, e As EventArgs) Handles redblueprotect.CheckedChanged
        If redblueprotect.Checked = True Then
            positionx = "10810"
            positiony = "5295"
            team = "red"
        End If
    End Sub
    Private Sub redbananabush_CheckedChanged(sender As Object, e As EventArgs) Handles redbananabush.CheckedChanged
        If redbananabush.Checked = True Then
            positionx = "9480"
            positiony = "6335"
            team = "red"
        End If
    End Sub
    Private Sub redtop_CheckedChanged(sender As Object, e As EventArgs) Handles redtop.CheckedChanged
        If redtop.Checked = True Then
            positionx = "4760"
            positiony = "13605"
            team = "red"
        End If
    End Sub
    Private Sub redmid_CheckedChanged(sender As Object, e As EventArgs) Handles redmid.CheckedChanged
        If redmid.Checked = True Then
            positionx = "8580"
            positiony = "8465"
            team = "red"
        End If
    End Sub
    Private Sub redred_CheckedChanged(sender As Object, e As EventArgs) Handles redred.CheckedChanged
        If redred.Checked = True Then
            positionx = "7080"
            positiony = "11270"
            team = "red"
        End If
    End Sub
    Private Sub redredbush_CheckedChanged(sender As Object, e As EventArgs) Handles redredbush.CheckedChanged
        If redredbush.Checked = True Then
            positionx = "6480"
            positiony = "10280"
            team = "red"
        End If
    End Sub
    Private Sub redtribush_CheckedChanged(sender As Object, e As EventArgs) Handles redtribush.CheckedChanged
        If redtribush.Checked = True Then
            positionx = "4720"
            positiony = "11685"
            team = "red"
        End If
    End Sub
    Private Sub redbot_CheckedChanged(sender As Object, e As EventArgs) Handles redbot.CheckedChanged
        If redbot.Checked = True Then
            positionx = "13085"
            positiony = "4050"
            team = "red"
        End If
    End Sub
    Private Sub rivertop_CheckedChanged(sender As Object, e As EventArgs) Handles rivertop.CheckedChanged
        If rivertop.Checked = True Then
            positionx = "3390"
            positiony = "11060"
        End If
    End Sub
    Private Sub riverbaronbush_CheckedChanged(sender As Object, e As EventArgs) Handles riverbaronbush.CheckedChanged
        If riverbaronbush.Checked = True Then
            positionx = "5275"
            positiony = "9245"
        End If
    End Sub
    Private Sub riverdrakebush_CheckedChanged(sender As Object, e As EventArgs) Handles riverdrakebush.CheckedChanged
        If riverdrakebush.Checked = True Then
            positionx = "9265"
            positiony = "5555"
        End If
    End Sub
    Private Sub riverbotbush_CheckedChanged(sender As Object, e As EventArgs) Handles riverbotbush.CheckedChanged
        If riverbotbush.Checked = True Then
            positionx = "11410"
            positiony = "3480"
        End If
    End Sub
#End Region

End Class
