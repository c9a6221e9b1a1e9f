Partial Public Class frmProvaS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The decimal places the shown bank values were last scaled with. It starts at 0 and is set
    ''' from RPUNTO after a rescale or after Label6_60 is written.
    ''' </summary>
    Dim af As Byte

    ''' <summary>
    ''' Runs when either half of the pair changes, and each run reads both labels, so it acts on
    ''' whatever address and value they hold at that moment. A disabled sender mutes only the events
    ''' from that label.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
      If sender.Enabled = False Then Exit Sub
        ' These locals hide the form fields of the same names, which is why the labels are reached
        ' through Me below.
        Dim Slabel0, Slabel1 As Long

        ' Val reads leading digits only, so text that does not start with a number gives 0.
        Slabel0 = Val(Me.Slabel0.Text)
        Slabel1 = Val(Me.Slabel1.Text)
        ' The first matching Case wins. The single addresses 50, 9389 and 9590 fall outside both
        ' ranges, so order among them does not change the result.
        Select Case Slabel0
            Case 50 'imposta numero punti
                ' Only values above 3 are reset to 0, so decimal places end up in 0 to 3 for such
                ' input.
                If Slabel1 > 3 Then Slabel1 = 0
                RPUNTO = Slabel1
                ' Label6_60 holds the last address of bank 6 and is used as the sign that readings
                ' are on screen. While it is empty the new RPUNTO is stored but nothing is
                ' rescaled and af is left alone.
                If Label6_60.Text = "" Then Exit Sub
                ' af holds the decimal places the shown values were scaled with, so equal values
                ' mean nothing needs rescaling.
                If RPUNTO <> af Then
                    For Each ctrl In GroupBox2.Controls
                        ' The sixth character of the name tells the banks apart: "Label2_n" has 2
                        ' there and "Label6_n" has 6. Label3 and Label4 have 3 and 4, so they are
                        ' never rescaled.
                        If ctrl.Name(5) = "2" Then
                            ' Dividing a shown value by 10^(new − old) gives the same result as
                            ' scaling the raw reading by the new places. From 1 to 2 places, 12.5
                            ' / 10 = 1.25. From 2 to 0 places, 12.34 / 10^-2 = 1234.
                            ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - CSng(af))
                        End If
                    Next
                    For Each ctrl In GroupBox3.Controls
                        If ctrl.Name(5) = "6" Then
                            ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - CSng(af))
                        End If
                    Next
                    ' Updated only after both banks are done, so the two loops use the same old
                    ' value.
                    af = RPUNTO
                End If
            ' The enable cell for bank 2 is shown raw, without EditPunto, so the decimal setting
            ' never applies to it.
            Case 9389   'cella abilitazioni impianto 6
                Label3.Text = Slabel1
            ' The enable cell for bank 6 sits just before the bank's first address and is shown
            ' raw like the one for bank 2.
            Case 9590   'cella abilitazioni impianto 6
                Label4.Text = Slabel1
            ' The label index is the address minus 9389, for example 9390 goes to Label2_1 and
            ' 9449 goes to Label2_60. Each value is scaled by the current RPUNTO.
            Case 9390 To 9449
                Select Case Slabel0
                    Case 9390 : Label2_1.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9391 : Label2_2.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9392 : Label2_3.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9393 : Label2_4.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9394 : Label2_5.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9395 : Label2_6.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9396 : Label2_7.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9397 : Label2_8.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9398 : Label2_9.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9399 : Label2_10.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9400 : Label2_11.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9401 : Label2_12.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9402 : Label2_13.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9403 : Label2_14.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9404 : Label2_15.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9405 : Label2_16.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9406 : Label2_17.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9407 : Label2_18.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9408 : Label2_19.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9409 : Label2_20.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9410 : Label2_21.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9411 : Label2_22.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9412 : Label2_23.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9413 : Label2_24.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9414 : Label2_25.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9415 : Label2_26.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9416 : Label2_27.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9417 : Label2_28.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9418 : Label2_29.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9419 : Label2_30.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9420 : Label2_31.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9421 : Label2_32.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9422 : Label2_33.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9423 : Label2_34.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9424 : Label2_35.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9425 : Label2_36.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9426 : Label2_37.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9427 : Label2_38.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9428 : Label2_39.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9429 : Label2_40.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9430 : Label2_41.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9431 : Label2_42.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9432 : Label2_43.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9433 : Label2_44.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9434 : Label2_45.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9435 : Label2_46.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9436 : Label2_47.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9437 : Label2_48.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9438 : Label2_49.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9439 : Label2_50.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9440 : Label2_51.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9441 : Label2_52.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9442 : Label2_53.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9443 : Label2_54.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9444 : Label2_55.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9445 : Label2_56.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9446 : Label2_57.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9447 : Label2_58.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9448 : Label2_59.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9449 : Label2_60.Text = EditPunto(Slabel1) 'abilitazione comparti
                End Select
            ' The label index is the address minus 9590, for example 9591 goes to Label6_1 and
            ' 9650 goes to Label6_60.
            Case 9591 To 9650
                Select Case Slabel0
                    Case 9591 : Label6_1.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9592 : Label6_2.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9593 : Label6_3.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9594 : Label6_4.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9595 : Label6_5.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9596 : Label6_6.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9597 : Label6_7.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9598 : Label6_8.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9599 : Label6_9.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9600 : Label6_10.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9601 : Label6_11.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9602 : Label6_12.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9603 : Label6_13.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9604 : Label6_14.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9605 : Label6_15.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9606 : Label6_16.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9607 : Label6_17.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9608 : Label6_18.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9609 : Label6_19.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9610 : Label6_20.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9611 : Label6_21.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9612 : Label6_22.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9613 : Label6_23.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9614 : Label6_24.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9615 : Label6_25.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9616 : Label6_26.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9617 : Label6_27.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9618 : Label6_28.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9619 : Label6_29.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9620 : Label6_30.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9621 : Label6_31.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9622 : Label6_32.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9623 : Label6_33.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9624 : Label6_34.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9625 : Label6_35.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9626 : Label6_36.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9627 : Label6_37.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9628 : Label6_38.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9629 : Label6_39.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9630 : Label6_40.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9631 : Label6_41.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9632 : Label6_42.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9633 : Label6_43.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9634 : Label6_44.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9635 : Label6_45.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9636 : Label6_46.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9637 : Label6_47.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9638 : Label6_48.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9639 : Label6_49.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9640 : Label6_50.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9641 : Label6_51.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9642 : Label6_52.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9643 : Label6_53.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9644 : Label6_54.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9645 : Label6_55.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9646 : Label6_56.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9647 : Label6_57.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9648 : Label6_58.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9649 : Label6_59.Text = EditPunto(Slabel1) 'abilitazione comparti
                    Case 9650 : Label6_60.Text = EditPunto(Slabel1) 'abilitazione comparti
                        ' Writing the last cell of bank 6 marks the shown values as scaled with
                        ' the current RPUNTO. This is the value the rescale step compares against.
                        af = RPUNTO
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Turns a raw reading into its shown value by moving the decimal point RPUNTO places left.
    ''' CGdat has no declared type and arrives here as a Long.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        Dim CGt As Double
        ' With RPUNTO = 2, 1234 becomes 12.34. With RPUNTO = 0, the value is unchanged.
        CGt = CGdat / 10 ^ RPUNTO
        EditPunto = CGt
    End Function
End Class
