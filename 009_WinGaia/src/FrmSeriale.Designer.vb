<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSeriale
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta per Progettazione Windows Form
    'può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Timer2
        '
        '
        'Timer3
        '
        Me.Timer3.Interval = 200
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        ' ParityReplace = 0 left out: Mono's SerialPort does not implement it (and with Parity None it has no effect).
        Me.SerialPort1.ReadBufferSize = 1024
        Me.SerialPort1.WriteBufferSize = 512
        '
        'Timer6
        '
        Me.Timer6.Interval = 3000
        '
        'FrmSeriale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(125, 45)
        Me.ControlBox = False
        ' No frame (the designer gave Fixed3D): Load makes the window 0 x 0, where Mono fails to draw a 3D frame (GDI+ error).
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmSeriale"
        Me.Opacity = 0
        Me.Text = "FrmSeriale"
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Protected Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Protected Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Protected Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Protected Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Public WithEvents Timer6 As System.Windows.Forms.Timer
    Public WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
