' Computes Shot and Charge from DEFENSE and FIRE according to which of nine level radio buttons is
' checked, and keeps the form's option controls consistent. GL picks one Shot and Charge formula
' and then applies the cbGK bonus, so it relies on those controls, DEFENSE and FIRE being set
' first. The CheckedChanged handlers make checkboxes exclude each other and show or hide pnlAff
' through Affinity, and the trackbar handler updates the defense label.
Partial Public Class Damage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch scales a base plus a FIRE term by DEFENSE, and the 1, 2 and 3 buttons of every
    ''' letter share one Charge formula. With rdN1, DEFENSE 1 and FIRE 100, Shot is 12 + 4 = 16 and
    ''' Charge is 30 + 10 = 40.
    ''' </summary>
    Sub GL()
        If rdN1.Checked Then
            Shot = DEFENSE * (12 + 0.04 * FIRE)
            Charge = DEFENSE * (30 + 0.1 * FIRE)
        ElseIf rdN2.Checked Then
            Shot = DEFENSE * (15 + 0.05 * FIRE)
            Charge = DEFENSE * (36 + 0.12 * FIRE)
        ElseIf rdN3.Checked Then
            Shot = DEFENSE * (18 + 0.06 * FIRE)
            Charge = DEFENSE * (42 + 0.14 * FIRE)
        ElseIf rdL1.Checked Then
            Shot = DEFENSE * (18 + 0.09 * FIRE)
            Charge = DEFENSE * (30 + 0.1 * FIRE)
        ElseIf rdL2.Checked Then
            Shot = DEFENSE * (22 + 0.1 * FIRE)
            Charge = DEFENSE * (36 + 0.12 * FIRE)
        ElseIf rdL3.Checked Then
            Shot = DEFENSE * (28 + 0.14 * FIRE)
            Charge = DEFENSE * (42 + 0.14 * FIRE)
        ElseIf rdS1.Checked Then
            Shot = DEFENSE * (24 + 0.06 * FIRE)
            Charge = DEFENSE * (30 + 0.1 * FIRE)
        ElseIf rdS2.Checked Then
            Shot = DEFENSE * (32 + 0.08 * FIRE)
            Charge = DEFENSE * (36 + 0.12 * FIRE)
        ElseIf rdS3.Checked Then
            Shot = DEFENSE * (40 + 0.1 * FIRE)
            Charge = DEFENSE * (42 + 0.14 * FIRE)
        End If
        ' The bonus applies after the branch, turning the example into 17.6 and 44; if no level
        ' button is checked, the branch leaves Shot and Charge as they were.
        If cbGK.Checked Then
            Shot = Shot * 1.1
            Charge = Charge * 1.1
        End If
    End Sub

    ''' <summary>
    ''' Reads all three buttons instead of the sender, so every caller gets the same result, and
    ''' while the panel is hidden its selection falls back to rdAff.
    ''' </summary>
    Sub Affinity()
        If rdYlw.Checked Or rdOr.Checked Or rdRed.Checked Then
            pnlAff.Visible = False
            rdAff.Checked = True
        Else
            pnlAff.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each colour handler fires on both check and uncheck, so switching colours calls Affinity
    ''' twice.
    ''' </summary>
    Private Sub rdRed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRed.CheckedChanged
        Affinity()
    End Sub

    Private Sub rdOr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdOr.CheckedChanged
        Affinity()
    End Sub

    Private Sub rdYlw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdYlw.CheckedChanged
        Affinity()
    End Sub

    Private Sub rdGrn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdGrn.CheckedChanged
        Affinity()
    End Sub

    Private Sub rdBlu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBlu.CheckedChanged
        Affinity()
    End Sub

    Private Sub rdWht_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdWht.CheckedChanged
        Affinity()
    End Sub

    ''' <summary>
    ''' With the next two handlers this keeps at most one of cbASm, cbAMd and cbALg checked.
    ''' Clearing the others raises their handlers, which act only when Checked is True, so the chain
    ''' stops there.
    ''' </summary>
    Private Sub cbASm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbASm.CheckedChanged
        If cbASm.Checked Then
            cbAMd.Checked = False
            cbALg.Checked = False
        End If
    End Sub

    Private Sub cbAMd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAMd.CheckedChanged
        If cbAMd.Checked Then
            cbASm.Checked = False
            cbALg.Checked = False
        End If
    End Sub

    Private Sub cbALg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbALg.CheckedChanged
        If cbALg.Checked Then
            cbASm.Checked = False
            cbAMd.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same two-way exclusion as cbAPS, and below for cbDemon and cbMDemon.
    ''' </summary>
    Private Sub cbAPP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAPP.CheckedChanged
        If cbAPP.Checked Then
            cbAPS.Checked = False
        End If
    End Sub

    Private Sub cbAPS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAPS.CheckedChanged
        If cbAPS.Checked Then
            cbAPP.Checked = False
        End If
    End Sub

    Private Sub cbDemon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDemon.CheckedChanged
        If cbDemon.Checked Then
            cbMDemon.Checked = False
        End If
    End Sub

    Private Sub cbMDemon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMDemon.CheckedChanged
        If cbMDemon.Checked Then
            cbDemon.Checked = False
        End If
    End Sub

    Private Sub cbHAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHAS.CheckedChanged
        If cbHAS.Checked Then
            cbHAL.Checked = False
            cbHAL2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking cbHAS2 also checks cbHAS, whose handler clears both HAL boxes again; cbHAL2 mirrors
    ''' this by forcing cbHAL on.
    ''' </summary>
    Private Sub cbHAS2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHAS2.CheckedChanged
        If cbHAS2.Checked Then
            cbHAS.Checked = True
            cbHAL.Checked = False
            cbHAL2.Checked = False
        End If
    End Sub

    Private Sub cbHAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHAL.CheckedChanged
        If cbHAL.Checked Then
            cbHAS.Checked = False
            cbHAS2.Checked = False
        End If
    End Sub

    Private Sub cbHAL2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHAL2.CheckedChanged
        If cbHAL2.Checked Then
            cbHAS.Checked = False
            cbHAS2.Checked = False
            cbHAL.Checked = True
        End If
    End Sub

    Private Sub tbDEFENSE_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDEFENSE.Scroll
        ' & binds looser than -, so a Value of 30 shows "Defense: 0.7". Only Scroll updates the
        ' label, which user moves raise but setting Value in code does not.
        lblDef.Text = "Defense: " & 1 - (tbDEFENSE.Value / 100)
    End Sub

End Class
