' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString, which is not to be had
' here: a string of a fixed number of characters. What is assigned is cut to that length or
' padded with spaces.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal MaxChars As Integer)
            Length = MaxChars
            Text = New String(ChrW(0), MaxChars)
        End Sub

        Public Sub New(ByVal MaxChars As Integer, ByVal InitialValue As String)
            Me.New(MaxChars)
            Value = InitialValue
        End Sub

        Public Property Value As String
            Get
                Return Text
            End Get
            Set(ByVal v As String)
                If v Is Nothing Then v = ""
                Text = If(v.Length >= Length, v.Substring(0, Length), v.PadRight(Length))
            End Set
        End Property
    End Class
End Namespace
