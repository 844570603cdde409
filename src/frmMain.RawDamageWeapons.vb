Option Explicit On



Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Dim weapon As Object
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        '--------------------------------------------------
        '---Taking Input From User And Error Correction---
        '--------------------------------------------------
        base(0) = If(IsNumeric(txtBasedmg.Text), Fix(txtBasedmg.Text), txtBasedmg.Text)
        ' Numeric text is truncated toward zero by Fix; other text is kept as a string so the
        ' IsNumeric test below rejects it.
        weapatt = If(IsNumeric(txtWeapatt.Text), Fix(txtWeapatt.Text), txtWeapatt.Text)
        armor = If(IsNumeric(txtArmor.Text), Fix(txtArmor.Text), txtArmor.Text)
        modifier = If(IsNumeric(txtModifiers.Text), Fix(txtModifiers.Text), txtModifiers.Text)
        sundering = If(IsNumeric(txtSundering.Text), Fix(txtSundering.Text), txtSundering.Text)
        ' And does not short-circuit, so every field is tested. If any field is non-numeric,
        ' nothing is clamped or calculated.
        If IsNumeric(base(0)) And IsNumeric(weapatt) And IsNumeric(modifier) And IsNumeric(sundering) And IsNumeric(armor) Then
            '' If All Of The Text Boxes Have Numbers In Them
            If armor < 0 Then
                armor = 0
                ' The clamped value is written back so the box shows the value actually used.
                txtArmor.Text = armor
            End If
            ' Attack level is kept within 0 to 16; values up to 12 use Calculation1 and higher
            ' ones use Calculation2.
            If weapatt < 0 Then
                weapatt = 0
                txtWeapatt.Text = weapatt
            ElseIf weapatt > 16 Then
                weapatt = 16
                txtWeapatt.Text = weapatt
            End If
            If base(0) < 0 Then
                base(0) = 0
                txtBasedmg.Text = base(0)
            End If
            ' Sundering is a percentage from 0 to 100. For example, armour 50 with sundering 40
            ' gives an armour rating of 30.
            If sundering < 0 Then
                sundering = 0
                txtSundering.Text = sundering
            ElseIf sundering > 100 Then
                sundering = 100
                txtSundering.Text = sundering
            End If

            ''' Changes The Modifer From Percentage To A Decimal (Eg From 290 To 3.9) 
            modifier = (modifier / 100) + 1

            '' Calculates Actual Armor Rating
            armorrating = armor * (1 - (sundering / 100))
            '' Calculates Damage
            If weapatt <= 12 Then
                ' The shown result is read from actualdamage below; this call's return value is
                ' not used here.
                Calculation1(base(0), weapatt, modifier, armorrating, armor)
            Else
                Calculation2(base(0), weapatt, modifier, armorrating, armor)
            End If
            '' Assign Actual Damage To The Relevant Text Box
            txtActualdmg.Text = Math.Round(actualdamage, 2)
        Else
            '' If All Of The Text Boxes Do Not Have Numbers In Them
            MessageBox.Show("Please enter valid numbers", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    Private Sub btnCalculate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate2.Click
        '' Force Critical

        weapon = cboWeapon.SelectedItem
        weaperr = False
        ' vamp is reset on every click because it is always added below, so a bonus from an
        ' earlier click would carry over when chkVamp is unchecked.
        vamp = 0
        ' An unselected combo box or an unknown item falls through to the Else branch.
        If weapon = "Axe" Then
            base(0) = 6
            base(1) = 28
        ElseIf weapon = "Sword" Then
            base(0) = 15
            base(1) = 22
        ElseIf weapon = "Hammer" Then
            base(0) = 19
            base(1) = 35
        ElseIf weapon = "Scythe" Then
            base(0) = 9
            base(1) = 41
        ElseIf weapon = "Daggers" Then
            base(0) = 7
            base(1) = 17
        ElseIf weapon = "Spear" Then
            base(0) = 14
            base(1) = 27
        Else
            MessageBox.Show("Please select a weapon.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' weaperr stops the second "valid numbers" message from also appearing.
            weaperr = True
        End If

        '' Taking Input From User And Error Correction
        weapatt = If(IsNumeric(txtWeapatt2.Text), Fix(txtWeapatt2.Text), txtWeapatt2.Text)
        armor = If(IsNumeric(txtArmor2.Text), Fix(txtArmor2.Text), txtArmor2.Text)
        modifier = If(IsNumeric(txtModifiers2.Text), Fix(txtModifiers2.Text), txtModifiers2.Text)
        sundering = If(IsNumeric(txtSundering2.Text), Fix(txtSundering2.Text), txtSundering2.Text)
        If chkForcecrit.Checked = True Then
            ' The forced critical scales the high base for both ends, so the range collapses to
            ' one value. For example, Axe 28 * Sqrt(2) gives about 39.6 for both low and high.
            base(0) = base(1) * Math.Sqrt(2)
            base(1) = base(1) * Math.Sqrt(2)
        End If

        If (Not weaperr) And IsNumeric(weapatt) And IsNumeric(modifier) And IsNumeric(sundering) And IsNumeric(armor) Then
            '' If All Of The Text Boxes Have Numbers In Them
            If armor < 0 Then
                armor = 0
                txtArmor2.Text = armor
            End If
            If weapatt < 0 Then
                weapatt = 0
                txtWeapatt2.Text = weapatt
            ElseIf weapatt > 16 Then
                weapatt = 16
                txtWeapatt2.Text = weapatt
            End If
            If sundering < 0 Then
                sundering = 0
                txtSundering2.Text = sundering
            ElseIf sundering > 100 Then
                sundering = 100
                txtSundering2.Text = sundering
            End If

            '' Changes The Modifer From Percentage To A Decimal (Eg From 290 To 3.9) 
            modifier = (modifier / 100) + 1

            '' Calculates Actual Armor Rating
            armorrating = armor * (1 - (sundering / 100))

            '' Calculates Low End Damage
            If weapatt <= 12 Then
                lowend = Calculation1(base(0), weapatt, modifier, armorrating, armor)
                '' Calculates High End Damage
                highend = Calculation1(base(1), weapatt, modifier, armorrating, armor)
            Else
                lowend = Calculation2(base(0), weapatt, modifier, armorrating, armor)
                '' Calculates High End Damage
                highend = Calculation2(base(1), weapatt, modifier, armorrating, armor)
            End If

            If chkVamp.Checked = True Then
                Vampiric(weapon)
            End If

            '' Assign Actual Damage To The Relevant Text Box
            txtDamagerange.Text = Math.Round(lowend + vamp, 2) & " - " & Math.Round(highend + vamp, 2)
            ' The average is the midpoint of the unrounded ends plus the same vamp bonus added to
            ' each end.
            txtAverage.Text = Math.Round((((lowend + highend) / 2) + vamp), 2)
        Else
            '' If All Of The Text Boxes Do Not Have Numbers In Them
            If Not weaperr Then
                MessageBox.Show("Please enter valid numbers", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub
End Class
