' Computes a damage-per-second figure for a chosen weapon from text inputs on two calculator tabs,
' and keeps the matching weapon combo boxes and input boxes on every tab in step. Each calculate
' handler looks up the weapon's minimum and maximum base damage and a crit value, reads and
' truncates the numeric boxes, rejects non-numeric input with a message, clamps values into range
' and writes any clamped value back to its box. It then turns the modifier into a multiplier and
' reduces armor by the sundering percentage. These values pass, through form-level fields such as
' base, critdmg, vamp and DPS, to helper routines, and the result is read back from DPS. The sync
' handlers copy each edit to the sibling controls, so a clamp written back to one box also appears
' on the other tabs.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Sword has a min of 15 and a max of 22.
    'Axe has a min 6 and a max 28.

    Private Sub btnCalculate3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate3.Click
        'Imports the weapon selected by the drop down box then checks to insure it exists.
        weapon = cboWeapon2.SelectedItem
        ' weaperr is reset on every click and set only when the weapon is not recognised; the
        ' numeric check below requires it to be False, and the invalid-number message is skipped
        ' when it is True, so the user sees one message, not two.
        weaperr = False
        ' vamp is added into average below; clearing it here means that, with the vampiric box
        ' unchecked, nothing left over from an earlier click is added.
        vamp = 0
        'Sets the values of min and max depending on the weapon type
        If weapon = "Axe" Then
            ' base(0) holds the minimum and base(1) the maximum base damage; each is later passed
            ' separately through the same formula to give lowend and highend.
            base(0) = 6
            base(1) = 28
            ' critdmg starts as the maximum times the square root of two, e.g. Axe 28 × 1.4142 ≈
            ' 39.60, and is later scaled by the same formula as the base values.
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Sword" Then
            base(0) = 15
            base(1) = 22
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Hammer" Then
            base(0) = 19
            base(1) = 35
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Scythe" Then
            base(0) = 9
            base(1) = 41
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Daggers" Then
            base(0) = 7
            base(1) = 17
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Spear" Then
            base(0) = 14
            base(1) = 27
            critdmg = base(1) * Math.Sqrt(2)
        Else
            MessageBox.Show("Please select a weapon.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Any other selection, including no selection, lands here, and the combined check
            ' below then fails on weaperr, so nothing is calculated.
            weaperr = True
        End If

        ' interval is read raw here and only tested with IsNumeric below; the range check later
        ' compares the box text itself.
        interval = txtInterval.Text
        'Imports all the variables then Fixes non-integer numbers; other text is kept so the IsNumeric test below rejects it
        weapatt = If(IsNumeric(txtWeapatt3.Text), Fix(txtWeapatt3.Text), txtWeapatt3.Text)
        armor = If(IsNumeric(txtArmor3.Text), Fix(txtArmor3.Text), txtArmor3.Text)
        modifier = If(IsNumeric(txtModifiers3.Text), Fix(txtModifiers3.Text), txtModifiers3.Text)
        sundering = If(IsNumeric(txtSundering3.Text), Fix(txtSundering3.Text), txtSundering3.Text)
        ' sundering2 comes from the chance text box, which is separate from the trackbar value
        ' stored on the next line.
        sundering2 = If(IsNumeric(txtSunderingchance.Text), Fix(txtSunderingchance.Text), txtSunderingchance.Text)
        'sunderingchance is the var for the trkbar.
        sunderingchance = trkSunderingchance.Value

        ' The weapon and all six inputs must pass before anything is calculated; a single failure
        ' falls through to the Else branch.
        If weaperr = False And IsNumeric(weapatt) And IsNumeric(modifier) And IsNumeric(sundering) _
        And IsNumeric(armor) And IsNumeric(sundering2) And IsNumeric(interval) Then
            ' Computed only after the IsNumeric test, so non-numeric text never reaches it.
            'critrate grows by 0.0137 per weapatt from a base of 0.01.
            critrate = (0.0137 * weapatt) + 0.01

            'Sets the armor and weapatt to 0 if they happen to go below that.
            If armor < 0 Then
                armor = 0
                ' Writing the clamped value back fires txtArmor3_TextChanged, which copies it to
                ' the armor boxes on the other tabs.
                txtArmor3.Text = armor
            End If
            ' weapatt is held to 0 through 16, e.g. 20 becomes 16 and the box is updated to match.
            If weapatt < 0 Then
                weapatt = 0
                txtWeapatt3.Text = weapatt
            ElseIf weapatt > 16 Then
                weapatt = 16
                txtWeapatt3.Text = weapatt
            End If

            'Sets sundering + sundering chance to the max/min
            If sundering < 0 Then
                sundering = 0
                txtSundering3.Text = sundering
            ElseIf sundering > 100 Then
                sundering = 100
                txtSundering3.Text = sundering
            End If
            ' A chance of 0 or below also zeroes sunderingchance, the trackbar value read above;
            ' the clamp down to 100 leaves sunderingchance unchanged.
            If sundering2 <= 0 Then
                sundering2 = 0
                sunderingchance = 0
                txtSunderingchance.Text = sundering2
            ElseIf sundering2 > 100 Then
                sundering2 = 100
                txtSunderingchance.Text = sundering2
            End If
            'Sets interval to between 5 and 99999
            If txtInterval.Text < 5 Then
                ' The box text is compared as a number: below 5 becomes 5, above 99999 becomes
                ' 99999, and values in range keep interval exactly as it was read.
                interval = 5
                txtInterval.Text = interval
            ElseIf txtInterval.Text > 99999 Then
                interval = 99999
                txtInterval.Text = interval
            End If

            'makes modifers and armor usable
            modifier = modifier / 100 + 1
            ' With modifier already a multiplier (25 becomes 1.25), armorrating is armor minus the
            ' sundering share: armor 200 with sundering 30 gives 200 × 0.7 = 140, and sundering
            ' 100 gives 0.
            armorrating = armor * (1 - (sundering / 100))
            'Calculates formulas based on the % effect
            If weapatt <= 12 Then
                ' A weapatt of 0 through 12 uses Calculation1 and 13 through 16 uses Calculation2;
                ' both receive the same arguments, so the choice of formula is the only difference
                ' between the branches.
                lowend = Calculation1(base(0), weapatt, modifier, armorrating, armor)
                highend = Calculation1(base(1), weapatt, modifier, armorrating, armor)
                ' critdmg is replaced by its own scaled value, rounded to two decimal places.
                critdmg = Math.Round(Calculation1(critdmg, weapatt, modifier, armorrating, armor), 2)
            Else
                lowend = Calculation2(base(0), weapatt, modifier, armorrating, armor)
                highend = Calculation2(base(1), weapatt, modifier, armorrating, armor)
                critdmg = Math.Round(Calculation2(critdmg, weapatt, modifier, armorrating, armor), 2)
            End If
            'Vampirics are now almost calculated.
            If chkVamp2.Checked = True Then
                ' Runs only when the vampiric box is ticked, after lowend and highend exist and
                ' before the average line adds vamp to their midpoint (lowend 10, highend 20 and
                ' vamp 0 give 15).
                Vampiric(weapon)
            End If
            'Fixes rounding based on 2 decimal places
            average = Math.Round((lowend + highend) / 2 + vamp, 2)

            ' Reaching here means weaperr was False, so the weapon is one of the six names and
            ' exactly one branch runs. Scythe and Hammer use 1.75, Spear 1.5, and Axe, Sword and
            ' Daggers 1.33.
            If weapon = "Scythe" Then
                swingrate = 1.75
                DPSCalc(swingrate)
            ElseIf weapon = "Axe" Then
                swingrate = 1.33
                DPSCalc(swingrate)
            ElseIf weapon = "Sword" Then
                swingrate = 1.33
                DPSCalc(swingrate)
            ElseIf weapon = "Hammer" Then
                swingrate = 1.75
                DPSCalc(swingrate)
            ElseIf weapon = "Daggers" Then
                swingrate = 1.33
                DPSCalc(swingrate)
            ElseIf weapon = "Spear" Then
                swingrate = 1.5
                DPSCalc(swingrate)
            End If

            ' DPSCalc leaves its result in the form-level DPS, which is displayed here.
            txtDPS.Text = DPS

        Else
            ' When weaperr is True, the weapon message has already been shown.
            If weaperr = False Then
                MessageBox.Show("Please enter valid numbers", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads, validates and clamps the second set of boxes in the same way as btnCalculate3_Click,
    ''' then passes the swing rate and crit value to TRUDPSCalc instead of DPSCalc.
    ''' </summary>
    Private Sub btnCalculate4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate4.Click
        'Imports the weapon selected by the drop down box then checks to insure it exists.
        weapon = cboWeapon3.SelectedItem
        weaperr = False
        vamp = 0
        'Sets the values of min and max depending on the weapon type
        If weapon = "Axe" Then
            base(0) = 6
            base(1) = 28
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Sword" Then
            base(0) = 15
            base(1) = 22
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Hammer" Then
            base(0) = 19
            base(1) = 35
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Scythe" Then
            base(0) = 9
            base(1) = 41
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Daggers" Then
            base(0) = 7
            base(1) = 17
            critdmg = base(1) * Math.Sqrt(2)
        ElseIf weapon = "Spear" Then
            base(0) = 14
            base(1) = 27
            critdmg = base(1) * Math.Sqrt(2)
        Else
            MessageBox.Show("Please select a weapon.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            weaperr = True
        End If

        ' Taken from txtInterval2; the range check below compares this box's text.
        interval = txtInterval2.Text
        'Imports all the variables then Fixes non-integer numbers; other text is kept so the IsNumeric test below rejects it
        weapatt = If(IsNumeric(txtWeapatt4.Text), Fix(txtWeapatt4.Text), txtWeapatt4.Text)
        armor = If(IsNumeric(txtArmor4.Text), Fix(txtArmor4.Text), txtArmor4.Text)
        modifier = If(IsNumeric(txtModifiers4.Text), Fix(txtModifiers4.Text), txtModifiers4.Text)
        sundering = If(IsNumeric(txtSundering4.Text), Fix(txtSundering4.Text), txtSundering4.Text)
        sundering2 = If(IsNumeric(txtSunderingchance2.Text), Fix(txtSunderingchance2.Text), txtSunderingchance2.Text)
        'sunderingchance is the var for the trkbar.
        sunderingchance = trkSunderingchance2.Value

        If weaperr = False And IsNumeric(weapatt) And IsNumeric(modifier) And IsNumeric(sundering) _
        And IsNumeric(armor) And IsNumeric(sundering2) And IsNumeric(interval) Then
            ' Computed only after the IsNumeric test, so non-numeric text never reaches it.
            'critrate grows by 0.0137 per weapatt from a base of 0.01.
            critrate = (0.0137 * weapatt) + 0.01

            'Sets the armor and weapatt to 0 if they happen to go below that.
            If armor < 0 Then
                armor = 0
                ' The clamped armor is written back to this tab's box, as in the first handler.
                txtArmor4.Text = armor
            End If
            If weapatt < 0 Then
                weapatt = 0
                txtWeapatt4.Text = weapatt
            ElseIf weapatt > 16 Then
                weapatt = 16
                txtWeapatt4.Text = weapatt
            End If

            'Sets sundering + sundering chance to the max/min
            If sundering < 0 Then
                sundering = 0
                txtSundering4.Text = sundering
            ElseIf sundering > 100 Then
                sundering = 100
                txtSundering4.Text = sundering
            End If
            ' As in the first handler, a chance of 0 or below also zeroes the trackbar value read
            ' above.
            If sundering2 <= 0 Then
                sundering2 = 0
                sunderingchance = 0
                txtSunderingchance2.Text = sundering2
            ElseIf sundering2 > 100 Then
                sundering2 = 100
                txtSunderingchance2.Text = sundering2
            End If

            'Sets interval to between 5 and 99999
            If txtInterval2.Text < 5 Then
                interval = 5
                txtInterval2.Text = interval
            ElseIf txtInterval2.Text > 99999 Then
                interval = 99999
                txtInterval2.Text = interval
            End If

            'makes modifers and armor usable
            modifier = modifier / 100 + 1
            ' lowend and highend are not computed in this handler, and critdmg reaches TRUDPSCalc
            ' still as base(1) × √2, e.g. Spear 27 × 1.4142 ≈ 38.18.
            armorrating = armor * (1 - (sundering / 100))
            If chkVamp3.Checked = True Then
                ' Called before the swing-rate branch, so any vamp value is set before TRUDPSCalc
                ' runs.
                Vampiric(weapon)
            End If

            'Runs the algorithm and finds out the amount needed to swing twice then finds out how long it takes for the
            'DPS total for TRU.

            If weapon = "Scythe" Then
                swingrate = 1.75
                ' The swing rates per weapon match those in btnCalculate3_Click; only the routine
                ' called differs.
                TRUDPSCalc(swingrate, critdmg)
            ElseIf weapon = "Axe" Then
                swingrate = 1.33
                TRUDPSCalc(swingrate, critdmg)
            ElseIf weapon = "Sword" Then
                swingrate = 1.33
                TRUDPSCalc(swingrate, critdmg)
            ElseIf weapon = "Hammer" Then
                swingrate = 1.75
                TRUDPSCalc(swingrate, critdmg)
            ElseIf weapon = "Daggers" Then
                swingrate = 1.33
                TRUDPSCalc(swingrate, critdmg)
            ElseIf weapon = "Spear" Then
                swingrate = 1.5
                TRUDPSCalc(swingrate, critdmg)
            End If

            txtDPS2.Text = DPS
        Else
            If weaperr = False Then
                MessageBox.Show("Please enter valid numbers", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        ' Runs on both branches, so after rejected input txtDPS2 shows whatever DPS last held.
        txtDPS2.Text = DPS
    End Sub
    Private Sub cboWeapon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWeapon.SelectedIndexChanged
        ' Keeps all three weapon combo boxes on the same item. Each assignment raises the target's
        ' own SelectedIndexChanged, whose handler sets the others to the index they already hold,
        ' so the chain stops.
        cboWeapon2.SelectedIndex = cboWeapon.SelectedIndex
        cboWeapon3.SelectedIndex = cboWeapon.SelectedIndex
    End Sub

    Private Sub cboWeapon2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWeapon2.SelectedIndexChanged
        cboWeapon.SelectedIndex = cboWeapon2.SelectedIndex
        cboWeapon3.SelectedIndex = cboWeapon2.SelectedIndex
    End Sub

    Private Sub cboWeapon3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWeapon3.SelectedIndexChanged
        cboWeapon.SelectedIndex = cboWeapon3.SelectedIndex
        cboWeapon2.SelectedIndex = cboWeapon3.SelectedIndex
    End Sub

    Private Sub txtWeapatt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeapatt.TextChanged
        ' Each edit to a weapatt box is copied to the other three. The copies raise their own
        ' TextChanged handlers, which write back the same text, so the ripple ends once every box
        ' matches.
        txtWeapatt2.Text = txtWeapatt.Text
        txtWeapatt3.Text = txtWeapatt.Text
        txtWeapatt4.Text = txtWeapatt.Text
    End Sub

    Private Sub txtModifiers_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtModifiers.TextChanged
        ' Mirrors the modifiers box across the other tabs, in the same way as the weapatt handler.
        txtModifiers2.Text = txtModifiers.Text
        txtModifiers3.Text = txtModifiers.Text
        txtModifiers4.Text = txtModifiers.Text
    End Sub

    Private Sub txtSundering_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundering.TextChanged
        ' Mirrors the sundering box across the other tabs, in the same way as the weapatt handler.
        txtSundering2.Text = txtSundering.Text
        txtSundering3.Text = txtSundering.Text
        txtSundering4.Text = txtSundering.Text
    End Sub

    Private Sub txtArmor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArmor.TextChanged
        ' Mirrors the armor box across the other tabs, in the same way as the weapatt handler.
        txtArmor2.Text = txtArmor.Text
        txtArmor3.Text = txtArmor.Text
        txtArmor4.Text = txtArmor.Text
    End Sub

    Private Sub txtWeapatt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeapatt2.TextChanged
        ' Edits on the second tab are copied back to the first tab and to the two calculator tabs.
        txtWeapatt.Text = txtWeapatt2.Text
        txtWeapatt3.Text = txtWeapatt2.Text
        txtWeapatt4.Text = txtWeapatt2.Text
    End Sub

    Private Sub txtModifiers2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtModifiers2.TextChanged
        txtModifiers.Text = txtModifiers2.Text
        txtModifiers3.Text = txtModifiers2.Text
        txtModifiers4.Text = txtModifiers2.Text
    End Sub

    Private Sub txtSundering2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundering2.TextChanged
        txtSundering.Text = txtSundering2.Text
        txtSundering3.Text = txtSundering2.Text
        txtSundering4.Text = txtSundering2.Text
    End Sub

    Private Sub txtArmor2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArmor2.TextChanged
        txtArmor.Text = txtArmor2.Text
        txtArmor3.Text = txtArmor2.Text
        txtArmor4.Text = txtArmor2.Text
    End Sub

    Private Sub txtWeapatt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeapatt3.TextChanged
        ' Also fires when btnCalculate3_Click writes a clamped weapatt value back, which spreads
        ' the clamp to the other tabs.
        txtWeapatt.Text = txtWeapatt3.Text
        txtWeapatt2.Text = txtWeapatt3.Text
        txtWeapatt4.Text = txtWeapatt3.Text
    End Sub

    Private Sub txtModifiers3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtModifiers3.TextChanged
        txtModifiers.Text = txtModifiers3.Text
        txtModifiers2.Text = txtModifiers3.Text
        txtModifiers4.Text = txtModifiers3.Text
    End Sub

    Private Sub txtSundering3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundering3.TextChanged
        txtSundering.Text = txtSundering3.Text
        txtSundering2.Text = txtSundering3.Text
        txtSundering4.Text = txtSundering3.Text
    End Sub

    Private Sub txtArmor3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArmor3.TextChanged
        ' Also fires when btnCalculate3_Click writes a clamped armor value back, which spreads the
        ' clamp to the other tabs.
        txtArmor.Text = txtArmor3.Text
        txtArmor2.Text = txtArmor3.Text
        txtArmor4.Text = txtArmor3.Text
    End Sub

    Private Sub txtWeapatt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeapatt4.TextChanged
        ' Also fires when btnCalculate4_Click writes a clamped weapatt value back, which spreads
        ' the clamp to the other tabs.
        txtWeapatt.Text = txtWeapatt4.Text
        txtWeapatt2.Text = txtWeapatt4.Text
        txtWeapatt3.Text = txtWeapatt4.Text
    End Sub

    Private Sub txtModifiers4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtModifiers4.TextChanged
        ' Copies an edit made on the last tab to the other three modifiers boxes; the calculate
        ' handlers never write this box back.
        txtModifiers.Text = txtModifiers4.Text
        txtModifiers2.Text = txtModifiers4.Text
        txtModifiers3.Text = txtModifiers4.Text
    End Sub

End Class
