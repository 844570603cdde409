' Keeps duplicated inputs on different tabs in step. The fourth sundering and armor boxes push
' their text into the other three copies, while the sundering-chance sliders and text boxes mirror
' each other in pairs. The preferences menu opens a modal dialog.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Manual Code"
    ''' <summary>
    ''' Copying runs one way only: edits in the other three boxes are not passed back here.
    ''' </summary>
    Private Sub txtSundering4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSundering4.TextChanged
        txtSundering.Text = txtSundering4.Text
        txtSundering2.Text = txtSundering4.Text
        txtSundering3.Text = txtSundering4.Text

    End Sub

    Private Sub txtArmor4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArmor4.TextChanged
        txtArmor.Text = txtArmor4.Text
        txtArmor2.Text = txtArmor4.Text
        txtArmor3.Text = txtArmor4.Text

    End Sub
    Private Sub mnuOptionsPref_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsPref.Click
        Dim newPrefForm As New frmPref()
        newPrefForm.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so Dispose runs only after the user is done
        ' with it.
        newPrefForm.Dispose()
    End Sub
    Private Sub trkSunderingchance_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSunderingchance.ValueChanged
        lblSund.Text = CStr(trkSunderingchance.Value)
        ' The partner handler writes this value back, but a TrackBar does not raise ValueChanged
        ' for its current value, so the exchange stops.
        trkSunderingchance2.Value = trkSunderingchance.Value
    End Sub

    Private Sub trkSunderingchance2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSunderingchance2.ValueChanged
        lblSund2.Text = CStr(trkSunderingchance2.Value)
        trkSunderingchance.Value = trkSunderingchance2.Value
    End Sub

    Private Sub txtSunderingchance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSunderingchance.TextChanged
        txtSunderingchance2.Text = txtSunderingchance.Text
    End Sub

    Private Sub txtSunderingchance2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSunderingchance2.TextChanged
        txtSunderingchance.Text = txtSunderingchance2.Text
    End Sub

    Private Sub tabDPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabDPS.Click

    End Sub
#End Region

End Class
