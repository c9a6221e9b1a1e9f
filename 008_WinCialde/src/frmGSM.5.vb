' Handles the form's configuration controls: each text box (on Enter), scroll bar, slider and
' radio button turns its value into a numbered parameter address plus a value. Because `=` binds
' tighter than `Or`, `VarOpenFile Or Connect = False` sends the pair through WriteDatiNOCNT, as a
' one-character string where the value is numeric, whenever a file is open or there is no
' connection. Otherwise Newdat gets the raw value. Button_Click opens, saves or bulk-writes a
' configuration. The bulk write and the save replay every text box's Enter handler through
' ScriviTesti. Nowrite, VarOpenFile, Connect and FLAG are shared state that steer these paths.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.Form


Partial Public Class frmGSM
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Acts only on Enter (key value 13). The early exits leave a red box red, while any other key
    ''' release reaches the final line and clears the colour to white.
    ''' </summary>
    Private Sub TextBox3_1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3_1.KeyUp
        Dim D As Long
        Dim I, Temp As Integer
        Dim D1 As String
        If e.KeyValue = 13 Then

            If TextBox3_1.Text = "" Then Exit Sub
            If Not (IsNumeric(TextBox3_1.Text)) Then
                MsgBox("Insert only number", MsgBoxStyle.Critical)
                TextBox3_1.BackColor = Color.Red
                Exit Sub
            End If
            ' The text is compared as a number here, so accepted values are 0 to 24. An empty
            ' box has already been skipped and a non-number marked red.
            If TextBox3_1.Text > 24 OrElse TextBox3_1.Text < 0 Then
                MsgBox(" Value out of range", MsgBoxStyle.Critical)
                TextBox3_1.BackColor = Color.Red
                Exit Sub
            End If


            ' Runs 2001 DoEvents passes so the green highlight is painted and visible before the
            ' write.
            For I = 0 To 2000
                Application.DoEvents()
                TextBox3_1.BackColor = Color.LightGreen
            Next

            D = 10214
            D1 = Trim(TextBox3_1.Text)

            ' On the label path the number becomes a single character whose code is the value,
            ' e.g. "12" is sent as Chr(12). Newdat instead receives the trimmed text itself.
            If VarOpenFile Or Connect = False Then
                Temp = CInt(D1)
                D1 = Chr(Temp)
                WriteDatiNOCNT(D, D1)
            ElseIf Connect Then
                Newdat(D, D1)

            End If
        End If
        TextBox3_1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Splits the text across three 16-character blocks at addresses 10222, 10223 and 10224, always
    ''' writing all three. The partial chunk goes through Completa with 16, and blocks past the text
    ''' get Completa of an empty string. Example: 20 characters put characters 1–16 in 10222,
    ''' Completa of characters 17–20 in 10223, and Completa("") in 10224. Text longer than 48
    ''' matches no branch and writes nothing, and empty text writes three Completa("") blocks.
    ''' </summary>
    Private Sub TextBox4_2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4_2.KeyUp
        Dim D As Long
        Dim I As Integer
        Dim D1, D2, D3 As String
        If e.KeyValue = 13 Then
            For I = 0 To 2000
                Application.DoEvents()
                TextBox4_2.BackColor = Color.LightGreen
            Next

            D3 = Trim(TextBox4_2.Text)

            If VarOpenFile Or Connect = False Then
                If Len(D3) < 16 Then
                    D2 = Completa(D3, 16)
                    D = 10222
                    WriteDatiNOCNT(D, D2)
                    D2 = Completa("", 16)
                    D = 10223
                    WriteDatiNOCNT(D, D2)
                    D = 10224
                    WriteDatiNOCNT(D, D2)
                ElseIf Len(D3) >= 16 And Len(D3) < 32 Then
                    D2 = D3.Substring(0, 16)
                    D = 10222
                    WriteDatiNOCNT(D, D2)
                    D1 = Mid(D3, 17, 16)
                    D2 = Completa(D1, 16)
                    D = 10223
                    WriteDatiNOCNT(D, D2)
                    D2 = Completa("", 16)
                    D = 10224
                    WriteDatiNOCNT(D, D2)
                ElseIf Len(D3) >= 32 And Len(D3) <= 48 Then
                    D2 = D3.Substring(0, 16)
                    D = 10222
                    WriteDatiNOCNT(D, D2)
                    D2 = Mid(D3, 17, 16)
                    D = 10223
                    WriteDatiNOCNT(D, D2)
                    D1 = Mid(D3, 33, 16)
                    D2 = Completa(D1, 16)
                    D = 10224
                    WriteDatiNOCNT(D, D2)
                End If
            ElseIf Connect Then
                If Len(D3) < 16 Then
                    D2 = Completa(D3, 16)
                    D = 10222
                    Newdat(D, D2)
                    D2 = Completa("", 16)
                    D = 10223
                    Newdat(D, D2)
                    D = 10224
                    Newdat(D, D2)
                ElseIf Len(D3) >= 16 And Len(D3) < 32 Then
                    D2 = D3.Substring(0, 16)
                    D = 10222
                    Newdat(D, D2)
                    D1 = Mid(D3, 17, 16)
                    D2 = Completa(D1, 16)
                    D = 10223
                    Newdat(D, D2)
                    D2 = Completa("", 16)
                    D = 10224
                    Newdat(D, D2)
                ElseIf Len(D3) >= 32 And Len(D3) <= 48 Then
                    D2 = D3.Substring(0, 16)
                    D = 10222
                    Newdat(D, D2)
                    D2 = Mid(D3, 17, 16)
                    D = 10223
                    Newdat(D, D2)
                    D1 = Mid(D3, 33, 16)
                    D2 = Completa(D1, 16)
                    D = 10224
                    Newdat(D, D2)
                End If
            End If

        End If
        TextBox4_2.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' While Nowrite is true, position changes are ignored and nothing is sent. The trailing digit
    ''' of the control name selects the address: "HScrollBar0".Substring(10) is "0" → 10211, bar 1 →
    ''' 10215.
    ''' </summary>
    Private Sub HScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar0.ValueChanged, HScrollBar1.ValueChanged
        If Nowrite Then Exit Sub
        Dim aux, aux1 As String
        Dim Var As Long
        Dim I As Long
        I = sender.value

        Select Case Val(sender.name.substring(10))
            Case 0

                Var = 10211

                If VarOpenFile Or Connect = False Then
                    ' The position is sent as one character whose code equals the position, so the
                    ' value must be a valid character code.
                    aux1 = Chr(I)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    Newdat(Var, I)
                End If

            Case 1

                Var = 10215

                If VarOpenFile Or Connect = False Then
                    aux1 = Chr(I)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    Newdat(Var, I)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' The prefix "AxiSwitchSliderX" is 16 characters, so Substring(16) leaves the index: slider 0
    ''' → 10212, 1 → 10216, 2 → 10198. Their position labels come from InitMessaggi.
    ''' </summary>
    Private Sub AxiSwitchSliderX_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxiSwitchSliderX0.OnPositionChange, AxiSwitchSliderX1.OnPositionChange, AxiSwitchSliderX2.OnPositionChange
        If Nowrite Then Exit Sub
        Dim I As Long
        Dim aux, aux1 As String
        Dim Var As Long
        I = sender.Position

        Select Case Val(sender.name.substring(16))
            Case 0

                Var = 10212

                If VarOpenFile Or Connect = False Then
                    aux1 = Chr(I)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    Newdat(Var, I)
                End If

            Case 1

                Var = 10216

                If VarOpenFile Or Connect = False Then
                    aux1 = Chr(I)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    Newdat(Var, I)
                End If

            Case 2

                Var = 10198

                If VarOpenFile Or Connect = False Then
                    aux1 = Chr(I)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    Newdat(Var, I)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Both buttons write address 10197 and change only bit 0 of FLAG. Button 0 clears it and
    ''' button 1 sets it; e.g. FLAG = 5 becomes 4 or stays 5. Checked is never read, so the button
    ''' being unchecked also writes, and the bit ends as the last handled event left it.
    ''' </summary>
    Private Sub RadioButton0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton0.CheckedChanged
        Dim I As Integer
        Dim aux1 As String
        Dim Var As Long
        If Nowrite Then Exit Sub

        Select Case Val(sender.name.substring(11))
            Case 0

                Var = 10197
                If VarOpenFile Or Connect = False Then
                    FLAG = FLAG And &HFFFFFFFE
                    ' FLAG is sent as one character whose code is the whole flag value, so it must
                    ' stay within character-code range.
                    aux1 = Chr(FLAG)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    FLAG = FLAG And &HFFFFFFFE
                    Newdat(Var, FLAG)
                End If
            Case 1
                Var = 10197


                If VarOpenFile Or Connect = False Then
                    FLAG = FLAG Or &H1
                    aux1 = Chr(FLAG)
                    WriteDatiNOCNT(Var, aux1)
                ElseIf Connect Then
                    FLAG = FLAG Or &H1
                    Newdat(Var, FLAG)
                End If
        End Select
    End Sub

    Private Sub EnableFORM()
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        GroupBox6.Enabled = True

    End Sub

    ''' <summary>
    ''' Used around ScriviTesti so the grouped controls cannot be edited while every text box is
    ''' being rewritten.
    ''' </summary>
    Private Sub DisableFORM()
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        GroupBox4.Enabled = False
        GroupBox6.Enabled = False

    End Sub

#Region " Scrive i Testi"
    ''' <summary>
    ''' Feeds a synthetic Enter key event to each text box handler, so every value goes through the
    ''' same validation and write path as a manual entry. A box that fails validation just stops its
    ''' own handler and the rest still run.
    ''' </summary>
    Private Sub ScriviTesti()
        Dim I As Byte
        Dim J As Integer
        Dim E As KeyEventArgs

        E = New KeyEventArgs(Keys.Enter)
        TextBox1_1_keyup(TextBox1_1, E)
        TextBox1_2_keyup(TextBox1_2, E)
        TextBox1_3_keyup(TextBox1_3, E)

        TextBox2_1_keyup(TextBox2_1, E)
        TextBox2_2_keyup(TextBox2_2, E)

        TextBox4_1_keyup(TextBox4_1, E)
        TextBox4_2_keyup(TextBox4_2, E)

        TextBox3_1_keyup(TextBox3_1, E)
        TextBox3_2_keyup(TextBox3_2, E)

        TextBox5_1_keyup(TextBox5_1, E)
        TextBox5_2_keyup(TextBox5_2, E)
        TextBox5_3_keyup(TextBox5_3, E)
        TextBox5_4_keyup(TextBox5_4, E)
        TextBox5_5_keyup(TextBox5_5, E)
        TextBox5_6_keyup(TextBox5_5, E)
        TextBox5_7_keyup(TextBox5_7, E)

        For I = 0 To 16
            ProgressBar1.Value = CInt(I / 16 * 100)
            For J = 0 To 2000
                Application.DoEvents()
            Next
        Next
        ProgressBar1.Value = 0
    End Sub
#End Region
    ''' <summary>
    ''' ThisForm is set here, and Button_Click and the slider labels read it as the index into
    ''' Matrice, so this must run before them. The collected buttons, group boxes and labels are
    ''' passed with Titolo(Me) to VisualizzaMessaggi.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim lb As New Collection
        ThisForm = NumForm(Me)
        lb.Add(ButtonOPEN)
        lb.Add(ButtonSAVE)
        lb.Add(ButtonWRITEALL)
        lb.Add(GroupBox1)
        lb.Add(Label1_1)
        lb.Add(Label1_2)
        lb.Add(Label1_3)
        lb.Add(Label2_1)
        lb.Add(Label2_2)
        lb.Add(GroupBox4)
        lb.Add(Label4_1)
        lb.Add(Label4_2)
        lb.Add(GroupBox3)
        lb.Add(Label3_1)
        lb.Add(Label3_2)
        lb.Add(Label5_1)
        lb.Add(Label5_2)
        lb.Add(Label5_3)
        lb.Add(Label5_4)
        lb.Add(Label5_5)
        lb.Add(Label5_6)
        lb.Add(Label5_7)
        lb.Add(Label9)
        VisualizzaMessaggi(lb, Titolo(Me))
        AxiSwitchSliderX0.PositionLabels = Matrice(ThisForm, 32)
        AxiSwitchSliderX1.PositionLabels = Matrice(ThisForm, 32)
        AxiSwitchSliderX2.PositionLabels = Matrice(ThisForm, 33)


    End Sub
#Region "Write con LABEL0"
    ''' <summary>
    ''' Slabel1 and the shared Testo get the value first, and Slabel0 gets the address last. Both
    ''' labels are disabled and Slabel0 blanked beforehand, so the final text change carries the
    ''' complete pair.
    ''' </summary>
    Public Sub WriteDatiNOCNT(ByVal Nadd As Long, ByVal Stringa As String)
        Slabel0.Enabled = False
        Slabel1.Enabled = False
        Slabel0.Text = ""
        Testo = Stringa
        Slabel1.Text = Testo
        Slabel0.Enabled = True ' Scatena CHANGE
        Slabel0.Text = Nadd
    End Sub

#End Region

    ''' <summary>
    ''' Centres horizontally on MDIForm, and vertically on 85% of its height, then shifts down 270.
    ''' E.g. MDI height 1000 and form height 400 give 425 − 200 + 270 = 495.
    ''' </summary>
    Private Sub CenterForm1(ByVal X As System.Windows.Forms.Form)
        X.Top = (MDIForm.Height * 0.85) / 2 - (X.Height / 2) + 270
        X.Left = MDIForm.Width / 2 - (X.Width / 2)
    End Sub

    ''' <summary>
    ''' The button name minus the six-character "Button" prefix selects OPEN, SAVE or WRITEALL. Any
    ''' runtime error jumps to Errore, which re-enables the buttons and shows the error number.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOPEN.Click, ButtonSAVE.Click, ButtonWRITEALL.Click
        On Error GoTo Errore
        Dim OpenFileDialog As New OpenFileDialog()
        Dim FileDlg As New SaveFileDialog()
        Dim FileName, Ore, Data, Name, ComL As String
        Dim DataFile As Date
        Dim Stato As Long

        If sender.name.ToString.Substring(6) = "OPEN" Or sender.name.ToString.Substring(6) = "SAVE" Then
            OpenFileDialog.InitialDirectory = My.Application.Info.DirectoryPath
            OpenFileDialog.Filter = "Configuration(*.tlm)|*.tlm"
            OpenFileDialog.FileName = ""
            OpenFileDialog.DefaultExt = "*.tlm"
        End If

        Select Case sender.name.ToString.Substring(6)
            Case "OPEN"
                If OpenFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    ButtonOPEN.Enabled = True
                    Exit Sub
                End If

                ComL = My.Application.Info.DirectoryPath
                Name = OpenFileDialog.FileName
                ' FileName keeps only the part after the last backslash and is used for the title
                ' and OpenFile/SalvaFile; Name keeps the full path.
                FileName = Name.Substring(Name.LastIndexOf("\") + 1)

                If Name = "" Or Name = "*.tlm" Then Exit Sub
                ' VarOpenFile is set before OpenFile runs and stays true even if loading fails, so
                ' later control changes take the WriteDatiNOCNT path.
                VarOpenFile = True
                Stato = OpenFile(Name, FileName)
                ' A nonzero Stato counts as success; device identity fields are then read from
                ' DatoX before InitDatiOFF.
                If Stato Then
                    ' carica variabili
                    Call CreaDatiX(Stato)
                    Call InitDatiOFF()
                    DataFile = FileDateTime(Name)

                    Nome = FileName
                    ' The title shows the file's date as MM/dd/yy followed by its time in 12-hour
                    ' hh:mm form.
                    Ore = Format(DataFile, "MM/dd/yy ")
                    Data = Format(DataFile, "hh:mm")
                    Me.Text = Matrice(ThisForm, 1) & " -- " & Nome _
                    & " -- " & Ore & " -- " & Data
                End If


                ' Saving is offered only when Livello is above zero, and bulk writing only while
                ' connected.
                If Livello > 0 Then
                    ButtonSAVE.Enabled = True
                End If
                If Connect = True Then ButtonWRITEALL.Enabled = True

            Case "SAVE"
                FileDlg.InitialDirectory = My.Application.Info.DirectoryPath
                FileDlg.Filter = "Configuration(*.tlm)|*.tlm"
                FileDlg.FileName = ""
                FileDlg.DefaultExt = "*.tlm"

                If FileDlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    If Connect = True Then ButtonWRITEALL.Enabled = True
                    Exit Sub
                End If

                ComL = My.Application.Info.DirectoryPath
                Name = FileDlg.FileName
                FileName = Name.Substring(Name.LastIndexOf("\") + 1)

                If Name = "" Or Name = "*.tlm" Then Exit Sub

                Dim Delaystop As Date
                Delaystop = DateTime.Now.AddSeconds(0.1)
                Do Until DateTime.Now > Delaystop
                    Application.DoEvents()
                Loop 'Lasciare sempre questa istruzione. Permette di leggere il buffer dei carratteri in arrivo

                ' Without a connection the text boxes are replayed first so their current contents
                ' are pushed before SalvaFile stores the file.
                If Connect = False Then
                    Call DisableFORM()
                    Call ScriviTesti()
                    Call EnableFORM()
                End If

                SalvaFile(Name, FileName)
                If SaveFile = True Then
                    DataFile = FileDateTime(Name)
                    Nome = FileName
                    Ore = Format(DataFile, "dd MMM yyyy")
                    Data = Format(DataFile, "hh:mm")
                    ComL = Nome & "--" & Ore & "--" & Data
                    Me.Text = Matrice(ThisForm, 1) & "--" & ComL
                End If
            Case "WRITEALL"

                ' While connected, clearing VarOpenFile makes the replayed handlers use Newdat.
                ' Without a connection VarOpenFile is left alone and they use WriteDatiNOCNT.
                If Connect = True Then
                    VarOpenFile = False
                End If
                Call DisableFORM()
                Call ScriviTesti()
                Call EnableFORM()
        End Select
        ' Only paths that reach the end of the Select get here; the cancelled-dialog exits skip
        ' re-enabling the tool strip.
        ToolStrip1.Enabled = True
        If Connect = False Then ButtonWRITEALL.Enabled = False
        Exit Sub
Errore:
        ButtonOPEN.Enabled = True
        ButtonSAVE.Enabled = True
        If Connect = True Then ButtonWRITEALL.Enabled = True
        MsgBox("Error Number :" & Err.Number, MsgBoxStyle.Critical, "ERROR")
    End Sub

    ''' <summary>
    ''' Copies fixed DatoX positions into shared identity variables.
    ''' </summary>
    Public Function CreaDatiX(ByVal Y As Long) As Boolean

        ' lettura varabili n.s.
        CHScheda = Val(Chr(DatoX(34)) & Chr(DatoX(35)) & Chr(DatoX(36)) & Chr(DatoX(37)))
        VerScheda = Chr(Val(DatoX(38)))
        RevSoftware = DatoX(49)
        RevRamEeprom = DatoX(58)
        CHCliente = 18
        Matricola1 = DatoX(59)
        Matricola2 = DatoX(60)
        Matricola3 = DatoX(61)
        Locazione1 = DatoX(62)
        Locazione2 = DatoX(63)
        Locazione3 = DatoX(64)
        NCliente1 = DatoX(65)
        NCliente2 = DatoX(66)
        Tipomachine = DatoX(67)
    End Function

End Class
