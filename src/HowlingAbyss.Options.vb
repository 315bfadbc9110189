' Handles an options page where the user ticks starting items and potions and picks a start spot,
' starting spell, delay and starting gold, then saves it all as a Lua-style table for a script to
' read. A click on an item's control flips its paired checkbox. The cost and ID fields those boxes
' feed are form-level state, summed by TotalCostCalc and read by the save button. The start-spot
' handlers set the shared positionx, positiony and team strings, which are pasted unquoted into
' the output. The title panel drags the borderless window, and two fade helpers step the opacity
' when the form is swapped for another.
Partial Public Class HowlingAbyss

    ''' <summary>
    ''' Flips the Checked state of the control passed in. The parameter is untyped, so Checked is
    ''' resolved at run time and any object with a Checked property works. For a checkbox, the
    ''' change raises that box's own CheckedChanged event, so any cost or ID update happens there
    ''' and not here.
    ''' </summary>
    Sub ToggleChecked(box)
        If box.Checked = True Then
            box.Checked = False
        Else
            box.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Each click handler below makes its control a second click target for one checkbox. The pairs
    ''' are fixed by name; Codex pairs with CodexB rather than a name ending in Box.
    ''' </summary>
    Private Sub Horn_Click(sender As Object, e As EventArgs) Handles Horn.Click
        ToggleChecked(HornBox)
    End Sub
    Private Sub RelicUp_Click(sender As Object, e As EventArgs) Handles RelicUp.Click
        ToggleChecked(RelicUpBox)
    End Sub
    Private Sub AncientUp_Click(sender As Object, e As EventArgs) Handles AncientUp.Click
        ToggleChecked(AncientUpBox)
    End Sub
    Private Sub Silverfang_Click(sender As Object, e As EventArgs) Handles Silverfang.Click
        ToggleChecked(SilverfangBox)
    End Sub
    Private Sub Kindlegem_Click(sender As Object, e As EventArgs) Handles Kindlegem.Click
        ToggleChecked(KindlegemBox)
    End Sub
    Private Sub Avarice_Click(sender As Object, e As EventArgs) Handles Avarice.Click
        ToggleChecked(AvariceBox)
    End Sub
    Private Sub Codex_Click(sender As Object, e As EventArgs) Handles Codex.Click
        ToggleChecked(CodexB)
    End Sub
    Private Sub Tear_Click(sender As Object, e As EventArgs) Handles Tear.Click
        ToggleChecked(TearBox)
    End Sub
    Private Sub Zeal_Click(sender As Object, e As EventArgs) Handles Zeal.Click
        ToggleChecked(ZealBox)
    End Sub
    Private Sub Sheen_Click(sender As Object, e As EventArgs) Handles Sheen.Click
        ToggleChecked(SheenBox)
    End Sub
    Private Sub Phage_Click(sender As Object, e As EventArgs) Handles Phage.Click
        ToggleChecked(PhageBox)
    End Sub
    Private Sub Seek_Click(sender As Object, e As EventArgs) Handles Seek.Click
        ToggleChecked(SeekBox)
    End Sub
    Private Sub Revolver_Click(sender As Object, e As EventArgs) Handles Revolver.Click
        ToggleChecked(RevolverBox)
    End Sub
    Private Sub Lifesteal_Click(sender As Object, e As EventArgs) Handles Lifesteal.Click
        ToggleChecked(LifestealBox)
    End Sub
    Private Sub Brutalizer_Click(sender As Object, e As EventArgs) Handles Brutalizer.Click
        ToggleChecked(BrutalizerBox)
    End Sub
    Private Sub Lantern_Click(sender As Object, e As EventArgs) Handles Lantern.Click
        ToggleChecked(LanternBox)
    End Sub
    Private Sub Hexdrinker_Click(sender As Object, e As EventArgs) Handles Hexdrinker.Click
        ToggleChecked(HexdrinkerBox)
    End Sub
    Private Sub Stinger_Click(sender As Object, e As EventArgs) Handles Stinger.Click
        ToggleChecked(StingerBox)
    End Sub
    Private Sub Chalice_Click(sender As Object, e As EventArgs) Handles Chalice.Click
        ToggleChecked(ChaliceBox)
    End Sub
    Private Sub Armor_Click(sender As Object, e As EventArgs) Handles Armor.Click
        ToggleChecked(ArmorBox)
    End Sub
    Private Sub Idol_Click(sender As Object, e As EventArgs) Handles Idol.Click
        ToggleChecked(IdolBox)
    End Sub
    Private Sub Jungle_Click(sender As Object, e As EventArgs) Handles Jungle.Click
        ToggleChecked(JungleBox)
    End Sub
    Private Sub Berserker_Click(sender As Object, e As EventArgs) Handles Berserker.Click
        ToggleChecked(BerserkerBox)
    End Sub
    Private Sub Swiftness_Click(sender As Object, e As EventArgs) Handles Swiftness.Click
        ToggleChecked(SwiftnessBox)
    End Sub
    Private Sub Sorcerer_Click(sender As Object, e As EventArgs) Handles Sorcerer.Click
        ToggleChecked(SorcererBox)
    End Sub
    Private Sub Ninja_Click(sender As Object, e As EventArgs) Handles Ninja.Click
        ToggleChecked(NinjaBox)
    End Sub
    Private Sub Mercury_Click(sender As Object, e As EventArgs) Handles Mercury.Click
        ToggleChecked(MercuryBox)
    End Sub
    Private Sub Mobility_Click(sender As Object, e As EventArgs) Handles Mobility.Click
        ToggleChecked(MobilityBox)
    End Sub
    Private Sub Ionian_Click(sender As Object, e As EventArgs) Handles Ionian.Click
        ToggleChecked(IonianBox)
    End Sub
    Private Sub Boots_Click(sender As Object, e As EventArgs) Handles Boots.Click
        ToggleChecked(BootsBox)
    End Sub
    Private Sub Shield_Click(sender As Object, e As EventArgs) Handles Shield.Click
        ToggleChecked(ShieldBox)
    End Sub
    Private Sub Blade_Click(sender As Object, e As EventArgs) Handles Blade.Click
        ToggleChecked(BladeBox)
    End Sub
    Private Sub Ring_Click(sender As Object, e As EventArgs) Handles Ring.Click
        ToggleChecked(RingBox)
    End Sub
    Private Sub Sword_Click(sender As Object, e As EventArgs) Handles Sword.Click
        ToggleChecked(SwordBox)
    End Sub
    Private Sub Amp_Click(sender As Object, e As EventArgs) Handles Amp.Click
        ToggleChecked(AmpBox)
    End Sub
    Private Sub Oracle_Click(sender As Object, e As EventArgs) Handles Oracle.Click
        ToggleChecked(OracleBox)
    End Sub
    Private Sub HPelixir_Click(sender As Object, e As EventArgs) Handles HPelixir.Click
        ToggleChecked(HPelixirBox)
    End Sub
    Private Sub MPelixir_Click(sender As Object, e As EventArgs) Handles MPelixir.Click
        ToggleChecked(MPelixirBox)
    End Sub
    Private Sub HPpot1_Click(sender As Object, e As EventArgs) Handles HPpot1.Click
        ToggleChecked(HPpot1Box)
    End Sub
    Private Sub HPpot2_Click(sender As Object, e As EventArgs) Handles HPpot2.Click
        ToggleChecked(HPpot2Box)
    End Sub
    Private Sub HPpot3_Click(sender As Object, e As EventArgs) Handles HPpot3.Click
        ToggleChecked(HPpot3Box)
    End Sub
    Private Sub HPpot4_Click(sender As Object, e As EventArgs) Handles HPpot4.Click
        ToggleChecked(HPpot4Box)
    End Sub
    Private Sub HPpot5_Click(sender As Object, e As EventArgs) Handles HPpot5.Click
        ToggleChecked(HPpot5Box)
    End Sub
    Private Sub MPpot1_Click(sender As Object, e As EventArgs) Handles MPpot1.Click
        ToggleChecked(MPpot1Box)
    End Sub
    Private Sub MPpot2_Click(sender As Object, e As EventArgs) Handles MPpot2.Click
        ToggleChecked(MPpot2Box)
    End Sub
    Private Sub MPpot3_Click(sender As Object, e As EventArgs) Handles MPpot3.Click
        ToggleChecked(MPpot3Box)
    End Sub
    Private Sub MPpot4_Click(sender As Object, e As EventArgs) Handles MPpot4.Click
        ToggleChecked(MPpot4Box)
    End Sub
    Private Sub MPpot5_Click(sender As Object, e As EventArgs) Handles MPpot5.Click
        ToggleChecked(MPpot5Box)
    End Sub
    ''' <summary>
    ''' The start-spot handlers act only when their control becomes checked, so an uncheck leaves
    ''' positionx, positiony and team as they were. The fountain entries store the text myHero.x and
    ''' myHero.y rather than numbers, so the saved file holds that expression in place of fixed
    ''' coordinates.
    ''' </summary>
    Private Sub BlueFountain_CheckedChanged(sender As Object, e As EventArgs) Handles BlueFountain.CheckedChanged
        If BlueFountain.Checked = True Then
            positionx = "myHero.x"
            positiony = "myHero.y"
            team = "blue"
        End If
    End Sub
    ''' <summary>
    ''' Both tower spots use equal X and Z values, 5085 here and 7615 for the purple tower, while
    ''' the bush spots use different ones.
    ''' </summary>
    Private Sub BlueTower_CheckedChanged(sender As Object, e As EventArgs) Handles BlueTower.CheckedChanged
        If BlueTower.Checked = True Then
            positionx = "5085"
            positiony = "5085"
            team = "blue"
        End If
    End Sub
    Private Sub BlueBush_CheckedChanged(sender As Object, e As EventArgs) Handles BlueBush.CheckedChanged
        If BlueBush.Checked = True Then
            positionx = "5980"
            positiony = "6455"
            team = "blue"
        End If
    End Sub
    ''' <summary>
    ''' Purple spots write team 'red', so the saved team string only ever reads blue or red.
    ''' </summary>
    Private Sub PurpleBush_CheckedChanged(sender As Object, e As EventArgs) Handles PurpleBush.CheckedChanged
        If PurpleBush.Checked = True Then
            positionx = "6390"
            positiony = "6835"
            team = "red"
        End If
    End Sub
    Private Sub PurpleTower_CheckedChanged(sender As Object, e As EventArgs) Handles PurpleTower.CheckedChanged
        If PurpleTower.Checked = True Then
            positionx = "7615"
            positiony = "7615"
            team = "red"
        End If
    End Sub
    Private Sub PurpleFountain_CheckedChanged(sender As Object, e As EventArgs) Handles PurpleFountain.CheckedChanged
        If PurpleFountain.Checked = True Then
            positionx = "myHero.x"
            positiony = "myHero.y"
            team = "red"
        End If
    End Sub
    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser.
    ''' </summary>
    Private Sub Version_Click(sender As Object, e As EventArgs) Handles Version.Click
        Process.Start("http://botoflegends.com/forum/topic/19526-fssfast-strategic-start/")
    End Sub
    ''' <summary>
    ''' Builds the whole configuration as one string, overwrites the file and then shows Form3. The
    ''' order item1 to item48 fixes which saved field belongs to which item, so inserting an item
    ''' shifts every later number.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Dim output As String
        ' ApplicationData is the per-user roaming folder, so each Windows user gets a separate
        ' FSS.txt under its Bol subfolder.
        Dim SavePath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Bol\FSS.txt"
        ' Example: with BlueTower, the Q spell and a delay of 0.5, the text starts return {X =
        ' 5085, Z = 5085, team = 'blue', Spell = _Q, Delay = '0.5', Items = {item1 = .... The
        ' delay is quoted, and any comma is swapped for a dot, so a locale that prints 0,5 still
        ' saves 0.5. The positions, spell, IDs and MapIndex are joined in bare, so each must
        ' already be text that stands as a value in the table.
        output = "return {X = " & positionx & ", Z = " & positiony & ", team = '" & team & "', Spell = " & SpellStart & ", Delay = '" & _
        Replace(delay.ToString, ",", ".") & "', Items = {item1 = " & HornID & ",item2 = " & RelicID & _
        ",item3 = " & AncientID & ",item4 = " & SilverfangID & ",item5 = " & KindlegemID & ",item6 = " & _
        AvariceID & ",item7 = " & CodexID & ",item8 = " & TearID & ",item9 = " & ZealID & ",item10 = " & SheenID & ",item11 = " & PhageID & ",item12 = " & _
        SeekID & ",item13 = " & RevolverID & ",item14 = " & LifestealID & ",item15 = " & BrutalizerID & ",item16 = " & LanternID & ",item17 = " & _
        HexdrinkerID & ",item18 = " & StingerID & ",item19 = " & ChaliceID & ",item20 = " & ArmorID & ",item21 = " & IdolID & ",item22 = " & JungleID & ",item23 = " & BerserkerID & ",item24 = " & SwiftnessID & ",item25 = " & SorcererID & ",item26 = " & _
        NinjaID & ",item27 = " & MercuryID & ",item28 = " & MobilityID & ",item29 = " & IonianID & ",item30 = " & BootsID & ",item31 = " & ShieldID & ",item32 = " & _
        BladeID & ",item33 = " & RingID & ",item34 = " & SwordID & _
        ",item35 = " & AmpID & ",item36 = " & OracleID & ",item37 = " & HPelixirID & ",item38 = " & MPelixirID & ",item39 = " & HPpot1ID & ",item40 = " & HPpot2ID & ",item41 = " & HPpot3ID & ",item42 = " & HPpot4ID & ",item43 = " & HPpot5ID & ",item44 = " & MPpot1ID & ",item45 = " & MPpot2ID & ",item46 = " & MPpot3ID & ",item47 = " & MPpot4ID & ",item48 = " & MPpot5ID & "}" & _
        ", mapindex = " & MapIndex & "}"
        ' Passing False for append replaces any earlier file, not adding to it.
        My.Computer.FileSystem.WriteAllText(SavePath, output, False)
        Form3.Show()
    End Sub
    ''' <summary>
    ''' Indexes 1 to 4 map to _Q, _W, _E and _R. Index 0, any higher index, and -1 when nothing is
    ''' selected all give None, which is also written unquoted.
    ''' </summary>
    Private Sub StartingSpellBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StartingSpellBox.SelectedIndexChanged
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
    Private Sub MetroTrackBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles MetroTrackBar1.Scroll
        ' Dividing the integer track value by 100 with / gives a fractional result, so a value of
        ' 150 becomes 1.5 seconds. The label uses the current culture, which is why the save step
        ' turns commas into dots.
        delay = MetroTrackBar1.Value / 100
        DelayValue.Text = "Delay: " & delay & " second(s)"
    End Sub
    Private Sub Startinggold_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Startinggold.SelectedIndexChanged
        ' CInt converts the selected entry's text to a whole number. The remaining gold is then
        ' recomputed from every current cost field before the label is redrawn.
        GoldTotal = CInt(Startinggold.SelectedItem)
        TotalCostCalc()
        goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
    End Sub
    ''' <summary>
    ''' Unticks every item box, so that each box's own handler clears its cost and ID.
    ''' </summary>
    Private Sub Resetbtn_Click(sender As Object, e As EventArgs) Handles Resetbtn.Click
        ' Controls.OfType reaches only MetroCheckBox controls that sit directly in MetroPanel6;
        ' boxes inside nested containers there are not unticked.
        For Each box As MetroFramework.Controls.MetroCheckBox In MetroPanel6.Controls.OfType(Of MetroFramework.Controls.MetroCheckBox)()
            box.Checked = False
        Next
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Application.Exit closes every open form, not just this one.
        Application.Exit()
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' Records where inside Panel1 the button went down. The move handler measures the drag
        ' from this grab point.
        X = e.X
        Y = e.Y
    End Sub
    ''' <summary>
    ''' Moves the form by the pointer's offset from the grab point. Pressed at (10, 5) and now at
    ''' (30, 8), the form shifts 20 right and 3 down. After the move the panel is back under the
    ''' pointer, so later events measure from the same grab point.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Me.Location
            NewPoint.X += e.X - X
            NewPoint.Y += e.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Switches back to the Summoner's Rift form in the same place on screen.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs)
        SummonersRift.Location = Me.Location
        ' The target starts fully transparent so it does not flash in before fade_in raises it.
        ' Both fades run on the UI thread with Sleep: 20 steps of 15 ms, roughly 300 ms during
        ' which input is not handled.
        SummonersRift.Opacity = 0
        SummonersRift.Show()
        fade_out()
        fade_in(SummonersRift)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Lowers this form's opacity from 0.9 to 0 in ten steps. Refresh forces a repaint on each
    ''' step, because the loop keeps the UI thread busy and no paint messages run in between.
    ''' </summary>
    Private Sub fade_out()
        For level As Integer = 90 To 0 Step -10
            Me.Opacity = level / 100
            Me.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub
    ''' <summary>
    ''' Raises the given form from 0.1 to 1.0 in ten steps. The last step reaches 100, so the form
    ''' ends fully opaque.
    ''' </summary>
    Private Sub fade_in(ByVal form As Form)
        For level As Integer = 10 To 100 Step 10
            form.Opacity = level / 100
            form.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub
    ''' <summary>
    ''' Sums every cost field and sets the gold that remains. Potions, elixirs and Oracle make up
    ''' TotalPotCost; every other item is in TotalItemCost.
    ''' </summary>
    Sub TotalCostCalc()
        TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + HPelixirCost + MPelixirCost + OracleCost
        TotalItemCost = TearCost + CodexCost + AvariceCost + KindlegemCost + SilverfangCost + AncientCost + RelicCost + HornCost + ZealCost + SheenCost + PhageCost + SeekCost + RevolverCost + LifestealCost + BrutalizerCost + LanternCost + HexdrinkerCost + StingerCost + ChaliceCost + ArmorCost + IdolCost + JungleCost + BerserkerCost + SwiftnessCost + SorcererCost + NinjaCost + MercuryCost + MobilityCost + IonianCost + BootsCost + ShieldCost + BladeCost + RingCost + SwordCost + AmpCost
        TotalCost = TotalPotCost + TotalItemCost
        ' Nothing clamps the result, so it can go negative. For example, 475 starting gold with
        ' 500 of items ticked gives -25.
        GoldRemainingNumb = GoldTotal - TotalCost
    End Sub
End Class
