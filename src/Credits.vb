Public Class Credits

    ''' <summary>
    ''' InitializeComponent fills the read-only text with the instructions and info.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
