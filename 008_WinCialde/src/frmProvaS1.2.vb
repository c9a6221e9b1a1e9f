' Sets up the form's messages, turns a block of numbered settings on once after loading, and turns
' the same set off when the form closes. Load starts Timer1; its first tick calls Ondat on 50,
' 9389, 9390–9449, 9590 and 9591–9650. FormClosed calls Offdat on exactly those numbers.
Imports System.Windows.Forms

Partial Public Class frmProvaS1
    Inherits System.Windows.Forms.Form

    Private Sub frmProvaS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    Public Sub InitMessaggi()
        'Initialize all the messages
        Dim TabPages As New Collection
        Dim Certificato As Control

        TabPages.Add(TabControl1.TabPages(0))
        TabPages.Add(TabControl1.TabPages(1))
        VisualizzaMessaggi(TabPages, Titolo(Me))
        Dim NumFlessi As Byte = NumForm(Me)


        For Each Certificato In GroupBox2.Controls
            ' Name(5) is the sixth character and Substring(7) drops the first seven, so a match
            ' needs a name of at least seven characters.
            If Certificato.Name(5) = "1" Then Certificato.Text = Matrice(NumFlessi, 4) & " " & Certificato.Name.Substring(7)
        Next Certificato

        For Each Certificato In GroupBox3.Controls
            If Certificato.Name(5) = "5" Then Certificato.Text = Matrice(NumFlessi, 4) & " " & Certificato.Name.Substring(7)
        Next Certificato


        '#######################################
        '#  Label dei certificati temporanei   #
        '#######################################


        Label7.Text = Matrice(NumFlessi, 5)
        Label8.Text = Matrice(NumFlessi, 5)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes this block run on one tick only.
        Timer1.Enabled = False


        'Attivazione Settaggio
        Ondat(50)

        'Effettua il settaggio PSoft Batteria 1
        Ondat(9389)
        For k As Integer = 9390 To 9449
            Ondat(k)
        Next

        'Effettua il settaggio PSoft Batteria 2
        Ondat(9590)
        For k As Integer = 9591 To 9650
            Ondat(k)
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'Disattivazione settaggio
        Offdat(50)

        'Effettua il settaggio PSoft Batteria 1
        Offdat(9389)
        ' k runs over 0 to 59, so 9390 + k covers 9390 to 9449, the same range the tick turned on.
        For k As Byte = 0 To 59
            Offdat(9390 + k)
        Next k

        'Effettua il settaggio PSoft Batteria 2
        Offdat(9590)
        ' 9591 + k covers 9591 to 9650, matching the second loop in Timer1_Tick.
        For k As Byte = 0 To 59
            Offdat(9591 + k)
        Next k
    End Sub

End Class
