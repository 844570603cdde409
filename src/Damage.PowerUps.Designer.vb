Partial Class Damage
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbAMd As System.Windows.Forms.CheckBox
    Friend WithEvents cbHAL2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbALg As System.Windows.Forms.CheckBox
    Friend WithEvents cbHAL As System.Windows.Forms.CheckBox
    Friend WithEvents cbElm As System.Windows.Forms.CheckBox
    Friend WithEvents cbHAS As System.Windows.Forms.CheckBox
    Friend WithEvents cbHAS2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbPWC As System.Windows.Forms.CheckBox
    Friend WithEvents cbPWT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rdNeg As System.Windows.Forms.RadioButton
    Friend WithEvents rdPos As System.Windows.Forms.RadioButton
    Friend WithEvents rdAff As System.Windows.Forms.RadioButton
    Friend WithEvents cbSl As System.Windows.Forms.CheckBox
    Friend WithEvents cbLS As System.Windows.Forms.CheckBox
    Friend WithEvents pnlAff As System.Windows.Forms.Panel
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents rdFFoot As System.Windows.Forms.RadioButton
    Friend WithEvents Tooltips As System.Windows.Forms.ToolTip
    Friend WithEvents cbStun As System.Windows.Forms.CheckBox
    Friend WithEvents cbKO As System.Windows.Forms.CheckBox
    Friend WithEvents cbRage As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pnlShell As System.Windows.Forms.Panel
    Friend WithEvents rdS3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdS2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdS1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdL3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdL2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdL1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdN2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdN3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdN1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbGK As System.Windows.Forms.CheckBox
    Friend WithEvents cbCB As System.Windows.Forms.CheckBox
    Friend WithEvents tbDEFENSE As System.Windows.Forms.TrackBar
    Friend WithEvents lblDef As System.Windows.Forms.Label
End Class
