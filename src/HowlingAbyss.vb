' Keeps a running gold budget for a list of purchasable entries, each tied to one checkbox on the
' HowlingAbyss form. When a box is checked, its handler writes a fixed price into that entry's
' cost field, calls TotalCostCalc and then reads GoldRemainingNumb. A negative remainder shows
' Form2, zeroes the cost and unchecks the box; otherwise the entry's ID string is stored and the
' remainder is printed into goldremaining. When a box is unchecked, the cost becomes 0, the ID
' becomes "nil", and the recomputed remainder is shown. The cost and ID fields are class-level
' state outside these handlers, and after a refusal the label is refreshed only because the
' uncheck re-enters the same handler through its else branch.
Partial Public Class HowlingAbyss

    ''' <summary>
    ''' Handles requires SheenBox to be a WithEvents field of this class, so renaming or removing
    ''' the control breaks this binding when compiling. The handler fires on every change of
    ''' Checked, including the change it makes itself on a refusal. A refused check therefore runs
    ''' the method twice: once for the check, and once, nested, for the uncheck.
    ''' </summary>
    Private Sub SheenBox_CheckedChanged(sender As Object, e As EventArgs) Handles SheenBox.CheckedChanged
        If SheenBox.Checked Then
            SheenCost = 1200 ' checks if checkbox is checked -> assigns a cost
            ' SheenCost must already hold 1200 when this call runs, because the next line reads
            ' GoldRemainingNumb as TotalCostCalc leaves it. Setting the cost after the call would
            ' test the budget without this entry in it.
            TotalCostCalc() ' recalculates remainging gold
            ' The test is strictly below zero, so a purchase that leaves exactly 0 gold is
            ' accepted. For example, a recalculated remainder of -200 refuses the 1200, while a
            ' remainder of 0 keeps the box checked.
            If GoldRemainingNumb < 0 Then ' checks for insufficient gold left
                ' Show opens the window without waiting for it to close, so the cost reset and the
                ' uncheck below run straight away while the warning is still on screen.
                Form2.Show() 'shows warning
                SheenCost = 0 ' sets cost to 0 so that it doesn't affect the further calculations
                ' Assigning False raises CheckedChanged again. The nested call runs the else
                ' branch below, which sets SheenID to "nil", calls TotalCostCalc with the cost now
                ' 0 and rewrites goldremaining. That is why this branch never updates the label
                ' itself.
                SheenBox.Checked = False ' and uh unchecks the box
            Else
                ' The ID is stored only on this accepted path, so after a refused check SheenID
                ' holds the "nil" written by the nested else branch rather than "3057".
                SheenID = "3057"
                ' This line is reached only after the test has passed, so the number shown here is
                ' never negative. The & concatenation turns a remainder of 350 into "Gold
                ' remaining: 350".
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString() ' simply shows the remaining amount of gold at the end of the method 
            End If

        Else
            SheenCost = 0 ' if its unchecked -> sets cost to 0 to not mess with the calculations
            ' "nil" is an ordinary string, not Nothing. It is the value each ID field in this file
            ' receives whenever its box ends up unchecked, whether the user cleared it or the code
            ' refused it.
            SheenID = "nil"
            ' This path has no budget test and never shows Form2. It recomputes with the cost
            ' already at 0; swapping the cost reset and this call would display a remainder that
            ' still counts the 1200.
            TotalCostCalc()
            ' Shown unconditionally, so whatever TotalCostCalc leaves is displayed. This includes
            ' the value produced during the nested uncheck that follows a refusal.
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Same check, refuse or record sequence as the SheenBox handler, with 1325 as the price and
    ''' "3044" as the ID stored on success.
    ''' </summary>
    Private Sub PhageBox_CheckedChanged(sender As Object, e As EventArgs) Handles PhageBox.CheckedChanged
        If PhageBox.Checked Then
            PhageCost = 1325
            TotalCostCalc()
            ' If the recalculation leaves, say, -325, the check is refused. The 1325 then leaves
            ' the total through the zeroing below together with the nested uncheck.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                PhageCost = 0
                ' This uncheck re-enters PhageBox_CheckedChanged, whose else branch resets PhageID
                ' and rewrites the label, so the cost, ID and display all end in the unchecked
                ' state.
                PhageBox.Checked = False
            Else
                PhageID = "3044"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If

        Else
            PhageCost = 0
            PhageID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1160 and ID "3191". The blank lines inside this method have no effect; the logic
    ''' matches the SheenBox handler step for step.
    ''' </summary>
    Private Sub SeekBox_CheckedChanged(sender As Object, e As EventArgs) Handles SeekBox.CheckedChanged
        If SeekBox.Checked Then
            SeekCost = 1160


            TotalCostCalc()
            ' GoldRemainingNumb is read only after TotalCostCalc returns, so the test sees the
            ' total with the 1160 included. A remainder of exactly 0 is still accepted.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SeekCost = 0

                ' The nested else branch triggered here also writes SeekCost = 0, so a refused
                ' check zeroes the cost twice. Both writes agree, so the order between them does
                ' not change the result.
                SeekBox.Checked = False
            Else
                SeekID = "3191"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If


        Else
            ' This branch runs for a user's uncheck and for the code's uncheck after a refusal
            ' alike. It does not inspect sender, because both cases need the same reset.
            SeekCost = 0

            SeekID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Uses 1200, the same price as SheenBox and MercuryBox. Each price exists only as the literal
    ''' in its own handler, so changing one entry's price means editing that single assignment in
    ''' this file.
    ''' </summary>
    Private Sub RevolverBox_CheckedChanged(sender As Object, e As EventArgs) Handles RevolverBox.CheckedChanged
        If RevolverBox.Checked Then
            RevolverCost = 1200

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RevolverCost = 0

                ' Re-entry through the else branch is what restores the label after a refusal,
                ' since this branch shows Form2 but never writes goldremaining.
                RevolverBox.Checked = False
            Else

                RevolverID = "3145"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            ' Zeroing before the recalculation is what removes 1200 from the total. With the two
            ' lines swapped, the label would show a remainder that still counts this entry until
            ' the next recalculation.
            RevolverCost = 0

            RevolverID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 800, shared with MobilityBox and AvariceBox. ID "1053" is recorded only if the
    ''' remainder stays at or above zero.
    ''' </summary>
    Private Sub LifestealBox_CheckedChanged(sender As Object, e As EventArgs) Handles LifestealBox.CheckedChanged
        If LifestealBox.Checked Then
            LifestealCost = 800

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                LifestealCost = 0

                ' Unchecking here fires this handler again, which sets LifestealID to "nil" and
                ' redisplays the remainder recomputed without the 800.
                LifestealBox.Checked = False
            Else

                LifestealID = "1053"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If

        Else
            LifestealCost = 0

            LifestealID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1337 and ID "3134", in the same order as the other handlers: cost, recalculation,
    ''' test, then either the ID and label or the rollback.
    ''' </summary>
    Private Sub BrutalizerBox_CheckedChanged(sender As Object, e As EventArgs) Handles BrutalizerBox.CheckedChanged
        If BrutalizerBox.Checked Then
            BrutalizerCost = 1337

            TotalCostCalc()
            ' If adding 1337 takes the remainder below zero, only this entry is rolled back. A
            ' remainder of 0 or more leaves BrutalizerBox checked.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BrutalizerCost = 0

                BrutalizerBox.Checked = False
            Else

                BrutalizerID = "3134"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            BrutalizerCost = 0

            BrutalizerID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1350, the same as HexdrinkerBox. On success, LanternID gets "3159".
    ''' </summary>
    Private Sub LanternBox_CheckedChanged(sender As Object, e As EventArgs) Handles LanternBox.CheckedChanged
        If LanternBox.Checked Then
            LanternCost = 1350

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                LanternCost = 0

                ' The nested handler call started by this assignment is what recalculates and
                ' redisplays the total once LanternCost is back to 0.
                LanternBox.Checked = False
            Else

                LanternID = "3159"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            LanternCost = 0

            LanternID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1350 and ID "3155". The same rollback and re-entry as LanternBox apply.
    ''' </summary>
    Private Sub HexdrinkerBox_CheckedChanged(sender As Object, e As EventArgs) Handles HexdrinkerBox.CheckedChanged
        If HexdrinkerBox.Checked Then
            HexdrinkerCost = 1350

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HexdrinkerCost = 0

                HexdrinkerBox.Checked = False
            Else

                HexdrinkerID = "3155"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HexdrinkerCost = 0

            HexdrinkerID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1250 and ID "3101", following the same sequence.
    ''' </summary>
    Private Sub StingerBox_CheckedChanged(sender As Object, e As EventArgs) Handles StingerBox.CheckedChanged
        If StingerBox.Checked Then
            StingerCost = 1250

            TotalCostCalc()
            ' A refusal resets only StingerCost. The cost fields of other boxes already checked
            ' are left untouched, so their purchases stand.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                StingerCost = 0

                StingerBox.Checked = False
            Else

                StingerID = "3101"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            StingerCost = 0

            StingerID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 880. ChaliceID becomes "3028" only when the remainder after recalculation is not
    ''' negative.
    ''' </summary>
    Private Sub ChaliceBox_CheckedChanged(sender As Object, e As EventArgs) Handles ChaliceBox.CheckedChanged
        If ChaliceBox.Checked Then
            ChaliceCost = 880

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ChaliceCost = 0

                ChaliceBox.Checked = False
            Else

                ChaliceID = "3028"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            ChaliceCost = 0

            ChaliceID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1000, shared by SwiftnessBox, NinjaBox, IonianBox and HornBox. ID "3082" is stored on
    ''' success.
    ''' </summary>
    Private Sub ArmorBox_CheckedChanged(sender As Object, e As EventArgs) Handles ArmorBox.CheckedChanged
        If ArmorBox.Checked Then
            ArmorCost = 1000

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ArmorCost = 0

                ArmorBox.Checked = False
            Else

                ArmorID = "3082"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            ArmorCost = 0

            ArmorID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 750. On a refusal, IdolCost is zeroed before the uncheck, and the nested else branch
    ''' zeroes it again before recalculating.
    ''' </summary>
    Private Sub IdolBox_CheckedChanged(sender As Object, e As EventArgs) Handles IdolBox.CheckedChanged
        If IdolBox.Checked Then
            IdolCost = 750

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                IdolCost = 0

                IdolBox.Checked = False
            Else

                IdolID = "3114"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            IdolCost = 0

            IdolID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 700 and ID "1080", in the same sequence as the handlers above.
    ''' </summary>
    Private Sub JungleBox_CheckedChanged(sender As Object, e As EventArgs) Handles JungleBox.CheckedChanged
        If JungleBox.Checked Then
            JungleCost = 700

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                JungleCost = 0

                JungleBox.Checked = False
            Else

                JungleID = "1080"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            JungleCost = 0

            JungleID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 900. The accepted branch writes the ID before the label, and neither step is reached
    ''' on a refusal.
    ''' </summary>
    Private Sub BerserkerBox_CheckedChanged(sender As Object, e As EventArgs) Handles BerserkerBox.CheckedChanged
        If BerserkerBox.Checked Then
            BerserkerCost = 900

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BerserkerCost = 0

                BerserkerBox.Checked = False
            Else

                BerserkerID = "3006"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            BerserkerCost = 0

            BerserkerID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1000 and ID "3009".
    ''' </summary>
    Private Sub SwiftnessBox_CheckedChanged(sender As Object, e As EventArgs) Handles SwiftnessBox.CheckedChanged
        If SwiftnessBox.Checked Then
            SwiftnessCost = 1000

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SwiftnessCost = 0

                SwiftnessBox.Checked = False
            Else

                SwiftnessID = "3009"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            SwiftnessCost = 0

            SwiftnessID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1100, the same as ZealBox, with ID "3020" on success.
    ''' </summary>
    Private Sub SorcererBox_CheckedChanged(sender As Object, e As EventArgs) Handles SorcererBox.CheckedChanged
        If SorcererBox.Checked Then
            SorcererCost = 1100

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SorcererCost = 0

                SorcererBox.Checked = False
            Else

                SorcererID = "3020"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            SorcererCost = 0

            SorcererID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1000 and ID "3047".
    ''' </summary>
    Private Sub NinjaBox_CheckedChanged(sender As Object, e As EventArgs) Handles NinjaBox.CheckedChanged
        If NinjaBox.Checked Then
            NinjaCost = 1000

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                NinjaCost = 0

                NinjaBox.Checked = False
            Else

                NinjaID = "3047"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            NinjaCost = 0

            NinjaID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1200 and ID "3111". As with each handler in this file, a refused check leaves
    ''' MercuryID at "nil" through the nested else branch.
    ''' </summary>
    Private Sub MercuryBox_CheckedChanged(sender As Object, e As EventArgs) Handles MercuryBox.CheckedChanged
        If MercuryBox.Checked Then
            MercuryCost = 1200

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MercuryCost = 0

                MercuryBox.Checked = False
            Else

                MercuryID = "3111"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            MercuryCost = 0

            MercuryID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 800 and ID "3117".
    ''' </summary>
    Private Sub MobilityBox_CheckedChanged(sender As Object, e As EventArgs) Handles MobilityBox.CheckedChanged
        If MobilityBox.Checked Then
            MobilityCost = 800

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MobilityCost = 0

                MobilityBox.Checked = False
            Else

                MobilityID = "3117"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            MobilityCost = 0

            MobilityID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1000 and ID "3158".
    ''' </summary>
    Private Sub IonianBox_CheckedChanged(sender As Object, e As EventArgs) Handles IonianBox.CheckedChanged
        If IonianBox.Checked Then
            IonianCost = 1000

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                IonianCost = 0

                IonianBox.Checked = False
            Else

                IonianID = "3158"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            IonianCost = 0

            IonianID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 325 and ID "1001".
    ''' </summary>
    Private Sub BootsBox_CheckedChanged(sender As Object, e As EventArgs) Handles BootsBox.CheckedChanged
        If BootsBox.Checked Then
            BootsCost = 325

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BootsCost = 0

                BootsBox.Checked = False
            Else

                BootsID = "1001"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            BootsCost = 0

            BootsID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 440, identical to BladeBox, with ID "1054". ShieldBox and BladeBox keep separate cost
    ''' fields, so checking both puts 440 + 440 = 880 into the cost fields.
    ''' </summary>
    Private Sub ShieldBox_CheckedChanged(sender As Object, e As EventArgs) Handles ShieldBox.CheckedChanged
        If ShieldBox.Checked Then
            ShieldCost = 440

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ShieldCost = 0

                ShieldBox.Checked = False
            Else

                ShieldID = "1054"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            ShieldCost = 0

            ShieldID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 440 and ID "1055", matching ShieldBox apart from the fields written.
    ''' </summary>
    Private Sub BladeBox_CheckedChanged(sender As Object, e As EventArgs) Handles BladeBox.CheckedChanged
        If BladeBox.Checked Then
            BladeCost = 440

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                BladeCost = 0

                BladeBox.Checked = False
            Else

                BladeID = "1055"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            BladeCost = 0

            BladeID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 400 and ID "1056".
    ''' </summary>
    Private Sub RingBox_CheckedChanged(sender As Object, e As EventArgs) Handles RingBox.CheckedChanged
        If RingBox.Checked Then
            RingCost = 400

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RingCost = 0

                RingBox.Checked = False
            Else

                RingID = "1056"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            RingCost = 0

            RingID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 360 and ID "1036".
    ''' </summary>
    Private Sub SwordBox_CheckedChanged(sender As Object, e As EventArgs) Handles SwordBox.CheckedChanged
        If SwordBox.Checked Then
            SwordCost = 360

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SwordCost = 0

                SwordBox.Checked = False
            Else

                SwordID = "1036"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            SwordCost = 0

            SwordID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 432 and ID "1052".
    ''' </summary>
    Private Sub AmpBox_CheckedChanged(sender As Object, e As EventArgs) Handles AmpBox.CheckedChanged
        If AmpBox.Checked Then
            AmpCost = 432

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AmpCost = 0

                AmpBox.Checked = False
            Else

                AmpID = "1052"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            AmpCost = 0

            AmpID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 350 and ID "2037".
    ''' </summary>
    Private Sub HPelixirBox_CheckedChanged(sender As Object, e As EventArgs) Handles HPelixirBox.CheckedChanged
        If HPelixirBox.Checked Then
            HPelixirCost = 350

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPelixirCost = 0

                HPelixirBox.Checked = False
            Else

                HPelixirID = "2037"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HPelixirCost = 0

            HPelixirID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 35 and ID "2039".
    ''' </summary>
    Private Sub MPelixirBox_CheckedChanged(sender As Object, e As EventArgs) Handles MPelixirBox.CheckedChanged
        If MPelixirBox.Checked Then
            MPelixirCost = 35

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPelixirCost = 0

                MPelixirBox.Checked = False
            Else

                MPelixirID = "2039"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            MPelixirCost = 0

            MPelixirID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 250 and ID "2047".
    ''' </summary>
    Private Sub OracleBox_CheckedChanged(sender As Object, e As EventArgs) Handles OracleBox.CheckedChanged
        If OracleBox.Checked Then
            OracleCost = 250

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                OracleCost = 0

                OracleBox.Checked = False
            Else

                OracleID = "2047"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            OracleCost = 0

            OracleID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' First of five HP boxes that all store ID "2003" at price 35. Each box has its own cost and
    ''' ID field, so checking all five puts 5 × 35 = 175 into the cost fields and records "2003"
    ''' five times.
    ''' </summary>
    Private Sub HPpot1Box_CheckedChanged(sender As Object, e As EventArgs) Handles HPpot1Box.CheckedChanged
        If HPpot1Box.Checked Then
            HPpot1Cost = 35

            TotalCostCalc()
            ' Each of the five boxes is tested on its own when checked. A refusal unchecks only
            ' the box just clicked and leaves the others checked.
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot1Cost = 0

                HPpot1Box.Checked = False
            Else

                HPpot1ID = "2003"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HPpot1Cost = 0

            HPpot1ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Second HP box, identical to HPpot1Box except that it writes HPpot2Cost and HPpot2ID.
    ''' </summary>
    Private Sub HPpot2Box_CheckedChanged(sender As Object, e As EventArgs) Handles HPpot2Box.CheckedChanged
        If HPpot2Box.Checked Then
            HPpot2Cost = 35

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot2Cost = 0

                HPpot2Box.Checked = False
            Else

                HPpot2ID = "2003"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HPpot2Cost = 0

            HPpot2ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Third HP box, writing HPpot3Cost and HPpot3ID with the same price and ID as the others.
    ''' </summary>
    Private Sub HPpot3Box_CheckedChanged(sender As Object, e As EventArgs) Handles HPpot3Box.CheckedChanged
        If HPpot3Box.Checked Then
            HPpot3Cost = 35

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot3Cost = 0

                HPpot3Box.Checked = False
            Else

                HPpot3ID = "2003"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HPpot3Cost = 0

            HPpot3ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Fourth HP box, writing HPpot4Cost and HPpot4ID.
    ''' </summary>
    Private Sub HPpot4Box_CheckedChanged(sender As Object, e As EventArgs) Handles HPpot4Box.CheckedChanged
        If HPpot4Box.Checked Then
            HPpot4Cost = 35

            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot4Cost = 0

                HPpot4Box.Checked = False
            Else

                HPpot4ID = "2003"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HPpot4Cost = 0

            HPpot4ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 720 and ID "3070". The body is the same sequence, written without blank lines.
    ''' </summary>
    Private Sub TearBox_CheckedChanged(sender As Object, e As EventArgs) Handles TearBox.CheckedChanged
        If TearBox.Checked Then
            TearCost = 720
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                TearCost = 0
                TearBox.Checked = False
            Else
                TearID = "3070"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            TearCost = 0
            TearID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' The control is named CodexB, without the Box suffix, but it writes CodexCost and CodexID.
    ''' Price 820, ID "3108".
    ''' </summary>
    Private Sub CodexB_CheckedChanged(sender As Object, e As EventArgs) Handles CodexB.CheckedChanged
        If CodexB.Checked Then
            CodexCost = 820
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                CodexCost = 0
                CodexB.Checked = False
            Else
                CodexID = "3108"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            CodexCost = 0
            CodexID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 800 and ID "3093".
    ''' </summary>
    Private Sub AvariceBox_CheckedChanged(sender As Object, e As EventArgs) Handles AvariceBox.CheckedChanged
        If AvariceBox.Checked Then
            AvariceCost = 800
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AvariceCost = 0
                AvariceBox.Checked = False
            Else
                AvariceID = "3093"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            AvariceCost = 0
            AvariceID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 850 and ID "3067".
    ''' </summary>
    Private Sub KindlegemBox_CheckedChanged(sender As Object, e As EventArgs) Handles KindlegemBox.CheckedChanged
        If KindlegemBox.Checked Then
            KindlegemCost = 850
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                KindlegemCost = 0
                KindlegemBox.Checked = False
            Else
                KindlegemID = "3067"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            KindlegemCost = 0
            KindlegemID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 865, the same as AncientUpBox and RelicUpBox, with ID "3098".
    ''' </summary>
    Private Sub SilverfangBox_CheckedChanged(sender As Object, e As EventArgs) Handles SilverfangBox.CheckedChanged
        If SilverfangBox.Checked Then
            SilverfangCost = 865
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                SilverfangCost = 0
                SilverfangBox.Checked = False
            Else
                SilverfangID = "3098"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            SilverfangCost = 0
            SilverfangID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' The control is AncientUpBox, but the fields it writes are AncientCost and AncientID, so a
    ''' search for the control name will not find the state it changes. Price 865, ID "3096".
    ''' </summary>
    Private Sub AncientUpBox_CheckedChanged(sender As Object, e As EventArgs) Handles AncientUpBox.CheckedChanged
        If AncientUpBox.Checked Then
            AncientCost = 865
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                AncientCost = 0
                AncientUpBox.Checked = False
            Else
                AncientID = "3096"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            AncientCost = 0
            AncientID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Same naming split as AncientUpBox: RelicUpBox writes RelicCost and RelicID. Price 865, ID
    ''' "3097".
    ''' </summary>
    Private Sub RelicUpBox_CheckedChanged(sender As Object, e As EventArgs) Handles RelicUpBox.CheckedChanged
        If RelicUpBox.Checked Then
            RelicCost = 865
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                RelicCost = 0
                RelicUpBox.Checked = False
            Else
                RelicID = "3097"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            RelicCost = 0
            RelicID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1000 and ID "2051".
    ''' </summary>
    Private Sub HornBox_CheckedChanged(sender As Object, e As EventArgs) Handles HornBox.CheckedChanged
        If HornBox.Checked Then
            HornCost = 1000
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HornCost = 0
                HornBox.Checked = False
            Else
                HornID = "2051"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            HornCost = 0
            HornID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Price 1100 and ID "3086".
    ''' </summary>
    Private Sub ZealBox_CheckedChanged(sender As Object, e As EventArgs) Handles ZealBox.CheckedChanged
        If ZealBox.Checked Then
            ZealCost = 1100
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                ZealCost = 0
                ZealBox.Checked = False
            Else
                ZealID = "3086"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
            End If
        Else
            ZealCost = 0
            ZealID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Fifth HP box, price 35 and ID "2003". Comparing Checked = True tests the same Boolean as the
    ''' bare Checked used above, and ToString without parentheses is the same call.
    ''' </summary>
    Private Sub HPpot5Box_CheckedChanged(sender As Object, e As EventArgs) Handles HPpot5Box.CheckedChanged
        If HPpot5Box.Checked = True Then
            HPpot5Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                HPpot5Cost = 0
                HPpot5Box.Checked = False
            Else
                HPpot5ID = "2003"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            HPpot5Cost = 0
            HPpot5ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' First of five MP boxes that all store ID "2004" at price 35, each with its own cost and ID
    ''' field. Checking all five puts 5 × 35 = 175 into the cost fields.
    ''' </summary>
    Private Sub MPpot1Box_CheckedChanged(sender As Object, e As EventArgs) Handles MPpot1Box.CheckedChanged
        If MPpot1Box.Checked = True Then
            MPpot1Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot1Cost = 0
                MPpot1Box.Checked = False
            Else
                MPpot1ID = "2004"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            MPpot1Cost = 0
            MPpot1ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Second MP box, writing MPpot2Cost and MPpot2ID.
    ''' </summary>
    Private Sub MPpot2Box_CheckedChanged(sender As Object, e As EventArgs) Handles MPpot2Box.CheckedChanged
        If MPpot2Box.Checked = True Then
            MPpot2Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot2Cost = 0
                MPpot2Box.Checked = False
            Else
                MPpot2ID = "2004"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            MPpot2Cost = 0
            MPpot2ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Third MP box, writing MPpot3Cost and MPpot3ID.
    ''' </summary>
    Private Sub MPpot3Box_CheckedChanged(sender As Object, e As EventArgs) Handles MPpot3Box.CheckedChanged
        If MPpot3Box.Checked = True Then
            MPpot3Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot3Cost = 0
                MPpot3Box.Checked = False
            Else
                MPpot3ID = "2004"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            MPpot3Cost = 0
            MPpot3ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Fourth MP box, writing MPpot4Cost and MPpot4ID.
    ''' </summary>
    Private Sub MPpot4Box_CheckedChanged(sender As Object, e As EventArgs) Handles MPpot4Box.CheckedChanged
        If MPpot4Box.Checked = True Then
            MPpot4Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot4Cost = 0
                MPpot4Box.Checked = False
            Else
                MPpot4ID = "2004"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            MPpot4Cost = 0
            MPpot4ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub
    ''' <summary>
    ''' Last MP box. Like each handler here, its refusal path relies on the uncheck re-entering this
    ''' method to reset MPpot5ID and refresh the label.
    ''' </summary>
    Private Sub MPpot5Box_CheckedChanged(sender As Object, e As EventArgs) Handles MPpot5Box.CheckedChanged
        If MPpot5Box.Checked = True Then
            MPpot5Cost = 35
            TotalCostCalc()
            If GoldRemainingNumb < 0 Then
                Form2.Show()
                MPpot5Cost = 0
                MPpot5Box.Checked = False
            Else
                MPpot5ID = "2004"
                goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
            End If
        Else
            MPpot5Cost = 0
            MPpot5ID = "nil"
            TotalCostCalc()
            goldremaining.Text = "Gold remaining: " & GoldRemainingNumb.ToString
        End If
    End Sub

End Class
