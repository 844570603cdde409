''' <summary>
''' The Damage calculator window, driven as a user would: pick the options, click Calculate, read the list.
''' </summary>
<TestFixture>
Public Class DamageTests

    ''' <summary>
    ''' A fresh window is built for each test in ShowForm and disposed in CloseForm, so no option
    ''' picked by one test carries into the next.
    ''' </summary>
    Private form As Damage

    <SetUp>
    Public Sub ShowForm()
        ' Starts as the window does: Kut-ku, head, SnS, green sharpness, no element, no affinity.
        form = New Damage()
        ' Showing the window matters because a control's Visible reads False while its form is
        ' hidden, so the visibility checks below would fail on a form that was only constructed.
        form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' PerformClick runs the click handler to its end before returning, so the list is read after
    ''' it is filled; Cast(Of String) needs every list item to be a String.
    ''' </summary>
    Private Function Calculate() As String()
        form.btnCalc.PerformClick()
        Return form.lstDmg.Items.Cast(Of String)().ToArray()
    End Function

    <Test>
    Public Sub Calculate_GreatSword_ListsItsMovesAndTheStaggerLimit()
        ' Kut-ku head: cut 50, stagger 80. Attack 480 / 4.8 = 100, green 1.125: raw 56.25.
        form.txtAtk.Text = "480"
        form.rdGS.Checked = True
        ' Eight lines come back in order: seven moves, then the stagger line for the default part.
        Assert.That(Calculate(), [Is].EqualTo({"/\:27", "O: 20", "/\+O: 25", "Charge 1: 40", "Charge 2: 54", "Charge 3: 80", "Unsheathe attack: 27", "Stagger limit: 80 HP"}))
    End Sub

    <Test>
    Public Sub Calculate_HammerWithElement_AddsTheElementToEveryHit()
        ' Kut-ku neck: impact 60, water 80. Attack 520 / 5.2 = 100 at blue 1.25: raw 75.
        ' Water 300 * 1.065 / 1000 * 80 = 25.56, cut to 25 per hit.
        form.txtAtk.Text = "520"
        form.txtElmnt.Text = "300"
        form.rdHam.Checked = True
        form.rdNeck.Checked = True
        form.rdBlu.Checked = True
        form.rdWat.Checked = True
        Dim list = Calculate()
        ' Each of the three hits carries the same 25 water, and Total is their sum: 64 + 40 + 100
        ' = 204.
        Assert.That(list(0), [Is].EqualTo("/\: 64 /\: 40 /\: 100 Total: 204"))
        Assert.That(list(1), [Is].EqualTo("O: 36"))
        Assert.That(list.Last(), [Is].EqualTo("Stagger limit: 100 HP"))
    End Sub

    <Test>
    Public Sub Calculate_StaggerLines()
        ' A monster with no stagger data ends the list with a fixed message instead of an HP line.
        form.rdAka.Checked = True
        Assert.That(Calculate().Last(), [Is].EqualTo("No stagger limit known"))
        form.rdConga.Checked = True
        form.rdFoot.Checked = True
        ' With rdFoot on this monster the two feet get separate limits, as the eighth and ninth
        ' lines after seven move lines.
        Assert.That(Calculate().Skip(7), [Is].EqualTo({"Stagger limit left foot: 150 HP", "Stagger limit right foot: 180 HP"}))
    End Sub

    <Test>
    Public Sub Calculate_AffinityAndDefenseScaleTheRaw()
        ' The Great Sword case above, raw 56.25: positive affinity x1.25, then defense 0.7.
        form.txtAtk.Text = "480"
        form.rdGS.Checked = True
        form.rdPos.Checked = True
        Assert.That(Calculate()(0), [Is].EqualTo("/\:33"))
        ' Setting tbDEFENSE to 30 takes the first line from 33 to 23, about 0.7 of it (33 * 0.7 =
        ' 23.1).
        form.tbDEFENSE.Value = 30
        Assert.That(Calculate()(0), [Is].EqualTo("/\:23"))
    End Sub

    <Test>
    Public Sub Calculate_LanceUsesTheLargerOfCutAndImpact()
        ' Kut-ku head: 72% of impact 80 is 57.6, above cut 50. Attack 230 / 2.3 = 100: raw 64.8.
        form.txtAtk.Text = "230"
        form.rdLnc.Checked = True
        ' The larger value is used, so all three motions work from the impact-based 57.6 rather
        ' than cut 50.
        Assert.That(Calculate()(0), [Is].EqualTo("/\: 14 /\: 14 /\: 19"))
    End Sub

    <Test>
    Public Sub Calculate_GunlanceShellsGiveShotAndCharge()
        ' Kut-ku head, fire 10. Normal 1: 12 + 0.4 and 30 + 1; Long 3 with Gunnery King: x1.1.
        form.rdGL.Checked = True
        ' The shell lines sit sixth and seventh; 12.4 shows as Shot 12 and 30 + 1 as Charge 31.
        Assert.That(Calculate().Skip(5).Take(2), [Is].EqualTo({"Shot: 12", "Charge (hit up to 4 times): 31"}))
        form.rdL3.Checked = True
        form.cbGK.Checked = True
        ' rdL3 with cbGK checked raises both lines, to 32 and 47.
        Assert.That(Calculate().Skip(5).Take(2), [Is].EqualTo({"Shot: 32", "Charge (hit up to 4 times): 47"}))
    End Sub

    <Test>
    Public Sub Calculate_EmptyElementBox_ShowsMessageAndNoList()
        form.txtElmnt.Text = ""
        ' CloseModals closes the MessageBox from its timer so the click can return; the Text of a
        ' MessageBox window is its caption.
        Dim shown = CloseModals(Sub() Calculate())
        Assert.That(shown.Select(Function(f) f.Text), [Is].EqualTo({"Invalid Input"}))
        ' An empty element box stops the calculation before any line is added.
        Assert.That(form.lstDmg.Items, [Is].Empty)
    End Sub

    <Test>
    Public Sub PickingAMonsterShowsOnlyItsBodyParts()
        Dim parts = {form.rdHead, form.rdNeck, form.rdTail, form.rdBack, form.rdStomach, form.rdBStomach, form.rdWing, form.rdFoot, form.rdBody, form.rdNail, form.rdShell, form.rdBNail, form.rdArm, form.rdFFoot, form.rdFace, form.rdChest, form.rdShoulder, form.rdWeakpoint, form.rdFootjoint}
        form.rdKirin.Checked = True
        ' Visible parts come back in the order of the parts array, so each expected array follows
        ' that order, not the layout.
        Assert.That(parts.Where(Function(p) p.Visible), [Is].EqualTo({form.rdHead, form.rdBody, form.rdFace}))
        form.rdGrav.Checked = True
        Assert.That(parts.Where(Function(p) p.Visible), [Is].EqualTo({form.rdHead, form.rdNeck, form.rdTail, form.rdBack, form.rdStomach, form.rdBStomach, form.rdWing, form.rdFoot}))
    End Sub

    <Test>
    Public Sub LowSharpnessHidesAffinityAndSelectsNeutral()
        form.rdPos.Checked = True
        ' rdOr both hides pnlAff and moves the choice back to rdAff, so the positive affinity
        ' picked just before is dropped.
        form.rdOr.Checked = True
        Assert.That(form.pnlAff.Visible, [Is].False)
        Assert.That(form.rdAff.Checked, [Is].True)
        form.rdWht.Checked = True
        Assert.That(form.pnlAff.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub PowerupPairsExcludeEachOther()
        form.cbDemon.Checked = True
        form.cbMDemon.Checked = True
        ' Checking one box of a pair clears the other: cbMDemon clears cbDemon, and cbASm clears
        ' cbALg.
        Assert.That(form.cbDemon.Checked, [Is].False)
        form.cbALg.Checked = True
        form.cbASm.Checked = True
        Assert.That(form.cbALg.Checked, [Is].False)
        form.cbHAL.Checked = True
        ' cbHAS2 also checks cbHAS and clears cbHAL; cbHAL2 then does the mirror image, checking
        ' cbHAL and clearing both cbHAS boxes.
        form.cbHAS2.Checked = True
        Assert.That({form.cbHAS.Checked, form.cbHAL.Checked}, [Is].EqualTo({True, False}))
        form.cbHAL2.Checked = True
        Assert.That({form.cbHAL.Checked, form.cbHAS.Checked, form.cbHAS2.Checked}, [Is].EqualTo({True, False, False}))
    End Sub

    <Test>
    Public Sub WeaponTypeShowsItsOwnOptions()
        form.rdLS.Checked = True
        form.cbLS.Checked = True
        Assert.That({form.cbLS.Visible, form.cbCB.Visible, form.pnlShell.Visible}, [Is].EqualTo({True, True, False}))
        form.rdGL.Checked = True
        ' Switching away from rdLS hides cbLS and also unchecks it, so its ticked state does not
        ' stay behind.
        Assert.That({form.cbLS.Visible, form.cbLS.Checked, form.cbCB.Visible, form.pnlShell.Visible, form.cbGK.Visible}, [Is].EqualTo({False, False, False, True, True}))
    End Sub

    <Test>
    Public Sub InstructionsAndInfo_ShowsTheCreditsWindow()
        form.btnInfo.PerformClick()
        ' The credits window is found through Application.OpenForms and is visible straight after
        ' the click, so it opens without blocking; Single also asserts exactly one is open.
        Dim credits = Application.OpenForms.OfType(Of Credits)().Single()
        Assert.That(credits.Visible, [Is].True)
        ' CloseForm disposes only the main window, so the credits window is closed here.
        credits.Close()
    End Sub

End Class
