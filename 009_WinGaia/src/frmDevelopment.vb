''' <summary>
''' Shows the value for code 169 as check boxes, one per bit, where a set bit leaves its box
''' unchecked. The first label update loads the boxes under NoWrite, so the handlers added at load
''' don't write it back. After that, each toggle flips its bit in dato and writes the whole value.
''' </summary>
Public Class frmDevelopment
    Dim NoWrite As Boolean          'se vero non scrive ma imposta lable e checkbox
    ''' <summary>
    ''' Cleared after the first label update, so later label changes never reload the boxes.
    ''' </summary>
    Dim Vis As Boolean = True
    Dim dato As Long

    Private Sub frmDevelopment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load        'load della form

        InitMessaggi()

        For Each oCr As CheckBox In GroupBox1.Controls
            AddHandler oCr.CheckedChanged, AddressOf Scrivi

        Next

        Ondat(169)
        Me.TopMost = True
        Me.MdiParent = MDIForm

    End Sub
    Public Sub InitMessaggi()

        Call AggiornaLabel(Me)


    End Sub
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged


        If sender.Enabled = False Then
            Exit Sub
        End If
        If Vis = False Then
            Exit Sub

        End If

        NoWrite = True

        Dim Ctrlo As Long
        Dim Ctrlo1 As Long
        Dim C As Byte

        Ctrlo = Val(Slabel0.Text)
        Ctrlo1 = Val(Slabel1.Text)

        Select Case Ctrlo

            Case 169
                For Each oCr As CheckBox In GroupBox1.Controls

                    ' Text after the first eight name characters is a 1-based bit number. For
                    ' CheckBox3 with Ctrlo1 = 5, bit value 4 is set, so the box is unchecked.
                    C = Val(oCr.Name.Substring(8))

                    If Ctrlo1 And (2 ^ (C - 1)) Then
                        oCr.Checked = False
                    Else
                        oCr.Checked = True
                    End If
                Next
                dato = Ctrlo1

        End Select
        NoWrite = False
        Vis = False



    End Sub

    Private Sub Scrivi(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If NoWrite = True Then
            Exit Sub

        End If
        Dim d As Byte

        d = Val(sender.name.substring(8)) - 1

        If sender.checked Then

            ' Checking clears the bit and unchecking sets it; unchecking CheckBox2 ORs in 2.
            dato = dato And Not (2 ^ d)
        Else
            dato = dato Or 2 ^ d
        End If

        WriteControl(169, 0, dato)


    End Sub

    Private Sub frmDevelopment_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed


        Offdat(169)


    End Sub
End Class
