<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FullCtr71E As FullCtr
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents FullCtr70E As FullCtr
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    ''' <summary>
    ''' The s set runs on to 80 and 81, and the plain set runs to 83, but there is no 80 or 81 with
    ''' the E suffix. Any code that builds counter names from a number and a suffix has to use a
    ''' different upper bound for each set.
    ''' </summary>
    Friend WithEvents FullCtr81s As FullCtr
    Friend WithEvents FullCtr80s As FullCtr
    Friend WithEvents FullCtr80 As FullCtr
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents FullCtr81 As FullCtr
    Friend WithEvents Label228 As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons are mutually exclusive only with the others in the same parent container.
    ''' Which group RadioButton4 to RadioButton6 belong to is decided by the container they are
    ''' added to, not by the order of these declarations.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButton7 shares exclusion with RadioButton1 to RadioButton3 or RadioButton4 to
    ''' RadioButton6 only if it has the same parent container as them. Where it is declared makes no
    ''' difference.
    ''' </summary>
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents FullCtr82 As FullCtr
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents FullCtr83 As FullCtr
    Friend WithEvents Label232 As System.Windows.Forms.Label

    ''' <summary>
    ''' ListPar is made with the form, so makeList can fill it at Load. As an ArrayList it holds
    ''' Object items, so every read needs a cast,
    ''' and a wrong element type fails only at run time. Unlike the controls, this field and the
    ''' ones below are Private, so other forms cannot reach them.
    ''' </summary>
    Private ListPar As New ArrayList
    ''' <summary>
    ''' OnInit starts True, so the values shown at the first read are not written back.
    ''' </summary>
    Private OnInit As Boolean = True
    ''' <summary>
    ''' TipoFrigo and TipoVista are Byte: they read 0 until assigned and hold only 0 to 255. With
    ''' Visual Basic's default overflow checking, assigning 256 or -1 raises OverflowException
    ''' instead of wrapping to 0 or 255.
    ''' </summary>
    Private TipoFrigo As Byte
    Private TipoVista As Byte
    ''' <summary>
    ''' abi1 to abi4 follow the same Byte rules: 0 until set, range 0 to 255, and an out-of-range
    ''' assignment raises OverflowException rather than wrapping.
    ''' </summary>
    Private abi1 As Byte
    Private abi2 As Byte
    Private abi3 As Byte
    Private abi4 As Byte
End Class
