' Fills the totals form's captions with language text and turns on a fixed set of data numbers
' that closing the form turns off again. InitMessaggi reads each caption from Matrice, using the
' form's number from NumForm as the row and a column worked out from each control's name.
' Timer1_Tick calls Ondat on 50 and on the block 8687 to 8832, and the FormClosed handler calls
' Offdat on exactly the same numbers, so the two lists must stay in step.
Imports WinCialde.MessaggiLingue
Imports WinCialde.Seriale

Partial Public Class frmTotali
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inizializza i messaggi della form
    ''' </summary>
    Public Sub InitMessaggi()
        Dim ctrl As Control
        Dim TheForm As Form
        Dim Index As Byte
        Dim tabs As New Collection

        tabs.Add(TabControl1.TabPages(0))
        tabs.Add(TabControl1.TabPages(1))

        VisualizzaMessaggi(tabs, Titolo(Me))

        TheForm = Me
        Index = NumForm(TheForm)

        'Tarature e distribuzione
        For Each ctrl In GroupBox1.Controls
            ' Only controls whose sixth name character matches are relabelled; the text from the
            ' eighth character on gives the column offset, so a suffix of "2" reads column 5, and
            ' a non-numeric suffix gives Val 0, which reads column 3.
            If ctrl.Name(5) = "3" Then
                ctrl.Text = Matrice(Index, 3 + Val(ctrl.Name.Substring(7)))
            End If
        Next

        'allarmi
        For Each ctrl In GroupBox4.Controls
            If ctrl.Name(5) = "7" Then
                ctrl.Text = Matrice(Index, 3 + Val(ctrl.Name.Substring(7)))
            End If
        Next

        'protezioni
        GroupBox2.Text = Matrice(Index, 17)
        GroupBox3.Text = Matrice(Index, 17)

        'prot attivo
        For Each ctrl In GroupBox2.Controls
            If ctrl.Name(5) = "1" Then
                ' Each label joins the shared column 18 text with its own name suffix, so the
                ' number shown comes from the control's name.
                ctrl.Text = Matrice(Index, 18) & " " & ctrl.Name.Substring(7)
            End If
        Next

        'prot disattivo
        For Each ctrl In GroupBox3.Controls
            If ctrl.Name(5) = "5" Then
                ctrl.Text = Matrice(Index, 18) & " " & ctrl.Name.Substring(7)
            End If
        Next
    End Sub

#Region "Gestione Timer 1 ----------------------------------------------"
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim myInd As Integer

        'totali misureti
        Timer1.Enabled = False
        Ondat(50)
        'tera e distribuzione corrente
        For myInd = 0 To 12
            ' The four loops cover 8687–8699, 8700–8759, 8760–8772 and 8773–8832 back to back.
            Ondat(8687 + myInd)
        Next
        'tara e distribuzione temperatura 
        For myInd = 0 To 59
            Ondat(8700 + myInd)
        Next
        'tara e distribuzione portata
        For myInd = 0 To 12
            Ondat(8760 + myInd)
        Next
        'tara e distribuzione livello
        For myInd = 0 To 59
            Ondat(8773 + myInd)
        Next
    End Sub
    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        ' Same numbers as the timer tick, one for one.
        Offdat(50)
        For i = 0 To 12
            Offdat(8687 + i)
        Next
        For i = 0 To 59
            Offdat(8700 + i)
        Next
        For i = 0 To 12
            Offdat(8760 + i)
        Next
        For i = 0 To 59
            Offdat(8773 + i)
        Next
    End Sub
#End Region
End Class
