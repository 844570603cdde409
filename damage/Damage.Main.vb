Partial Public Class Damage

    ''' <summary>
    ''' Starts the Damage calculator as its own main window, as frmMain's Sub Main does for frmMain.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Blocks until this form closes, which ends the program.
        Application.Run(New Damage())
    End Sub

End Class
