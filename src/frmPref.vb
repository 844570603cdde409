Public Class frmPref

#Region " Windows Form Designer generated code "

	''' <summary>
	''' InitializeComponent must run before anything touches the form's settings.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

End Class
