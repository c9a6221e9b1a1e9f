''' <summary>
''' Nine numeric controls are bound to parameters 59 to 67 of group 0 and loaded once the device
''' group has been read. Each later edit is written back, and any two controls holding the same
''' nonzero value are shown in red. makeList builds ListPar and wires handlers on load, then the
''' timer performs the first read. Vett mirrors the nine values, and OnInit keeps the initial load
''' from writing anything back.
''' </summary>
Public Class FrmTastiProgrammazione

    ''' <summary>
    ''' Stays True until the first timer tick ends, so ValueChanged events raised while loadValues
    ''' fills the controls update Vett but write nothing back.
    ''' </summary>
    Dim OnInit As Boolean = True
    Dim ListPar As New ArrayList
    ''' <summary>
    ''' Indices 0 to 8, one per control, matching the digit at the end of each FullCtr name.
    ''' </summary>
    Dim Vett(8) As Byte
    Private Sub FrmTastiProgrammazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = My.Forms.MDIForm
        makeList()
        LingueAndCOM.AggiornaLabel(Me)
        Timer1.Enabled = True
    End Sub

    '******* Funzione per richiamo traduzioni
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While another transfer is busy the tick just returns and the timer keeps running; it is
        ' disabled only once a read is attempted.
        If ReadWrite.busy Then Exit Sub
        Timer1.Enabled = False
        ' The read is attempted once: on failure every control stays disabled, since the timer is
        ' already off.
        If Routine.ReadGroup(0, True) Then
            loadValues()
            SetRed()

            EnabComp(True)

        Else
            EnabComp(False)
        End If
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        For Each ctr In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub
    'Funzione che carica i valori nel form
    Private Sub loadValues()
        Dim parametro As Costanti.Par
        For Each parametro In ListPar
            Routine.setNumeric(parametro.Controllo, parametro.Gruppo, parametro.IDPar)
        Next
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' substring(7) skips the seven letters of "FullCtr", so FullCtr3 stores into Vett(3). This
        ' runs before the OnInit check, so the initial load also fills Vett before SetRed.
        Vett(CByte(sender.name.substring(7))) = CByte(sender.value)
        If OnInit Then Exit Sub
        Dim parametro As Costanti.Par = Routine.getPar(ListPar, CType(sender, FullCtr))
        Routine.writeNumeric(parametro.Controllo, parametro.Gruppo, parametro.IDPar)
        ' Setta i rossi
        SetRed()
    End Sub

    Private Sub SetRed()
        ' Compares every pair once; zero never counts as a duplicate. Example: values 2,0,2,0,0,…
        ' mark controls 0 and 2 red, while the zeros stay white.
        Dim vRed(8) As Boolean
        For c As Integer = 0 To 8
            If Vett(c) <> 0 Then
                For u As Integer = c + 1 To 8
                    If Vett(u) = Vett(c) Then
                        vRed(c) = True
                        vRed(u) = True
                    End If
                Next
            End If
        Next
        If vRed(0) Then
            FullCtr0.BackColor = Color.Red
        Else
            FullCtr0.BackColor = SystemColors.Window
        End If
        If vRed(1) Then
            FullCtr1.BackColor = Color.Red
        Else
            FullCtr1.BackColor = SystemColors.Window
        End If
        If vRed(2) Then
            FullCtr2.BackColor = Color.Red
        Else
            FullCtr2.BackColor = SystemColors.Window
        End If
        If vRed(3) Then
            FullCtr3.BackColor = Color.Red
        Else
            FullCtr3.BackColor = SystemColors.Window
        End If
        If vRed(4) Then
            FullCtr4.BackColor = Color.Red
        Else
            FullCtr4.BackColor = SystemColors.Window
        End If
        If vRed(5) Then
            FullCtr5.BackColor = Color.Red
        Else
            FullCtr5.BackColor = SystemColors.Window
        End If
        If vRed(6) Then
            FullCtr6.BackColor = Color.Red
        Else
            FullCtr6.BackColor = SystemColors.Window
        End If
        If vRed(7) Then
            FullCtr7.BackColor = Color.Red
        Else
            FullCtr7.BackColor = SystemColors.Window
        End If
        If vRed(8) Then
            FullCtr8.BackColor = Color.Red
        Else
            FullCtr8.BackColor = SystemColors.Window
        End If
    End Sub


    'Funzione che crea la lista dei parametri
    Private Sub makeList()

        ' FullCtr0 to FullCtr8 map in order to parameter IDs 59 to 67.
        ListPar.Add(Routine.makePar(FullCtr0, 0, 59))
        ListPar.Add(Routine.makePar(FullCtr1, 0, 60))
        ListPar.Add(Routine.makePar(FullCtr2, 0, 61))
        ListPar.Add(Routine.makePar(FullCtr3, 0, 62))
        ListPar.Add(Routine.makePar(FullCtr4, 0, 63))
        ListPar.Add(Routine.makePar(FullCtr5, 0, 64))
        ListPar.Add(Routine.makePar(FullCtr6, 0, 65))
        ListPar.Add(Routine.makePar(FullCtr7, 0, 66))
        ListPar.Add(Routine.makePar(FullCtr8, 0, 67))
        Dim parametro As Costanti.Par
        For Each parametro In ListPar
            ' Handlers are attached here, before loadValues, so the initial load fires them.
            AddHandler parametro.Controllo.ValueChanged, New System.EventHandler(AddressOf FullCtr_ValueChanged)
        Next

    End Sub

End Class
