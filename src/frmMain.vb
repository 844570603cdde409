' Declares the controls of a Windows Forms window, plus one private flag. The controls include a
' tab control, four tab pages, labels, text boxes, combo boxes, check boxes, track bars, buttons
' and a main menu with an options item. Every control field is declared WithEvents, so this
' class's methods can attach to the controls' events with Handles clauses, and assigning a new
' control to a field moves those handlers to it. No values, layout or instances are set here, so
' each field stays Nothing until something assigns it.
Partial Public Class frmMain


    Inherits System.Windows.Forms.Form

#Region "Windows Forms Designer generated code "

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls and their properties,
    ''' not only this form, so renaming or retyping one can affect callers elsewhere in the
    ''' assembly.
    ''' </summary>
    Friend WithEvents lblSunderingchance2 As System.Windows.Forms.Label
    Friend WithEvents txtSunderingchance2 As System.Windows.Forms.TextBox
    Friend WithEvents lblInterval2 As System.Windows.Forms.Label
    Friend WithEvents lblWeapon3 As System.Windows.Forms.Label
    Friend WithEvents cboWeapon3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtWeapatt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblWeapatt4 As System.Windows.Forms.Label
    Friend WithEvents lblDPS2 As System.Windows.Forms.Label
    Friend WithEvents lblModifiers4 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate4 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabControl shows one TabPage at a time, and only the selected page's child controls are
    ''' visible. The four TabPage fields below are the page type it hosts.
    ''' </summary>
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabTRUDPS As System.Windows.Forms.TabPage
    Friend WithEvents chkVamp As System.Windows.Forms.CheckBox
    Friend WithEvents chkVamp2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents txtModifiers4 As System.Windows.Forms.TextBox
    Friend WithEvents lblSundering4 As System.Windows.Forms.Label
    Friend WithEvents txtSundering4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSunderingchance As System.Windows.Forms.TextBox
    Friend WithEvents lblArmor4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value is an Integer kept within its Minimum to Maximum range, and setting it
    ''' outside that range throws. Reading a chance from trkSunderingchance2 therefore never yields
    ''' a fraction or out-of-range number, unlike the text box beside it.
    ''' </summary>
    Friend WithEvents trkSunderingchance2 As System.Windows.Forms.TrackBar
    Friend WithEvents lblSund2 As System.Windows.Forms.Label
    Friend WithEvents txtModifiers As System.Windows.Forms.TextBox
    Friend WithEvents chkVamp3 As System.Windows.Forms.CheckBox
    Friend WithEvents tabWeapons As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSundering As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblWeapon As System.Windows.Forms.Label
    Friend WithEvents cboWeapon As System.Windows.Forms.ComboBox
    Friend WithEvents lblBasedmg As System.Windows.Forms.Label
    Friend WithEvents chkForcecrit As System.Windows.Forms.CheckBox
    Friend WithEvents lblModifier2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSundering As System.Windows.Forms.TextBox
    Friend WithEvents txtWeapatt As System.Windows.Forms.TextBox
    Friend WithEvents lblSundering2 As System.Windows.Forms.Label
    Friend WithEvents lblWeapatt2 As System.Windows.Forms.Label
    Friend WithEvents lblDamagerange As System.Windows.Forms.Label
    Friend WithEvents lblPercent2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPercent1 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate2 As System.Windows.Forms.Button
    Friend WithEvents txtDamagerange As System.Windows.Forms.TextBox
    Friend WithEvents lblArmorlevel As System.Windows.Forms.Label
    ''' <summary>
    ''' This field is Public rather than Friend, so code outside the assembly can read or replace
    ''' txtArmor2. Because it is WithEvents, replacing it from outside also rebinds this form's
    ''' Handles handlers to the new text box.
    ''' </summary>
    Public WithEvents txtArmor2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSundering2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWeapatt2 As System.Windows.Forms.TextBox
    Friend WithEvents lblArmor2 As System.Windows.Forms.Label
    Friend WithEvents txtModifiers2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAverage As System.Windows.Forms.Label
    Friend WithEvents txtBasedmg As System.Windows.Forms.TextBox
    Friend WithEvents txtAverage As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MainMenu and MenuItem are the older menu classes. A MainMenu only becomes the window's menu
    ''' bar once it is assigned to the form's Menu property, and mnuOptionsPref only appears when it
    ''' is added to a parent item's MenuItems.
    ''' </summary>
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsPref As System.Windows.Forms.MenuItem
    Friend WithEvents tabDPS As System.Windows.Forms.TabPage
    Friend WithEvents cboWeapon2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblModifiers As System.Windows.Forms.Label
    Friend WithEvents lblWeapon2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like txtArmor2, this field's Public access exposes the text box beyond the assembly, and
    ''' replacing it rebinds its WithEvents handlers.
    ''' </summary>
    Public WithEvents txtArmor3 As System.Windows.Forms.TextBox
    Friend WithEvents lblSundering3 As System.Windows.Forms.Label
    Friend WithEvents lblWeapatt As System.Windows.Forms.Label
    Friend WithEvents lblWeapatt3 As System.Windows.Forms.Label
    Friend WithEvents txtSundering3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtActualdmg As System.Windows.Forms.TextBox
    Friend WithEvents txtWeapatt3 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblArmor3 As System.Windows.Forms.Label
    Friend WithEvents lblActualdmg As System.Windows.Forms.Label
    Friend WithEvents tabRawdmg As System.Windows.Forms.TabPage
    Friend WithEvents lblSund As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This track bar has the same Integer-only, range-limited Value as trkSunderingchance2.
    ''' </summary>
    Friend WithEvents trkSunderingchance As System.Windows.Forms.TrackBar
    Friend WithEvents lblSunderingchance As System.Windows.Forms.Label
    Friend WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents lblModifiers3 As System.Windows.Forms.Label
    Friend WithEvents txtDPS As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate3 As System.Windows.Forms.Button
    Friend WithEvents txtModifiers3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDPS2 As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Public Variables"

    ''' <summary>
    ''' Despite the region name, weaperr is Private, so only this class can read or set it. As a
    ''' Boolean field it starts as False in every new form instance until code assigns it.
    ''' </summary>
    Private weaperr As Boolean

#End Region

End Class
