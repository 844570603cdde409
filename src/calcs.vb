Option Strict On

Partial Public Class calcs
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' txtCalcs stays Nothing until InitializeComponent runs, so use it afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
