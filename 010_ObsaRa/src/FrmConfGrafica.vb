' Windows Forms form class that declares labels, three track bars and PowerPacks rectangle shapes
' as WithEvents fields, plus several arrays of picture boxes. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before the base form
' does its own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConfGrafica
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's cleanup run even if releasing the component
        ' container throws.
        Try
            ' Components are released only on an explicit dispose (disposing is True), not during
            ' finalization, and only if a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them, so their event
    ''' handlers attach only after construction.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelSave As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Picture box slots with indices 0 to 5, six entries in all, each starting as Nothing until
    ''' assigned.
    ''' </summary>
    Dim EV(0 To 5) As PictureBox
    ''' <summary>
    ''' Two-dimensional slots of 6 rows by 3 columns, 18 picture boxes in total.
    ''' </summary>
    Dim EP(0 To 5, 0 To 2) As PictureBox
    ''' <summary>
    ''' Nine slots, indices 0 to 8.
    ''' </summary>
    Dim SC(0 To 8) As PictureBox
    Dim ER(0 To 5) As PictureBox
    Dim MI(0 To 5) As PictureBox
    ''' <summary>
    ''' Single picture box reference that is Nothing until set.
    ''' </summary>
    Dim DragPB As PictureBox

    ''' <summary>
    ''' InitializeComponent runs first so the control fields are filled before anything else uses
    ''' the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
