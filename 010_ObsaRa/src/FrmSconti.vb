''' <summary>
''' Builds a form of 52 numeric controls that edit parameters 50 to 101 of group 7 and writes each
''' edit straight back through Routine.writeNumeric. On load it pairs each control with its group
''' and ID, numbers 50 labels, then starts a timer. The first tick reads groups 7 and 4, fills the
''' controls and enables them, or disables them if either read fails. The OnInit flag blocks
''' write-back while values or decimal settings are being loaded, so filling a control never echoes
''' its value back. Group 4 parameter 1 sets the decimal places for every control.
''' </summary>
Public Class FrmSconti
    Implements Upgradable

    ''' <summary>
    ''' Starts True so that no ValueChanged event raised before the first successful tick reaches
    ''' writeNumeric.
    ''' </summary>
    Dim OnInit As Boolean = True
    Private ListPar As New ArrayList
    Private ListaLabel As New ArrayList

    Private Sub FrmSconti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm

        '‘	VARIABILI - INIZIALIZZAZIONE
        makeList()

        ' makeList must run first, because InitMessaggi indexes ListaLabel.
        InitMessaggi()

        '‘	COMUNICAZIONE
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        '‘ LINGUA
        LingueAndCOM.AggiornaLabel(Me)
        ' Walks exactly the 50 entries makeList puts in ListaLabel, so Label1 gets " 1" and
        ' Label50 gets " 50" appended to the text set by AggiornaLabel.
        Dim i As Byte
        For i = 0 To 49
            ListaLabel(i).text += " " & (i + 1)
        Next i
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Returns with the timer still enabled, so the read is tried again on the next tick until
        ' ReadWrite is free.
        If ReadWrite.busy Then Exit Sub

        ' Turning the timer off makes the load below run once.
        Timer1.Enabled = False

        ' VB's And does not short-circuit, so both groups are read even when the first read fails.
        If Routine.ReadGroup(7, True) And Routine.ReadGroup(4, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        OnInit = False
    End Sub

    ''' <summary>
    ''' Touches only the form's direct children, so controls inside a container follow that
    ''' container's Enabled state.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each objComp As Control In Me.Controls
            objComp.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim par As Costanti.Par

        For Each par In ListPar
            Routine.setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next

        ' Applies the decimal setting from group 4 after the values are in place.
        refreshDati(4, 1)
    End Sub

    ''' <summary>
    ''' Only group 4, parameter 1 is acted on, and every other pair is ignored.
    ''' </summary>
    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Dim numPannello As Long
        Dim par As Costanti.Par

        Select Case Gruppo
            Case 4
                Select Case IDPar
                    Case 1
                        numPannello = Costanti.ListVal(4, 1)
                        ' For example, a value of 2 calls SetDecimal(2) on all 52 controls, while
                        ' a value of 5 leaves their current decimals unchanged.
                        If numPannello <= 3 Then
                            ' Raised around SetDecimal so that any ValueChanged it triggers is not
                            ' written back. OnInit is cleared afterwards even when this runs
                            ' during the first load.
                            OnInit = True
                            For Each par In ListPar
                                par.Controllo.SetDecimal(numPannello)
                            Next
                            OnInit = False
                        End If
                End Select
        End Select
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub

        Dim par As Costanti.Par

        ' Finds the entry whose control raised the event, then writes that control's value to its
        ' own group and ID.
        par = Routine.getPar(ListPar, CType(sender, FullCtr))

        Routine.writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub

    ''' <summary>
    ''' Each control N is paired with group 7, ID N + 49, so FullCtr1 maps to 50 and FullCtr52 maps
    ''' to 101. The order here is the order loadValues reads them in.
    ''' </summary>
    Private Sub makeList()
        Dim par As Costanti.Par
        'sconti
        ListPar.Add(Routine.makePar(Me.FullCtr1, 7, 50))
        ListPar.Add(Routine.makePar(Me.FullCtr2, 7, 51))
        ListPar.Add(Routine.makePar(Me.FullCtr3, 7, 52))
        ListPar.Add(Routine.makePar(Me.FullCtr4, 7, 53))
        ListPar.Add(Routine.makePar(Me.FullCtr5, 7, 54))
        ListPar.Add(Routine.makePar(Me.FullCtr6, 7, 55))
        ListPar.Add(Routine.makePar(Me.FullCtr7, 7, 56))
        ListPar.Add(Routine.makePar(Me.FullCtr8, 7, 57))
        ListPar.Add(Routine.makePar(Me.FullCtr9, 7, 58))
        ListPar.Add(Routine.makePar(Me.FullCtr10, 7, 59))

        ListPar.Add(Routine.makePar(Me.FullCtr11, 7, 60))
        ListPar.Add(Routine.makePar(Me.FullCtr12, 7, 61))
        ListPar.Add(Routine.makePar(Me.FullCtr13, 7, 62))
        ListPar.Add(Routine.makePar(Me.FullCtr14, 7, 63))
        ListPar.Add(Routine.makePar(Me.FullCtr15, 7, 64))
        ListPar.Add(Routine.makePar(Me.FullCtr16, 7, 65))
        ListPar.Add(Routine.makePar(Me.FullCtr17, 7, 66))
        ListPar.Add(Routine.makePar(Me.FullCtr18, 7, 67))
        ListPar.Add(Routine.makePar(Me.FullCtr19, 7, 68))
        ListPar.Add(Routine.makePar(Me.FullCtr20, 7, 69))

        ListPar.Add(Routine.makePar(Me.FullCtr21, 7, 70))
        ListPar.Add(Routine.makePar(Me.FullCtr22, 7, 71))
        ListPar.Add(Routine.makePar(Me.FullCtr23, 7, 72))
        ListPar.Add(Routine.makePar(Me.FullCtr24, 7, 73))
        ListPar.Add(Routine.makePar(Me.FullCtr25, 7, 74))
        ListPar.Add(Routine.makePar(Me.FullCtr26, 7, 75))
        ListPar.Add(Routine.makePar(Me.FullCtr27, 7, 76))
        ListPar.Add(Routine.makePar(Me.FullCtr28, 7, 77))
        ListPar.Add(Routine.makePar(Me.FullCtr29, 7, 78))
        ListPar.Add(Routine.makePar(Me.FullCtr30, 7, 79))

        ListPar.Add(Routine.makePar(Me.FullCtr31, 7, 80))
        ListPar.Add(Routine.makePar(Me.FullCtr32, 7, 81))
        ListPar.Add(Routine.makePar(Me.FullCtr33, 7, 82))
        ListPar.Add(Routine.makePar(Me.FullCtr34, 7, 83))
        ListPar.Add(Routine.makePar(Me.FullCtr35, 7, 84))
        ListPar.Add(Routine.makePar(Me.FullCtr36, 7, 85))
        ListPar.Add(Routine.makePar(Me.FullCtr37, 7, 86))
        ListPar.Add(Routine.makePar(Me.FullCtr38, 7, 87))
        ListPar.Add(Routine.makePar(Me.FullCtr39, 7, 88))
        ListPar.Add(Routine.makePar(Me.FullCtr40, 7, 89))

        ListPar.Add(Routine.makePar(Me.FullCtr41, 7, 90))
        ListPar.Add(Routine.makePar(Me.FullCtr42, 7, 91))
        ListPar.Add(Routine.makePar(Me.FullCtr43, 7, 92))
        ListPar.Add(Routine.makePar(Me.FullCtr44, 7, 93))
        ListPar.Add(Routine.makePar(Me.FullCtr45, 7, 94))
        ListPar.Add(Routine.makePar(Me.FullCtr46, 7, 95))
        ListPar.Add(Routine.makePar(Me.FullCtr47, 7, 96))
        ListPar.Add(Routine.makePar(Me.FullCtr48, 7, 97))
        ListPar.Add(Routine.makePar(Me.FullCtr49, 7, 98))
        ListPar.Add(Routine.makePar(Me.FullCtr50, 7, 99))

        ListPar.Add(Routine.makePar(Me.FullCtr51, 7, 100))
        ListPar.Add(Routine.makePar(Me.FullCtr52, 7, 101))


        ' Handlers are attached only after every pair exists, so getPar can always find the sender
        ' in ListPar.
        For Each par In ListPar
            AddHandler par.Controllo.ValueChanged, AddressOf Me.FullCtr_ValueChanged
        Next

        ' Only 50 labels are listed, so InitMessaggi numbers labels for FullCtr1 to FullCtr50 but
        ' not for FullCtr51 or FullCtr52.
        ListaLabel.Add(Label1)
        ListaLabel.Add(Label2)
        ListaLabel.Add(Label3)
        ListaLabel.Add(Label4)
        ListaLabel.Add(Label5)
        ListaLabel.Add(Label6)
        ListaLabel.Add(Label7)
        ListaLabel.Add(Label8)
        ListaLabel.Add(Label9)
        ListaLabel.Add(Label10)
        ListaLabel.Add(Label11)
        ListaLabel.Add(Label12)
        ListaLabel.Add(Label13)
        ListaLabel.Add(Label14)
        ListaLabel.Add(Label15)
        ListaLabel.Add(Label16)
        ListaLabel.Add(Label17)
        ListaLabel.Add(Label18)
        ListaLabel.Add(Label19)
        ListaLabel.Add(Label20)
        ListaLabel.Add(Label21)
        ListaLabel.Add(Label22)
        ListaLabel.Add(Label23)
        ListaLabel.Add(Label24)
        ListaLabel.Add(Label25)
        ListaLabel.Add(Label26)
        ListaLabel.Add(Label27)
        ListaLabel.Add(Label28)
        ListaLabel.Add(Label29)
        ListaLabel.Add(Label30)
        ListaLabel.Add(Label31)
        ListaLabel.Add(Label32)
        ListaLabel.Add(Label33)
        ListaLabel.Add(Label34)
        ListaLabel.Add(Label35)
        ListaLabel.Add(Label36)
        ListaLabel.Add(Label37)
        ListaLabel.Add(Label38)
        ListaLabel.Add(Label39)
        ListaLabel.Add(Label40)
        ListaLabel.Add(Label41)
        ListaLabel.Add(Label42)
        ListaLabel.Add(Label43)
        ListaLabel.Add(Label44)
        ListaLabel.Add(Label45)
        ListaLabel.Add(Label46)
        ListaLabel.Add(Label47)
        ListaLabel.Add(Label48)
        ListaLabel.Add(Label49)
        ListaLabel.Add(Label50)
    End Sub
End Class
