' Form that fills its tab and control captions from the language message tables on load, and then
' calls Seriale.Ondat once for a fixed set of numbers through a one-shot timer tick. On close it
' calls Seriale.Offdat for exactly the same set. The load handler enables the timer, and the tick
' disables it, so the Ondat calls run only once per opening.
Partial Public Class frmGratisS2
    Inherits System.Windows.Forms.Form

    Private Sub frmGratisS2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim appoggio As New Collection
        Dim NumeroForm As Byte
        Dim ctr As Control
        appoggio.Add(TabControl1.TabPages(0))
        appoggio.Add(TabControl1.TabPages(1))
        MessaggiLingue.VisualizzaMessaggi(appoggio, MessaggiLingue.Titolo(Me))
        NumeroForm = MessaggiLingue.NumForm(Me)

        For Each ctr In GroupBox2.Controls
            ' Only controls whose name has "1" as its sixth character get a caption. The number
            ' read from index 7 on is shown as is when it is a multiple of ten, and otherwise ten
            ' is added to it, so a suffix of 3 shows 13 and a suffix of 20 shows 20.
            If ctr.Name.Chars(5) = "1" Then
                If Val(ctr.Name.Substring(7)) Mod 10 = 0 Then
                    ctr.Text = MessaggiLingue.Matrice(NumeroForm, 4) + " " + CStr(Val(ctr.Name.Substring(7)))
                Else
                    ctr.Text = MessaggiLingue.Matrice(NumeroForm, 4) + " " + CStr(Val(ctr.Name.Substring(7)) + 10)
                End If
            End If
        Next

        For Each ctr In GroupBox3.Controls
            ' Same rule as for GroupBox2, but it matches "5" at the sixth character.
            If ctr.Name.Chars(5) = "5" Then
                If Val(ctr.Name.Substring(7)) Mod 10 = 0 Then
                    ctr.Text = MessaggiLingue.Matrice(NumeroForm, 4) + " " + CStr(Val(ctr.Name.Substring(7)))
                Else
                    ctr.Text = MessaggiLingue.Matrice(NumeroForm, 4) + " " + CStr(Val(ctr.Name.Substring(7)) + 10)
                End If
            End If
        Next
        Label7.Text = MessaggiLingue.Matrice(NumeroForm, 5)
        Label8.Text = MessaggiLingue.Matrice(NumeroForm, 5)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' The timer is disabled before the calls, so the whole set is sent on the first tick only.
        Timer1.Enabled = False
        Call Seriale.Ondat(50)
        Call Seriale.Ondat(8987)
        ' This covers 9048 through 9117, seventy numbers; the second loop covers 9249 through
        ' 9318.
        For i = 0 To 69 Step 1
            Call Seriale.Ondat(9048 + i)
        Next i
        Call Seriale.Ondat(9188)
        For i = 0 To 69 Step 1
            Call Seriale.Ondat(9249 + i)
        Next i
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte
        ' This mirrors the tick handler number for number, so each Ondat call is matched by an
        ' Offdat.
        Call Seriale.Offdat(50)
        Call Seriale.Offdat(8987)
        For i = 0 To 69 Step 1
            Call Seriale.Offdat(9048 + i)
        Next i
        Call Seriale.Offdat(9188)
        For i = 0 To 69 Step 1
            Call Seriale.Offdat(9249 + i)
        Next i
    End Sub

End Class
