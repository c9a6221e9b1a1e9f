' Keeps scroll bars, text boxes, status-bar images and numeric controls in step with device
' parameters, and reads or writes those parameters either through Newdat while connected or in the
' DatiEeprom byte array when offline. Each parameter number indexes Addloop, whose entry carries a
' two-character address and, in its third character, a byte count. GetAddr, WriteControl and
' GetDat all decode that same entry.
Imports System.Math
Module Routine
    Dim App As Object
    Dim Lapp As Long

    ''' <summary>
    ''' The flags are tested independently, so Word with Decimale False runs both the first and last
    ''' blocks, and the Word block sets the final scroll value. For Word, the bar shows Dato minus
    ''' 32768 while the box shows Dato: 40000 puts the bar at 7232, clamped to its range, and the
    ''' text at 40000.
    ''' </summary>
    Public Sub EditControl(ByVal txt As TextBox, ByVal hs As HScrollBar, ByVal Dato As Long, Optional ByVal Decimale As Boolean = False, Optional ByVal Word As Boolean = False)
        If Not Decimale Then
            App = Dato
            If app > hs.Maximum Then app = hs.Maximum
            If app < hs.Minimum Then app = hs.Minimum
            hs.Value = app
            hs.Refresh()
            txt.Text = Dato
        End If
        If Decimale Then
            App = Dato
            If app > hs.Maximum Then app = hs.Maximum
            If app < hs.Minimum Then app = hs.Minimum
            hs.Value = app
            hs.Refresh()
            ' The box shows tenths, so 125 is displayed as 12.5 while the bar keeps the raw 125.
            txt.Text = Format(Dato / 10, "#0.0")
        End If
        If Word Then
            Lapp = Dato - (&H10000 \ 2)
            App = Dato - (&H10000 \ 2)
            If app > hs.Maximum Then app = hs.Maximum
            If app < hs.Minimum Then app = hs.Minimum
            hs.Value = app
            hs.Refresh()
            Lapp = Lapp + (&H10000 \ 2)
            txt.Text = Lapp
        End If
    End Sub

    ''' <summary>
    ''' A zero address is skipped, so NAddR = 0 writes only NAdd.
    ''' </summary>
    Public Sub WriteControl(ByVal NAdd As Long, ByVal NAddR As Long, ByVal Valore As Long)
        Dim I As Long

        If Connect = True Then
            If NAdd <> 0 Then Newdat(NAdd, Valore)
            If NAddR <> 0 Then Newdat(NAddR, Valore)
        Else
            ' Every open form except the two named ones must expose Slabel0 and Slabel1, because
            ' they are reached late-bound through Object.
            For Each f As Form In My.Application.OpenForms
                Dim varform As Object
                varform = f
                If (varform.name = "MDIForm" Or varform.Name = "FrmSeriale") Then

                Else
                    varform.Slabel0.Enabled = False
                    varform.Slabel1.Enabled = False
                    varform.Slabel1.Text = Valore
                    varform.Slabel0.Text = ""
                    varform.Slabel0.Enabled = True
                    varform.Slabel0.Text = NAdd
                    varform.Slabel0.Enabled = False
                    varform.Slabel1.Enabled = False
                End If
            Next
            Addr = (GetAddr(NAdd))

            Dim HexStr As String = Hex(Asc(Mid(Addloop(NAdd), 3, 1)))
            ' The last hex digit of the third Addloop character gives the width, where 0 to 3 mean
            ' 1 to 4 bytes. Other digits match no Case and write nothing.
            NByte = Mid(HexStr, Len(HexStr), 1)
            ' Values are stored little-endian from Addr upward. For example, with Case 2 and
            ' Valore &H123456, Addr gets &H56, Addr+1 gets &H34 and Addr+2 gets &H12.
            Select Case NByte
                Case 0
                    DatiEeprom(Addr) = Valore
                Case 1
                    DatiEeprom(Addr + 1) = (Valore \ &H100) : DatiEeprom(Addr) = Valore And &HFF
                Case 2
                    DatiEeprom(Addr) = Valore Mod &H100
                    I = (Valore - (Valore \ &H10000) * &H10000) \ &H100
                    DatiEeprom(Addr + 1) = I
                    DatiEeprom(Addr + 2) = Valore \ &H10000
                Case 3
                    Dim H, U, C, D As Long
                    H = Valore \ &H1000000
                    U = (Valore - (H * &H1000000)) \ &H10000
                    D = (Valore - (H * &H1000000) - (U * &H10000)) \ &H100
                    C = Valore - (H * &H1000000) - (U * &H10000) - (D * &H100)

                    DatiEeprom(Addr) = C
                    DatiEeprom(Addr + 1) = D
                    DatiEeprom(Addr + 2) = U
                    DatiEeprom(Addr + 3) = H
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The first two characters of the Addloop entry form a big-endian address, so codes 1 and
    ''' &amp;H20 give 288.
    ''' </summary>
    Public Function GetAddr(ByVal Nadd) As Long
        Dim A, B As String
        Dim Num As Integer
        Dim Num2 As Integer
        A = Addloop(Nadd)
        B = Mid(A, 1, 1)
        Num = Asc(B)
        B = Mid(A, 2, 1)
        Num2 = Asc(B)
        Return (Num * 256 + Num2)
    End Function

    Public Function GetDat(ByVal Nadd) As Object
        Dim I As Integer
        Dim t As Long

        ' When connected, the value comes from the Addloop entry itself rather than from
        ' DatiEeprom. The low nibble N of the third character means N+1 bytes, which are read
        ' little-endian starting at character 8.
        If Connect = True Then
            Dim A, B As String
            Dim N As Integer
            A = Addloop(Nadd)
            N = Asc(Mid(A, 3, 1)) And &HF
            B = Mid(A, 8, N + 1)
            For I = 0 To N
                t = t + Asc(Mid(B, I + 1, 1)) * (2 ^ (8 * I))
            Next
            Return t
        Else
            Addr = (GetAddr(Nadd))
            Dim HexStr As String = Hex(Asc(Mid(Addloop(Nadd), 3, 1)))
            NByte = Mid(HexStr, Len(HexStr), 1)
            ' This mirrors the layout written by WriteControl, so a value written offline and read
            ' back with the same parameter number returns the same bytes.
            Select Case NByte
                Case 0 : Valore = DatiEeprom(Addr)
                Case 1
                    Dim B0, B1 As Long
                    B0 = DatiEeprom(Addr)
                    B1 = DatiEeprom(Addr + 1)
                    Valore = (B1 * &H100) + B0
                Case 2
                    Dim B0, B1, B2 As Long
                    B0 = DatiEeprom(Addr)
                    B1 = DatiEeprom(Addr + 1)
                    B2 = DatiEeprom(Addr + 2)
                    Valore = (B2 * &H10000) + (B1 * &H100) + B0
                Case 3
                    Dim sval As String
                    ' Each byte goes through Chr and then Asc in turn, and is weighted by 256 to
                    ' the power of its position.
                    sval = Chr(DatiEeprom(Addr)) + Chr(DatiEeprom(Addr + 1)) + Chr(DatiEeprom(Addr + 2)) + Chr(DatiEeprom(Addr + 3))
                    For I = 0 To sval.Length - 1
                        t = t + Asc(Mid(sval, I + 1, 1)) * (2 ^ (8 * I))
                    Next
                    Valore = t
            End Select

            Return Valore
        End If
    End Function

    Public Sub OnSPanel()
        With MDIForm
            .ToolStripStatusLabel1.Image = My.Resources.GTX
            .ToolStripStatusLabel2.Image = My.Resources.GRX
            .ToolStripStatusLabel3.Image = My.Resources.GER

        End With

    End Sub

    ''' <summary>
    ''' Codes 1 to 3 set the status images to the My.Resources G variants and clear the message.
    ''' Codes 4 and 5 show the "Connecting" text, and 6 shows the error text. Any other value
    ''' changes nothing.
    ''' </summary>
    Public Sub Led(ByVal n)
        Select Case n
            Case 1
                MDIForm.ToolStripStatusLabel1.Image = My.Resources.GTX
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 2
                MDIForm.ToolStripStatusLabel2.Image = My.Resources.GRX
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 3
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.GER
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 4
                MDIForm.ToolStripStatusLabel1.Image = My.Resources.TX
                MDIForm.ToolStripStatusLabel4.Text = "  ... Connecting ..."
            Case 5
                MDIForm.ToolStripStatusLabel2.Image = My.Resources.RX
                MDIForm.ToolStripStatusLabel4.Text = "  ... Connecting ..."
            Case 6
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.ER
                MDIForm.ToolStripStatusLabel4.Text = "     Comunication Error  "
        End Select
    End Sub

    ''' <summary>
    ''' Pads st with Chr(0) up to lung characters, so "AB" becomes 16 characters by default. A
    ''' string already lung or longer is returned unchanged, because the loop does not run.
    ''' </summary>
    Public Function Completa(Optional ByVal st = "", Optional ByVal lung = 16) As String
        Dim Lunghezza, I As Byte
        Dim Lst As Object
        Lunghezza = st.Length()
        For I = Lunghezza To lung - 1
            st = st + Chr(0)
        Next
        Lst = Len(st)
        Return st

    End Function

    ''' <summary>
    ''' Near the end of the bar, LargeChange shrinks to the remaining distance so a page step cannot
    ''' pass Maximum. With Maximum 100, an original change of 10 and Value 95, it becomes 5. The
    ''' minimum is 1.
    ''' </summary>
    Public Sub SetScroll(ByVal s, ByVal LC_originale)
        If s.value > (s.maximum - LC_originale) Then
            s.largechange = s.maximum - s.value
            If s.largechange = 0 Then s.largechange = 1
        Else
            s.largechange = LC_originale
        End If
    End Sub

    ''' <summary>
    ''' The stored integer is scaled by the control's decimal places and clamped to its range, so
    ''' 125 with one decimal place becomes 12.5.
    ''' </summary>
    Public Sub SetNUDValue(ByRef NUD As NumericUpDown, ByVal value As Integer)
        Dim d As Decimal = value / Math.Pow(10, NUD.DecimalPlaces)
        Select Case d
            Case Is > NUD.Maximum
                NUD.Value = NUD.Maximum
            Case Is < NUD.Minimum
                NUD.Value = NUD.Minimum
            Case Else
                NUD.Value = d
        End Select
    End Sub

End Module
