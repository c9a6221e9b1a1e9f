''' <summary>
''' Maps parameter entries to values and keeps the user interface in step with them. Each Addloop
''' entry packs a two-character big-endian address and, in its third character, a byte count. When
''' Connect is false, WriteControl and GetDat use these to store and load little-endian values in
''' the DatiEeprom image. When Connect is true, they go through Newdat or decode bytes held from
''' character eight of the entry itself. EditControl and SetScroll tie a value to a TextBox and
''' scrollbar, while OnSPanel and Led drive the main form's status strip.
''' </summary>
Module Routine
    ''' <summary>
    ''' Scratch storage used only by EditControl.
    ''' </summary>
    Private ax As Object
    Private ay As Long

    Public Sub EditControl(ByVal txt As System.Windows.Forms.TextBox, ByVal hs As System.Windows.Forms.HScrollBar, ByVal Dato As Long, Optional ByVal Decimale As Boolean = False, Optional ByVal Word As Boolean = False)

        ' The scrollbar gets Dato clamped to its range, but the text box shows the unclamped
        ' number, so out-of-range values still appear as they are.
        If Decimale = False Then
            ax = Dato
            If ax > hs.Maximum Then ax = hs.Maximum
            If ax < hs.Minimum Then ax = hs.Minimum
            hs.Value = ax
            hs.Refresh()
            txt.Text = CStr(Dato)
        End If
        If Decimale = True Then
            ax = Dato
            If ax > hs.Maximum Then ax = hs.Maximum
            If ax < hs.Minimum Then ax = hs.Minimum
            hs.Value = ax
            hs.Refresh()
            ' Decimal mode shows tenths, for example Dato 125 gives 12.5.
            txt.Text = Format(Dato / 10, "#0.0")
        End If
        ' This block runs after one of the blocks above and overwrites both of their results: the
        ' scrollbar gets Dato less 32768, so 40000 sets 7232, while the text keeps 40000.
        If Word Then
            ay = Dato - 32768&
            ax = Dato - 32768&
            If ax > hs.Maximum Then ax = hs.Maximum
            If ax < hs.Minimum Then ax = hs.Minimum
            hs.Value = ax
            hs.Refresh()
            ay = ay + 32768&
            txt.Text = ay
        End If
    End Sub


    Public Sub WriteControl(ByVal NAdd As Long, ByVal NAddR As Long, ByVal Valore As Long)

        Dim txt As String
        Dim D2 As Long
        ' Newdat is called once for each nonzero address, so NAddR lets the same value go to a
        ' second location.
        If Connect Then
            If NAdd <> 0 Then Call Newdat(NAdd, Valore)
            If NAddR <> 0 Then Call Newdat(NAddR, Valore)
        Else
            Dim frm As Form
            ' These calls are late bound, so each open form other than the two named ones must
            ' have Slabel0 and Slabel1, or a runtime error is raised.
            For Each frm In My.Application.OpenForms
                With CObj(frm)
                    If .name = "MDIForm" Or .Name = "FrmSeriale" Then
                    Else
                        .Slabel0.Enabled = False
                        .Slabel1.Enabled = False
                        .Slabel1.Text = Valore
                        .Slabel0.Text = ""
                        .Slabel0.Enabled = True
                        .Slabel0.Text = NAdd
                        .Slabel0.Enabled = False
                        .Slabel1.Enabled = False
                    End If
                End With
            Next
            Addr = GetAddr(NAdd)
            ' The low hex digit of the entry's third character selects the width; digits other
            ' than 0, 1 or 2 leave DatiEeprom unchanged.
            txt = Hex(Asc(Mid(Addloop(NAdd), 3, 1)))
            NByte = Mid(txt, Len(txt), 1)
            Select Case NByte
                Case 0
                    DatiEeprom(Addr) = Valore
                Case 1
                    DatiEeprom(Addr + 1) = Valore \ 256
                    DatiEeprom(Addr) = Valore And 255
                ' Three bytes are stored lowest first: 70000 stores 112, 17 and 1 at Addr, Addr+1
                ' and Addr+2.
                Case 2
                    DatiEeprom(Addr) = Valore Mod 256
                    D2 = ((Valore - (Valore \ 65536) * 65536&) \ 256)
                    DatiEeprom(Addr + 1) = D2
                    DatiEeprom(Addr + 2) = Valore \ 65536
            End Select
        End If
    End Sub

    Public Function GetAddr(ByVal Nadd) As Long
        Dim s As String
        Dim sp As String
        Dim xp As String
        Dim x1 As Integer
        Dim y1 As Integer
        Dim Addhex As Long

        s = (Addloop(Nadd))

        sp = Mid(s, 1, 1)
        xp = Mid(s, 2, 1)

        x1 = Asc(sp)
        y1 = Asc(xp)
        ' Character codes 1 and 32 give address 288.
        Addhex = x1 * 256 + y1

        Return Addhex
    End Function
    Public Function GetDat(ByVal Nadd)
        Dim lung, xPosStr As String
        Dim Lun, I As Integer
        Dim s As String
        Dim X As Integer
        Dim B0, B1, B2 As Long

        ' When connected, the low nibble of character three is the byte count minus one, and the
        ' value is read little-endian from character eight on; codes 52 and 18 with Lun 1 give
        ' 4660.
        If Connect Then
            s = (Addloop(Nadd))
            Lun = Asc(Mid(s, 3, 1)) And 15
            xPosStr = Mid(s, 8, Lun + 1)
            For I = 0 To Lun
                X = X + (Asc(Mid(xPosStr, I + 1, 1))) * (2 ^ (8 * I))
            Next
            GetDat = X
            Exit Function
        End If
        ' When offline, the bytes are read back in the same layout WriteControl writes, and the
        ' shared Addr and Valore globals are overwritten along the way.
        Addr = GetAddr(Nadd)
        lung = Hex(Asc(Mid(Addloop(Nadd), 3, 1)))
        NByte = Mid(lung, Len(lung), 1)
        Select Case NByte
            Case 0
                Valore = DatiEeprom(Addr)
            Case 1
                B0 = DatiEeprom(Addr)
                B1 = DatiEeprom(Addr + 1)
                Valore = B1 * 256 + B0
            Case 2
                B0 = DatiEeprom(Addr)
                B1 = DatiEeprom(Addr + 1)
                B2 = DatiEeprom(Addr + 2)
                Valore = B2 * 65536& + B1 * 256& + B0
        End Select
        GetDat = Valore
    End Function
    Public Sub OnSPanel()
        'imposto immagini ON
        MDIForm.ToolStripStatusLabel1.Image = My.Resources.GTX
        MDIForm.ToolStripStatusLabel2.Image = My.Resources.GRX
        MDIForm.ToolStripStatusLabel3.Image = My.Resources.GER
    End Sub
    Public Sub Led(ByVal n)
        ' Cases 1 to 3 restore the idle image and clear the message, and cases 4 to 6 show
        ' activity with a status text; any other n changes nothing.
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
    ''' Pads st with Chr(0) up to lung characters, so "AB" with lung 4 gains two nulls; longer
    ''' strings come back unchanged.
    ''' </summary>
    Public Function Completa(Optional ByVal st = "", Optional ByVal lung = 16) As String
        Dim lunga, i As Byte
        lunga = st.Length
        For i = lunga To lung - 1
            st = st + Chr(0)
        Next i
        Completa = st
    End Function

    ''' <summary>
    ''' Near the end of the range, LargeChange shrinks to the remaining distance, with a minimum of
    ''' 1: maximum 100, value 95 and original 10 give 5. Otherwise the original value is restored.
    ''' </summary>
    Public Sub SetScroll(ByVal s, ByVal LC_originale)

        If s.value > (s.maximum - LC_originale) Then
            s.largechange = s.maximum - s.value
            If s.largechange = 0 Then s.largechange = 1
        Else
            s.largechange = LC_originale
        End If
    End Sub
End Module
