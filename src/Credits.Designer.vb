Partial Class Credits
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtInfo As System.Windows.Forms.TextBox

    'InitializeComponent Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtInfo
        '
        Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInfo.Lines = New String() {"Instructions", "", _
            "1. Type the weapon attack into ""Weapon attack"" and the weapon element into ""Weapon element"" (0 for none).", _
            "2. Pick the monster, then the body part you hit. Only that monster's body parts are shown.", _
            "3. Pick the weapon type, its sharpness and its element.", _
            "4. Pick the affinity (red, orange and yellow sharpness have none) and tick your powerups. Gunlance shows its shell types, Long Sword its Spirit Gauge.", _
            "5. Move the defense slider to the quest's defense; ""Notes on defense"" lists the known ones.", _
            "6. Click Calculate. The list shows the damage of every attack of the weapon and the stagger limit of the body part.", "", _
            "Info", "", _
            "The defense values follow IronLancers formula (edited and shortened).", _
            "Monster and hero pose stats were last locked in on Jan 17th 2012."}
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInfo.TabIndex = 0
        '
        'Credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.Controls.Add(Me.txtInfo)
        Me.Name = "Credits"
        Me.Text = "Instructions and info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
