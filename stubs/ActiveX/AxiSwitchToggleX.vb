' Stand-in for AxisDigitalLibrary.AxiSwitchToggleX, the Windows Forms wrapper of the isDigitalLibrary
' iSwitchToggleX ActiveX toggle switch (interop in 004): an on/off switch drawn as a lever. A click
' flips Active; each change of Active raises OnChange, as the control's OnChange (DispId 1 of
' IiSwitchToggleXEvents) does.
Namespace AxisDigitalLibrary
    Public Class AxiSwitchToggleX
        Inherits AxSwitchBase
        Implements isDigitalLibrary.IiSwitchToggleXEvents_Event

        Private Value As Boolean

        Public Event OnChange(ByVal sender As Object, ByVal e As EventArgs)

        Public Property Active As Boolean
            Get
                Return Value
            End Get
            Set(ByVal v As Boolean)
                If v = Value Then Exit Property
                Value = v
                Invalidate()
                RaiseEvent OnChange(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If Enabled Then Active = Not Active
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As New Rectangle(2, 2, Width - 5, Height - 5)
            e.Graphics.FillRectangle(Brushes.Gray, r)
            Dim h As Integer = r.Height \ 2
            Dim lever As New Rectangle(r.X + 2, If(Value, r.Y + 2, r.Y + h), r.Width - 4, h - 2)
            e.Graphics.FillRectangle(If(Value, Brushes.LimeGreen, Brushes.DarkGray), lever)
            e.Graphics.DrawRectangle(Pens.Black, r)
        End Sub
    End Class
End Namespace
