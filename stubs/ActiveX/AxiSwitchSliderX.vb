' Stand-in for AxisDigitalLibrary.AxiSwitchSliderX, the Windows Forms wrapper of the isDigitalLibrary
' iSwitchSliderX ActiveX slider switch (interop in 004): a switch of as many positions as its
' PositionLabels text has lines. A click moves it to the next position; each change of Position
' raises OnPositionChange, as the control's OnPositionChange (DispId 4 of IiSwitchSliderXEvents)
' does.
Namespace AxisDigitalLibrary
    Public Class AxiSwitchSliderX
        Inherits AxSwitchBase
        Implements isDigitalLibrary.IiSwitchSliderXEvents_Event

        Private Pos As Integer
        Private Labels As String = "0" & vbCrLf & "1"

        Public Event OnPositionChange(ByVal sender As Object, ByVal e As EventArgs)

        Public Property Position As Integer
            Get
                Return Pos
            End Get
            Set(ByVal v As Integer)
                If v = Pos Then Exit Property
                Pos = v
                Invalidate()
                RaiseEvent OnPositionChange(Me, EventArgs.Empty)
            End Set
        End Property

        ' One label a line; their count is the number of positions.
        Public Property PositionLabels As String
            Get
                Return Labels
            End Get
            Set(ByVal v As String)
                Labels = v
                Invalidate()
            End Set
        End Property

        Private Function LabelList() As String()
            Return Labels.Replace(vbCr, "").Split(ChrW(10))
        End Function

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If Enabled Then Position = (Pos + 1) Mod LabelList().Length
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim l() As String = LabelList()
            Dim h As Integer = Math.Max(1, Height \ l.Length)
            For i As Integer = 0 To l.Length - 1
                Dim r As New Rectangle(0, i * h, Width - 1, h - 1)
                If i = Pos Then e.Graphics.FillRectangle(Brushes.LightGreen, r)
                e.Graphics.DrawRectangle(Pens.Gray, r)
                e.Graphics.DrawString(l(i), Font, Brushes.Black, r.X + 2, r.Y + 1)
            Next
        End Sub
    End Class
End Namespace
