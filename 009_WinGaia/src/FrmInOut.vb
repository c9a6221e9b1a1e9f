''' <summary>
''' Form that shows input and output bits as checkbox images and, during a test, lets the user
''' switch output bits. On load it passes seven item codes to Ondat, and on close it passes the same
''' codes to Offdat. Incoming values arrive as text in Slabel0 (item code) and Slabel1 (value),
''' which LabelA_TextChanged decodes into the stored words and the checkbox images. A checkbox
''' toggled while InTest is set writes the changed word through Newdat and restarts the test. The
''' output boxes then stay locked until Timer1 ticks.
''' </summary>
Public Class FrmInOut

    Private Dati_In As Long
    Private Dati_Out As Long
    Private Dati_Out_Gett As Integer
    Private TipoExp As Byte
    Private Nowrite As Boolean
    Private InTest As Boolean

    Private Sub FrmInOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = MDIForm

        InitMessaggi()
        InitDati()

        ' Only GroupBox1 and GroupBox2 get write-back handlers, so the boxes in GroupBox3 and
        ' GroupBox6 only display values. Every control in these groups must be a CheckBox, or the
        ' loop's cast fails.
        For Each w As CheckBox In GroupBox1.Controls
            AddHandler w.CheckedChanged, AddressOf OutW_CheckedChanged
        Next

        For Each z As CheckBox In GroupBox2.Controls
            AddHandler z.CheckedChanged, AddressOf OutW_CheckedChanged
        Next

    End Sub

    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub

    Private Sub InitDati()
        Ondat(4040)
        Ondat(4867)
        Ondat(4870)
        Ondat(4868)
        Ondat(4871)
        Ondat(4872)
        Ondat(4873)
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        ' Sender is late-bound, so a disabled label's change is ignored.
        If sender.Enabled = False Then Exit Sub

        Dim tipo As Long
        Dim dato As Long

        ' Nowrite stays set while the values are decoded, so OutW_CheckedChanged returns early
        ' during this time.
        Nowrite = True
        ' Val reads the leading number, so non-numeric text gives 0, which matches no case below.
        tipo = CLng(Val(Slabel0.Text))
        dato = CLng(Val(Slabel1.Text))

        Select Case tipo

            Case 4040

                TipoExp = CByte(dato)

                ' TipoExp 2 disables OE_26 to OE_31, and 1 or 3 leave everything enabled. Any
                ' other value, such as 0 or 4 and above, disables every box in GroupBox6 and
                ' GroupBox2.
                If TipoExp = 2 Then

                    OE_26.Enabled = False
                    OE_27.Enabled = False
                    OE_28.Enabled = False
                    OE_29.Enabled = False
                    OE_30.Enabled = False
                    OE_31.Enabled = False

                ElseIf TipoExp < 4 AndAlso TipoExp > 0 Then
                Else

                    For Each c As CheckBox In GroupBox6.Controls
                        c.Enabled = False
                    Next

                    For Each c As CheckBox In GroupBox2.Controls
                        c.Enabled = False
                    Next

                End If

            Case 4867

                Dati_In = dato
                Dim msk As Byte

                For Each c As CheckBox In GroupBox3.Controls
                    ' The bit number is the name from its fourth character on, so "IE_5" tests 2^5
                    ' = 32. A name without a numeric suffix up to 255 makes CByte throw.
                    msk = CByte(c.Name.Substring(3))
                    If (Dati_In And (CLng(2 ^ msk))) Then
                        c.ImageIndex = 1
                    Else
                        c.ImageIndex = 0
                    End If
                Next

                For Each c As CheckBox In GroupBox6.Controls
                    msk = CByte(c.Name.Substring(3))
                    ' Disabled boxes keep whatever image they already had.
                    If c.Enabled = False Then
                    ElseIf (Dati_In And (CLng(2 ^ msk))) Then
                        c.ImageIndex = 1
                    Else
                        c.ImageIndex = 0
                    End If
                Next

            Case 4868

                Dati_Out = dato
                Dim msk As Byte
                ' 1006632960 is 2^26 + 2^27 + 2^28 + 2^29, so for TipoExp 1 or 3 bits 26 to 29 are
                ' inverted before they are shown and stored.
                If (TipoExp = 1 OrElse TipoExp = 3) Then Dati_Out = Dati_Out Xor 1006632960

                For Each c As CheckBox In GroupBox1.Controls
                    ' Names whose second character is "G" are skipped because their bit comes from
                    ' item 4870.
                    If c.Name(1) = "G" Then Continue For
                    msk = CByte(c.Name.Substring(3))
                    If (Dati_Out And (CLng(2 ^ msk))) Then
                        c.ImageIndex = 1
                    Else
                        c.ImageIndex = 0
                    End If
                Next

                For Each c As CheckBox In GroupBox2.Controls
                    msk = CByte(c.Name.Substring(3))
                    If c.Enabled = False Then
                    ElseIf (Dati_Out And (CLng(2 ^ msk))) AndAlso c.Enabled = True Then
                        c.ImageIndex = 1
                    Else
                        c.ImageIndex = 0
                    End If
                Next

            Case 4870

                Dati_Out_Gett = CInt(dato)
                ' Only bit 0 of this word is shown, on OG_0.
                If Dati_Out_Gett And 1 Then
                    OG_0.ImageIndex = 1
                Else
                    OG_0.ImageIndex = 0
                End If

            Case 4871

                LabelC1.Text = CStr(dato)

            Case 4872

                If TipoExp = 2 OrElse TipoExp = 3 Then
                    LabelC2.Text = CStr(dato)
                End If

            Case 4873

                ' A nonzero value in the low two bits means the test is active. The button text
                ' holds the state and only flips when it differs, so a repeated value changes
                ' nothing.
                If (dato And 3) = 0 AndAlso Button1.Text = "STOP TEST" Then
                    InTest = False
                    Button1.Image = My.Resources.Flash
                    Button1.Text = "START TEST"
                ElseIf (dato And 3) > 0 AndAlso Button1.Text = "START TEST" Then
                    InTest = True
                    Button1.Image = My.Resources.FlashError
                    Button1.Text = "STOP TEST"
                End If

        End Select

        Nowrite = False

    End Sub

    Private Sub OutW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Programmatic changes, and any changes made outside a test, are not written back.
        If Nowrite OrElse InTest = False Then Exit Sub

        Dim tipo As Object
        Dim dato As Long
        Dim num As Byte

        ' Boxes with "G" names write item 4870 from Dati_Out_Gett, and all others write item 4869
        ' from Dati_Out. For example, checking OE_3 when Dati_Out is 0 sends 8.
        If sender.Name(1) = "G" Then
            tipo = 4870
            dato = CLng(Dati_Out_Gett)
        Else
            tipo = 4869
            dato = Dati_Out
        End If

        num = CByte(sender.name.substring(3))

        If CType(sender, CheckBox).Checked Then
            ' The stored word itself is not changed here, so it only reflects the write once item
            ' 4868 or 4870 comes back.
            dato = dato Or (CLng(2 ^ num))
        Else
            dato = dato And Not (CLng(2 ^ num))
        End If

        Newdat(tipo, dato)

        StartTest()

        ' The boxes are locked so that further clicks wait until Timer1 ticks.
        For Each c As CheckBox In GroupBox1.Controls
            c.Enabled = False
        Next
        For Each c As CheckBox In GroupBox2.Controls
            c.Enabled = False
        Next
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Timer1.Enabled = False
        For Each c As CheckBox In GroupBox1.Controls
            c.Enabled = True
        Next
        ' With TipoExp 2, only the listed OE_ boxes are re-enabled rather than the whole of
        ' GroupBox2.
        If TipoExp = 2 Then
            OE_16.Enabled = True
            OE_17.Enabled = True
            OE_18.Enabled = True
            OE_19.Enabled = True
            OE_20.Enabled = True
            OE_21.Enabled = True
            OE_22.Enabled = True
            OE_24.Enabled = True
            OE_25.Enabled = True
        Else
            For Each c As CheckBox In GroupBox2.Controls
                c.Enabled = True
            Next
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' InTest is changed only when item 4873 arrives, not by this click.
        If InTest = False Then
            StartTest()
        Else
            StopTest()
        End If
    End Sub

    Private Sub StartTest()
        ' 1 + 1024 + 2048 + 4096 + 8192 = 15361, which sets bit 0 and bits 10 to 13.
        Dim setp As Integer = (2 ^ 0) Or (2 ^ 10) Or (2 ^ 11) Or (2 ^ 12) Or (2 ^ 13)
        Newdat(4881, setp)              'control step = avvio test
    End Sub

    Private Sub StopTest()
        ' Step 1 sets bit 0 only, and both output words are then cleared to 0.
        Dim setp As Integer = 1
        Newdat(4881, setp)
        Newdat(4869, 0)
        Newdat(4870, 0)
    End Sub

    Private Sub FrmInOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The test is stopped first, so the outputs are cleared before the items are passed to
        ' Offdat.
        If InTest Then StopTest()
        Offdat(4040)
        Offdat(4867)
        Offdat(4870)
        Offdat(4868)
        Offdat(4871)
        Offdat(4872)
        Offdat(4873)
    End Sub

End Class
