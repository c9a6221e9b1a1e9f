' Applies values received through two labels to a configuration form. Slabel0 carries a numeric
' selector and Slabel1 carries the value, and any text change on either label re-routes the
' current pair to the matching text box and scroll bar, limit, bit-flag switch set or radio
' button. Limit selectors also lower the scroll-bar maxima of dependent groups and send any larger
' value back through WriteControl. The shared NoWrite flag is raised for the whole update. While
' Connect is set, a counter advances until it reaches contadati, and then SetTipoMacchina runs and
' the group boxes are enabled.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.Math

Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Both labels share this handler, so a new selector or a new value each re-applies the current
    ''' pair. For example, if Slabel0 changes to 22 while Slabel1 still shows the previous value,
    ''' that old value is applied to selector 22 until Slabel1 updates.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' A disabled sender makes the handler return before doing anything, including the counter
        ' step at the end.
        If sender.Enabled = False Then Exit Sub
        Dim scelta As Long
        Dim valore As Long

        ' NoWrite is raised before any control is touched and lowered only after the whole Select,
        ' so code that checks it can tell these programmatic changes apart.
        NoWrite = True
        ' Val stops at the first non-numeric character and gives 0 for empty text. A selector of 0
        ' matches no case, so only the counter logic runs.
        scelta = Val(Slabel0.Text)
        valore = Val(Slabel1.Text)
        ' Selectors 21-25, 31-35, 41-45, 51-55 and 61-65 each address five controls by their
        ' offset from the block base. For example, 33 gives Indice 2 and so TextBox3_2.
        Select Case scelta
            Case 21 To 25
                ' Indice is a form-level field rather than a local, so it keeps the last computed
                ' offset after this handler returns.
                Indice = scelta - 21
                Select Case Indice
                    Case 0
                        EditControl(TextBox2_0, HScrollBar2_0, valore, False, False)
                    Case 1
                        EditControl(TextBox2_1, HScrollBar2_1, valore, False, False)
                    Case 2
                        EditControl(TextBox2_2, HScrollBar2_2, valore, False, False)
                    Case 3
                        EditControl(TextBox2_3, HScrollBar2_3, valore, False, False)
                    Case 4
                        EditControl(TextBox2_4, HScrollBar2_4, valore, False, False)
                End Select
            Case 31 To 35
                Indice = scelta - 31
                Select Case Indice
                    Case 0
                        EditControl(TextBox3_0, HScrollBar3_0, valore, False, False)
                    Case 1
                        EditControl(TextBox3_1, HScrollBar3_1, valore, False, False)
                    Case 2
                        EditControl(TextBox3_2, HScrollBar3_2, valore, False, False)
                    Case 3
                        EditControl(TextBox3_3, HScrollBar3_3, valore, False, False)
                    Case 4
                        EditControl(TextBox3_4, HScrollBar3_4, valore, False, False)
                End Select
            Case 41 To 45
                Indice = scelta - 41
                Select Case Indice
                    Case 0
                        EditControl(TextBox4_0, HScrollBar4_0, valore, False, False)
                    Case 1
                        EditControl(TextBox4_1, HScrollBar4_1, valore, False, False)
                    Case 2
                        EditControl(TextBox4_2, HScrollBar4_2, valore, False, False)
                    Case 3
                        EditControl(TextBox4_3, HScrollBar4_3, valore, False, False)
                    Case 4
                        EditControl(TextBox4_4, HScrollBar4_4, valore, False, False)
                End Select
            Case 51 To 55
                Indice = scelta - 51
                Select Case Indice
                    Case 0
                        EditControl(TextBox5_0, HScrollBar5_0, valore, False, False)
                    Case 1
                        EditControl(TextBox5_1, HScrollBar5_1, valore, False, False)
                    Case 2
                        EditControl(TextBox5_2, HScrollBar5_2, valore, False, False)
                    Case 3
                        EditControl(TextBox5_3, HScrollBar5_3, valore, False, False)
                    Case 4
                        EditControl(TextBox5_4, HScrollBar5_4, valore, False, False)
                End Select
            ' Only this block and selectors 79 and 80 pass True as the fourth EditControl
            ' argument.
            Case 61 To 65
                Indice = scelta - 61
                Select Case Indice
                    Case 0
                        EditControl(TextBox7_0, HScrollBar7_0, valore, True, False)
                    Case 1
                        EditControl(TextBox7_1, HScrollBar7_1, valore, True, False)
                    Case 2
                        EditControl(TextBox7_2, HScrollBar7_2, valore, True, False)
                    Case 3
                        EditControl(TextBox7_3, HScrollBar7_3, valore, True, False)
                    Case 4
                        EditControl(TextBox7_4, HScrollBar7_4, valore, True, False)
                End Select
            Case 79
                EditControl(TextBox2, HScrollBar2, valore, True, False)
            Case 80
                EditControl(TextBox3, HScrollBar3, valore, True, False)
            Case 71
                EditControl(TextBox1_0, HScrollBar1_0, valore, False, False)

                ' The children of each control in gb are enabled or disabled by comparing the last
                ' character of their name with the value. With valore 3, children ending in 0, 1
                ' or 2 are enabled and those ending in 3 to 9 are disabled. A name ending in a
                ' non-digit reads as 0.
                For Each c As Control In gb
                    For Each d As Control In c.Controls
                        If Val(d.Name.Substring(d.Name.Length - 1)) >= valore Then
                            d.Enabled = False
                        Else
                            ' When TipoMacchina is 11, children ending in 0 are not re-enabled
                            ' here and keep whatever state they had.
                            If Not (TipoMacchina = 11) OrElse Not (Val(d.Name.Substring(d.Name.Length - 1)) = 0) Then
                                d.Enabled = True
                            End If
                        End If
                    Next
                Next
            Case 72
                EditControl(TextBox1_1, HScrollBar1_1, valore, False, False)
                ' The value acts as an upper limit for GroupBox5. Every scroll bar there gets it
                ' as Maximum first, and then any text box already above it is written back at the
                ' limit.
                For Each d As Object In Me.GroupBox5.Controls
                    If TypeOf d Is HScrollBar Then
                        d.Maximum = valore
                    End If
                Next
                For Each d As Object In Me.GroupBox5.Controls
                    If TypeOf d Is TextBox Then
                        If Val(d.Text) > valore Then
                            ' The character at index 9 of the name gives the offset. TextBox5_3
                            ' reads 3, so NAdd is 54, which falls in selector block 51-55, and
                            ' NAddR is 59.
                            NAdd = 51 + Val((d.name.substring(9)))
                            NAddR = 56 + Val(d.name.substring(9))
                            WriteControl(NAdd, NAddR, valore)
                        End If
                    End If
                Next

            Case 73
                EditControl(TextBox1_2, HScrollBar1_2, valore, False, False)
                ' TextBox1_3 is capped by this value and, if it is larger, written back through 74
                ' and 78; 74 is its own selector below.
                HScrollBar1_3.Maximum = valore
                If Val(TextBox1_3.Text) > valore Then
                    NAdd = 74
                    NAddR = 78
                    WriteControl(NAdd, NAddR, valore)
                End If
                ' The same clamp then runs for GroupBox2, GroupBox3 and GroupBox4, with bases
                ' 21/26, 31/36 and 41/46 matching selector blocks 21-25, 31-35 and 41-45.
                For Each d As Object In Me.GroupBox2.Controls
                    If TypeOf d Is HScrollBar Then
                        d.Maximum = valore
                    End If
                Next
                For Each d As Object In Me.GroupBox2.Controls
                    If TypeOf d Is TextBox Then
                        If Val(d.Text) > valore Then
                            NAdd = 21 + Val((d.name.substring(9)))
                            NAddR = 26 + Val(d.name.substring(9))
                            WriteControl(NAdd, NAddR, valore)
                        End If
                    End If
                Next
                For Each d As Object In Me.GroupBox3.Controls
                    If TypeOf d Is HScrollBar Then
                        d.Maximum = valore
                    End If
                Next
                For Each d As Object In Me.GroupBox3.Controls
                    If TypeOf d Is TextBox Then
                        If Val(d.Text) > valore Then
                            NAdd = 31 + Val((d.name.substring(9)))
                            NAddR = 36 + Val(d.name.substring(9))
                            WriteControl(NAdd, NAddR, valore)
                        End If
                    End If
                Next
                For Each d As Object In Me.GroupBox4.Controls
                    If TypeOf d Is HScrollBar Then
                        d.Maximum = valore
                    End If
                Next
                For Each d As Object In Me.GroupBox4.Controls
                    If TypeOf d Is TextBox Then
                        If Val(d.Text) > valore Then
                            NAdd = 41 + Val((d.name.substring(9)))
                            NAddR = 46 + Val(d.name.substring(9))
                            WriteControl(NAdd, NAddR, valore)
                        End If
                    End If
                Next
            Case 74
                EditControl(TextBox1_3, HScrollBar1_3, valore, False, False)
            Case 83
                ' Each tested bit drives one switch and its On/Off label, and switch numbers do
                ' not follow bit order; for example, 4096 drives ENAB_5. Bits 32, 1024 and 2048
                ' are not read. With valore 6, only ENAB_1 and ENAB_2 turn on.
                ABI1 = valore
                ' With Option Strict Off, And on the Long is bitwise, and any nonzero result
                ' counts as True.
                If ABI1 And 1 Then
                    ENAB_0.Value = 1
                    ENABL_0.Text = "On"
                Else
                    ENAB_0.Value = 0
                    ENABL_0.Text = "Off"
                End If
                If ABI1 And 2 Then
                    ENAB_1.Value = 1
                    ENABL_1.Text = "On"
                Else
                    ENAB_1.Value = 0
                    ENABL_1.Text = "Off"
                End If
                If ABI1 And 4 Then
                    ENAB_2.Value = 1
                    ENABL_2.Text = "On"
                Else
                    ENAB_2.Value = 0
                    ENABL_2.Text = "Off"
                End If
                If ABI1 And 8 Then
                    ENAB_3.Value = 1
                    ENABL_3.Text = "On"
                Else
                    ENAB_3.Value = 0
                    ENABL_3.Text = "Off"
                End If
                If ABI1 And 16 Then
                    ENAB_4.Value = 1
                    ENABL_4.Text = "On"
                Else
                    ENAB_4.Value = 0
                    ENABL_4.Text = "Off"
                End If
                If ABI1 And 64 Then
                    ENAB_10.Value = 1
                    ENABL_10.Text = "On"
                Else
                    ENAB_10.Value = 0
                    ENABL_10.Text = "Off"
                End If
                If ABI1 And 128 Then
                    ENAB_12.Value = 1
                    ENABL_12.Text = "On"
                Else
                    ENAB_12.Value = 0
                    ENABL_12.Text = "Off"
                End If
                If ABI1 And 256 Then
                    ENAB_13.Value = 1
                    ENABL_13.Text = "On"
                Else
                    ENAB_13.Value = 0
                    ENABL_13.Text = "Off"
                End If
                If ABI1 And 512 Then
                    ENAB_14.Value = 1
                    ENABL_14.Text = "On"
                Else
                    ENAB_14.Value = 0
                    ENABL_14.Text = "Off"
                End If
                If ABI1 And 4096 Then
                    ENAB_5.Value = 1
                    ENABL_5.Text = "On"
                Else
                    ENAB_5.Value = 0
                    ENABL_5.Text = "Off"
                End If
            Case 84
                ' Bits 8, 16, 32 and 1024 map to switches 6, 7, 8 and 11, and all other bits are
                ' ignored.
                ABI2 = valore
                If ABI2 And 8 Then
                    ENAB_6.Value = 1
                    ENABL_6.Text = "On"
                Else
                    ENAB_6.Value = 0
                    ENABL_6.Text = "Off"
                End If
                If ABI2 And 16 Then
                    ENAB_7.Value = 1
                    ENABL_7.Text = "On"
                Else
                    ENAB_7.Value = 0
                    ENABL_7.Text = "Off"
                End If
                If ABI2 And 32 Then
                    ENAB_8.Value = 1
                    ENABL_8.Text = "On"
                Else
                    ENAB_8.Value = 0
                    ENABL_8.Text = "Off"
                End If
                If ABI2 And 1024 Then
                    ENAB_11.Value = 1
                    ENABL_11.Text = "On"
                Else
                    ENAB_11.Value = 0
                    ENABL_11.Text = "Off"
                End If
            Case 4024
                ' Only bit 32 is read here, and it drives switch 9.
                ABI3 = valore
                If ABI3 And 32 Then
                    ENAB_9.Value = 1
                    ENABL_9.Text = "On"
                Else
                    ENAB_9.Value = 0
                    ENABL_9.Text = "Off"
                End If
            Case 1
                ' The stored machine type is what the selector-71 branch above tests against 11.
                TipoMacchina = valore

            Case 4901
                ' Values outside 0-3 select RadioButton0, the same as 0.
                Select Case valore
                    Case 0
                        RadioButton0.Checked = True
                    Case 1
                        RadioButton1.Checked = True
                    Case 2
                        RadioButton2.Checked = True
                    Case 3
                        RadioButton3.Checked = True
                    Case Else
                        RadioButton0.Checked = True
                End Select
        End Select
        NoWrite = False
        ' While connected, each handled event counts as one received value, whichever label fired
        ' and whatever selector it carried. A selector change followed by a value change therefore
        ' advances the counter twice.
        If Connect Then
            If contatore < contadati Then
                contatore = contatore + 1
                ' SetTipoMacchina and the GroupBox enabling happen only on the event that brings
                ' contatore to contadati. After that, the less-than test fails and contatore stays
                ' put.
                If contatore = contadati Then
                    SetTipoMacchina()
                    ' Only direct children of the form that are GroupBoxes are enabled here; group
                    ' boxes nested inside other containers are not reached by this loop.
                    For Each c As Object In Me.Controls
                        If TypeOf c Is GroupBox Then
                            c.Enabled = True
                        End If
                    Next
                End If
            End If
        End If

    End Sub
End Class
