' Partial form whose load step first makes it a child of MDIForm and runs InitMessaggi, which
' gives every check box inside the tab pages' group boxes a numeric Tag, passes the form to
' AggiornaLabel, then blanks and disables check boxes whose caption is numeric. Load then centres
' each group box, attaches the shared Par_CheckedChanged handler to every check box in them,
' places the two spinners above GroupBox23 and GroupBox24, and starts Timer1.
Partial Public Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox719 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox720 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox724 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox726 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox728 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox730 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox732 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox734 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox736 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox737 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox738 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox739 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox740 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox741 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox742 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox743 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox744 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox745 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox746 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox747 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox748 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox749 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox750 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox751 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox752 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox753 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox754 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox755 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox756 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox757 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox758 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox759 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox760 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox761 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox762 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox763 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox764 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox765 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox766 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox767 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox768 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox769 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox770 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox771 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox772 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox773 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox774 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox775 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox776 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox777 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox778 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox779 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox780 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox781 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox782 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox783 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox784 As System.Windows.Forms.CheckBox

    Private Sub FrmMenuRidotto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
        Dim Page As Integer, Ctrl As Object, CkbPar As CheckBox
        For Page = 1 To TabControl1.TabPages.Count
            ' TabPages is zero-based, so the one-based Page counter is shifted down by one.
            For Each Ctrl In TabControl1.TabPages(Page - 1).Controls()
                If TypeOf Ctrl Is GroupBox Then
                    CentraCtrl(Ctrl)
                    ' Declaring CkbPar as CheckBox makes each child be cast on the way out, so any
                    ' non-CheckBox control placed in a group box raises InvalidCastException here
                    ' and in InitMessaggi.
                    For Each CkbPar In Ctrl.controls()
                        AddHandler CkbPar.CheckedChanged, AddressOf Par_CheckedChanged
                    Next
                End If
            Next
        Next

        ' Each spinner sits 40 pixels above its group box and shares its left edge; this runs
        ' after CentraCtrl has been applied to the group boxes, so it uses their adjusted
        ' positions.
        NumericUpDown1.Top = GroupBox23.Top - 40
        NumericUpDown1.Left = GroupBox23.Left
        NumericUpDown2.Top = GroupBox24.Top - 40
        NumericUpDown2.Left = GroupBox24.Left
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        Dim Page As Integer, Ctrl As Object, CkbPar As CheckBox

        ' Only the first 23 pages are numbered here, while the later loop walks 24 pages; fewer
        ' tab pages than that throws an out-of-range error.
        For Page = 1 To 23
            For Each Ctrl In TabControl1.TabPages(Page - 1).Controls()
                If TypeOf Ctrl Is GroupBox Then
                    For Each CkbPar In Ctrl.controls()
                        ' AccessibleDescription and AccessibleName must hold numbers for CDbl, so
                        ' they act as a row and a column of eight: description 3 and name 5 give
                        ' 50 + 3 * 8 + 5 = 79.
                        CkbPar.Tag = 50 + CDbl(CkbPar.AccessibleDescription) * 8 + CDbl(CkbPar.AccessibleName)
                    Next
                End If
            Next
        Next

        ' GroupBox24 is numbered separately, with an offset placed past the blocks counted from
        ' the tab page total.
        For Each CkbPar In GroupBox24.Controls
            ' With 24 tab pages the base is 50 + 22 * 4 * 8 + 16 = 770, so description 1 and name
            ' 2 give 770 + 8 + 2 = 780.
            CkbPar.Tag = 50 + (TabControl1.TabPages.Count - 2) * 4 * 8 + 16 + CDbl(CkbPar.AccessibleDescription) * 8 + CDbl(CkbPar.AccessibleName)
        Next
        ' AggiornaLabel receives the form only after every Tag above has been assigned.
        AggiornaLabel(Me)

        ' This pass runs after AggiornaLabel, so it tests the captions as they stand at that
        ' point.
        For Page = 1 To 24
            For Each Ctrl In TabControl1.TabPages(Page - 1).Controls()
                If TypeOf Ctrl Is GroupBox Then
                    For Each CkbPar In Ctrl.controls()
                        ' A check box whose caption IsNumeric accepts is cleared and disabled;
                        ' other captions are left unchanged and the control stays usable.
                        If IsNumeric(CkbPar.Text) Then
                            CkbPar.Text = ""
                            CkbPar.Enabled = False
                        End If
                    Next
                End If
            Next
        Next
    End Sub

End Class
