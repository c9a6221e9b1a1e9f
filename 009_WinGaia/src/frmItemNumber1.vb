''' <summary>
''' A form that shows 24 values at addresses 324–347, each with a numbered label and a scroll bar,
''' and sends scroll-bar moves back through WriteControl. On load the bars are disabled and Timer1
''' is started; its first tick calls Ondat for addresses 324–371. Updates arrive as text changes on
''' Slabel0 (address) and Slabel1 (value), which set the matching label and bar while NoWrite keeps
''' the bars' ValueChanged handler from writing them back. The bars are enabled after 24 such
''' changes, and closing the form calls Offdat for the same 48 addresses.
''' </summary>
Public Class frmItemNumber1
    ''' <summary>
    ''' True only while LabelA_TextChanged sets bars from incoming values, so that
    ''' ItemNumber_ValueChanged skips WriteControl for those changes.
    ''' </summary>
    Dim NoWrite As Boolean
    ''' <summary>
    ''' Counts handled Slabel0/Slabel1 text changes, whatever their address; the bars are enabled
    ''' when it reaches 24.
    ''' </summary>
    Dim contatore As Integer

    Private Sub frmItemNumber1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim X As Control
        modifyHscroll(Me)
        ' Bars stay disabled until LabelA_TextChanged has counted 24 changes.
        For Each X In GroupBox1.Controls
            If X.Name.Contains("HScrollBar1") Then X.Enabled = False
        Next
        ' The Ondat calls wait for the first tick, after Load has finished.
        Timer1.Enabled = True
        Call InitMessaggi()
        Me.TopMost = True
        Me.MdiParent = MDIForm
    End Sub
    Public Sub InitMessaggi()
        'Aggiorna la lingua del Form
        Call AggiornaLabel(Me)
        Dim Objtemp As Object
        Dim strNome As String

        ' Runs after AggiornaLabel has set the texts; each call appends the index again, e.g.
        ' Label1_5 gains " 5".
        For LINDX = 1 To 24
            strNome = "Label1_" & LINDX
            For Each Objtemp In GroupBox1.Controls
                If TypeOf Objtemp Is Label And Objtemp.Name = strNome Then Objtemp.Text = Objtemp.Text + " " + CStr(LINDX)
            Next
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Indx As Byte
        ' Same 48 addresses as Timer1_Tick: 324–347 and 348–371.
        For Indx = 0 To 23
            Offdat(324 + Indx)
            Offdat(348 + Indx)
        Next
    End Sub


    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        ' Changes on a disabled label are neither shown nor counted.
        If sender.Enabled = False Then Exit Sub
        Dim Nadd As Long
        Dim Value As Long
        NoWrite = True
        ' Val gives 0 for non-numeric text, which falls outside 324–347, so nothing is shown but
        ' the change is still counted.
        Nadd = Val(Slabel0.Text)
        Value = Val(Slabel1.Text)
        Select Case Nadd
            Case 324 To 347
                ' Values above 254 leave label and bar unchanged, yet still count toward
                ' contatore.
                If Value > 254 Then Exit Select
                ' Address maps to control index address − 323, e.g. Slabel0 "330" and Slabel1 "17"
                ' set Label2_7 to 17 and HScrollBar1_7 to 17.
                Select Case Nadd
                    Case 324
                        Label2_1.Text = Value
                        HScrollBar1_1.Value = Value
                    Case 325
                        Label2_2.Text = Value
                        HScrollBar1_2.Value = Value
                    Case 326
                        Label2_3.Text = Value
                        HScrollBar1_3.Value = Value
                    Case 327
                        Label2_4.Text = Value
                        HScrollBar1_4.Value = Value
                    Case 328
                        Label2_5.Text = Value
                        HScrollBar1_5.Value = Value
                    Case 329
                        Label2_6.Text = Value
                        HScrollBar1_6.Value = Value
                    Case 330
                        Label2_7.Text = Value
                        HScrollBar1_7.Value = Value
                    Case 331
                        Label2_8.Text = Value
                        HScrollBar1_8.Value = Value
                    Case 332
                        Label2_9.Text = Value
                        HScrollBar1_9.Value = Value
                    Case 333
                        Label2_10.Text = Value
                        HScrollBar1_10.Value = Value
                    Case 334
                        Label2_11.Text = Value
                        HScrollBar1_11.Value = Value
                    Case 335
                        Label2_12.Text = Value
                        HScrollBar1_12.Value = Value
                    Case 336
                        Label2_13.Text = Value
                        HScrollBar1_13.Value = Value
                    Case 337
                        Label2_14.Text = Value
                        HScrollBar1_14.Value = Value
                    Case 338
                        Label2_15.Text = Value
                        HScrollBar1_15.Value = Value
                    Case 339
                        Label2_16.Text = Value
                        HScrollBar1_16.Value = Value
                    Case 340
                        Label2_17.Text = Value
                        HScrollBar1_17.Value = Value
                    Case 341
                        Label2_18.Text = Value
                        HScrollBar1_18.Value = Value
                    Case 342
                        Label2_19.Text = Value
                        HScrollBar1_19.Value = Value
                    Case 343
                        Label2_20.Text = Value
                        HScrollBar1_20.Value = Value
                    Case 344
                        Label2_21.Text = Value
                        HScrollBar1_21.Value = Value
                    Case 345
                        Label2_22.Text = Value
                        HScrollBar1_22.Value = Value
                    Case 346
                        Label2_23.Text = Value
                        HScrollBar1_23.Value = Value
                    Case 347
                        Label2_24.Text = Value
                        HScrollBar1_24.Value = Value
                End Select
        End Select
        contatore += 1
        ' Equality means the bars are enabled once, on the 24th change; changes to either label
        ' count, so this can happen before every address has reported.
        If contatore = 24 Then
            Dim X As Control
            For Each X In GroupBox1.Controls
                If X.Name.Contains("HScrollBar1") Then X.Enabled = True
            Next
        End If
        NoWrite = False
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling first makes the timer fire only once.
        Timer1.Enabled = False
        Dim Indx As Integer
        ' Addresses 348–371 are requested as well, though only 324–347 are shown here.
        For Indx = 0 To 23
            Ondat(324 + Indx)
            Ondat(348 + Indx)
        Next
    End Sub


    Private Sub ItemNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1_24.ValueChanged, HScrollBar1_23.ValueChanged, HScrollBar1_22.ValueChanged, HScrollBar1_21.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_19.ValueChanged, HScrollBar1_18.ValueChanged, HScrollBar1_17.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged
        ' Skips changes made by LabelA_TextChanged.
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        ' Takes the text after the first underscore, e.g. "HScrollBar1_7" gives "7".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' The inverse of the mapping in LabelA_TextChanged: index 7 gives 324 + 7 − 1 = 330.
        NAdd = 324 + Indice - 1
        ' WriteControl always receives 0 as its second argument from this form.
        NAddR = 0
        WriteControl(NAdd, NAddR, Valore)
    End Sub

End Class
