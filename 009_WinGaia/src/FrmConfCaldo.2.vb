Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Locks the panels when connected, then subscribes to every reading the form shows.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This is a shared setting, so it turns off cross-thread checks for every control in the
        ' application, not only this form.
        Control.CheckForIllegalCrossThreadCalls = False

        Me.TopMost = True
        Me.MdiParent = MDIForm
        If Connect = True Then
            Dim obj As Object
            ' Only direct children of the form are scanned, so a GroupBox nested in another
            ' container stays enabled.
            For Each obj In Me.Controls
                If TypeOf obj Is GroupBox Then
                    'gestisco la disabilitazione dei pannelli
                    obj.Enabled = False
                End If
            Next
        End If
        modifyHscroll(Me)
        InitMessaggi()

        gb.Add(GroupBox2)
        gb.Add(GroupBox3)
        gb.Add(GroupBox4)
        gb.Add(GroupBox5)
        gb.Add(GroupBox6)
        contadati = 0
        contatore = 0
        Dim i As Byte
        ' Each pass subscribes one code from each block of ten, so i = 0 to 4 covers 21-25, 31-35,
        ' 41-45, 51-55 and 61-65. contadati reaches 25 here and 36 after the eleven single
        ' readings below.
        For i = 0 To 4
            'minima
            contadati = contadati + 1
            Ondat(21 + i)
            'Massima
            contadati = contadati + 1
            Ondat(31 + i)
            'massima1
            contadati = contadati + 1
            Ondat(41 + i)
            'massima2
            contadati = contadati + 1
            Ondat(51 + i)
            contadati = contadati + 1
            Ondat(61 + i)
        Next i

        '++++++++++++++++++++++++++++TERMOREGOLAZIONE CALDO++++++++++++++++++++++++++++++++++++++++++++++  
        contadati = contadati + 1
        Ondat(71)  'Temperatura Ambiente
        contadati = contadati + 1
        Ondat(72)  'Temperatura Interna
        contadati = contadati + 1
        Ondat(73)  'Temperatura Esterna
        contadati = contadati + 1
        Ondat(74)  'Temperatura Utenza
        contadati = contadati + 1
        Ondat(79)  'Temperatura Sanitario1
        contadati = contadati + 1
        Ondat(80)  'Temperatura Sanitario2
        contadati = contadati + 1
        Ondat(83)  'Temperatura caldaia 1
        contadati = contadati + 1
        Ondat(84)  'Temperatura caldaia 2
        contadati = contadati + 1
        Ondat(4024)  'Temp Max Sonda Radiante
        contadati = contadati + 1
        Ondat(1) 'Selettore Stagione
        contadati = contadati + 1
        Ondat(4901)  'Selettore Riscaldamento Estate-Inverno
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub


    ''' <summary>
    ''' Mirrors the subscriptions made on load. A code added there without a matching Offdat here
    ''' stays subscribed after the form closes.
    ''' </summary>
    Private Sub FrmConfCaldo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer
        For i = 0 To 4
            'minima
            Offdat(21 + i)
            'Massima
            Offdat(31 + i)
            'massima1
            Offdat(41 + i)
            'massima2
            Offdat(51 + i)
            Offdat(61 + i)
        Next i

        '++++++++++++++++++++++++++++TERMOREGOLAZIONE CALDO++++++++++++++++++++++++++++++++++++++++++++++  
        Offdat(71)  'Temperatura Ambiente
        Offdat(72)  'Temperatura Interna
        Offdat(73)  'Temperatura Esterna
        Offdat(74)  'Temperatura Utenza
        Offdat(79)  'Temperatura Sanitario1
        Offdat(80)  'Temperatura Sanitario2
        Offdat(83)  'Temperatura caldaia 1
        Offdat(84)  'Temperatura caldaia 2
        Offdat(4024)  'Temp Max Sonda Radiante
        Offdat(1) 'Selettore Stagione
        Offdat(4901)  'Selettore Riscaldamento Estate-Inverno
    End Sub

End Class
