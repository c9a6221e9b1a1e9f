' Shows two sets of values read through Routine.ReadGroup in text boxes and refreshes them on a
' timer. Each tick is skipped while ReadWrite.busy is set; otherwise it reads groups 27 and 21,
' copies the values from Costanti.ListValOOT into the boxes and enables the form's controls, or
' disables them if either read fails. ListPar1 and ListPar2 must be filled before the first tick.
Option Strict Off
Option Explicit On

Partial Public Class FrmBattuteFreddoB
	Inherits System.Windows.Forms.Form
	
	Private ListPar1 As ArrayList
	Private ListPar2 As ArrayList
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents TextBoxNAC2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBoxNAC1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBoxAC2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBoxAC1 As System.Windows.Forms.TextBox
	
	Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
		
		Dim ctrl As Object
        Dim ctrl1 As Object
        For Each ctrl In Me.GroupBox1.Controls
            If TypeOf ctrl Is Label Then
                ctrl1 = ctrl
                ' Subtraction binds tighter than concatenation, so a label with tab index 1084
                ' gets " 1" appended.
                ctrl1.text = ctrl1.text & " " & ctrl.tabindex - 1083
            End If
        Next
		
		
		For Each ctrl1 In Me.GroupBox2.Controls
			If TypeOf ctrl1 Is Label Then
				ctrl1 = ctrl1
				ctrl1.text = ctrl1.text & " " & ctrl1.tabindex - 1103
			End If
		Next 
		
	End Sub
	
	
	Private Sub EnabComp(ByVal flag As Boolean)
		Dim ctrl As Control
		For Each ctrl In Me.Controls
			ctrl.Enabled = flag
		Next 
	End Sub
	
	Private Sub loadValues()
		
		Dim txt As TextBox
		Dim ind As Integer
		For Each txt In ListPar1
			' A box's position in the list selects its column in ListValOOT.
			ind = ListPar1.IndexOf(txt)
			txt.Text = CStr(Costanti.ListValOOT(21, ind))
		Next 
		
		For Each txt In ListPar2
			ind = ListPar2.IndexOf(txt)
			txt.Text = CStr(Costanti.ListValOOT(27, ind))
		Next 
		
		TextBoxAC1.Text = CStr(Costanti.ListValOOT(27, 88))
		TextBoxAC2.Text = CStr(Costanti.ListValOOT(27, 89))
		
		TextBoxNAC1.Text = CStr(Costanti.ListValOOT(21, 88))
		TextBoxNAC2.Text = CStr(Costanti.ListValOOT(21, 89))
	End Sub
	
	
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ReadWrite.busy Then Exit Sub

        ' Stopping and re-enabling the timer restarts the three-second countdown from the end of
        ' this read.
        Timer1.Enabled = False
        Timer1.Interval = 3000 '3 secondi
        If Routine.ReadGroup(27, False) AndAlso Routine.ReadGroup(21, False) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub
	
    Private Sub Form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops further reads once the form is closing.
        Timer1.Enabled = False
	End Sub
End Class
