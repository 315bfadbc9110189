Imports MetroFramework

Partial Public Class SummonersRift
    Inherits Form

    ''' <summary>
    ''' Each pick handler follows one pattern. Ticking a box books the item's price, recomputes
    ''' every total from scratch, then either accepts the pick or rolls it back. Unticking clears
    ''' the price and ID, then recomputes. Totals are never adjusted incrementally, so they come out
    ''' the same whatever order the boxes are ticked in.
    ''' </summary>
    Private Sub HPpot4_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot4.CheckStateChanged
        If HPpot4.Checked = True Then
            ' The cost has to be set before the sums below, or this potion would not count in the
            ' budget check.
            HPpot4Cost = 35
            ' Every cost field must appear in these sums, and the same three sums are repeated in
            ' every handler. A new item's cost has to be added to each copy, or ticking some other
            ' box will leave it out of the total. Unticked items hold 0, so they add nothing.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' For example, if the other picks leave 30 gold, this 35-gold potion gives 30 - 35 =
            ' -5 and the pick is refused. Leaving exactly 0 counts as affordable, because only
            ' values below zero are rejected.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                ' Show is modeless, so the rollback below runs at once without waiting for the
                ' warning to close.
                Form2.Show()
                HPpot4Cost = 0
                ' Unchecking from inside this handler raises CheckStateChanged again, and the
                ' nested call runs the Else branch. That call recomputes the totals, rewrites the
                ' label and sets the ID to "nil". This branch therefore never updates
                ' goldremaining itself.
                HPpot4.Checked = False
            Else
                ' The ID is recorded only when the pick fits the budget. HPpot3 records the same
                ' ID, so each box stands for one more copy of the potion with its own cost slot.
                HPpot4ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' "nil" marks a slot that is not part of the chosen build.
            HPpot4ID = "nil"
            ' The cost is zeroed before the sums, otherwise the removed potion would still be
            ' subtracted from the gold.
            HPpot4Cost = 0

            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' This handler follows the same check, roll back and recompute steps as the potion handlers.
    ''' Its price counts in TotalItemCost rather than TotalPotCost.
    ''' </summary>
    Private Sub SpellsThief_CheckStateChanged(sender As Object, e As EventArgs) Handles SpellsThief.CheckStateChanged
        If SpellsThief.Checked = True Then
            SpellsThiefCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' GoldTotal is not changed by any handler here. Only the spent totals move, so
            ' remaining gold is always the starting amount minus every current pick.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' The comparison is against the full recomputed total, not just this item's price. A
            ' 365-gold item is refused whenever earlier picks already leave less than 365.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SpellsThiefCost = 0
                SpellsThief.Checked = False
            Else
                SpellsThiefID = "3303"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' ID and cost are cleared first so the sums below no longer include this item.
            SpellsThiefID = "nil"
            SpellsThiefCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    Private Sub Brofist_CheckStateChanged(sender As Object, e As EventArgs) Handles Brofist.CheckStateChanged
        If Brofist.Checked = True Then
            BrofistCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BrofistCost = 0
                ' This line is reached only while the box is checked, so setting it to False
                ' always changes the state and always triggers the nested recompute.
                Brofist.Checked = False
            Else
                BrofistID = "1051"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            BrofistID = "nil"
            BrofistCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The trinket has no gold cost here and touches none of the totals. Picking it unticks the
    ''' other two trinkets, and each of those changes raises their own CheckStateChanged handlers.
    ''' </summary>
    Private Sub VisionTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles VisionTrinket.CheckStateChanged
        If VisionTrinket.Checked = True Then
            VisionTrinketID = "3342"
            ScanTrinket.Checked = False
            WardTrinket.Checked = False
        Else
            ' Unticking only clears the ID; the other trinkets are left as they are.
            VisionTrinketID = "nil"
        End If
    End Sub

    Private Sub HPpot3_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot3.CheckStateChanged
        If HPpot3.Checked = True Then
            HPpot3Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot3Cost = 0
                HPpot3.Checked = False
            Else
                HPpot3ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPpot3ID = "nil"
            HPpot3Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    Private Sub MPpot4_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot4.CheckStateChanged
        If MPpot4.Checked = True Then
            MPpot4Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot4Cost = 0
                MPpot4.Checked = False
            Else
                MPpot4ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot4ID = "nil"
            MPpot4Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The elixir's 250 gold counts in TotalPotCost, alongside the single potions.
    ''' </summary>
    Private Sub HPelixir_CheckStateChanged(sender As Object, e As EventArgs) Handles HPelixir.CheckStateChanged
        If HPelixir.Checked = True Then
            HPelixirCost = 250
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPelixirCost = 0
                HPelixir.Checked = False
            Else
                HPelixirID = "2037"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPelixirID = "nil"
            HPelixirCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' NWard2 records the same ID as this box, so each ticked box is one more copy. Its 75 gold
    ''' counts in TotalWardCost.
    ''' </summary>
    Private Sub NWard3_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard3.CheckStateChanged
        If NWard3.Checked = True Then
            NWard3Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard3Cost = 0
                NWard3.Checked = False
            Else
                NWard3ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            NWard3ID = "nil"
            NWard3Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    Private Sub Longsword_CheckStateChanged(sender As Object, e As EventArgs) Handles Longsword.CheckStateChanged
        If Longsword.Checked = True Then
            LongSwordCost = 360
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                LongSwordCost = 0
                ' Rolling back through Checked = False keeps the box, the cost and the ID in step,
                ' because the nested Else branch resets all three and refreshes the label.
                Longsword.Checked = False
            Else
                LongSwordID = "1036"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            LongSwordID = "nil"
            LongSwordCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    Private Sub NWard2_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard2.CheckStateChanged
        If NWard2.Checked = True Then
            NWard2Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard2Cost = 0
                NWard2.Checked = False
            Else
                NWard2ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            NWard2ID = "nil"
            NWard2Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    Private Sub MagicResistStuff_CheckStateChanged(sender As Object, e As EventArgs) Handles MagicResistStuff.CheckStateChanged
        If MagicResistStuff.Checked = True Then
            MagicResistStuffCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MagicResistStuffCost = 0
                MagicResistStuff.Checked = False
            Else
                MagicResistStuffID = "1033"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MagicResistStuffID = "nil"
            MagicResistStuffCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The flask's cost field appears only in the item sum, so its price counts in TotalItemCost
    ''' and not TotalPotCost.
    ''' </summary>
    Private Sub CrystalineFlask_CheckStateChanged(sender As Object, e As EventArgs) Handles CrystalineFlask.CheckStateChanged
        If CrystalineFlask.Checked = True Then
            CrystalineFlaskCost = 345
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' A refused pick leaves CrystalineFlaskID untouched here; the nested unchecked call
            ' sets it to "nil".
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                CrystalineFlaskCost = 0
                CrystalineFlask.Checked = False
            Else
                CrystalineFlaskID = "2041"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            CrystalineFlaskID = "nil"
            CrystalineFlaskCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

End Class
