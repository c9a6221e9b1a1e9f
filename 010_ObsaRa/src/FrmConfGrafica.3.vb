' Lets the user place S and M icons on picture boxes by drag and drop, use three track bars to
' choose how many rows and slots are shown, and send the layout out through writePar. A box's
' group is the two letters at positions 3-4 of its name (EP, ER, SC, MI). A dragged image's Tag
' holds a family letter and an index. DragPB is the box the drag started from, and a drop empties
' it. While a save runs, the form shows the wait cursor, and FormClosing uses that cursor to
' refuse to close.
Partial Public Class FrmConfGrafica
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs)

        Dim ctrl As Object
        ' A box that already holds an image refuses the drop.
        If sender.backgroundImage IsNot Nothing Then
            Exit Sub
        End If

        ' The first character gives the icon family and the second gives its index, for example
        ' "S3".
        Dim tag As String = DragPB.BackgroundImage.Tag

        ' Any family letter other than S or M skips every check below, so the icon can drop into
        ' any empty box.
        Select Case tag(0)
            Case "S"
                ' An S icon may land only in an EP or SC box.
                If sender.Name.Substring(3, 2) <> "EP" AndAlso sender.Name.Substring(3, 2) <> "SC" Then
                    Exit Sub
                End If
                ' Moving an S icon from one SC box to another is refused.
                If sender.Name.Substring(3, 2) = "SC" AndAlso DragPB.Name.Substring(3, 2) = "SC" Then
                    Exit Sub
                End If
                ' An icon dragged from EP onto the wrong SC box is sent to the box named "PB_SC_"
                ' plus its index. For example, "S2" dropped on PB_SC_5 lands in PB_SC_2, so each
                ' icon goes back to its own SC slot.
                If sender.Name.Substring(3, 2) = "SC" AndAlso DragPB.Name.Substring(3, 2) = "EP" Then
                    If sender.Name.Substring(6) <> tag(1) Then
                        For Each ctrl In GroupBox1.Controls
                            If TypeOf (ctrl) Is PictureBox Then
                                If ctrl.name = "PB_SC_" & tag(1) Then
                                    sender = ctrl
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If

            Case "M"
                ' The same rules apply to M icons, with ER taking the role of EP and MI the role
                ' of SC.
                If sender.Name.Substring(3, 2) <> "ER" AndAlso sender.Name.Substring(3, 2) <> "MI" Then
                    Exit Sub
                End If
                If sender.Name.Substring(3, 2) = "MI" AndAlso DragPB.Name.Substring(3, 2) = "MI" Then
                    Exit Sub
                End If
                If sender.Name.Substring(3, 2) = "MI" AndAlso DragPB.Name.Substring(3, 2) = "ER" Then
                    If sender.Name.Substring(6) <> tag(1) Then
                        For Each ctrl In GroupBox1.Controls
                            If TypeOf (ctrl) Is PictureBox Then
                                If ctrl.name = "PB_MI_" & tag(1) Then
                                    sender = ctrl
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
        End Select

        ' The image moves to the target box, and clearing DragPB keeps a single copy.
        sender.backgroundImage = e.Data.GetData(DataFormats.Bitmap)
        DragPB.BackgroundImage = Nothing

    End Sub

    Private Sub TrackBar1_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBar1.ValueChanged

        Dim i As Integer
        ' The loop starts at 1, so row 0 is never changed. Rows 1 up to the value are shown
        ' together with their three EP boxes and their ER box, and the other rows are hidden.
        For i = 1 To EV.Count - 1
            If i <= TrackBar1.Value Then
                EV(i).Visible = True
                Dim j As Integer
                For j = 0 To 2
                    EP(i, j).Visible = True
                Next
                ER(i).Visible = True
            Else
                EV(i).Visible = False
                Dim j As Integer
                For j = 0 To 2
                    EP(i, j).Visible = False
                Next
                ER(i).Visible = False
            End If
        Next
    End Sub

    Private Sub TrackBar2_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBar2.ValueChanged

        Dim i As Integer
        ' The first Value items are shown, so a value of 0 hides them all.
        For i = 0 To SC.Count - 1
            If i < Me.TrackBar2.Value Then
                SC(i).Visible = True
            Else
                SC(i).Visible = False
            End If
        Next
    End Sub

    Private Sub TrackBar3_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBar3.ValueChanged

        Dim i As Integer
        For i = 0 To MI.Count - 1
            If i < Me.TrackBar3.Value Then
                MI(i).Visible = True
            Else
                MI(i).Visible = False
            End If
        Next

    End Sub

    Private Sub LabelSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSave.Click

        Dim ctrl As Object
        Dim flagerrore As Boolean
        Dim byteval As Byte

        ' Editing and the menu entry are locked while parameters are written.
        GroupBox1.Enabled = False
        MDIForm.ConfigurazioneMacchinaToolStripMenuItem.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        'metti lo zero prima del controllo errore!!!
        If writePar(0, 4, TrackBar1.Value + 1) = False Then
            ' Any failed write sets the error flag and jumps to z, so none of the later parameters
            ' are sent.
            flagerrore = True
            GoTo z
        End If
        If writePar(0, 6, TrackBar2.Value) = False Then
            flagerrore = True
            GoTo z
        End If
        If writePar(0, 5, TrackBar3.Value) = False Then
            flagerrore = True
            GoTo z
        End If

        'salvo l'icona di tutti i picturebox nella tabella 30 dell'hmi

        For Each ctrl In GroupBox1.Controls
            If TypeOf (ctrl) Is PictureBox Then
                ' Only EP and ER boxes are saved; SC and MI boxes are skipped.
                If Not (ctrl.name.substring(3, 2) = "EP" OrElse ctrl.name.substring(3, 2) = "ER") Then Continue For
                byteval = 0
                If ctrl.BackgroundImage IsNot Nothing Then   'se è nothing =0(nessuna icona pronta per essere salvata)
                    ' The tag's index character becomes the byte to write, so "M4" writes 4, and
                    ' an empty box writes 0.
                    byteval = ctrl.BackgroundImage.Tag(1).ToString()
                End If
                ' The box's AccessibleName gives the parameter number it is written to.
                If writePar(0, ctrl.accessiblename, byteval) = False Then
                    flagerrore = True
                    GoTo z
                End If
            End If
        Next
' Both success and failure reach this point, which unlocks the form and menu again.
z:
        Me.Cursor = Cursors.Default
        GroupBox1.Enabled = True
        MDIForm.ConfigurazioneMacchinaToolStripMenuItem.Enabled = True

        If flagerrore = True Then
            MsgBox("Communication Error", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub FrmConfGrafica_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The wait cursor means a save is still running, so closing is cancelled.
        If Me.Cursor = Cursors.WaitCursor Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

End Class
