<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form designer maintains these declarations from the form's layout, so hand edits made
    ''' only here can be replaced the next time the form is saved in the designer. Non-visual
    ''' components added to this container are disposed along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The order of these declarations has no effect on the screen. Position, tab order and
    ''' stacking come from each control's Location, TabIndex and the order it is added to its
    ''' parent.
    ''' </summary>
    Friend WithEvents Label4_60 As System.Windows.Forms.Label
    Friend WithEvents Label4_39 As System.Windows.Forms.Label
    Friend WithEvents Label4_59 As System.Windows.Forms.Label
    Friend WithEvents Label4_45 As System.Windows.Forms.Label
    Friend WithEvents Label4_57 As System.Windows.Forms.Label
    Friend WithEvents Label4_44 As System.Windows.Forms.Label
    Friend WithEvents Label4_58 As System.Windows.Forms.Label
    Friend WithEvents Label4_43 As System.Windows.Forms.Label
    Friend WithEvents Label4_56 As System.Windows.Forms.Label
    Friend WithEvents Label4_42 As System.Windows.Forms.Label
    Friend WithEvents Label4_55 As System.Windows.Forms.Label
    Friend WithEvents Label4_41 As System.Windows.Forms.Label
    Friend WithEvents Label4_54 As System.Windows.Forms.Label
    Friend WithEvents Label4_40 As System.Windows.Forms.Label
    Friend WithEvents Label4_53 As System.Windows.Forms.Label
    Friend WithEvents Label4_38 As System.Windows.Forms.Label
    Friend WithEvents Label4_52 As System.Windows.Forms.Label
    Friend WithEvents Label4_37 As System.Windows.Forms.Label
    Friend WithEvents Label4_51 As System.Windows.Forms.Label
    Friend WithEvents Label4_36 As System.Windows.Forms.Label
    Friend WithEvents Label4_50 As System.Windows.Forms.Label
    Friend WithEvents Label4_34 As System.Windows.Forms.Label
    Friend WithEvents Label4_49 As System.Windows.Forms.Label
    Friend WithEvents Label4_35 As System.Windows.Forms.Label
    Friend WithEvents Label4_48 As System.Windows.Forms.Label
    Friend WithEvents Label4_33 As System.Windows.Forms.Label
    Friend WithEvents Label4_47 As System.Windows.Forms.Label
    Friend WithEvents Label4_32 As System.Windows.Forms.Label
    Friend WithEvents Label4_46 As System.Windows.Forms.Label
    Friend WithEvents Label4_31 As System.Windows.Forms.Label

#Region " Variabili "
    ''' <summary>
    ''' Dim at class level means Private, so these fields are visible only inside FrmDosi, unlike
    ''' the Friend controls above, which the whole assembly can reach.
    ''' </summary>
    Dim ctrl As Control
    ''' <summary>
    ''' NoWrite, Prima and PrimaLettura start as False and ContaDati as 0. IndexBevanda and ctrl
    ''' start as Nothing, so calling a String or Control member on them before they are first set
    ''' throws NullReferenceException.
    ''' </summary>
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True
    Dim IndexBevanda As String
    Dim ContaDati As Integer
    Dim Prima As Boolean
    ''' <summary>
    ''' ThisForm is a Byte, so only values from 0 to 255 fit in it.
    ''' </summary>
    Dim ThisForm As Byte
#End Region

End Class
