' Windows Forms designer partial for a configuration form: it declares the form's controls and
' form-level fields, builds them through the constructor, and releases the designer's component
' container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConf
    Inherits System.Windows.Forms.Form
    Implements Upgradable

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr61 As ObsaRa.FullCtr
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxT_0 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr62 As ObsaRa.FullCtr
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label

    Private ListPar As New ArrayList
    Dim OnInit As Boolean = True
    ''' <summary>
    ''' Byte fields hold only 0 to 255, while abi3 is an Integer.
    ''' </summary>
    Dim abi1, abi2 As Byte
    Dim abi3 As Integer
    Dim abi4 As Byte
    Dim abi5 As Byte
    Dim abi6 As Byte

    ''' <summary>
    ''' Upper bound 5 gives each array six FullCtr slots, indices 0 to 5, all Nothing until
    ''' assigned.
    ''' </summary>
    Dim CtrPolvere1(5), CtrPolvere2(5), CtrPolvere3(5), CtrMixer(5) As FullCtr

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and
            ' only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, base form disposal runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
