Imports System.Windows.Forms

Public Class FrmAzionePre
    ''' <summary>
    ''' Stays True until the first timer tick has loaded the values, so ValueChanged events raised
    ''' by loadValues are not written back to the PLC.
    ''' </summary>
    Dim OnInit As Boolean = True

    Private Sub FrmAzionePre_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Definisce il form parente  
        Me.MdiParent = MDIForm
        ' Fa il load della lista delle variabili  
        makeList()
        ' Setta le label nella lingua adeguata     
        LingueAndCOM.AggiornaLabel(Me)
        ' Attiva il timer  
        Timer1.Enabled = True
    End Sub
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub

#Region "Gestione lettura pagine dal PLC e ciclo di controllo"

#Region "Gestione Timer"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' torna se il sistema è impegnato in una operazione critica  
        If ReadWrite.busy Then Exit Sub
        ' blocca il timer  
        Timer1.Enabled = False
        ' legge le variabili  
        If Routine.ReadGroup(14, True) Then ' Se la lettura è andata bene aggiorna la recipe e abilita 
            ' This must run before OnInit is cleared, or every loaded value would be echoed back
            ' to the PLC.
            loadValues()
            EnabComp(True)
        Else ' altrimenti disabilita la Groupbox 
            EnabComp(False)
        End If
        ' si sgancia dall'init  
        OnInit = False
    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        ' Only top-level controls; disabling GroupBox1 also disables its counters.
        For Each ctr In Me.Controls
            ctr.Enabled = flag
        Next

    End Sub
#End Region
    Private Sub loadValues()
        Dim Par As Costanti.Par
        For Each Par In ListPar
            Call Routine.setNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
        Next
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)    ' Se non ho ancora cliccato nulla non aggiorno il PLC  

        If OnInit Then Exit Sub
        Dim Par As Costanti.Par = Routine.getPar(ListPar, CType(sender, FullCtr))
        ' Scrive il valore sul PLC  
        Routine.writeNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)

    End Sub

    Private ListPar As New Collections.ArrayList

    ''' <summary>
    ''' Call once only: a second call would duplicate entries and handlers, writing each change
    ''' twice.
    ''' </summary>
    Private Sub makeList()
        ' Group 14 must match ReadGroup(14); indexes 0 to 8 follow FullCtr1 to FullCtr9.
        ListPar.Add(Routine.makePar(FullCtr1, 14, 0))
        ListPar.Add(Routine.makePar(FullCtr2, 14, 1))
        ListPar.Add(Routine.makePar(FullCtr3, 14, 2))
        ListPar.Add(Routine.makePar(FullCtr4, 14, 3))
        ListPar.Add(Routine.makePar(FullCtr5, 14, 4))
        ListPar.Add(Routine.makePar(FullCtr6, 14, 5))
        ListPar.Add(Routine.makePar(FullCtr7, 14, 6))
        ListPar.Add(Routine.makePar(FullCtr8, 14, 7))
        ListPar.Add(Routine.makePar(FullCtr9, 14, 8))


        Dim Par As Costanti.Par
        For Each Par In ListPar
            AddHandler Par.Controllo.ValueChanged, AddressOf Me.FullCtr_ValueChanged
        Next
    End Sub
#End Region

End Class
