' Stand-in for AxiStripChartXControl.AxiStripChartX, the Windows Forms wrapper of the iStripChartX
' ActiveX strip chart: channels of values against a time index, drawn as plain lines. Like the
' control it opens with one channel. It keeps the OcxState the designer loads from the .resx.
Imports System.ComponentModel

Namespace AxiStripChartXControl
    Public Class AxiStripChartX
        Inherits Control
        Implements ISupportInitialize

        Private Class Channel
            Public Title As String
            Public Color As Color
            Public Data As New Dictionary(Of Integer, Double)
        End Class

        Private ReadOnly Channels As New List(Of Channel)
        Private ReadOnly Times As New List(Of Double)
        Private Updating As Integer
        Private Title As String = ""

        ''' <summary>
        ''' The designer's saved state is only stored here and never applied, while AxHost passes
        ''' OcxState on to the hosted ActiveX control.
        ''' </summary>
        Public Property OcxState As AxHost.State

        Public Sub New()
            AddChannel("Channel 1", &HFF, 0, 2)
        End Sub

        Public Property YAxisTitle As String
            Get
                Return Title
            End Get
            Set(ByVal v As String)
                Title = v
                Redraw()
            End Set
        End Property

        ' Color is an OLE colour (&HBBGGRR). Returns the new channel's index.
        Public Function AddChannel(ByVal TitleText As String, ByVal OleColor As Integer, ByVal LineStyle As Integer, ByVal LineWidth As Integer) As Integer
            Dim c As New Channel
            c.Title = TitleText
            c.Color = ColorTranslator.FromOle(OleColor)
            Channels.Add(c)
            Redraw()
            Return Channels.Count - 1
        End Function

        Public Sub RemoveChannel(ByVal Index As Integer)
            Channels.RemoveAt(Index)
            Redraw()
        End Sub

        Public Sub SetChannelTitle(ByVal Index As Integer, ByVal TitleText As String)
            Channels(Index).Title = TitleText
            Redraw()
        End Sub

        ' Appends a point of the time axis; returns its index.
        Public Function AddIndexTime(ByVal Time As Double) As Integer
            Times.Add(Time)
            Redraw()
            Return Times.Count - 1
        End Function

        Public Sub SetChannelData(ByVal Index As Integer, ByVal DataIndex As Integer, ByVal Value As Double)
            Channels(Index).Data(DataIndex) = Value
            Redraw()
        End Sub

        Public Sub BeginUpdate()
            Updating += 1
        End Sub

        Public Sub EndUpdate()
            Updating -= 1
            Redraw()
        End Sub

        Private Sub Redraw()
            If Updating = 0 Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(Color.Black)
            g.DrawString(Title, Font, Brushes.White, 2, 2)
            Dim all As New List(Of Double)
            For Each c As Channel In Channels
                all.AddRange(c.Data.Values)
            Next
            If all.Count = 0 OrElse Times.Count = 0 Then Exit Sub
            Dim lo As Double = Math.Min(0, all.Min()), hi As Double = Math.Max(lo + 1, all.Max())
            Dim w As Single = Width - 20, h As Single = Height - 40, n As Integer = Math.Max(1, Times.Count - 1)
            For k As Integer = 0 To Channels.Count - 1
                Dim c As Channel = Channels(k)
                Dim p As New Pen(c.Color, 2)
                g.DrawString(c.Title, Font, New SolidBrush(c.Color), 10 + k * 120, Height - 16)
                ' Each point gets a mark, so the first one shows before there is a line.
                For i As Integer = 0 To Times.Count - 1
                    If c.Data.ContainsKey(i) Then
                        g.FillRectangle(p.Brush, 8 + i * w / n, 18 + h - CSng((c.Data(i) - lo) / (hi - lo) * h), 4, 4)
                    End If
                    If i > 0 AndAlso c.Data.ContainsKey(i - 1) AndAlso c.Data.ContainsKey(i) Then
                        g.DrawLine(p, 10 + (i - 1) * w / n, 20 + h - CSng((c.Data(i - 1) - lo) / (hi - lo) * h),
                                   10 + i * w / n, 20 + h - CSng((c.Data(i) - lo) / (hi - lo) * h))
                    End If
                Next
            Next
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing here, while AxHost uses this pair to hold off and then
        ''' finish setting up the ActiveX control.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
