' Shows a form that takes its tab titles and control captions from MessaggiLingue and stays on
' top. Load starts Timer1, whose single tick passes a fixed list of numbers to Seriale.Ondat.
' Closing the form passes the same list, in the same order, to Seriale.Offdat.
Imports System.Windows.Forms

Partial Public Class frmGratisS3
  Inherits System.Windows.Forms.Form

  Private Sub frmGratisS3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Timer1.Enabled = True
    Call InitMessaggi()
    Me.TopMost = True
  End Sub

  Public Sub InitMessaggi()
    Dim oControl As Control
    Dim Col As New Collection
    Col.Add(TabControl1.TabPages(0))
    Col.Add(TabControl1.TabPages(1))
    Call MessaggiLingue.VisualizzaMessaggi(Col, MessaggiLingue.Titolo(Me))
    Dim NumForm As Byte = MessaggiLingue.NumForm(Me)
    For Each oControl In GroupBox2.Controls
      ' Only names with "1" at index 5 are relabelled, numbered from the text at index 7 on: "25"
      ' gives 25 Mod 10 = 5, so it shows 35, while "30" shows 30.
      Select Case oControl.Name(5)
        Case "1"
          If Val(oControl.Name.Substring(7)) Mod 10 = 0 Then
            oControl.Text = MessaggiLingue.Matrice(NumForm, 4) + " " + CStr(Val(oControl.Name.Substring(7)))
          Else
            oControl.Text = MessaggiLingue.Matrice(NumForm, 4) + " " + CStr(Val(oControl.Name.Substring(7)) + 10)
          End If
      End Select
    Next
    For Each oControl In GroupBox3.Controls
      ' Same numbering as GroupBox2, for names with "5" at index 5.
      Select Case oControl.Name(5)
        Case "5"
          If Val(oControl.Name.Substring(7)) Mod 10 = 0 Then
            oControl.Text = MessaggiLingue.Matrice(NumForm, 4) + " " + CStr(Val(oControl.Name.Substring(7)))
          Else
            oControl.Text = MessaggiLingue.Matrice(NumForm, 4) + " " + CStr(Val(oControl.Name.Substring(7)) + 10)
          End If
      End Select
    Next
    Label7.Text = MessaggiLingue.Matrice(NumForm, 5)
    Label8.Text = MessaggiLingue.Matrice(NumForm, 5)
  End Sub

  Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    ' Disabling the timer first makes this list go out once.
    Timer1.Enabled = False
    Seriale.Ondat(50)

    Seriale.Ondat(&H231B)
    ' Covers 70 consecutive values, 9118 to 9187; the second loop covers 9319 to 9388.
    For i As Integer = 0 To 69
      Seriale.Ondat(&H231B + 131 + i)
    Next
    Seriale.Ondat(&H23E4)
    For i As Integer = 0 To 69
      Seriale.Ondat(&H231B + 332 + i)
    Next

  End Sub

  Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    ' Must list the same values as Timer1_Tick.
    Seriale.Offdat(50)

    Seriale.Offdat(&H231B)
    For i As Byte = 0 To 69
      Seriale.Offdat(&H231B + 131 + i)
    Next
    Seriale.Offdat(&H23E4)
    For i As Byte = 0 To 69
      Seriale.Offdat(&H231B + 332 + i)
    Next
  End Sub
End Class
