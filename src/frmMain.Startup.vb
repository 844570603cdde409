Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public WithEvents txtInterval2 As System.Windows.Forms.TextBox
	Public WithEvents txtArmor4 As System.Windows.Forms.TextBox
	Public WithEvents txtInterval As System.Windows.Forms.TextBox
	Public WithEvents txtArmor As System.Windows.Forms.TextBox
	''' <summary>
	''' Windows Forms needs a single-threaded apartment for clipboard, drag-and-drop and common
	''' dialogs, so this attribute must stay on the entry point.
	''' </summary>
	<STAThread()> Public Shared Sub Main()
		' Blocks until this form closes, which ends the program.
		Application.Run(New frmMain())
	End Sub

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' Other managed objects are released only on an explicit Dispose; on the finalizer path
		' they may already be collected.
		If disposing Then
			' The container stays Nothing when the designer created no non-visual components, so
			' it is checked before use.
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		' Runs last so the base form releases its handle and child controls after the container is
		' cleaned up.
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer

#End Region

End Class
