''' <summary>
''' Plots live readings on a strip chart: loading subscribes to seven data ids, a label-change
''' handler collects each incoming id and value into flags and fields, and a 4-second timer draws
''' one sample per enabled channel. Three flags decide which channels exist, and every method walks
''' them in the same order (SLAVE_1 with two channels, then VEGA_A, then VEGA_B), so channel indices
''' stay aligned. Closing stops the timer and unsubscribes the same ids.
''' </summary>
Public Class frmGrafico
    Private TimerStart As Boolean = False
    Private CanaliAggiunti As Boolean = False
    Private SLAVE_1 As Boolean = False
    Private VEGA_A As Boolean = False
    Private VEGA_B As Boolean = False
    Private TEMP_C1 As Byte
    Private TEMP_C2 As Byte
    Private TEMP_VA As Long
    Private TEMP_VB As Long
    Private IdxChart As Integer
    Private IdxTime As Object
    Private contatore As Byte
    Private ThisForm As Byte

    Private Sub frmGrafico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Width = 740
        TopMost = True
        IdxChart = 0
        IdxTime = 0
        ThisForm = NumForm(Me)
        ' The chart's initial channel 0 is removed so that channel indices match only the channels
        ' added later in LabelA_TextChanged.
        AxiStripChartX1.RemoveChannel(0)
        InitMessaggi()
        InitDati()
        Randomize()
        Timer1.Interval = 4000
        Timer1.Enabled = True
    End Sub

    Sub InitMessaggi()
        Text = Matrice(ThisForm, 1)
        AxiStripChartX1.YAxisTitle = Matrice(ThisForm, 2)
        Dim idx As Byte
        ' idx starts at 0 and follows the same flag order as AddChannel and SetChannelData; for
        ' example, with only VEGA_B set, its title goes to channel 0.
        If SLAVE_1 Then
            AxiStripChartX1.SetChannelTitle(idx, Matrice(ThisForm, 3))
            idx = idx + 1
            AxiStripChartX1.SetChannelTitle(idx, Matrice(ThisForm, 4))
            idx = idx + 1
        End If

        If VEGA_A Then
            AxiStripChartX1.SetChannelTitle(idx, Matrice(ThisForm, 5))
            idx = idx + 1
        End If

        If VEGA_B Then
            AxiStripChartX1.SetChannelTitle(idx, Matrice(ThisForm, 6))
        End If
    End Sub

    Sub InitDati()
        ' These ids match the Case labels in LabelA_TextChanged and the Offdat calls on close.
        Ondat(1)
        Ondat(2)
        Ondat(3)
        Ondat(10393)
        Ondat(10394)
        Ondat(10395)
        Ondat(10396)
    End Sub

    Private Sub frmGrafico_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
        Offdat(1)
        Offdat(2)
        Offdat(3)
        Offdat(10393)
        Offdat(10394)
        Offdat(10395)
        Offdat(10396)
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        ' Slabel0 carries the data id and Slabel1 its value; Val gives 0 for text that is not
        ' numeric.
        Dim J As Long = Val(Slabel0.Text)
        Dim k As Long = Val(Slabel1.Text)

        Select Case J
            Case 1
                If (k And 1) <> 0 And k <> 0 And 4L Then SLAVE_1 = True
                contatore = contatore + 1
            Case 2
                If (k And 1) <> 0 And k <> 0 And 4L Then VEGA_A = True
                contatore = contatore + 1
            Case 3
                If (k And 1) <> 0 And k <> 0 And 4L Then VEGA_B = True
                ' Channels are added while plotting has not yet started, after id 3 arrives, so
                ' SLAVE_1 and VEGA_A must already have been set by ids 1 and 2.
                If TimerStart = False Then
                    If SLAVE_1 Then
                        AxiStripChartX1.AddChannel(Matrice(ThisForm, 3), &HFFFF, 0, 2)
                        AxiStripChartX1.AddChannel(Matrice(ThisForm, 4), &HFF, 0, 2)
                    End If

                    If VEGA_A Then
                        AxiStripChartX1.AddChannel(Matrice(ThisForm, 5), &HFFFF00, 0, 2)
                    End If

                    If VEGA_B Then
                        AxiStripChartX1.AddChannel(Matrice(ThisForm, 6), &HFF00FF, 0, 2)
                    End If
                    CanaliAggiunti = True
                End If
                contatore = contatore + 1
            Case 10393
                ' Readings are only stored here; Timer1_Tick plots whatever values are current at
                ' its next tick.
                TEMP_C1 = k
                contatore = contatore + 1
            Case 10394
                TEMP_C2 = k
                contatore = contatore + 1
            Case 10395
                ' VEGA values stay raw and are converted by Formatta when plotted.
                TEMP_VA = k
                contatore = contatore + 1
            Case 10396
                TEMP_VB = k
                contatore = contatore + 1
        End Select

        ' Plotting starts after seven value updates of any kind have arrived, repeats included,
        ' once the channels have been added.
        If contatore = 7 Then
            TimerStart = CanaliAggiunti
            contatore = 0
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Nothing is drawn until LabelA_TextChanged sets TimerStart.
        If TimerStart = False Then Exit Sub
        AxiStripChartX1.BeginUpdate()
        AxiStripChartX1.AddIndexTime(IdxTime)
        Dim Idx As Integer
        If SLAVE_1 Then
            ' IdxChart is the sample index shared by all channels for this tick.
            AxiStripChartX1.SetChannelData(Idx, IdxChart, TEMP_C1)
            Idx = Idx + 1
            AxiStripChartX1.SetChannelData(Idx, IdxChart, TEMP_C2)
            Idx = Idx + 1
        End If

        If VEGA_A Then
            AxiStripChartX1.SetChannelData(Idx, IdxChart, Formatta(TEMP_VA))
            Idx = Idx + 1
        End If

        If VEGA_B Then
            AxiStripChartX1.SetChannelData(Idx, IdxChart, Formatta(TEMP_VB))
        End If
        AxiStripChartX1.EndUpdate()
        IdxChart = IdxChart + 1
        ' IdxTime moves forward by a fixed step on each tick; it is an Object, so this addition is
        ' late-bound.
        IdxTime = IdxTime + 4.6296296296296294E-05
    End Sub

    ''' <summary>
    ''' The low 16 bits are read as a signed value and then divided by 10 with truncation: 65526
    ''' (&amp;HFFF6) gives -10 and then -1, and 250 gives 25.
    ''' </summary>
    Private Function Formatta(ByVal dato As Long) As Double
        If dato And &H8000 Then
            Return (dato - &H10000&) \ 10
        Else
            Return dato \ 10
        End If
    End Function

End Class
