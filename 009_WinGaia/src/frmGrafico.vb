' Plots three live readings on a chart every four seconds. Code-and-value pairs arrive through the
' Slabel0 and Slabel1 labels, and the TextChanged handler stores the value for each known code.
' Once three reports have come in, Timer1's ticks start adding points to the first three series.
' The codes watched are the ones passed to Seriale.Ondat on load.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmGrafico

    Dim TimerStart As Boolean = False

    Dim TEMP_C1 As Byte
    Dim TEMP_C2 As Byte
    Dim TEMP_FR As Integer
    Dim IdxChart As Integer
    Dim IdxTime

    Dim contatore As Byte
    Dim ThisForm As Byte

    Private Sub frmGrafico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = True

        Seriale.Ondat(&HFC8)
        IdxChart = 0
        IdxTime = 0

        InitMessaggi()
        InitDati()

        Randomize()

        If Costanti.slaveC = True Then
            Chart1.Series("Spiral").IsVisibleInLegend = True
        Else
            Chart1.Series("Spiral").IsVisibleInLegend = False
        End If

        Timer1.Interval = 4000

        Timer1.Enabled = True
    End Sub
    Public Sub InitMessaggi()

        LingueAndCOM.AggiornaLabel(Me)

    End Sub

    Public Sub InitDati()

        Seriale.Ondat(&H143)
        Seriale.Ondat(&H12B7)
        Seriale.Ondat(&H12B8)

    End Sub

    Private Sub frmGrafico_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Timer1.Enabled = False

        Seriale.Offdat(&H143)
        Seriale.Offdat(&H12B7)
        Seriale.Offdat(&H12B8)

    End Sub

    ''' <summary>
    ''' Slabel0 holds the code and Slabel1 its value, and a change in either label reads both. Every
    ''' recognised code, &amp;HFC8 included, counts toward contatore, so any three reports, even the
    ''' same code three times, set TimerStart, which is never cleared.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        If sender.Enabled = False Then

            Return

        End If

        Dim lL0 As Long
        Dim lL1 As Long

        lL0 = Val(Slabel0.Text)
        lL1 = Val(Slabel1.Text)


        Select Case lL0

            Case &HFC8

                If lL1 = 2 Or lL1 = 3 Then

                    Chart1.Series("HOT2").IsVisibleInLegend = True
                Else
                    Chart1.Series("HOT2").IsVisibleInLegend = False
                End If
                contatore += 1

            Case &H143

                TEMP_C1 = lL1
                contatore += 1
            Case &H12B7

                TEMP_C2 = lL1
                contatore += 1
            Case &H12B8

                TEMP_FR = Formatta(lL1)
                contatore += 1

        End Select


        If contatore = 3 Then
            TimerStart = True
            contatore = 0
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        UpdatePTC()

    End Sub

    Dim idx As Object, X As Double
    Private Sub UpdatePTC()
        If TimerStart = False Then Exit Sub

        Chart1.BeginInit()
        Me.Chart1.Series.Item(0).Points.AddXY(X, TEMP_C1)
        Me.Chart1.Series.Item(1).Points.AddXY(X, TEMP_C2)
        Me.Chart1.Series.Item(2).Points.AddXY(X, TEMP_FR)

        ' After the first 51 points both axis limits move by the same 0.01 as X, so the visible
        ' window keeps a fixed width and scrolls with the newest point.
        If idx > 50 Then
            Me.Chart1.ChartAreas.Item(0).AxisX.Minimum += 0.01

            Me.Chart1.ChartAreas.Item(0).AxisX.Maximum += 0.01
        End If

        X += 0.01
        idx += 1
        Chart1.EndInit()

    End Sub


    ''' <summary>
    ''' Treats the low 16 bits as signed and divides by 10 with truncation: &amp;HFF9C (65436)
    ''' becomes -100 and then -10, while 235 becomes 23.
    ''' </summary>
    Function Formatta(ByVal dato As Long) As Double
        If (dato And &H8000) Then

            Return ((dato - &H10000) \ 10)

        Else

            Return (dato \ 10)

        End If

    End Function


End Class
