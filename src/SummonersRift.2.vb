Partial Class SummonersRift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every cost box on this form follows the same pattern as this handler. A cost field holds its
    ''' price only while its box is ticked and the purchase fits. At all other times it holds 0,
    ''' because the totals are rebuilt from every cost field on each change instead of being
    ''' adjusted by one price.
    ''' </summary>
    Private Sub MPelixir_CheckStateChanged(sender As Object, e As EventArgs) Handles MPelixir.CheckStateChanged
        If MPelixir.Checked = True Then
            MPelixirCost = 250
            ' These three sums must list every cost field on the form, and they appear in every
            ' handler. A new cost box is counted only by the handlers whose sums include its
            ' field, so the same field has to be added to the matching sum in each of them.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' The test is strictly below zero, so a selection that spends the budget exactly is
            ' kept and shows 0. With 250 gold remaining, ticking this 250 box leaves 0 and stays
            ' ticked. With 200 remaining it would leave -50 and is undone.
            If GoldRemainingNumb < 0 Then
                ' Show does not block, so the tick is undone straight away, while the warning
                ' window is still open.
                Form2.Show()
                MPelixirCost = 0
                ' Unticking here raises CheckStateChanged again. That nested call runs the Else
                ' branch, which sets the code to "nil", rebuilds the totals without this price and
                ' rewrites the label. The label therefore goes back to the amount shown before the
                ' rejected tick, and a rejected tick never records a code.
                MPelixir.Checked = False
            Else
                ' The item code is recorded only after the purchase fits the budget. "nil" marks a
                ' box that is not selected.
                MPelixirID = "2039"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' This branch runs both when the user unticks the box and during the undo of a
            ' rejected tick.
            MPelixirCost = 0
            MPelixirID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' The label can show a negative number only if the totals were already over budget
            ' before this call. That cannot come from a tick, because every tick that would go
            ' below zero is undone.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' This handler has the same add, check and undo steps as the elixir handler. With 400 gold
    ''' remaining, ticking this 400 box leaves exactly 0 and is kept.
    ''' </summary>
    Private Sub RubyCrystal_CheckStateChanged(sender As Object, e As EventArgs) Handles RubyCrystal.CheckStateChanged
        If RubyCrystal.Checked = True Then
            RubyCrystalCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RubyCrystalCost = 0
                ' The nested call from this untick resets the code to "nil" and restores the
                ' label.
                RubyCrystal.Checked = False
            Else
                RubyCrystalID = "1028"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            RubyCrystalCost = 0
            RubyCrystalID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    Private Sub HunterMachete_CheckStateChanged(sender As Object, e As EventArgs) Handles HunterMachete.CheckStateChanged
        If HunterMachete.Checked = True Then
            HunterMacheteCost = 300
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HunterMacheteCost = 0
                HunterMachete.Checked = False
            Else
                HunterMacheteID = "1039"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HunterMacheteCost = 0
            HunterMacheteID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' HPpot1 and HPpot2 both record "2003". Each potion box stands for one unit, so several units
    ''' are bought by ticking several boxes, each adding 35. For example, two health potions and one
    ''' mana potion add 3 × 35 = 105 to the potion total.
    ''' </summary>
    Private Sub HPpot2_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot2.CheckStateChanged
        If HPpot2.Checked = True Then
            HPpot2Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot2Cost = 0
                HPpot2.Checked = False
            Else
                HPpot2ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPpot2Cost = 0
            HPpot2ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' MPpot1 and MPpot2 both record "2004", for the same reason as the health potion boxes.
    ''' </summary>
    Private Sub MPpot1_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot1.CheckStateChanged
        If MPpot1.Checked = True Then
            MPpot1Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot1Cost = 0
                MPpot1.Checked = False
            Else
                MPpot1ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot1Cost = 0
            MPpot1ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    Private Sub MPpot2_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot2.CheckStateChanged
        If MPpot2.Checked = True Then
            MPpot2Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot2Cost = 0
                MPpot2.Checked = False
            Else
                MPpot2ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot2Cost = 0
            MPpot2ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Ward prices go into their own total, but all three totals are subtracted from the same
    ''' budget. The split only groups the sums; it does not set a separate limit.
    ''' </summary>
    Private Sub NWard1_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard1.CheckStateChanged
        If NWard1.Checked = True Then
            NWard1Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard1Cost = 0
                NWard1.Checked = False
            Else
                NWard1ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            NWard1Cost = 0
            NWard1ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' The label is rewritten on every accepted change, so it always matches the totals
            ' just computed.
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString

        End If
    End Sub
    Private Sub HPpot1_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot1.CheckStateChanged
        If HPpot1.Checked = True Then
            HPpot1Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot1Cost = 0
                HPpot1.Checked = False
            Else
                HPpot1ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPpot1ID = "nil"
            HPpot1Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Trinkets have no cost field and never change the gold totals or the label. Ticking one
    ''' unticks the others so that at most one trinket code is set.
    ''' </summary>
    Private Sub ScanTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles ScanTrinket.CheckStateChanged
        If ScanTrinket.Checked Then
            ScanTrinketID = "3341"
            ' Each assignment raises CheckStateChanged on that box only if its state actually
            ' changes, so an already unticked trinket raises nothing.
            VisionTrinket.Checked = False
            ' Unticking WardTrinket runs its Else branch, which sets WardTrinketID to "nil". That
            ' branch does not touch the other trinkets, so the chain stops there.
            WardTrinket.Checked = False
        Else
            ScanTrinketID = "nil"
        End If

    End Sub
    ''' <summary>
    ''' With Amptone at 435, ticking it when 400 gold remains gives -35, so the warning window opens
    ''' and the box is unticked again.
    ''' </summary>
    Private Sub Amptone_CheckStateChanged(sender As Object, e As EventArgs) Handles Amptone.CheckStateChanged
        If Amptone.Checked = True Then
            AmptoneCost = 435
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AmptoneCost = 0
                Amptone.Checked = False
            Else
                AmptoneID = "1052"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            AmptoneCost = 0
            AmptoneID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' The Else branch sets the code before the cost, unlike most handlers. Neither value is read
    ''' until the totals are rebuilt below, so the order has no effect.
    ''' </summary>
    Private Sub DoransRing_CheckStateChanged(sender As Object, e As EventArgs) Handles DoransRing.CheckStateChanged
        If DoransRing.Checked = True Then
            DoransRingCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DoransRingCost = 0
                DoransRing.Checked = False
            Else
                DoransRingID = "1056"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            DoransRingID = "nil"
            DoransRingCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Dagger, Doran's Ring and Ruby Crystal each cost 400. Two of them need at least 800 gold in
    ''' the budget, or the second tick is undone.
    ''' </summary>
    Private Sub Dagger_CheckStateChanged(sender As Object, e As EventArgs) Handles Dagger.CheckStateChanged
        If Dagger.Checked = True Then
            DaggerCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DaggerCost = 0
                Dagger.Checked = False
            Else
                DaggerID = "1042"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            DaggerCost = 0
            DaggerID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Ticking this box unticks ScanTrinket, whose Else branch then sets ScanTrinketID to "nil".
    ''' Each handler changes other boxes only when its own box is ticked, so the two never flip each
    ''' other back and forth.
    ''' </summary>
    Private Sub WardTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles WardTrinket.CheckStateChanged
        If WardTrinket.Checked Then
            WardTrinketID = "3340"
            ScanTrinket.Checked = False
            VisionTrinket.Checked = False
        Else
            WardTrinketID = "nil"
        End If
    End Sub
End Class
