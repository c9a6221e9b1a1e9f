' Lets the user lay out graphic elements by dragging images between picture boxes in GroupBox1. On
' load, each picture box is sorted by the two-letter code at characters 3–4 of its name into the
' EV, EP, SC, ER or MI arrays, and every box except EV ones gets drag handlers. A timer then waits
' for busy to clear and reads group 0. If that succeeds, loadValues copies ListVal row 0 into
' three trackbars and moves the matching SC or MI images onto the EP and ER boxes.
Partial Public Class FrmConfGrafica
    Inherits System.Windows.Forms.Form

    Private Sub FrmConfGrafica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm

        'Traduco
        Call InitMessaggi()

        For Each obj In GroupBox1.Controls
            If TypeOf (obj) Is Windows.Forms.PictureBox Then
                ' Names follow a pattern such as "PB_SC_3", with the code at index 3 and the
                ' number from index 6.
                If obj.name.substring(3, 2) <> "EV" Then
                    obj.AllowDrop = True
                    obj.cursor = Cursors.Cross
                    AddHandler CType(obj, Windows.Forms.PictureBox).MouseDown, AddressOf PictureBox_MouseDown
                    AddHandler CType(obj, Windows.Forms.PictureBox).DragEnter, AddressOf PictureBox_DragEnter
                    AddHandler CType(obj, Windows.Forms.PictureBox).DragDrop, AddressOf PictureBox_DragDrop
                End If
                Select Case obj.name.substring(3, 2)
                    Case "EV"
                        ' The trailing number is one-based, so "PB_EV_1" lands in EV(0).
                        EV(obj.Name.Substring(6) - 1) = obj
                    Case "EP"
                        If obj.Name.Substring(6, 1) <> "Z" Then
                            ' EP names carry two numbers, e.g. "PB_EP_12" goes to EP(0,1); names
                            ' with "Z" at index 6 are not stored.
                            EP(obj.Name.Substring(6, 1) - 1, obj.Name.Substring(7) - 1) = obj
                        End If
                    Case "SC"
                        SC(obj.Name.Substring(6) - 1) = obj
                        ' The tag joins the code's first letter and the number, e.g. "PB_SC_3"
                        ' gives "S3".
                        obj.BackgroundImage.Tag = obj.Name.Substring(3, 1) & obj.Name.Substring(6)
                    Case "ER"
                        ER(obj.Name.Substring(6) - 1) = obj
                    Case "MI"
                        MI(obj.Name.Substring(6) - 1) = obj
                        obj.BackgroundImage.Tag = obj.Name.Substring(3, 1) & obj.Name.Substring(6)
                End Select
            End If

        Next

        Timer1.Enabled = True

    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    Private Sub loadValues()
        Try
            ' The stored value is one-based while the trackbar is zero-based; each Try leaves a
            ' control unchanged if the value is out of range.
            TrackBar1.Value = ListVal(0, 4) - 1
        Catch ex As Exception
        End Try
        Try
            TrackBar2.Value = ListVal(0, 6)
        Catch ex As Exception
        End Try
        Try
            TrackBar3.Value = ListVal(0, 5)
        Catch ex As Exception
        End Try


        For Each obj In GroupBox1.Controls
            If TypeOf (obj) Is Windows.Forms.PictureBox Then
                If obj.name.substring(3, 2) = "EP" OrElse obj.name.substring(3, 2) = "ER" Then
                    SetImage(obj)
                End If
            End If
        Next
    End Sub

    Private Sub SetImage(ByRef PB As Windows.Forms.PictureBox)
        Dim x As Byte
        Dim s As String = ""
        ' AccessibleName gives the ListVal column holding the number of the image to show.
        x = ListVal(0, PB.AccessibleName)
        If PB.Name.Substring(3, 2) = "EP" Then
            ' Numbers above the array size leave the box untouched.
            If x > SC.Count Then
                Exit Sub
            End If
            s = "PB_SC_"
        ElseIf PB.Name.Substring(3, 2) = "ER" Then
            If x > MI.Count Then
                Exit Sub
            End If
            s = "PB_MI_"
        End If
        For Each obj In GroupBox1.Controls
            If TypeOf (obj) Is Windows.Forms.PictureBox Then
                ' With x = 3 on an EP box, this finds "PB_SC_3", moves its image here and clears
                ' the source, so each image appears in one place only.
                If obj.name = s & x Then
                    PB.BackgroundImage = obj.BackgroundImage
                    obj.BackgroundImage = Nothing
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer keeps ticking until busy clears; disabling it first makes the read run once,
        ' even if it fails.
        If busy Then Exit Sub
        Timer1.Enabled = False
        If ReadGroup(0, True) Then
            loadValues()
            GroupBox1.Enabled = True
        End If
    End Sub
    Private Sub PictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Empty boxes cannot start a drag.
        If sender.backgroundImage Is Nothing Then Exit Sub
        DragPB = CType(sender, Windows.Forms.PictureBox)
        sender.DoDragDrop(sender.backgroundImage, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' Any dragged data is accepted as a copy.
        e.Effect = DragDropEffects.Copy
    End Sub

End Class
