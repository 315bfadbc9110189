' Tracks a gold budget for the SummonersRift form's checkboxes. Each priced box's
' CheckStateChanged handler writes that entry's price into its own Cost field when checked, or 0
' when unchecked. It then rebuilds three subtotals (potions and elixirs, wards, other items) from
' the Cost fields and subtracts them from GoldTotal. If the result drops below zero, the handler
' shows Form2, zeroes the price and unchecks its own box, which raises the same event again and
' runs the unchecked branch that refreshes the goldremaining label. Accepted checks store a fixed
' ID string and unchecks reset it to "nil", while the three trinket boxes have no price and clear
' each other instead.
Partial Class SummonersRift

    ''' <summary>
    ''' Handles the MPelixir box at a price of 250 gold. The Cost fields, the subtotals and
    ''' GoldRemainingNumb are form-level state shared with the other handlers here. The totals are
    ''' rebuilt from scratch on every toggle rather than adjusted by a delta, so the figure stays
    ''' right whatever order the boxes are toggled in.
    ''' </summary>
    Private Sub MPelixir_CheckStateChanged(sender As Object, e As EventArgs) Handles MPelixir.CheckStateChanged
        If MPelixir.Checked = True Then
            ' The price must be stored before the sums below, because TotalPotCost reads
            ' MPelixirCost to take the new purchase into account.
            MPelixirCost = 250
            ' Twelve fields: five HP pot slots, five MP pot slots and the two elixirs. An
            ' unchecked entry holds 0, so only checked boxes add to the total.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            ' Nineteen item prices. Together with the pot and ward subtotals, this covers every
            ' Cost field that a handler in this file sets.
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and nothing else checked, this gives 500 - 250
            ' - 0 - 0 = 250.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' Only a strictly negative remainder is refused. A remainder of exactly 0 is accepted,
            ' so the whole budget may be spent.
            If GoldRemainingNumb < 0 Then
                ' Show returns at once without waiting for Form2 to close, so the rollback below
                ' runs immediately after it appears.
                Form2.Show()
                ' Zeroing the price first means the totals rebuilt during the re-entry caused by
                ' the next line no longer include the refused elixir.
                MPelixirCost = 0
                ' Setting Checked from code raises CheckStateChanged again, so this handler
                ' re-enters and takes its Else branch. That branch sets the ID to "nil", rebuilds
                ' the sums and writes the pre-purchase remainder to the label.
                MPelixir.Checked = False
            Else
                ' The ID is stored only after the purchase fits the budget, so a refused check
                ' never records an ID.
                MPelixirID = "2039"
                ' The label is written here only on success. On refusal, the re-entered Else
                ' branch writes it instead.
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Unchecking frees the reserved gold. For an unchanged GoldTotal, setting the cost
            ' back to 0 can only raise the remainder, which is why this path has no negative
            ' check.
            MPelixirCost = 0
            ' "nil" is the marker this code puts in an ID field when its box is not selected.
            MPelixirID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' RubyCrystal follows the same check, reserve and roll-back sequence at a price of 400 gold.
    ''' </summary>
    Private Sub RubyCrystal_CheckStateChanged(sender As Object, e As EventArgs) Handles RubyCrystal.CheckStateChanged
        If RubyCrystal.Checked = True Then
            ' The price lives only in this field. The ID below takes no part in the gold
            ' arithmetic.
            RubyCrystalCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' RubyCrystalCost has already been folded into TotalItemCost at this point, so this
            ' subtraction covers the crystal along with everything selected earlier.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' Worked example: if 300 gold remained before the click, 300 - 400 = -100, so the box
            ' is unchecked again and the label keeps showing 300.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RubyCrystalCost = 0
                ' The nested event sees Checked = False and takes the Else branch. When control
                ' returns here the If block simply ends, so the label text written by the nested
                ' call is the one that stays.
                RubyCrystal.Checked = False
            Else
                RubyCrystalID = "1028"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            RubyCrystalCost = 0
            ' Clearing the ID on uncheck keeps it in step with the box, so an unchecked crystal
            ' never keeps its ID.
            RubyCrystalID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' HunterMachete is priced at 300 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub HunterMachete_CheckStateChanged(sender As Object, e As EventArgs) Handles HunterMachete.CheckStateChanged
        If HunterMachete.Checked = True Then
            ' The value assigned here is the only place this price appears, so a price change has
            ' to be made on this line.
            HunterMacheteCost = 300
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' Worked example: with GoldTotal at 500 and RubyCrystal already checked (400), 500 - 0
            ' - 0 - 700 = -200, so this box cannot be added on top.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ' Zeroed before unchecking so that the nested Else pass sums the items without
                ' this 300.
                HunterMacheteCost = 0
                HunterMachete.Checked = False
            Else
                HunterMacheteID = "1039"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Unchecking after a refusal also lands here through the nested event, so this branch
            ' runs for both a user uncheck and a rollback.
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
    ''' HPpot1 to HPpot5 are separate boxes each worth 35 gold. Three potions mean three checked
    ''' boxes, and the pot subtotal counts 35 per checked box, e.g. 3 × 35 = 105.
    ''' </summary>
    Private Sub HPpot2_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot2.CheckStateChanged
        If HPpot2.Checked = True Then
            HPpot2Cost = 35
            ' The HPpot2 slot joins the pot subtotal here. Its 35 is added to whatever the other
            ' eleven pot and elixir fields hold.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' Worked example: with 20 gold left before the click, 20 - 35 = -15, so the pot is
            ' refused.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot2Cost = 0
                HPpot2.Checked = False
            Else
                ' The five HP pot handlers all write the same ID string. The string marks the kind
                ' of pot, and the numbered field marks which slot holds it.
                HPpot2ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            HPpot2Cost = 0
            ' Resetting to "nil" leaves the other HP pot slots' IDs untouched, since each slot
            ' keeps its own field.
            HPpot2ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' MPpot1 is one of five 35-gold MP pot slots, handled exactly like the HP pot slots.
    ''' </summary>
    Private Sub MPpot1_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot1.CheckStateChanged
        If MPpot1.Checked = True Then
            MPpot1Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with 30 gold left, 30 - 35 = -5, so the check below fails and the
            ' slot is rolled back.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot1Cost = 0
                ' The rollback relies on CheckStateChanged firing for a programmatic change. Its
                ' nested Else pass zeroes the cost again, which is harmless since it is already 0.
                MPpot1.Checked = False
            Else
                ' The MP pot slots share one ID string among themselves, separate from the HP pot
                ' slots' string.
                MPpot1ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            MPpot1Cost = 0
            ' Only this slot's ID is cleared, so other checked MP pot slots stay recorded.
            MPpot1ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' MPpot2 is another 35-gold MP pot slot.
    ''' </summary>
    Private Sub MPpot2_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot2.CheckStateChanged
        If MPpot2.Checked = True Then
            MPpot2Cost = 35
            ' Because the whole sum is rebuilt, checking MPpot1 then MPpot2 gives the same result
            ' as the reverse order. From GoldTotal 500, both orders end at 500 - 35 - 35 = 430.
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' A refusal here leaves MPpot1 and every other slot as they were. Only this slot's
            ' cost and check are undone.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot2Cost = 0
                MPpot2.Checked = False
            Else
                ' Same ID as the other MP pot slots, so counting a kind of pot means counting
                ' slots that hold this string.
                MPpot2ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' On uncheck the 35 leaves the pot subtotal, so the remainder rises by exactly 35.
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
    ''' NWard1 is one of three 75-gold ward slots. Wards have their own subtotal, alongside the two
    ''' 100-gold PWard slots.
    ''' </summary>
    Private Sub NWard1_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard1.CheckStateChanged
        If NWard1.Checked = True Then
            NWard1Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            ' Five ward fields: three at 75 and two at 100 when checked. Buying two NWard slots
            ' and one PWard slot gives 75 + 75 + 100 = 250.
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            ' Worked example: with 60 gold left, 60 - 75 = -15, so this ward is refused and
            ' unchecked.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard1Cost = 0
                ' The uncheck re-enters this handler's Else branch, which writes the restored
                ' remainder to goldremaining.
                NWard1.Checked = False
            Else
                ' The three NWard slots share this ID string, just as the pot slots share theirs.
                NWard1ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            NWard1Cost = 0
            ' Clearing only NWard1's ID leaves any NWard2 or NWard3 purchase in place.
            NWard1ID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString

        End If
    End Sub
    ''' <summary>
    ''' HPpot1 is the first 35-gold HP pot slot. The flow matches the other slots, so a change to
    ''' the pot price has to be made in all five HP pot handlers.
    ''' </summary>
    Private Sub HPpot1_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot1.CheckStateChanged
        If HPpot1.Checked = True Then
            HPpot1Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 475 and DoransShield (440) already checked, 475 -
            ' 35 - 0 - 440 = 0, which is accepted.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ' The cost drops back to 0 before the nested event, so the refused pot is left out
                ' of every sum.
                HPpot1Cost = 0
                HPpot1.Checked = False
            Else
                HPpot1ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Here the ID is cleared before the price is zeroed. The two assignments do not depend
            ' on each other, and both finish before the sums are rebuilt.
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
    ''' Trinkets have no price and never touch the gold totals. Checking this box clears the other
    ''' two trinket boxes, and each of those assignments raises that box's own CheckStateChanged,
    ''' whose Else branch sets its ID to "nil".
    ''' </summary>
    Private Sub ScanTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles ScanTrinket.CheckStateChanged
        If ScanTrinket.Checked Then
            ScanTrinketID = "3341"
            ' If VisionTrinket is already unchecked, assigning False does not change its state, so
            ' no event fires for it.
            VisionTrinket.Checked = False
            WardTrinket.Checked = False
        Else
            ' Unchecking only clears the ID and re-checks nothing, so all three trinkets can end
            ' up unselected at once.
            ScanTrinketID = "nil"
        End If

    End Sub
    ''' <summary>
    ''' Amptone is priced at 435 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub Amptone_CheckStateChanged(sender As Object, e As EventArgs) Handles Amptone.CheckStateChanged
        If Amptone.Checked = True Then
            AmptoneCost = 435
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and two HP pot slots checked (70), 500 - 70 -
            ' 0 - 435 = -5, so Amptone is refused by a margin of 5.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AmptoneCost = 0
                ' The rollback depends on CheckStateChanged firing for a programmatic uncheck. The
                ' nested Else pass then restores the label to the remainder without Amptone.
                Amptone.Checked = False
            Else
                ' The ID is recorded only on this accepted path, never during a refused attempt.
                AmptoneID = "1052"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            AmptoneCost = 0
            ' The ID and the cost are both cleared before the sums, so the label reflects
            ' Amptone's removal right away.
            AmptoneID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' DoransRing is priced at 400 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub DoransRing_CheckStateChanged(sender As Object, e As EventArgs) Handles DoransRing.CheckStateChanged
        If DoransRing.Checked = True Then
            DoransRingCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: from GoldTotal 500, checking DoransRing leaves 100. Checking Dagger
            ' (400) afterwards gives 100 - 400 = -300, so Dagger's handler refuses it.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DoransRingCost = 0
                ' Unchecking here causes a nested event, so the Else branch below also runs during
                ' a refusal.
                DoransRing.Checked = False
            Else
                DoransRingID = "1056"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID is reset before the price is zeroed. Neither affects the other, and both
            ' finish before the sums are read.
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
    ''' Dagger is priced at 400 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub Dagger_CheckStateChanged(sender As Object, e As EventArgs) Handles Dagger.CheckStateChanged
        If Dagger.Checked = True Then
            DaggerCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' TotalItemCost now includes DaggerCost, so the remainder drops by 400 compared with
            ' the state before the click.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ' Setting DaggerCost to 0 first keeps the rejected 400 out of the totals computed
                ' by the nested Else pass.
                DaggerCost = 0
                Dagger.Checked = False
            Else
                DaggerID = "1042"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            DaggerCost = 0
            ' After this reset, DaggerID and DaggerCost both read as unselected until the box is
            ' checked again.
            DaggerID = "nil"
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Checking WardTrinket clears the other two trinket boxes. Each of them, if it was checked,
    ''' re-enters its own handler and only clears its ID there, so the chain never loops back into
    ''' this handler.
    ''' </summary>
    Private Sub WardTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles WardTrinket.CheckStateChanged
        If WardTrinket.Checked Then
            ' The ID is set before the other trinkets are cleared. Their handlers do not read this
            ' field, so the order does not change the outcome.
            WardTrinketID = "3340"
            ScanTrinket.Checked = False
            VisionTrinket.Checked = False
        Else
            ' Clearing this trinket does not select another, so it leaves no trinket chosen unless
            ' the user checks one.
            WardTrinketID = "nil"
        End If
    End Sub

    ''' <summary>
    ''' HPpot4 is a 35-gold HP pot slot using the shared pot subtotal.
    ''' </summary>
    Private Sub HPpot4_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot4.CheckStateChanged
        If HPpot4.Checked = True Then
            HPpot4Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with four HP pot slots checked and nothing else, the pot subtotal is
            ' 4 × 35 = 140, so GoldTotal 500 leaves 360.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot4Cost = 0
                ' Unchecking from inside the handler runs the Else branch below as a nested call
                ' before this line returns.
                HPpot4.Checked = False
            Else
                HPpot4ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Clearing this slot's ID leaves the other HP pot slots, which share the same ID
            ' string, still recorded.
            HPpot4ID = "nil"
            HPpot4Cost = 0

            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' SpellsThief is priced at 365 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub SpellsThief_CheckStateChanged(sender As Object, e As EventArgs) Handles SpellsThief.CheckStateChanged
        If SpellsThief.Checked = True Then
            SpellsThiefCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and nothing else chosen, this gives 500 - 365
            ' = 135.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SpellsThiefCost = 0
                ' Refusal rolls back through the nested Else branch, which writes the remainder
                ' without the 365.
                SpellsThief.Checked = False
            Else
                ' The ID is written after the budget check passes, so it never records a refused
                ' SpellsThief.
                SpellsThiefID = "3303"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Resetting the ID and price together keeps the two fields consistent with the
            ' unchecked box.
            SpellsThiefID = "nil"
            SpellsThiefCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' Brofist is priced at 400 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub Brofist_CheckStateChanged(sender As Object, e As EventArgs) Handles Brofist.CheckStateChanged
        If Brofist.Checked = True Then
            BrofistCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and Boots (325) already checked, the items
            ' total 725, so 500 - 725 = -225 and Brofist is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BrofistCost = 0
                ' The nested CheckStateChanged run handles the label update for this rollback, so
                ' the branch shows Form2 and resets state without writing the label itself.
                Brofist.Checked = False
            Else
                BrofistID = "1051"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            BrofistID = "nil"
            ' Zeroing BrofistCost before the sums frees its 400 in the remainder shown below.
            BrofistCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' VisionTrinket has no price either. Checking it clears ScanTrinket and WardTrinket, whose own
    ''' handlers then set their IDs to "nil".
    ''' </summary>
    Private Sub VisionTrinket_CheckStateChanged(sender As Object, e As EventArgs) Handles VisionTrinket.CheckStateChanged
        If VisionTrinket.Checked = True Then
            ' This is the only state the trinket keeps: an ID string while checked and "nil" while
            ' not.
            VisionTrinketID = "3342"
            ScanTrinket.Checked = False
            WardTrinket.Checked = False
        Else
            ' No gold is returned here, because selecting a trinket never reserved any.
            VisionTrinketID = "nil"
        End If
    End Sub

    ''' <summary>
    ''' HPpot3 is a 35-gold HP pot slot using the shared pot subtotal.
    ''' </summary>
    Private Sub HPpot3_CheckStateChanged(sender As Object, e As EventArgs) Handles HPpot3.CheckStateChanged
        If HPpot3.Checked = True Then
            HPpot3Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with Longsword (360) and HP pot slots 1 and 2 (70) already checked,
            ' adding this slot makes 465, so GoldTotal 500 leaves 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot3Cost = 0
                ' The uncheck re-runs this handler through its Else branch, which refreshes
                ' goldremaining.
                HPpot3.Checked = False
            Else
                HPpot3ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' This slot's ID goes back to "nil" while any other checked HP pot slot keeps the
            ' shared ID string.
            HPpot3ID = "nil"
            HPpot3Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' MPpot4 is a 35-gold MP pot slot using the shared pot subtotal.
    ''' </summary>
    Private Sub MPpot4_CheckStateChanged(sender As Object, e As EventArgs) Handles MPpot4.CheckStateChanged
        If MPpot4.Checked = True Then
            MPpot4Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and MP pot slots 1 to 3 already checked (105),
            ' this slot brings the pot subtotal to 140 and the remainder to 360.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot4Cost = 0
                ' Unchecking here makes the nested Else branch rebuild the sums without this
                ' slot's 35.
                MPpot4.Checked = False
            Else
                MPpot4ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Only MPpot4's ID is cleared, so other MP pot slots keep the shared ID string.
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
    ''' HPelixir is priced at 250 gold and, like MPelixir, is summed in the pot subtotal rather than
    ''' the item subtotal.
    ''' </summary>
    Private Sub HPelixir_CheckStateChanged(sender As Object, e As EventArgs) Handles HPelixir.CheckStateChanged
        If HPelixir.Checked = True Then
            HPelixirCost = 250
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and MPelixir checked, 500 - 250 - 250 = 0,
            ' which passes the check below.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPelixirCost = 0
                ' Unchecking re-enters through CheckStateChanged, and the Else branch then shows
                ' the remainder without this 250.
                HPelixir.Checked = False
            Else
                ' The elixir's ID is stored only after a successful budget check.
                HPelixirID = "2037"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Clearing the ID before zeroing the price has no effect on the arithmetic. Both
            ' happen before the subtotals are rebuilt.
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
    ''' NWard3 is the third 75-gold ward slot in the ward subtotal.
    ''' </summary>
    Private Sub NWard3_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard3.CheckStateChanged
        If NWard3.Checked = True Then
            NWard3Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with all three NWard slots checked and nothing else, the ward
            ' subtotal is 225, so GoldTotal 500 leaves 275.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard3Cost = 0
                ' The nested event from this uncheck recomputes the ward subtotal without NWard3
                ' and updates the label.
                NWard3.Checked = False
            Else
                ' The NWard slots share this ID, so the field name marks which slot holds it.
                NWard3ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Clearing this slot leaves the other two NWard slots as they are.
            NWard3ID = "nil"
            NWard3Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' The control is named Longsword while its fields are LongSwordCost and LongSwordID. The price
    ''' here is 360 gold, counted in the item subtotal.
    ''' </summary>
    Private Sub Longsword_CheckStateChanged(sender As Object, e As EventArgs) Handles Longsword.CheckStateChanged
        If Longsword.Checked = True Then
            LongSwordCost = 360
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and three HP pot slots checked (105), 500 -
            ' 105 - 0 - 360 = 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                LongSwordCost = 0
                ' The nested Else pass set off by this line zeroes LongSwordCost again and writes
                ' the rolled-back remainder.
                Longsword.Checked = False
            Else
                LongSwordID = "1036"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID is cleared first, then the price, and the sums follow.
            LongSwordID = "nil"
            LongSwordCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' NWard2 is a 75-gold ward slot in the ward subtotal.
    ''' </summary>
    Private Sub NWard2_CheckStateChanged(sender As Object, e As EventArgs) Handles NWard2.CheckStateChanged
        If NWard2.Checked = True Then
            NWard2Cost = 75
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with NWard1 and PWard1 already checked (175) and GoldTotal 500,
            ' adding this slot gives 500 - 250 = 250.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NWard2Cost = 0
                ' Unchecking sets off the nested Else pass that removes this 75 from the ward
                ' subtotal and updates the label.
                NWard2.Checked = False
            Else
                NWard2ID = "2044"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' This slot's ID goes back to "nil", leaving the other NWard slots unchanged.
            NWard2ID = "nil"
            NWard2Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' MagicResistStuff is priced at 400 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub MagicResistStuff_CheckStateChanged(sender As Object, e As EventArgs) Handles MagicResistStuff.CheckStateChanged
        If MagicResistStuff.Checked = True Then
            MagicResistStuffCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and ManaRegenStuff (180) checked, the items
            ' come to 580, so 500 - 580 = -80 and this box is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MagicResistStuffCost = 0
                ' The rollback uncheck re-enters this handler, and its Else branch writes the
                ' remainder without the 400.
                MagicResistStuff.Checked = False
            Else
                MagicResistStuffID = "1033"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Both fields return to their unselected values, "nil" and 0, before the sums are
            ' rebuilt.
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
    ''' CrystalineFlask is priced at 345 gold. Its cost field sits in the item subtotal, not the pot
    ''' subtotal.
    ''' </summary>
    Private Sub CrystalineFlask_CheckStateChanged(sender As Object, e As EventArgs) Handles CrystalineFlask.CheckStateChanged
        If CrystalineFlask.Checked = True Then
            CrystalineFlaskCost = 345
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and two PWard slots checked (200), 500 - 0 -
            ' 200 - 345 = -45, so the flask is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                CrystalineFlaskCost = 0
                ' Unchecking sets off the nested Else branch that refreshes goldremaining without
                ' the flask.
                CrystalineFlask.Checked = False
            Else
                CrystalineFlaskID = "2041"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID is cleared together with the price so that both match the unchecked box.
            CrystalineFlaskID = "nil"
            CrystalineFlaskCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If
    End Sub

    ''' <summary>
    ''' DoransBlade is priced at 440 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub DoransBlade_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoransBlade.CheckStateChanged
        If DoransBlade.Checked = True Then
            DoransBladeCost = 440
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and one HP pot slot checked (35), 500 - 35 - 0
            ' - 440 = 25, so the blade is accepted.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DoransBladeCost = 0
                ' Setting Checked to False re-enters this handler, whose Else branch shows the
                ' remainder without the 440.
                DoransBlade.Checked = False
            Else
                DoransBladeID = "1055"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Unchecking clears the ID and frees the 440 before the totals are recomputed.
            DoransBladeID = "nil"
            DoransBladeCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString

        End If
    End Sub

    ''' <summary>
    ''' MPpot5 is the fifth 35-gold MP pot slot in the pot subtotal.
    ''' </summary>
    Private Sub MPpot5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPpot5.CheckStateChanged
        If MPpot5.Checked = True Then
            MPpot5Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with all five MP pot slots checked, they contribute 5 × 35 = 175, so
            ' GoldTotal 500 leaves 325 if nothing else is chosen.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot5Cost = 0
                ' The nested Else pass from this uncheck restores the pot subtotal to its value
                ' before the click.
                MPpot5.Checked = False
            Else
                MPpot5ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Only the fifth MP slot's ID is cleared, and the shared string stays on any other
            ' checked MP slot.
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
    ''' HPpot5 is the fifth 35-gold HP pot slot in the pot subtotal.
    ''' </summary>
    Private Sub HPpot5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPpot5.CheckStateChanged
        If HPpot5.Checked = True Then
            HPpot5Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with Boots (325) and HP pot slots 1 to 3 (105) checked, adding this
            ' slot makes 465, so GoldTotal 500 leaves 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot5Cost = 0
                ' The uncheck causes a nested event that rebuilds the sums without this slot and
                ' writes the label.
                HPpot5.Checked = False
            Else
                HPpot5ID = "2003"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' This slot's ID resets to "nil", while other HP pot slots keep the shared ID string.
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
    ''' The control is named Clotharmor while its fields are ClothArmorCost and ClothArmorID. The
    ''' price is 300 gold, counted in the item subtotal.
    ''' </summary>
    Private Sub Clotharmor_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Clotharmor.CheckStateChanged
        If Clotharmor.Checked = True Then
            ClothArmorCost = 300
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and HunterMachete (300) checked, 500 - 600 =
            ' -100, so the armor is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ClothArmorCost = 0
                ' Unchecking re-enters the handler, and its Else branch writes the remainder
                ' without the 300.
                Clotharmor.Checked = False
            Else
                ClothArmorID = "1029"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID and price are reset before the subtotals are rebuilt.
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
    ''' DoransShield is priced at 440 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub DoransShield_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoransShield.CheckStateChanged
        If DoransShield.Checked = True Then
            DoransShieldCost = 440
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 475 and nothing else checked, 475 - 440 = 35,
            ' leaving room for exactly one 35-gold pot slot.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                DoransShieldCost = 0
                ' The nested Else pass from this uncheck rebuilds the totals without the 440 and
                ' updates the label.
                DoransShield.Checked = False
            Else
                DoransShieldID = "1054"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Both fields return to their unselected values before the sums are rebuilt.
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
    ''' PWard1 is one of two 100-gold ward slots in the ward subtotal.
    ''' </summary>
    Private Sub PWard1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PWard1.CheckStateChanged
        If PWard1.Checked = True Then
            PWard1Cost = 100
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and RelicShield (365) checked, 500 - 100 - 365
            ' = 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                PWard1Cost = 0
                ' Unchecking re-runs this handler's Else branch, which removes the 100 from the
                ' ward subtotal and refreshes the label.
                PWard1.Checked = False
            Else
                ' Both PWard slots use this same ID string.
                PWard1ID = "2043"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Clearing PWard1 leaves PWard2 untouched, since each slot has its own fields.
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
    ''' RelicShield is priced at 365 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub RelicShield_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RelicShield.CheckStateChanged
        If RelicShield.Checked = True Then
            RelicShieldCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and PWard1 (100) checked, 500 - 100 - 365 =
            ' 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RelicShieldCost = 0
                ' The uncheck's nested event writes the remainder without the 365.
                RelicShield.Checked = False
            Else
                RelicShieldID = "3302"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID and price are cleared first so that the recomputed totals exclude
            ' RelicShield.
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
    ''' MPpot3 is a 35-gold MP pot slot in the pot subtotal.
    ''' </summary>
    Private Sub MPpot3_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPpot3.CheckStateChanged
        If MPpot3.Checked = True Then
            MPpot3Cost = 35
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with SapphireCrystal (400) and MP pot slot 1 (35) checked, adding
            ' this slot totals 470, so GoldTotal 500 leaves 30.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot3Cost = 0
                ' The uncheck re-enters the handler, and the Else branch removes this slot's 35
                ' and writes the label.
                MPpot3.Checked = False
            Else
                MPpot3ID = "2004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' This MP slot's ID clears to "nil", while other MP slots keep theirs.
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
    ''' SapphireCrystal is priced at 400 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub SapphireCrystal_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SapphireCrystal.CheckStateChanged
        If SapphireCrystal.Checked = True Then
            SapphireCrystalCost = 400
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and MP pot slots 1 and 3 checked (70), 500 -
            ' 70 - 400 = 30.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SapphireCrystalCost = 0
                ' The uncheck's nested event handles the label for this rollback.
                SapphireCrystal.Checked = False
            Else
                SapphireCrystalID = "1027"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' Both fields return to "nil" and 0 so that the crystal drops out of the recomputed
            ' sums.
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
    ''' Boots are priced at 325 gold and count in the item subtotal.
    ''' </summary>
    Private Sub Boots_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Boots.CheckStateChanged
        If Boots.Checked = True Then
            BootsCost = 325
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and four HP pot slots checked (140), 500 - 140
            ' - 325 = 35.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BootsCost = 0
                ' Unchecking re-enters this handler, and its Else branch writes the remainder
                ' without the 325.
                Boots.Checked = False
            Else
                BootsID = "1001"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID and cost are cleared before the subtotals are recomputed.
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
    ''' ManaRegenStuff is priced at 180 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub ManaRegenStuff_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManaRegenStuff.CheckStateChanged
        If ManaRegenStuff.Checked = True Then
            ManaRegenStuffCost = 180
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and Rejubead (180) checked, 500 - 360 = 140.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ManaRegenStuffCost = 0
                ' The uncheck's nested event rebuilds the sums without the 180 and updates the
                ' label.
                ManaRegenStuff.Checked = False
            Else
                ManaRegenStuffID = "1004"
                goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
            End If
        Else
            ' The ID goes back to "nil" and the price to 0 before the totals are rebuilt.
            ManaRegenStuffID = "nil"
            ManaRegenStuffCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " + GoldRemainingNumb.ToString
        End If

    End Sub

    ''' <summary>
    ''' PWard2 is the second 100-gold ward slot. This handler builds the label with &amp; instead of
    ''' +, and since both operands are strings the text comes out the same either way.
    ''' </summary>
    Private Sub PWard2_CheckStateChanged(sender As Object, e As EventArgs) Handles PWard2.CheckStateChanged

        If PWard2.Checked = True Then
            PWard2Cost = 100
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and PWard1 plus three NWard slots checked
            ' (325), adding this slot makes 425, so 75 remains.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            If GoldRemainingNumb < 0 Then
                Form2.Show()
                PWard2Cost = 0
                ' Unchecking re-enters this handler, and the Else branch removes the 100 from the
                ' ward subtotal.
                PWard2.Checked = False
            Else
                PWard2ID = "2043"
                ' & always concatenates, whereas + concatenates here only because both sides are
                ' strings.
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            ' Clearing PWard2 leaves PWard1 and its shared ID string in place.
            PWard2ID = "nil"
            PWard2Cost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub

    ''' <summary>
    ''' Rejubead is priced at 180 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub Rejubead_CheckStateChanged(sender As Object, e As EventArgs) Handles Rejubead.CheckStateChanged

        If Rejubead.Checked = True Then
            RejubeadCost = 180
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and DoransRing (400) checked, 500 - 580 = -80,
            ' so Rejubead is refused.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RejubeadCost = 0
                ' The uncheck sets off a nested event whose Else branch writes the remainder
                ' without the 180.
                Rejubead.Checked = False
            Else
                RejubeadID = "1006"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            ' The ID and price reset together, and the recomputed totals then exclude Rejubead.
            RejubeadID = "nil"
            RejubeadCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub

    ''' <summary>
    ''' AncientCoin is priced at 365 gold and counts in the item subtotal.
    ''' </summary>
    Private Sub AncientCoin_CheckStateChanged(sender As Object, e As EventArgs) Handles AncientCoin.CheckStateChanged

        If AncientCoin.Checked = True Then
            AncientCoinCost = 365
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            ' Worked example: with GoldTotal at 500 and three HP pot slots checked (105), 500 -
            ' 105 - 365 = 30.
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost

            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AncientCoinCost = 0
                ' Unchecking re-runs this handler through the Else branch, which frees the 365 and
                ' writes the label.
                AncientCoin.Checked = False
            Else
                ' The ID is recorded only after the budget check passes.
                AncientCoinID = "3301"

                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            ' Both fields return to their unselected values before the subtotals are rebuilt, so
            ' the label shows the 365 freed.
            AncientCoinID = "nil"
            AncientCoinCost = 0
            TotalPotCost = HPpot1Cost + HPpot2Cost + HPpot3Cost + HPpot4Cost + HPpot5Cost + MPpot1Cost + MPpot2Cost + MPpot3Cost + MPpot4Cost + MPpot5Cost + MPelixirCost + HPelixirCost
            TotalWardCost = NWard1Cost + NWard2Cost + NWard3Cost + PWard1Cost + PWard2Cost
            TotalItemCost = DoransBladeCost + DoransShieldCost + DoransRingCost + HunterMacheteCost + RubyCrystalCost + SapphireCrystalCost + SpellsThiefCost + RelicShieldCost + AncientCoinCost + LongSwordCost + ClothArmorCost + MagicResistStuffCost + BootsCost + BrofistCost + AmptoneCost + DaggerCost + RejubeadCost + ManaRegenStuffCost + CrystalineFlaskCost
            GoldRemainingNumb = GoldTotal - TotalPotCost - TotalWardCost - TotalItemCost
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If

    End Sub
End Class
