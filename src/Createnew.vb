' Declares the designer-managed half of a form: a constructor that builds its controls, a Dispose
' override that releases the designer's component container, and fields for text boxes, combo
' boxes, labels, panels and two buttons. The constructor must run InitializeComponent before any
' control field is read, because until then every one of those fields is Nothing. Every field is
' Friend WithEvents except the components container and the mouse_cursor Point, so event handlers
' declared with Handles attach to the controls automatically.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Createnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls and assigns them to the fields below.
    ''' Any code placed before this call would find Nothing in every control field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call. When disposing is False the
        ' call comes from finalization, where other managed objects may already be finalized and
        ' must not be touched. The Nothing check covers a form for which the designer never
        ' created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, whether or not the container existed. That way the
        ' form's window handle and its own resources are released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control field is WithEvents, a handler declared with Handles on it attaches as
    ''' soon as a control is assigned. Assigning a different control to the field later moves that
    ''' handler to the new instance. Friend access lets other code in the same assembly read and
    ''' change these controls directly.
    ''' </summary>
    Friend WithEvents t6d As System.Windows.Forms.TextBox
    Friend WithEvents t8a As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents t6c As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents t6b As System.Windows.Forms.TextBox
    Friend WithEvents t8 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents t6a As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents c5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents t5d As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents t5c As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents t5b As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents t5a As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents c4 As System.Windows.Forms.ComboBox
    Friend WithEvents c3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents t3d As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents t4d As System.Windows.Forms.TextBox
    Friend WithEvents t3c As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents t3b As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents t4c As System.Windows.Forms.TextBox
    Friend WithEvents t3a As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents t4b As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents c2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents t2d As System.Windows.Forms.TextBox
    Friend WithEvents t4a As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents t2c As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents t2b As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents t2a As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The panels are declared like the other controls. The order of declarations here has no
    ''' effect on layout or nesting, which depend only on how InitializeComponent adds controls to
    ''' each Controls collection.
    ''' </summary>
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents p10 As System.Windows.Forms.Panel
    Friend WithEvents p9 As System.Windows.Forms.Panel
    Friend WithEvents p8 As System.Windows.Forms.Panel
    Friend WithEvents p7 As System.Windows.Forms.Panel
    Friend WithEvents p6 As System.Windows.Forms.Panel
    Friend WithEvents p5 As System.Windows.Forms.Panel
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel

    'gets postion of mouse
    Dim mouse_cursor As Point
End Class
