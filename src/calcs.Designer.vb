Partial Public Class calcs

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtCalcs As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtCalcs = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtCalcs
        '
        Me.txtCalcs.AcceptsReturn = True
        Me.txtCalcs.Multiline = True
        Me.txtCalcs.Name = "txtCalcs"
        Me.txtCalcs.Size = New System.Drawing.Size(296, 264)
        Me.txtCalcs.TabIndex = 0
        Me.txtCalcs.Text = ""
        '
        'calcs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtCalcs})
        Me.Name = "calcs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "calcs"
        Me.ResumeLayout(False)

    End Sub

End Class
