''' <summary>
''' The four tabs of frmMain, driven as a user would: fill the boxes, click Calculate, read the result.
''' </summary>
<TestFixture>
Public Class FrmMainTests

    ''' <summary>
    ''' Rebuilt in ShowForm and disposed in CloseForm for each test, so boxes filled by one test
    ''' never reach the next.
    ''' </summary>
    Private form As frmMain

    <SetUp>
    Public Sub ShowForm()
        form = New frmMain()
        form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        form.Dispose()
    End Sub

    Private Sub Fill(ByVal tab As TabPage, ByVal weapatt As String, ByVal modifiers As String, ByVal sundering As String, ByVal armor As String)
        ' Only the first-tab boxes are written; the mirroring handlers copy each value into the
        ' matching boxes of the other tabs, as BoxesAndWeaponListsMirrorEachOtherAcrossTabs
        ' checks.
        form.tabControl.SelectedTab = tab
        form.txtWeapatt.Text = weapatt
        form.txtModifiers.Text = modifiers
        form.txtSundering.Text = sundering
        form.txtArmor.Text = armor
    End Sub

    <Test>
    Public Sub RawDamage_GivesActualDamage()
        ' 10 base, +100% modifiers, armour 80 sundered by half to 40 = 5 * 8: 10 * 2 * 2^0.
        Fill(form.tabRawdmg, "8", "100", "50", "80")
        form.txtBasedmg.Text = "10"
        ' Expected 20: armour 80 halved by sundering 50 is 40, equal to 5 * attribute 8, so the
        ' power-of-two factor is 1 and only the doubling from 100% modifiers remains.
        form.btnCalculate.PerformClick()
        Assert.That(form.txtActualdmg.Text, [Is].EqualTo("20"))
    End Sub

    <Test>
    Public Sub RawDamage_ClampsOutOfRangeValuesAndWritesThemBack()
        ' Attribute 20 becomes 16 (Calculation2, x1.15); sundering 150 becomes 100, so armour 0.
        Fill(form.tabRawdmg, "20", "0", "150", "60")
        form.txtBasedmg.Text = "10"
        form.btnCalculate.PerformClick()
        ' Out-of-range entries are clamped and written back into their boxes, not only used inside
        ' the calculation.
        Assert.That(form.txtWeapatt.Text, [Is].EqualTo("16"))
        Assert.That(form.txtSundering.Text, [Is].EqualTo("100"))
        ' Expected value 10 * 2^1.5 * 1.15 = 32.527, which Math.Round to two places gives as
        ' 32.53.
        Assert.That(form.txtActualdmg.Text, [Is].EqualTo(CStr(Math.Round(10 * 2 ^ (60 / 40) * 1.15, 2))))
    End Sub

    <Test>
    Public Sub Weapons_GivesRangeAndAverage_CriticalAndVampiricChangeThem()
        ' Attribute 12 against armour 60 leaves the base damage as it is: Axe 6 to 28.
        Fill(form.tabWeapons, "12", "0", "0", "60")
        form.cboWeapon.SelectedItem = "Axe"
        form.btnCalculate2.PerformClick()
        Assert.That(form.txtDamagerange.Text, [Is].EqualTo("6 - 28"))
        ' The average is the midpoint of the range: (6 + 28) / 2 = 17.
        Assert.That(form.txtAverage.Text, [Is].EqualTo("17"))

        form.chkVamp.Checked = True
        form.btnCalculate2.PerformClick()
        ' Vampiric adds 3 to both ends of the range.
        Assert.That(form.txtDamagerange.Text, [Is].EqualTo("9 - 31"))

        form.chkVamp.Checked = False
        ' Vampiric is cleared first so the crit is the top of the range alone: 28 * Sqrt(2) =
        ' 39.598, shown as 39.6 at both ends and as the average.
        form.chkForcecrit.Checked = True
        form.btnCalculate2.PerformClick()
        Assert.That(form.txtDamagerange.Text, [Is].EqualTo("39.6 - 39.6"))
        Assert.That(form.txtAverage.Text, [Is].EqualTo("39.6"))
    End Sub

    <Test>
    Public Sub Weapons_WithoutWeapon_ShowsOnlyTheWeaponMessage()
        Fill(form.tabWeapons, "12", "0", "0", "60")
        Dim shown = CloseModals(Sub() form.btnCalculate2.PerformClick())
        ' Exactly one message is shown and the range box stays empty, so no result is written when
        ' no weapon is picked.
        Assert.That(shown.Select(Function(f) f.Text), [Is].EqualTo({""}))
        Assert.That(form.txtDamagerange.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub DPS_GivesDamagePerSecond()
        ' Sword 15 to 22 at factor 1, 1000 / 1.33 = 751 swings, of which Fix(751 * 0.1744) = 130
        ' are crits of 22 * Sqrt(2): (Fix(621 * 18.5) + 130 * 31.11) / 1000.
        Fill(form.tabDPS, "12", "0", "0", "60")
        form.cboWeapon2.SelectedItem = "Sword"
        ' A sundering amount of 0 keeps every swing at the unsundered armour.
        form.txtSunderingchance.Text = "0"
        form.btnCalculate3.PerformClick()
        ' Traced: 1000 / 1.33 = 751.9, cut to 751; Fix(751 * 0.1744) = Fix(130.97) = 130 crits,
        ' 621 normal swings at the 18.5 midpoint; 11488 + 130 * 31.11 = 15532.3, so 15.53.
        Assert.That(form.txtDPS.Text, [Is].EqualTo("15.53"))
    End Sub

    <Test>
    Public Sub DPS_SunderingChanceTurnsSomeSwingsIntoSunderedOnes()
        ' A 10% chance of 20 sundering: 62 normal and 13 critical swings hit armour 48 instead of 60.
        Fill(form.tabDPS, "12", "0", "0", "60")
        form.cboWeapon2.SelectedItem = "Sword"
        form.txtSunderingchance.Text = "20"
        ' Ten percent of 621 normal and 130 critical swings gives 62 and 13 sundered ones, leaving
        ' 559 and 117; armour 60 less 20 percent is 48, a gap of 12, hence factor 2^(12/40).
        form.trkSunderingchance.Value = 10
        form.btnCalculate3.PerformClick()
        Dim factor = 2 ^ (12 / 40)
        Dim total = Fix(559 * 18.5) + 117 * 31.11 + 62 * Math.Round(18.5 * factor, 2) + 13 * Math.Round(31.11 * factor, 2)
        Assert.That(form.txtDPS.Text, [Is].EqualTo(CStr(Math.Round(total / 1000, 2))))

        ' Armour 20 (factor 2) sundered to 16, with Vampiric +3: the sundered swings scale the
        ' weapon's own crit once and keep the +3, as the normal swings do.
        form.txtArmor.Text = "20"
        ' Vampiric adds 3 after scaling: a normal swing at factor 2 is 18.5 * 2 + 3 = 40, and a
        ' crit is 22 * Sqrt(2) * 2 = 62.225, rounded to 62.23.
        form.chkVamp2.Checked = True
        form.btnCalculate3.PerformClick()
        factor = 2 ^ (44 / 40)
        ' Sundering armour 20 to 16 adds 4 to the gap behind factor 2, so the factor is 2^(44/40);
        ' sundered crits scale 22 * Sqrt(2) once, with no +3.
        total = Fix(559 * 40) + 117 * 62.23 + 62 * Math.Round(18.5 * factor + 3, 2) + 13 * Math.Round(22 * Math.Sqrt(2) * factor, 2)
        Assert.That(form.txtDPS.Text, [Is].EqualTo(CStr(Math.Round(total / 1000, 2))))
    End Sub

    <Test>
    Public Sub DPS_NonNumericBox_ShowsMessageAndLeavesResult()
        Fill(form.tabDPS, "abc", "0", "0", "60")
        form.cboWeapon2.SelectedItem = "Sword"
        ' A marker text shows that the failed click writes nothing into the result box.
        form.txtDPS.Text = "unchanged"
        Dim shown = CloseModals(Sub() form.btnCalculate3.PerformClick())
        Assert.That(shown.Select(Function(f) f.Text), [Is].EqualTo({"Invalid Input"}))
        Assert.That(form.txtDPS.Text, [Is].EqualTo("unchanged"))

        ' The "abc" attribute is mirrored into this tab's box too, so the TRUDPS button meets the
        ' same check.
        form.tabControl.SelectedTab = form.tabTRUDPS
        shown = CloseModals(Sub() form.btnCalculate4.PerformClick())
        Assert.That(shown.Select(Function(f) f.Text), [Is].EqualTo({"Invalid Input"}))
    End Sub

    <Test>
    Public Sub TRUDPS_LiesBetweenAllMinimumAndAllCriticalSwings()
        ' Sword at factor 1: every one of the 751 swings deals 15 to 22, or 22 * Sqrt(2) on a crit.
        Fill(form.tabTRUDPS, "12", "0", "0", "60")
        form.cboWeapon3.SelectedItem = "Sword"
        form.txtSunderingchance2.Text = "0"
        form.btnCalculate4.PerformClick()
        Dim dps = CDbl(form.txtDPS2.Text)
        ' Only a range is asserted: every swing lies between the 15 minimum and the 22 * Sqrt(2)
        ' crit, so 751 swings give bounds of about 11.3 and 23.4.
        Assert.That(dps, [Is].InRange(Math.Round(751 * 15 / 1000, 2), Math.Round(751 * 22 * Math.Sqrt(2) / 1000, 2)))
    End Sub

    <Test>
    Public Sub BoxesAndWeaponListsMirrorEachOtherAcrossTabs()
        form.txtWeapatt3.Text = "7"
        form.txtModifiers4.Text = "25"
        form.txtSundering2.Text = "30"
        form.txtArmor4.Text = "45"
        form.cboWeapon3.SelectedIndex = 2
        form.txtSunderingchance2.Text = "5"
        ' trkSunderingchance drives the chain: its handler sets trkSunderingchance2, whose own
        ' handler sets lblSund2 and writes the same value back, which raises no further event.
        form.trkSunderingchance.Value = 9
        Assert.That({form.txtWeapatt.Text, form.txtWeapatt2.Text, form.txtWeapatt4.Text}, Has.All.EqualTo("7"))
        Assert.That({form.txtModifiers.Text, form.txtModifiers2.Text, form.txtModifiers3.Text}, Has.All.EqualTo("25"))
        Assert.That({form.txtSundering.Text, form.txtSundering3.Text, form.txtSundering4.Text}, Has.All.EqualTo("30"))
        Assert.That({form.txtArmor.Text, form.txtArmor2.Text, form.txtArmor3.Text}, Has.All.EqualTo("45"))
        ' The weapon lists mirror by SelectedIndex, so index 2 set on cboWeapon3 appears on the
        ' other two.
        Assert.That({form.cboWeapon.SelectedIndex, form.cboWeapon2.SelectedIndex}, Has.All.EqualTo(2))
        Assert.That(form.txtSunderingchance.Text, [Is].EqualTo("5"))
        Assert.That(form.trkSunderingchance2.Value, [Is].EqualTo(9))
        Assert.That(form.lblSund2.Text, [Is].EqualTo("9"))
    End Sub

    <Test>
    Public Sub OptionsPreferences_OpensPreferencesAsDialog()
        ' frmPref opens through ShowDialog, so it is modal and the timer in CloseModals closes it;
        ' the menu handler then disposes it.
        Dim shown = CloseModals(Sub() form.mnuOptionsPref.PerformClick())
        Assert.That(shown.Single(), [Is].InstanceOf(Of frmPref)())
        Assert.That(shown.Single().Text, [Is].EqualTo("Preferences"))
    End Sub

End Class
