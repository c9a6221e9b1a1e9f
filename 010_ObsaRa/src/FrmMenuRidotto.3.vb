Partial Public Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Dim OnInit As Boolean = True        'flag utilizzato per evitare segnali di riscrittura non voluti
    Dim ParLong As Long                'reg. per i parametri
    Dim ParArray() As Byte             'reg. di conversione
    Dim ParID As Long                  'reg. registro da leggere/scrivere
    Dim ParPosByte As Byte             'reg. Byte della group
    Dim bit As Byte                    'reg offset del parametro nella word

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If busy Then
            Exit Sub
        End If
        Timer1.Enabled = False     'setto False per poterlo ririattivare a fine ciclo

        'lettura reg 
        If ReadGroup(27, True) AndAlso ReadGroup(28, True) Then
            For Pag As Integer = 1 To 24
                Dim Ctrol As Object
                For Each Ctrol In TabControl1.TabPages.Item(Pag - 1).Controls
                    If TypeOf Ctrol Is GroupBox Then
                        Dim Prop As CheckBox
                        ' Every control inside a group box must be a CheckBox whose
                        ' AccessibleDescription and AccessibleName are numeric.
                        For Each Prop In Ctrol.controls
                            ' AccessibleDescription is a byte offset in the group; \4 picks the
                            ' 32-bit register and Mod 4 picks the byte in it. For example, 9 gives
                            ' register 2, byte 1.
                            ParID = Prop.AccessibleDescription \ 4
                            ' Pag \ 24 is 1 only for the last page, so pages 1 to 23 read group 27
                            ' and page 24 reads group 28. No selector offset is added here.
                            ParLong = ListVal(27 + Pag \ 24, ParID)
                            ParArray = BitConverter.GetBytes(ParLong)
                            ParPosByte = Prop.AccessibleDescription Mod 4
                            bit = Prop.AccessibleName
                            ' A checkbox shows as checked when its bit is 0 and clear when the bit
                            ' is 1, and writes below keep this inverted sense.
                            Prop.Checked = ((ParArray(ParPosByte) And (2 ^ bit)) = 0)
                        Next
                    End If
                Next
            Next
            ' Editing opens and change events start writing only once both groups have been read.
            TabControl1.Enabled = True      'riabilita il TabControl
            OnInit = False
        End If

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        'cambio pag
        If OnInit Then Exit Sub         'solo se nn sono in inizializzazzione
        Dim Prop As CheckBox
        For Each Prop In GroupBox23.Controls
            ' Each page of this selector moves 2 bytes, so every second page starts a new
            ' register.
            ParID = (Prop.AccessibleDescription + (NumericUpDown1.Value - 1) * 2) \ 4
            ParLong = ListVal(27, ParID)
            ParArray = BitConverter.GetBytes(ParLong)
            ParPosByte = (Prop.AccessibleDescription + (NumericUpDown1.Value - 1) * 2) Mod 4
            bit = Prop.AccessibleName
            ' Raising OnInit around the assignment makes Par_CheckedChanged return early, so a
            ' value just read is not written straight back.
            OnInit = True                                       ' da gestire per non riscrivere i valori letti dal PAC per forzatura update check
            Prop.Checked = ((ParArray(ParPosByte) And (2 ^ bit)) = 0)
            OnInit = False
        Next
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        'cambio pag
        If OnInit Then Exit Sub         'solo se nn sono in inizializzazzione
        Dim Prop As CheckBox
        For Each Prop In GroupBox24.Controls
            'Scheda:Registro=(checkbox.accessibleDescription + Pg*3*2)\4
            ParID = (Prop.AccessibleDescription + (NumericUpDown2.Value - 1) * 6) \ 4
            ParLong = ListVal(28, ParID) 'estraggo dalla lista in memoria il registro associato
            ParArray = BitConverter.GetBytes(ParLong) 'converto il registro in un array bytes utilizzando il byteconverter
            '(posizione byte marker)=(checkbox.accessibleDescription+pg*3*2) modulo 4
            ParPosByte = (Prop.AccessibleDescription + 2 * (((NumericUpDown2.Value Mod 2) + 1) Mod 2)) Mod 4
            bit = Prop.AccessibleName                 'la command line numerica mi determina la posizione del bit da lavorare
            OnInit = True                              'evito che il comand provochi loop infinito di rinfresco dati
            Prop.Checked = ((ParArray(ParPosByte) And (2 ^ bit)) = 0) 'aggiorno il valore
            OnInit = False
        Next
    End Sub

    Private Sub Par_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If OnInit Then Exit Sub         'solo se nn sono in inizializzazzione
        'copia stato cambiato nella lista globale
        Select Case TabControl1.SelectedIndex
            ' Tabs 0 to 21 map straight to group 27. Tabs 22 and 23 add the offset of their page
            ' selector.
            Case 0 To 21
                ParID = sender.AccessibleDescription \ 4            'integer division mi ricava il numero reg
                ParLong = ListVal(27, ParID)         'estraggo dalla lista in memoria il registro associato
                ParArray = BitConverter.GetBytes(ParLong) 'converto il registro in un array bytes utilizzando il byteconverter
                bit = sender.AccessibleName                 'la command line numerica mi determina la posizione del bit da lavorare
                ParPosByte = sender.AccessibleDescription Mod 4            'la module mi determina la posizione degli 8 bit da lavorare
                If sender.checked Then
                    ParArray(ParPosByte) = ParArray(ParPosByte) And (Not (2 ^ bit))
                Else
                    ParArray(ParPosByte) = ParArray(ParPosByte) Or (2 ^ bit)
                End If
                ' Only the low 4 bytes are rebuilt. The L suffix keeps the top byte in Long
                ' arithmetic, so values of 128 or more do not overflow. For example, bytes 1,2,0,0
                ' give 513.
                ParLong = ParArray(0) + ParArray(1) * 256 + ParArray(2) * 65536 + ParArray(3) * 16777216L   'riconverto a valore
                writePar(27, ParID, ParLong)
            Case 22
                ParID = (sender.AccessibleDescription + (NumericUpDown1.Value - 1) * 2) \ 4
                ParLong = ListVal(27, ParID)         'estraggo dalla lista in memoria il registro associato
                ParArray = BitConverter.GetBytes(ParLong) 'converto il registro in un array bytes utilizzando il byteconverter
                bit = sender.AccessibleName                 'la command line numerica mi determina la posizione del bit da lavorare
                ParPosByte = (sender.AccessibleDescription + (NumericUpDown1.Value - 1) * 2) Mod 4            'la module mi determina la posizione degli 8 bit da lavorare
                If sender.checked Then
                    ParArray(ParPosByte) = ParArray(ParPosByte) And (Not (2 ^ bit))
                Else
                    ParArray(ParPosByte) = ParArray(ParPosByte) Or (2 ^ bit)
                End If
                ParLong = ParArray(0) + ParArray(1) * 256 + ParArray(2) * 65536 + ParArray(3) * 16777216L   'riconverto a valore
                writePar(27, ParID, ParLong)
            Case 23
                ParID = (sender.AccessibleDescription + (NumericUpDown2.Value - 1) * 6) \ 4
                ParLong = ListVal(28, ParID)             'estraggo dalla lista in memoria il registro associato
                ParArray = BitConverter.GetBytes(ParLong)  'converto il registro in un array bytes utilizzando il byteconverter
                bit = sender.AccessibleName                 'la command line numerica mi determina la posizione del bit da lavorare
                ParPosByte = (sender.AccessibleDescription + 2 * (((NumericUpDown2.Value Mod 2) + 1) Mod 2)) Mod 4          'la module mi determina la posizione degli 8 bit da lavorare
                If sender.checked Then
                    ParArray(ParPosByte) = ParArray(ParPosByte) And (Not (2 ^ bit))
                Else
                    ParArray(ParPosByte) = ParArray(ParPosByte) Or (2 ^ bit)
                End If
                ParLong = ParArray(0) + ParArray(1) * 256 + ParArray(2) * 65536 + ParArray(3) * 16777216L   'riconverto a valore
                writePar(28, ParID, ParLong)
        End Select

    End Sub
End Class
