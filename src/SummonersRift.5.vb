Partial Public Class SummonersRift
    Inherits System.Windows.Forms.Form


    'Pot costs

    'Ward costs


    'Random potions

    ' =========================================================
    '              S U M M O N E R S   R I F T
    ' ---------------------------------------------------------
    '               C H A M P I O N   C O S T
    ' =========================================================

    ''' <summary>
    ''' Each handler sets or clears its own cost first and then rebuilds all three totals from every
    ''' cost field, so the result never drifts. Each cost field must hold 0 while its box is
    ''' unticked and its price while ticked.
    ''' </summary>
    Private Sub PWard2_CheckStateChanged(sender As Object, e As EventArgs) Handles PWard2.CheckStateChanged

        If PWard2.Checked = True Then
            ' The price is stored before the totals are summed so the trial total includes the new
            ' item. If the check fails, it is taken back out below.
            PWard2Cost = 100
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            ' This list must name the same cost fields in every handler. A field left out of one
            ' copy would make that handler show a different remaining gold.
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' For example, with GoldTotal 500 and the coin's 365 already counted, ticking this
            ' ward gives 500 - 100 - 365 = 35 and is accepted. Ticking the bead's 180 instead
            ' gives -45 and is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            ' Zero is still allowed, so the budget can be spent exactly.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ' The cost is cleared before unticking because setting Checked to False raises
                ' CheckStateChanged again. That nested call runs the Else branch, which recomputes
                ' the totals and the label, so the label is not updated here.
                PWard2Cost = 0
                PWard2.Checked = False
            Else
                PWard2ID = "2044"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            ' "nil" marks an item as not bought. The ID is set only on the accepted path, so a
            ' refused tick ends up as "nil" through the nested call.
            PWard2ID = "nil"
            PWard2Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the PWard2 handler, with a price of 180.
    ''' </summary>
    Private Sub Rejubead_CheckStateChanged(sender As Object, e As EventArgs) Handles Rejubead.CheckStateChanged

        If Rejubead.Checked = True Then
            RejubeadCost = 180
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RejubeadCost = 0
                Rejubead.Checked = False
            Else
                RejubeadID = "1006"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            RejubeadID = "nil"
            RejubeadCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the PWard2 handler, with a price of 365.
    ''' </summary>
    Private Sub AncientCoin_CheckStateChanged(sender As Object, e As EventArgs) Handles AncientCoin.CheckStateChanged

        If AncientCoin.Checked = True Then
            AncientCoinCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AncientCoinCost = 0
                AncientCoin.Checked = False
            Else
                AncientCoinID = "3301"

                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            AncientCoinID = "nil"
            AncientCoinCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + +MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub

    Private Sub StartingSpellBox_SelectedIndexChanged(sender As Object, e As EventArgs)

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
    Public Sub checkShit(stuff)
        If stuff.checked Then
            ' Setting Checked raises CheckStateChanged. A click on a picture therefore goes
            ' through the same budget check as ticking the box directly, and a refused purchase is
            ' unticked again.
            stuff.checked = False
        Else
            stuff.checked = True
        End If
    End Sub

    ''' <summary>
    ''' Each picture click toggles its matching checkbox, so the picture and the box stay in step.
    ''' </summary>
    Private Sub Trinketward_Click(sender As Object, e As EventArgs) Handles Trinketward.Click
        checkShit(WardTrinket)
    End Sub

    Private Sub BlueElixir_Click(sender As Object, e As EventArgs) Handles BlueElixir.Click
        checkShit(MPelixir)
    End Sub

    Private Sub RedElixiri_Click(sender As Object, e As EventArgs) Handles RedElixiri.Click
        checkShit(HPelixir)
    End Sub

    Private Sub PWardi2_Click(sender As Object, e As EventArgs) Handles PWardi2.Click
        checkShit(PWard2)
    End Sub

    Private Sub PWardi1_Click(sender As Object, e As EventArgs) Handles PWardi1.Click
        checkShit(PWard2)
    End Sub

    Private Sub Wardi3_Click(sender As Object, e As EventArgs) Handles Wardi3.Click
        checkShit(NWard3)
    End Sub

    Private Sub Wardi1_Click(sender As Object, e As EventArgs) Handles Wardi1.Click
        checkShit(NWard1)
    End Sub

    Private Sub MPpoti5_Click(sender As Object, e As EventArgs) Handles MPpoti5.Click
        checkShit(MPpot5)
    End Sub

    Private Sub MPpoti4_Click(sender As Object, e As EventArgs) Handles MPpoti4.Click
        checkShit(MPpot4)
    End Sub

    Private Sub MPpoti3_Click(sender As Object, e As EventArgs) Handles MPpoti3.Click
        checkShit(MPpot3)
    End Sub

    Private Sub MPpoti2_Click(sender As Object, e As EventArgs) Handles MPpoti2.Click
        checkShit(MPpot2)
    End Sub

    Private Sub MPpoti1_Click(sender As Object, e As EventArgs) Handles MPpoti1.Click
        checkShit(MPpot1)
    End Sub

    Private Sub HPpoti5_Click(sender As Object, e As EventArgs) Handles HPpoti5.Click
        checkShit(HPpot5)
    End Sub

    Private Sub HPpoti4_Click(sender As Object, e As EventArgs) Handles HPpoti4.Click
        checkShit(HPpot4)
    End Sub

    Private Sub HPpoti3_Click(sender As Object, e As EventArgs) Handles HPpoti3.Click
        checkShit(HPpot3)
    End Sub

    Private Sub HPpoti2_Click(sender As Object, e As EventArgs) Handles HPpoti2.Click
        checkShit(HPpot2)
    End Sub

    Private Sub HPpoti1_Click(sender As Object, e As EventArgs) Handles HPpoti1.Click
        checkShit(HPpot1)
    End Sub


    Private Sub Crysflask_Click(sender As Object, e As EventArgs) Handles Crysflask.Click
        checkShit(CrystalineFlask)
    End Sub

    Private Sub manaregenthing_Click(sender As Object, e As EventArgs) Handles manaregenthing.Click
        checkShit(ManaRegenStuff)
    End Sub

    Private Sub rejubBead_Click(sender As Object, e As EventArgs) Handles rejubBead.Click
        checkShit(Rejubead)
    End Sub

    Private Sub ancient_Click(sender As Object, e As EventArgs) Handles ancient.Click
        checkShit(AncientCoin)
    End Sub

    Private Sub LongS_Click(sender As Object, e As EventArgs) Handles LongS.Click
        checkShit(Longsword)
    End Sub

    Private Sub ClothA_Click(sender As Object, e As EventArgs) Handles ClothA.Click
        checkShit(Clotharmor)
    End Sub

    Private Sub MagicR_Click(sender As Object, e As EventArgs) Handles MagicR.Click
        checkShit(MagicResistStuff)
    End Sub

    Private Sub botas_Click(sender As Object, e As EventArgs) Handles botas.Click
        checkShit(Boots)
    End Sub

    Private Sub brofis_Click(sender As Object, e As EventArgs) Handles brofis.Click
        checkShit(Brofist)
    End Sub

    Private Sub Ampton_Click(sender As Object, e As EventArgs) Handles Ampton.Click
        checkShit(Amptone)
    End Sub

    Private Sub adaga_Click(sender As Object, e As EventArgs) Handles adaga.Click
        checkShit(Dagger)
    End Sub

    Private Sub Relic_Click(sender As Object, e As EventArgs) Handles Relic.Click
        checkShit(RelicShield)
    End Sub

    Private Sub SpellThief_Click(sender As Object, e As EventArgs) Handles SpellThief.Click
        checkShit(SpellsThief)
    End Sub

    Private Sub SaphC_Click(sender As Object, e As EventArgs) Handles SaphC.Click
        checkShit(SapphireCrystal)
    End Sub

    Private Sub RubyC_Click(sender As Object, e As EventArgs) Handles RubyC.Click
        checkShit(RubyCrystal)
    End Sub

    Private Sub hunter_Click(sender As Object, e As EventArgs) Handles hunter.Click
        checkShit(HunterMachete)
    End Sub

    Private Sub doranring_Click(sender As Object, e As EventArgs) Handles doranring.Click
        checkShit(DoransRing)
    End Sub

    Private Sub doranshield_Click(sender As Object, e As EventArgs) Handles doranshield.Click
        checkShit(DoransShield)
    End Sub

    Private Sub doranblade_Click(sender As Object, e As EventArgs) Handles doranblade.Click
        checkShit(DoransBlade)
    End Sub

    Private Sub ScryingOrb_Click(sender As Object, e As EventArgs) Handles ScryingOrb.Click
        checkShit(VisionTrinket)
    End Sub

    Private Sub RedTrinket_Click(sender As Object, e As EventArgs) Handles RedTrinket.Click
        checkShit(ScanTrinket)
    End Sub

    Private Sub Wardi2_Click(sender As Object, e As EventArgs) Handles Wardi2.Click
        checkShit(NWard2)
    End Sub

    ''' <summary>
    ''' Switches to the other map's form in the same place on screen.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        HowlingAbyss.Location = Me.Location
        ' Opacity starts at 0 so the new form is invisible the moment Show runs.
        HowlingAbyss.Opacity = 0
        HowlingAbyss.Show()
        fade_out()
        fade_in(HowlingAbyss)
        ' Finished is set before Close so anything reading it once this form closes sees False.
        Finished = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fades this form out through its Opacity.
    ''' </summary>
    Private Sub fade_out()
        For level As Integer = 90 To 0 Step -10
            Me.Opacity = level / 100
            Me.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub

    ''' <summary>
    ''' Fades the given form in through its Opacity.
    ''' </summary>
    Private Sub fade_in(ByVal form As Form)
        For level As Integer = 10 To 100 Step 10
            form.Opacity = level / 100
            form.Refresh()
            Threading.Thread.Sleep(15)
        Next
    End Sub


#End Region


End Class
