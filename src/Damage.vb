' A Windows Forms form whose constructor builds its controls through InitializeComponent, and
' whose Dispose releases the designer component container before running the base form's cleanup;
' it also keeps private Double fields that start at zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Damage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim SHARPNESS As Double
    Dim ESHARP As Double
    Dim ATK As Double
    Dim RAGE As Double
    Dim CRIT As Double
    Dim KO As Double
    Dim CUT As Double
    Dim IMPACT As Double
    Dim FIRE As Double
    Dim WATER As Double
    Dim THUNDER As Double
    Dim DRAGON As Double
    Dim ICE As Double
    Dim RAW As Double
    Dim ELEMENT As Double
    Dim DEFENSE As Double
    Dim LSTAGGER As Double
    Dim RSTAGGER As Double
    Dim Shot As Double
    Dim Charge As Double

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing is True) and
            ' only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure base cleanup still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
