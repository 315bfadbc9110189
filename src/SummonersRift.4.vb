Imports MetroFramework

Partial Public Class SummonersRift
    Inherits System.Windows.Forms.Form

#Region "items"
    ''' <summary>
    ''' All handlers below follow the same pattern. Store the price, rebuild all three totals, and
    ''' subtract them from GoldTotal. If the result goes negative, warn and untick; otherwise record
    ''' the ID and refresh the label.
    ''' </summary>
    Private Sub DoransBlade_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoransBlade.CheckStateChanged
        If DoransBlade.Checked = True Then
            ' The price must be stored before the totals are rebuilt, because TotalItemCost reads
            ' this field.
            DoransBladeCost = 440
            ' Rebuilding every total from all the fields keeps the result independent of tick
            ' order. For that to hold, each cost field must be back to 0 whenever its box is
            ' clear.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' If GoldTotal were 475, ticking this blade (440) and then HPpot5 (35) would leave
            ' exactly 0, which is accepted. Ticking MPpot3 (35) next would give -35 and be
            ' rejected.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' The test is strictly less than zero, so spending the budget down to exactly 0 is
            ' allowed.
            If GoldRemainingNumb < 0 Then
                ' Show opens the warning without blocking, so this handler carries on at once and
                ' undoes the tick.
                Form2.Show()
                ' The cost is cleared before unticking so the nested handler run sees this item as
                ' unbought.
                DoransBladeCost = 0
                ' Setting Checked to False raises CheckStateChanged again. That nested run takes
                ' the Else branch, sets the ID to "nil", recomputes, and writes the label. It is
                ' the only place the label is refreshed after a rejected tick.
                DoransBlade.Checked = False
            Else
                ' The ID is assigned only on the accepted path, so a rejected tick never leaves a
                ' code behind.
                DoransBladeID = "1055"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' "nil" marks the item as not bought. It is also the value left after a rejected tick,
            ' through the nested call.
            DoransBladeID = "nil"
            ' Zeroing this cost before the rebuild is what takes the item back out of
            ' TotalItemCost.
            DoransBladeCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            ' An untick can only raise the remaining gold, so this branch has no budget check.
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString

        End If
    End Sub

    ''' <summary>
    ''' MPpot5 costs 35 and counts toward TotalPotCost. It follows the same accept, reject and
    ''' untick steps as DoransBlade.
    ''' </summary>
    Private Sub MPpot5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPpot5.CheckStateChanged
        If MPpot5.Checked = True Then
            ' The price is set before the totals are rebuilt, so this potion is included in the
            ' check.
            MPpot5Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot5Cost = 0
                ' The nested CheckStateChanged run clears MPpot5ID to "nil" and refreshes the
                ' label.
                MPpot5.Checked = False
            Else
                ' This is the same code string that MPpot3 uses. The two boxes stay separate only
                ' through their own ID and cost fields.
                MPpot5ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot5ID = "nil"
            MPpot5Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' HPpot5 costs 35 and counts toward TotalPotCost. Its handler has the same shape as the
    ''' others.
    ''' </summary>
    Private Sub HPpot5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPpot5.CheckStateChanged
        If HPpot5.Checked = True Then
            HPpot5Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot5Cost = 0
                ' Unticking re-enters this handler through the Else branch, which refreshes the
                ' label.
                HPpot5.Checked = False
            Else
                HPpot5ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPpot5ID = "nil"
            HPpot5Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' Cloth armor costs 300 and counts toward TotalItemCost. The checkbox name differs in case
    ''' from ClothArmorCost and ClothArmorID, but each refers to its own declaration.
    ''' </summary>
    Private Sub Clotharmor_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Clotharmor.CheckStateChanged
        If Clotharmor.Checked = True Then
            ClothArmorCost = 300
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ClothArmorCost = 0
                ' The cost is cleared first so the nested untick run leaves the totals without
                ' this item.
                Clotharmor.Checked = False
            Else
                ClothArmorID = "1029"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ClothArmorID = "nil"
            ClothArmorCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' Doran's Shield costs 440, the same as DoransBlade. Both can be ticked together while the
    ''' budget allows.
    ''' </summary>
    Private Sub DoransShield_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoransShield.CheckStateChanged
        If DoransShield.Checked = True Then
            DoransShieldCost = 440
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DoransShieldCost = 0
                ' Unticking here runs the Else branch of this same handler, which sets the ID to
                ' "nil" and refreshes the label.
                DoransShield.Checked = False
            Else
                DoransShieldID = "1054"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            DoransShieldID = "nil"
            DoransShieldCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' PWard1 costs 100 and is the only shown item that feeds TotalWardCost rather than the item or
    ''' pot totals.
    ''' </summary>
    Private Sub PWard1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PWard1.CheckStateChanged
        If PWard1.Checked = True Then
            PWard1Cost = 100
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                PWard1Cost = 0
                ' The nested untick run recomputes TotalWardCost with PWard1Cost already at 0.
                PWard1.Checked = False
            Else
                PWard1ID = "2043"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            PWard1ID = "nil"
            PWard1Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The relic shield costs 365 and counts toward TotalItemCost.
    ''' </summary>
    Private Sub RelicShield_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RelicShield.CheckStateChanged
        If RelicShield.Checked = True Then
            RelicShieldCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RelicShieldCost = 0
                ' Unticking triggers this handler again, which clears the ID and refreshes the
                ' label.
                RelicShield.Checked = False
            Else
                RelicShieldID = "3302"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            RelicShieldID = "nil"
            RelicShieldCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' MPpot3 costs 35 and counts toward TotalPotCost, alongside MPpot5.
    ''' </summary>
    Private Sub MPpot3_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPpot3.CheckStateChanged
        If MPpot3.Checked = True Then
            MPpot3Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot3Cost = 0
                MPpot3.Checked = False
            Else
                ' This matches the code stored by MPpot5. Unticking either box resets only its own
                ' ID.
                MPpot3ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot3ID = "nil"
            MPpot3Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The sapphire crystal costs 400 and counts toward TotalItemCost.
    ''' </summary>
    Private Sub SapphireCrystal_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SapphireCrystal.CheckStateChanged
        If SapphireCrystal.Checked = True Then
            SapphireCrystalCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SapphireCrystalCost = 0
                ' The nested untick run restores the label to the value without this crystal.
                SapphireCrystal.Checked = False
            Else
                SapphireCrystalID = "1027"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            SapphireCrystalID = "nil"
            SapphireCrystalCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' Boots cost 325 and count toward TotalItemCost.
    ''' </summary>
    Private Sub Boots_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Boots.CheckStateChanged
        If Boots.Checked = True Then
            BootsCost = 325
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BootsCost = 0
                ' Setting Checked to False re-enters through the Else branch of this handler.
                Boots.Checked = False
            Else
                BootsID = "1001"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            BootsID = "nil"
            BootsCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' This item costs 180 and counts toward TotalItemCost. It is the last handler and follows the
    ''' same steps as the rest.
    ''' </summary>
    Private Sub ManaRegenStuff_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManaRegenStuff.CheckStateChanged
        If ManaRegenStuff.Checked = True Then
            ManaRegenStuffCost = 180
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ManaRegenStuffCost = 0
                ' The cost is already 0 when the nested untick run rebuilds the totals, so the
                ' refreshed label shows the budget without this item.
                ManaRegenStuff.Checked = False
            Else
                ManaRegenStuffID = "1004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ManaRegenStuffID = "nil"
            ManaRegenStuffCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If

    End Sub
#End Region

End Class
