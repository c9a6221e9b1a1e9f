' Keeps the form on top, loads its tab, group-box and label texts from MessaggiLingue, and on the
' first timer tick passes a fixed set of numbers to Seriale.Ondat. Those numbers are 50, 8865,
' 8866 to 8925, 8926 and 8927 to 8986. On close, the same set goes to Seriale.Offdat, so each
' Ondat call has a matching Offdat.
Partial Public Class frmBricco
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel1 As System.Windows.Forms.Label

    Private Sub frmBricco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim messaggi As New Collection

        messaggi.Add(TabControl1.TabPages(0))
        messaggi.Add(TabControl1.TabPages(1))
        MessaggiLingue.VisualizzaMessaggi(messaggi, MessaggiLingue.Titolo(Me))

        Dim ctrl As Control
        Dim idx As Byte
        idx = MessaggiLingue.NumForm(Me)
        For Each ctrl In Me.GroupBox2.Controls
            ' Only controls whose name has "1" as its sixth character are relabelled, and the text
            ' after the seventh character is appended. A name shorter than six characters would
            ' throw here.
            If ctrl.Name.Chars(5) = "1" Then
                ctrl.Text = MessaggiLingue.Matrice(CStr(idx), CStr(4)) & " " & ctrl.Name.Substring(7)
            End If
        Next
        For Each ctrl In Me.GroupBox3.Controls
            If ctrl.Name.Chars(5) = "5" Then
                ctrl.Text = MessaggiLingue.Matrice(CStr(idx), CStr(4)) & " " & ctrl.Name.Substring(7)
            End If
        Next

        Me.Label7.Text = MessaggiLingue.Matrice(CStr(idx), CStr(5))
        Me.Label8.Text = MessaggiLingue.Matrice(CStr(idx), CStr(5))
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' Disabling the timer first makes this handler run only once.
        Timer1.Enabled = False
        Seriale.Ondat(50) '' Tappo1
        Seriale.Ondat(8865) '' Zero Iniali
        ' Covers 8866 to 8925, which is 60 numbers, just before 8926.
        For i = 0 To 60 - 1
            Seriale.Ondat(8866 + i)
        Next
        Seriale.Ondat(8926) '' Zero Iniali
        For i = 0 To 60 - 1
            Seriale.Ondat(8927 + i)
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        Seriale.Offdat(50) '' Tappo1
        Seriale.Offdat(8865) '' Zero Iniali
        For i = 0 To 60 - 1
            Seriale.Offdat(8866 + i)
        Next
        Seriale.Offdat(8926) '' Zero Iniali
        For i = 0 To 60 - 1
            Seriale.Offdat(8927 + i)
        Next
    End Sub
End Class
