' Stand-in for AxisDigitalLibrary.AxiSwitchLedX, the Windows Forms wrapper of the isDigitalLibrary
' iSwitchLedX ActiveX LED switch (interop in 004): a lamp drawn on when Active, off otherwise.
Namespace AxisDigitalLibrary
    Public Class AxiSwitchLedX
        Inherits AxSwitchBase
        Implements isDigitalLibrary.IiSwitchLedXEvents_Event

        Private Value As Boolean

        Public Property Active As Boolean
            Get
                Return Value
            End Get
            Set(ByVal v As Boolean)
                Value = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As New Rectangle(2, 2, Width - 5, Height - 5)
            e.Graphics.FillRectangle(If(Value, Brushes.Lime, Brushes.DarkGreen), r)
            e.Graphics.DrawRectangle(Pens.Black, r)
        End Sub
    End Class
End Namespace
