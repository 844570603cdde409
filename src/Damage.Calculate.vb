Partial Public Class Damage
  Inherits Form

  Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
    ' Clearing first means each click shows only the current results.
    lstDmg.Items.Clear()
    If Not IsNumeric(txtAtk.Text) Or Not IsNumeric(txtElmnt.Text) Then
      MessageBox.Show("Please enter valid numbers", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End If
    'This 'click' event will calculate the damage dealth to the monster.
    If rdPos.Checked = True Then
      CRIT = 1.25
    ElseIf rdNeg.Checked = True Then
      CRIT = 0.75
    ElseIf rdAff.Checked = True Then
      CRIT = 1.0
    End If
    Hit()
    'gets affinity and multiplier 
    DEFENSE = 1.0 - tbDEFENSE.Value / 100
    'tbDEFENSE gets the track bar and its value divided by 100 cause the track bar starts from 0
    'to 100 then we take away that number by 1 because we want a CCP Not only one , same thing as 0,5 was to take away 50% Not only 50% so in order to get a CCP we take away the value by 1 , unsderstand? 
    If rdSns.Checked = True Or rdDS.Checked = True Then
      ' The divisor depends on the weapon class. If no weapon is checked, ATK keeps its value from
      ' the previous click.
      ATK = CDbl(txtAtk.Text) / 1.4
    ElseIf rdGS.Checked = True Or rdLS.Checked = True Then
      ATK = CDbl(txtAtk.Text) / 4.8
    ElseIf rdHam.Checked = True Or rdHH.Checked = True Then
      ATK = CDbl(txtAtk.Text) / 5.2
    ElseIf rdGL.Checked = True Or rdLnc.Checked = True Then
      ATK = CDbl(txtAtk.Text) / 2.3
    End If
    'stores the weapons base attack form txtAtk.text and divides it by the specific sharpness modifier, need to multiply by the actual modifier a little later
    If cbPWC.Checked = True Then
      ATK += 6.0
    End If
    If cbPWT.Checked = True Then
      ATK += 9.0
    End If
    'these if then statements will take care of the power attacks (ATK) modification
    If cbASm.Checked = True Then
      ATK += 3.0
    End If
    If cbAMd.Checked = True Then
      ATK += 5.0
    End If
    If cbALg.Checked = True Then
      ATK += 10.0
    End If
    If cbAPP.Checked = True Then
      ATK += 25.0
    End If
    If cbAPS.Checked = True Then
      ATK += 10.0
    End If
    'ATK modifications with the potion juice
    If cbDemon.Checked = True Then
      ATK += 3
    End If
    If cbMDemon.Checked = True Then
      ATK += 5
    End If
    'demontration modifications
    If cbLS.Checked = True Then
      ' The flat bonuses above must be added before this step, and the multipliers below applied
      ' after it. Example: ATK 100 becomes (100 + 10) * 1.12 = 123.2.
      ATK = (ATK + 10) * 1.12
    End If
    'Lightning ATK modification which is applied first, then the other multipliers are applied
    If cbCB.Checked = True Then
      ATK *= 1.05
    End If
    If cbStun.Checked = True Then
      ATK *= 1.1
    End If
    If cbKO.Checked = True Then
      ATK *= KO
    End If
    If cbRage.Checked = True Then
      ATK *= RAGE
    End If
    'multiplier modifications to ATK the example above would be ATK = ATK * whatever the value of KO is
    If cbHAS.Checked = True Then
      ATK = ATK * 1045 / 910
    End If
    'Half Attack mul 1
    If cbHAS2.Checked = True Then
      ' Cancels the 1045 factor of the level 1 step, so with both boxes ticked the net factor is
      ' 1092/910 = 1.2. With only this box ticked it is 1092/1045, about 1.045.
      ATK = ATK * 1092 / 1045
    End If
    'Half Attack mul 2
    If cbHAL.Checked = True Then
      ATK *= 1.2
    End If
    'ATK *= 1.2 is the same as writing 'ATK = ATK * 1.2'
    'Half Affinity Lvl 1
    If cbHAL2.Checked = True Then
      ' Same pattern: with both levels ticked the net factor is 1.2 * 1.3 / 1.2 = 1.3.
      ATK = ATK * 1.3 / 1.2
    End If
    'Half Affinity Lvl 2
    If cbHero.Checked = True Then
      ATK *= 1.5
    End If
    If cbAd.Checked = True Then
      ATK *= 1.3
    End If
    ' Also triples ELEMENT further down, so both parts of every hit are multiplied.
    If cbSl.Checked = True Then
      ATK *= 3.0
    End If
    'Another way to shorten the code would be to say ATK *= 1.3
    'Last locked in monster and hero pose stats (Jan 17th 2012)
    If rdRed.Checked = True Then
      SHARPNESS = 0.5
      ESHARP = 0.25
    ElseIf rdOr.Checked = True Then
      SHARPNESS = 0.75
      ESHARP = 0.5
    ElseIf rdYlw.Checked = True Then
      SHARPNESS = 1.0
      ESHARP = 0.75
    ElseIf rdGrn.Checked = True Then
      SHARPNESS = 1.125
      ESHARP = 1.0
    ElseIf rdBlu.Checked = True Then
      SHARPNESS = 1.25
      ESHARP = 1.065
    ElseIf rdWht.Checked = True Then
      SHARPNESS = 1.3
      ESHARP = 1.125
    End If
    ' Element uses its own sharpness table and the same defence factor as raw. Example: 300
    ' element at green with 0 defence gives 300 * 1.0 / 1000 * 1.0 = 0.3 before the element
    ' multiplier. Empty or non-numeric text was turned away at the top.
    ELEMENT = CDbl(txtElmnt.Text) * ESHARP / 1000 * DEFENSE
    'there are more Element sharpness than Attack Sharpness 
    If cbElm.Checked = True Then
      ELEMENT *= 1.1
    End If
    ' Elemental Attack Altered Stat Affinity Up * has to be one of them, either Affinity up or this one.
    'Calculates the Elemental damage
    If rdNon.Checked = True Then
      ' Non-elemental discards every element bonus already applied above.
      ELEMENT = 0.0
    ElseIf rdFir.Checked = True Then
      ELEMENT *= FIRE
    ElseIf rdWat.Checked = True Then
      ELEMENT *= WATER
    ElseIf rdThndr.Checked = True Then
      ELEMENT *= THUNDER
    ElseIf rdIce.Checked = True Then
      ELEMENT *= ICE
    ElseIf rdDrg.Checked = True Then
      ELEMENT *= DRAGON
    End If
    'Element multipler
    If cbSl.Checked = True Then
      ELEMENT *= 3.0
    End If
    ' Element is scaled here, before the single truncation that follows. That way every listed hit
    ' adds the same whole number.
    If rdDS.Checked = True Then
      ELEMENT *= 0.7
    End If
    '0.7 r is the 2nd and third hit damage for the magnet spike and 'tainted magnet spike' special weapoins
    ELEMENT = Int(ELEMENT)
    ' Truncation which means that you delete the numbers after the ".", Not like a round up also Double can't go into integer see Element earlier
    If rdSns.Checked = True Or rdDS.Checked = True Or rdGS.Checked = True Or rdGL.Checked = True Or rdLS.Checked = True Then
      ' These weapons use CUT only. Hammers and horns use IMPACT, and lance uses whichever is
      ' larger.
      RAW = ATK * CRIT * DEFENSE * SHARPNESS * CUT / 100.0
    End If
    If rdLnc.Checked = True Then
      ' This picks the larger of CUT and 72% of IMPACT. Example: CUT 30, IMPACT 50 gives 36, so
      ' the impact branch is used.
      If CUT > IMPACT * 0.72 Then
        RAW = ATK * CRIT * DEFENSE * SHARPNESS * CUT / 100.0
      ElseIf CUT = IMPACT * 0.72 Then
        RAW = ATK * CRIT * DEFENSE * SHARPNESS * CUT / 100.0
      ElseIf CUT < IMPACT * 0.72 Then
        RAW = ATK * CRIT * DEFENSE * SHARPNESS * IMPACT * 0.72 / 100.0
      End If
    End If
    'the lance uses whichever is higher, cut or 72% of impact
    If rdHH.Checked = True Or rdHam.Checked = True Then
      RAW = ATK * CRIT * DEFENSE * SHARPNESS * IMPACT / 100.0
    End If
    'hammers and hunting horns only deal impact damage
    If rdSns.Checked = True Then
      ' SnS raw is raised before any hit is listed, so every figure below includes it.
      RAW *= 1.12
      ' Each hit truncates its own share of RAW and then adds the whole ELEMENT. Example: RAW 200
      ' gives Int(28) + ELEMENT for the first hit.
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.14) + ELEMENT) & " /\: " & (Int(RAW * 0.12) + ELEMENT) & " /\: " & (Int(RAW * 0.08) + ELEMENT) & " & " & (Int(RAW * 0.12) + ELEMENT))
      lstDmg.Items.Add("O: " & (Int(0.24 * RAW) + ELEMENT))
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.18) + ELEMENT))
      lstDmg.Items.Add("Rolling slice: " & (Int(RAW * 0.15) + ELEMENT))
      lstDmg.Items.Add("Guard + /\: " & (Int(RAW * 0.15) + ELEMENT))
      lstDmg.Items.Add("Guard + O: " & (Int(RAW * 0.14) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.18) + ELEMENT))
    ElseIf rdGL.Checked = True Then
      ' RAW is reduced before GL() is called and before any gunlance hit is listed.
      RAW *= 0.95
      GL()
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.21) + ELEMENT) & " /\: " & (Int(RAW * 0.21) + ELEMENT) & " /\: " & (Int(RAW * 0.28) + ELEMENT))
      lstDmg.Items.Add("Upward stab combo ( R + /\ x3)")
      lstDmg.Items.Add("R + /\: " & (Int(RAW * 0.24) + ELEMENT) & " /\: " & (Int(RAW * 0.24) + ELEMENT) & " /\: " & (Int(RAW * 0.24) + ELEMENT))
      lstDmg.Items.Add("Rushing stab (/\): " & (Int(RAW * 0.34) + ELEMENT))
      lstDmg.Items.Add("Upward Swing (/\+O): " & (Int(RAW * 0.3) + ELEMENT))
      lstDmg.Items.Add("Shot: " & Int(Shot))
      lstDmg.Items.Add("Charge (hit up to 4 times): " & Int(Charge))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.34) + ELEMENT))
    ElseIf rdGS.Checked = True Then
      lstDmg.Items.Add("/\:" & (Int(RAW * 0.48) + ELEMENT))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.36) + ELEMENT))
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.46) + ELEMENT))
      ' Each charge level multiplies two factors. Level 3 is 1.3 * 1.1 = 1.43 times RAW.
      lstDmg.Items.Add("Charge 1: " & (Int(RAW * 1.1 * 0.65) + ELEMENT))
      lstDmg.Items.Add("Charge 2: " & (Int(RAW * 1.2 * 0.8) + ELEMENT))
      lstDmg.Items.Add("Charge 3: " & (Int(RAW * 1.3 * 1.1) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.48) + ELEMENT))
    ElseIf rdLnc.Checked = True Then
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.23) + ELEMENT) & " /\: " & (Int(RAW * 0.23) + ELEMENT) & " /\: " & (Int(RAW * 0.3) + ELEMENT))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.28) + ELEMENT) & " O: " & (Int(RAW * 0.28) + ELEMENT) & " O: " & (Int(RAW * 0.3) + ELEMENT))
      lstDmg.Items.Add("Charge (/\ + O): ")
      ' The 1.12 factor applies only to the charge attacks, not to the normal pokes above.
      lstDmg.Items.Add("Repeated: " & (Int(RAW * 1.12 * 0.2) + ELEMENT))
      lstDmg.Items.Add("Charging Stab Finisher: " & (Int(RAW * 1.12 * 0.4) + ELEMENT))
      lstDmg.Items.Add("Guard attack: " & (Int(RAW * 0.2) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack:" & (Int(RAW * 0.28) + ELEMENT))
    ElseIf rdLS.Checked = True Then
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.33) + ELEMENT) & " /\: " & (Int(RAW * 0.28) + ELEMENT))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.2) + ELEMENT) & " /\: " & (Int(RAW * 0.23) + ELEMENT) & " /\: " & (Int(RAW * 0.28) + ELEMENT))
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.3) + ELEMENT))
      lstDmg.Items.Add("No Spirit attack (R): " & (Int(RAW * 0.16) + ELEMENT))
      lstDmg.Items.Add("Spirit attack (R x3): " & (Int(RAW * 0.35) + ELEMENT) & " ," & (Int(RAW * 0.36) + ELEMENT) & " ," & (Int(RAW * 0.18) + ELEMENT) & " & " & (Int(RAW * 0.18) + ELEMENT) & "&" & (Int(RAW * 0.4) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.33) + ELEMENT))
    ElseIf rdHam.Checked = True Then
      ' The total adds the already truncated hits, so it can be lower than truncating RAW * 1.72
      ' once. Element is counted once per hit.
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.52) + ELEMENT) & " /\: " & (Int(RAW * 0.2) + ELEMENT) & " /\: " & (Int(RAW) + ELEMENT) & " Total: " & (ELEMENT * 3 + Int(RAW * 0.52) + Int(RAW * 0.2) + Int(RAW)))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.15) + ELEMENT))
      lstDmg.Items.Add("R Short: " & (Int(RAW * 0.45) + ELEMENT))
      lstDmg.Items.Add("R Medium: " & (Int(RAW * 0.45) + ELEMENT) & " & " & (Int(RAW * 0.35) + ELEMENT))
      lstDmg.Items.Add("Superpound (R Long): " & (Int(RAW * 0.2) + ELEMENT) & " & " & (Int(RAW * 0.76) + ELEMENT) & " Total: " & (ELEMENT * 2 + Int(RAW * 0.2) + Int(RAW * 0.76)))
      lstDmg.Items.Add("Spinning attack (First): " & (Int(RAW * 0.2) + ELEMENT) & " Each spinning: " & (Int(RAW * 0.1) + ELEMENT))
      lstDmg.Items.Add("Golfswing finish: " & (Int(RAW * 0.4) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.2) + ELEMENT))
    ElseIf rdDS.Checked = True Then
      lstDmg.Items.Add("Normal mode")
      ' Multi-hit moves are listed as one figure: each hit is truncated separately, and ELEMENT is
      ' added once per hit.
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.18) + ELEMENT) & " /\: " & (Int(RAW * 0.08) + ELEMENT * 2 + Int(RAW * 0.1)) & " /\: " & (Int(RAW * 0.06) + Int(RAW * 0.12) + Int(RAW * 0.18) + ELEMENT * 3))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.15) + Int(RAW * 0.1) + Int(RAW * 0.06) + ELEMENT * 3))
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.12) + Int(RAW * 0.11) + ELEMENT * 2))
      lstDmg.Items.Add("/\ after roll: " & (Int(RAW * 0.19) + ELEMENT))
      lstDmg.Items.Add("Unsheathe attack: " & (Int(RAW * 0.12) + Int(RAW * 0.11) + ELEMENT * 2))
      lstDmg.Items.Add("Demonization mode")
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.24) + ELEMENT) & " /\: " & (Int(RAW * 0.13) + Int(RAW * 0.1) + ELEMENT * 2) & " /\: " & (Int(RAW * 0.08) + Int(RAW * 0.16) + Int(RAW * 0.24) + ELEMENT * 3))
      lstDmg.Items.Add("O: " & (Int(RAW * 0.2) + ELEMENT * 3 + Int(RAW * 0.13) + Int(RAW * 0.08)) & "," & (Int(RAW * 0.2) + ELEMENT * 3 + Int(RAW * 0.13) + Int(RAW * 0.08)))
      lstDmg.Items.Add("/\ after roll: " & (Int(RAW * 0.19) + ELEMENT))
      ' Eight hits at 0.08 plus two more hits means ELEMENT is added ten times.
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.33) + 8 * Int(RAW * 0.08) + Int(RAW * 0.4) + 10 * ELEMENT))
    ElseIf rdHH.Checked = True Then
      lstDmg.Items.Add("Swing attack (/\): " & (Int(RAW * 0.31) + ELEMENT))
      lstDmg.Items.Add("Poke Attack (O): " & (Int(RAW * 0.12) + ELEMENT) & " O: " & (Int(RAW * 0.12) + ELEMENT) & " O: " & (Int(RAW * 0.12) + ELEMENT))
      lstDmg.Items.Add("Overhead Smash (/\+O): " & (Int(RAW * 0.15) + ELEMENT) & " , " & (Int(RAW * 0.48) + ELEMENT))
      lstDmg.Items.Add("(Recital mode)")
      lstDmg.Items.Add("Begin Recital: " & (Int(RAW * 0.22) + ELEMENT))
      lstDmg.Items.Add("O or []: " & (Int(RAW * 0.38) + ELEMENT))
      lstDmg.Items.Add("/\: " & (Int(RAW * 0.43) + ELEMENT))
      lstDmg.Items.Add("/\+O: " & (Int(RAW * 0.41) + ELEMENT))
      lstDmg.Items.Add("End Recital: " & (Int(RAW * 0.26) + ELEMENT))
    End If
    'lists the damage of every attack for the chosen weapon
    If LSTAGGER = 0 Then
      lstDmg.Items.Add("No stagger limit known")
    ElseIf RSTAGGER = 880 And LSTAGGER = 600 Then
      lstDmg.Items.Add("Stagger limit front: 600 HP")
      lstDmg.Items.Add("Stagger limit back: 880 HP")
    ElseIf RSTAGGER = 0 Then
      lstDmg.Items.Add("Stagger limit: " & LSTAGGER & " HP")
    Else
      lstDmg.Items.Add("Stagger limit left foot: " & LSTAGGER & " HP")
      lstDmg.Items.Add("Stagger limit right foot: " & RSTAGGER & " HP")
    End If
  End Sub 'btnCalc_Click

  Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
    Credits.Show()
  End Sub
End Class
