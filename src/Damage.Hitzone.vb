Partial Public Class Damage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch sets all nineteen part buttons and cbKO, so the layout never depends on which
    ''' monster was shown before. Adding a part button means setting it in every branch, or it keeps
    ''' whatever visibility the last monster left. When no monster button is checked, no branch
    ''' matches and nothing changes.
    ''' </summary>
    Sub Hitzone()
        ' The first matching branch wins. Each monster must appear in exactly one condition; a new
        ' monster also needs its own CheckedChanged handler below that calls Hitzone. Or evaluates
        ' every operand, which is harmless here because reading Checked has no side effects.
        If rdKutku.Checked = True Or rdGaruga.Checked = True Or rdMonblos.Checked = True Or rdLos.Checked = True Or rdAlos.Checked = True Or rdSLos.Checked = True Or rdIan.Checked = True Or rdPIan.Checked = True Or rdGIan.Checked = True Or rdGypc.Checked = True Or rdKhezu.Checked = True Or rdRKhezu.Checked = True Or rdDia.Checked = True Or rdCeph.Checked = True Or rdPles.Checked = True Then
            ' This branch covers fifteen monster buttons and shows seven parts (head, neck, tail,
            ' back, stomach, wing and foot) together with cbKO. Checking rdKhezu, for example,
            ' matches here before any later condition is tested.
            rdHead.Visible = True
            rdNeck.Visible = True
            rdTail.Visible = True
            rdBack.Visible = True
            ' In every branch where rdBack is shown, rdStomach is shown too; only the rdFata group
            ' shows rdStomach without rdBack.
            rdStomach.Visible = True
            ' Only the rdBas/rdGrav/rdBGrav branch shows rdBStomach.
            rdBStomach.Visible = False
            ' rdWing is shown in four branches: this one, the rdKush group, the rdFata group and
            ' the rdBas group.
            rdWing.Visible = True
            rdFoot.Visible = True
            ' rdBody is shown only in the rdBlang, rdShogun, rdGDai, rdShen and rdKirin branches,
            ' so no branch that shows rdWing ever shows rdBody.
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            ' cbKO is hidden in exactly four branches: rdShen, the rdFata group, rdLao and
            ' rdKirin. Every other branch shows it.
            cbKO.Visible = True
        ElseIf rdTig.Checked = True Or rdATig.Checked = True Or rdAka.Checked = True Or rdAAka.Checked = True Then
            ' This branch matches the first one except that rdWing is hidden and rdFFoot is shown.
            ' For rdTig the visible parts are head, neck, tail, back, stomach, foot and FFoot.
            rdHead.Visible = True
            rdNeck.Visible = True
            rdTail.Visible = True
            rdBack.Visible = True
            rdStomach.Visible = True
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            ' rdFFoot is shown only here and in the rdBlang and rdKush branches.
            rdFFoot.Visible = True
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdBlang.Checked = True Or rdConga.Checked = True Or rdBConga.Checked = True Or rdRaj.Checked = True Then
            ' This group shows five parts: head, tail, foot, body and FFoot. It hides the neck,
            ' back and stomach buttons that the first two branches show.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = True
            rdBack.Visible = False
            rdStomach.Visible = False
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = True
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = True
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdShogun.Checked = True Or rdBShogun.Checked = True Or rdDai.Checked = True Then
            ' This branch shows six parts: head, foot, body, nail, shell and arm. The rdGDai and
            ' rdShen branches start from the same six parts and differ only in rdBNail,
            ' rdWeakpoint and cbKO.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = False
            rdBack.Visible = False
            rdStomach.Visible = False
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = True
            rdNail.Visible = True
            rdShell.Visible = True
            rdBNail.Visible = False
            rdArm.Visible = True
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdGDai.Checked = True Then
            ' rdGDai has its own branch because it adds rdBNail to the rdShogun group's six parts.
            ' Otherwise the two layouts are identical, cbKO included.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = False
            rdBack.Visible = False
            rdStomach.Visible = False
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = True
            rdNail.Visible = True
            rdShell.Visible = True
            ' rdBNail is shown in no other branch.
            rdBNail.Visible = True
            rdArm.Visible = True
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdShen.Checked = True Then
            ' rdShen matches the rdShogun group except that rdWeakpoint is shown and cbKO is
            ' hidden.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = False
            rdBack.Visible = False
            rdStomach.Visible = False
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = True
            rdNail.Visible = True
            rdShell.Visible = True
            rdBNail.Visible = False
            rdArm.Visible = True
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            ' rdFootjoint and rdWeakpoint are set in the opposite order from the other branches.
            ' Each assignment is independent, so the order has no effect.
            rdFootjoint.Visible = False
            ' rdWeakpoint is shown only here and in the rdLao branch.
            rdWeakpoint.Visible = True
            cbKO.Visible = False
        ElseIf rdKush.Checked = True Or rdWKush.Checked = True Or rdRKush.Checked = True Or rdRWKush.Checked = True Or rdVCham.Checked = True Or rdICham.Checked = True Or rdLun.Checked = True Or rdFLun.Checked = True Or rdTeo.Checked = True Or rdFTeo.Checked = True Then
            ' Compared with the rdTig branch, this one hides rdNeck and shows rdWing. The seven
            ' visible parts are head, tail, back, stomach, wing, foot and FFoot.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = True
            rdBack.Visible = True
            rdStomach.Visible = True
            rdBStomach.Visible = False
            rdWing.Visible = True
            rdFoot.Visible = True
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = True
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdFata.Checked = True Or rdCFata.Checked = True Or rdACFata.Checked = True Or rdWFata.Checked = True Or rdAWFata.Checked = True Then
            ' This group shows eight parts: head, neck, tail, stomach, wing, foot, face and chest.
            ' It hides rdBack and is one of the four branches that hide cbKO.
            rdHead.Visible = True
            rdNeck.Visible = True
            rdTail.Visible = True
            rdBack.Visible = False
            rdStomach.Visible = True
            rdBStomach.Visible = False
            rdWing.Visible = True
            rdFoot.Visible = True
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = False
            ' rdFace is shown only here and in the rdKirin branch.
            rdFace.Visible = True
            ' rdChest is shown only here and in the rdLao branch.
            rdChest.Visible = True
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = False
        ElseIf rdLao.Checked = True Then
            ' rdLao shows ten parts, more than any other branch, and hides cbKO.
            rdHead.Visible = True
            rdNeck.Visible = True
            rdTail.Visible = True
            rdBack.Visible = True
            rdStomach.Visible = True
            rdBStomach.Visible = False
            rdWing.Visible = False
            rdFoot.Visible = True
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = True
            ' rdShoulder and, two lines below, rdFootjoint are shown in this branch and nowhere
            ' else.
            rdShoulder.Visible = True
            rdWeakpoint.Visible = True
            rdFootjoint.Visible = True
            cbKO.Visible = False
        ElseIf rdBas.Checked = True Or rdGrav.Checked = True Or rdBGrav.Checked = True Then
            ' This group is the first branch plus rdBStomach. All nineteen other settings, cbKO
            ' included, match the first branch.
            rdHead.Visible = True
            rdNeck.Visible = True
            rdTail.Visible = True
            rdBack.Visible = True
            rdStomach.Visible = True
            rdBStomach.Visible = True
            rdWing.Visible = True
            rdFoot.Visible = True
            rdBody.Visible = False
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = False
            rdFace.Visible = False
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = True
        ElseIf rdKirin.Checked = True Then
            ' rdKirin shows the fewest parts, three: head, body and face.
            rdHead.Visible = True
            rdNeck.Visible = False
            rdTail.Visible = False
            rdBack.Visible = False
            rdStomach.Visible = False
            rdBStomach.Visible = False
            rdWing.Visible = False
            ' This is the only branch that hides rdFoot. rdHead, by contrast, is shown in every
            ' branch.
            rdFoot.Visible = False
            rdBody.Visible = True
            rdNail.Visible = False
            rdShell.Visible = False
            rdBNail.Visible = False
            rdArm.Visible = False
            rdFFoot.Visible = False
            rdFace.Visible = True
            rdChest.Visible = False
            rdShoulder.Visible = False
            rdWeakpoint.Visible = False
            rdFootjoint.Visible = False
            cbKO.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Every monster handler below only calls Hitzone. CheckedChanged fires on the button being
    ''' unchecked as well as the one being checked, so Hitzone can run twice per switch. Because it
    ''' reads only the current Checked states, the last call decides the layout.
    ''' </summary>
    Private Sub rdDai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDai.CheckedChanged
        ' rdDai sits in the rdShogun condition, so its layout is the same as that of rdShogun and
        ' rdBShogun.
        Hitzone()
    End Sub

    ''' <summary>
    ''' Each of the forty-eight monster buttons tested in Hitzone has exactly one handler in this
    ''' file, in no particular order. rdRaj falls in the rdBlang group, so it shows head, tail,
    ''' foot, body and FFoot.
    ''' </summary>
    Private Sub rdRaj_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRaj.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdBlang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBlang.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdBShogun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBShogun.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdGDai has a condition to itself, so it is the only button whose layout shows rdBNail.
    ''' </summary>
    Private Sub rdGDai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGDai.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdShogun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdShogun.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' With rdKirin checked, Hitzone reaches the last condition only after all ten earlier
    ''' conditions have been tested and found false.
    ''' </summary>
    Private Sub rdKirin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdKirin.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdATig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdATig.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDia.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdTig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTig.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdMonblos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMonblos.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdCeph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdCeph.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdPles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdPles.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdBas, rdGrav and rdBGrav are the only buttons whose layout includes rdBStomach.
    ''' </summary>
    Private Sub rdBas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBas.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdGypc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGypc.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdBGrav_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBGrav.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdWKush belongs to the ten-button rdKush group, the second largest after the first branch's
    ''' fifteen.
    ''' </summary>
    Private Sub rdWKush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdWKush.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdKush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdKush.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdGrav_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGrav.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdICham_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdICham.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdGIan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGIan.CheckedChanged
        Hitzone()

    End Sub

    Private Sub rdRKhezu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRKhezu.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdAlos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAlos.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdBConga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBConga.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdGaruga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGaruga.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdLos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLos.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdPIan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdPIan.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdWFata hides cbKO, like the other four buttons in the rdFata group.
    ''' </summary>
    Private Sub rdWFata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdWFata.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdCFata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdCFata.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdTeo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTeo.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdFata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdFata.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdSLos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdSLos.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdAka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAka.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdRWKush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRWKush.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdACFata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdACFata.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdKhezu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdKhezu.CheckedChanged
        Hitzone()

    End Sub

    Private Sub rdAAka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAAka.CheckedChanged
        Hitzone()

    End Sub

    Private Sub rdRKush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRKush.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdConga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdConga.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdShen is tested in the sixth condition of Hitzone and is the only monster there.
    ''' </summary>
    Private Sub rdShen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdShen.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdVCham_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdVCham.CheckedChanged
        Hitzone()

    End Sub

    Private Sub rdKutku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdKutku.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdLun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLun.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' rdLao gets its ten-part layout from its own condition, the ninth in Hitzone.
    ''' </summary>
    Private Sub rdLao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLao.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdFLun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdFLun.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdAWFata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAWFata.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdFTeo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdFTeo.CheckedChanged
        Hitzone()
    End Sub

    Private Sub rdIan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIan.CheckedChanged
        Hitzone()
    End Sub

    ''' <summary>
    ''' The Else part of a single-line If takes every colon-separated statement after it. When rdLS
    ''' is not checked, cbLS is therefore both hidden and unchecked, so a hidden option cannot stay
    ''' selected. The Then part only shows the box and leaves its Checked state as it was.
    ''' </summary>
    Private Sub rdLS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLS.CheckedChanged
        ' Example: while rdLS is checked, the first line shows cbLS and keeps its tick. When
        ' another weapon is picked, this handler runs again with rdLS false, and the first line
        ' hides and clears cbLS before the cbCB line is evaluated. The cbCB line then needs rdLS
        ' or rdGS checked; if neither is, cbCB is hidden and cleared as well.
        If rdLS.Checked = True Then cbLS.Visible = True Else cbLS.Visible = False : cbLS.Checked = False

        ' cbCB depends on two weapon buttons, so the same line also sits in rdGS_CheckedChanged.
        ' Both copies must stay identical, or cbCB visibility will depend on which button changed
        ' last.
        If rdLS.Checked = True Or rdGS.Checked = True Then cbCB.Visible = True Else cbCB.Visible = False : cbCB.Checked = False

    End Sub

    ''' <summary>
    ''' This handler only shows the help text. It reads and changes no form state.
    ''' </summary>
    Private Sub Defense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' MsgBox shows a modal box with an OK button and waits until the user closes it. The text
        ' is fixed and does not follow the selected monster. None of the defense values it quotes
        ' is read by any code in this file.
        MsgBox("From IronLancers formula (edited and shortened): Some of the quests vary in their ranking, such as Dual Rajang having a defense of 0.80 . Lao-Shan Lung has a value of 1.0 for all of it's quests while Shen Gaoren only has a defense of 0.80 in it's G rank quest. Akantor and Fatalis have a defense of 0.75 while Crimson and White Fatalis have a value of 0.80 . Some of the duals have 1.0 while others such as Dual Tigrex have a value of 0.80 and G rank Four Horns has 0.75")
    End Sub

    ''' <summary>
    ''' Both pnlShell and cbGK belong to the Then part, and both are hidden together in the Else
    ''' part. They show only while rdGL is checked and rdRed is not. The rdRed test is evaluated
    ''' only when rdGL's CheckedChanged fires.
    ''' </summary>
    Private Sub rdGL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGL.CheckedChanged
        ' Example: rdGL checked with rdRed unchecked shows pnlShell and cbGK. rdGL checked with
        ' rdRed also checked takes the Else part and hides both. Unlike the cbLS and cbCB lines,
        ' this Else part only hides cbGK and leaves its Checked state as it was.
        If rdGL.Checked = True And rdRed.Checked = False Then pnlShell.Visible = True : cbGK.Visible = True Else pnlShell.Visible = False : cbGK.Visible = False

    End Sub

    ''' <summary>
    ''' This duplicates the cbCB line in rdLS_CheckedChanged, so switching to or away from rdGS
    ''' updates the box. Leaving both weapons unchecks cbCB as well as hiding it.
    ''' </summary>
    Private Sub rdGS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGS.CheckedChanged
        ' Example: if cbCB was ticked before both weapons were briefly unchecked, the tick is
        ' already gone when rdGS is checked again. The Then part sets only Visible, so it shows
        ' cbCB unticked.
        If rdLS.Checked = True Or rdGS.Checked = True Then cbCB.Visible = True Else cbCB.Visible = False : cbCB.Checked = False
    End Sub

End Class
