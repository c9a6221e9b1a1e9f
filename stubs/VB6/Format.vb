' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support.Format, which is not to be had here.
' It follows VB6's Format rules for what the parts pass it: date/time patterns (d, dd, m, mm, mmm,
' mmmm, y, yy, yyyy, h, hh, n, nn, s, ss; "m"/"mm" is the minute only when it follows an hour,
' "/" and ":" are the locale's separators; case does not matter) and digit patterns ("0000", "00",
' "#", ".") for numbers and numeric strings. A string that is a date is formatted as that date.
Imports System.Globalization
Imports System.Text

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support

        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression Is Nothing OrElse IsDBNull(Expression) Then Return ""
            If Style Is Nothing OrElse Style = "" Then Return CStr(Expression)
            If TypeOf Expression Is Date Then Return FormatDate(CDate(Expression), Style)
            If IsNumeric(Expression) Then Return FormatNumber(CDbl(Expression), Style)
            If TypeOf Expression Is String AndAlso IsDate(Expression) Then Return FormatDate(CDate(Expression), Style)
            Return CStr(Expression)
        End Function

        ' Digit placeholders: .NET's custom numeric format reads "0", "#" and "." the way VB6 does.
        Private Function FormatNumber(ByVal n As Double, ByVal Style As String) As String
            Return n.ToString(Style, CultureInfo.CurrentCulture)
        End Function

        Private Function FormatDate(ByVal d As Date, ByVal Style As String) As String
            Dim dtf As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim sb As New StringBuilder()
            Dim afterHour As Boolean = False
            Dim i As Integer = 0
            Dim s As String = Style
            While i < s.Length
                Dim c As Char = Char.ToLowerInvariant(s(i))
                Dim n As Integer = 1
                While i + n < s.Length AndAlso Char.ToLowerInvariant(s(i + n)) = c
                    n += 1
                End While
                Select Case c
                    Case "d"c
                        Select Case n
                            Case 1 : sb.Append(d.Day)
                            Case 2 : sb.Append(d.Day.ToString("00"))
                            Case 3 : sb.Append(dtf.GetAbbreviatedDayName(d.DayOfWeek))
                            Case Else : sb.Append(dtf.GetDayName(d.DayOfWeek))
                        End Select
                        afterHour = False
                    Case "m"c
                        If afterHour AndAlso n <= 2 Then
                            sb.Append(If(n = 1, d.Minute.ToString(), d.Minute.ToString("00")))
                        Else
                            Select Case n
                                Case 1 : sb.Append(d.Month)
                                Case 2 : sb.Append(d.Month.ToString("00"))
                                Case 3 : sb.Append(dtf.GetAbbreviatedMonthName(d.Month))
                                Case Else : sb.Append(dtf.GetMonthName(d.Month))
                            End Select
                        End If
                        afterHour = False
                    Case "y"c
                        Select Case n
                            Case 1 : sb.Append(d.DayOfYear)
                            Case 2 : sb.Append((d.Year Mod 100).ToString("00"))
                            Case Else : sb.Append(d.Year.ToString("0000"))
                        End Select
                        afterHour = False
                    Case "h"c
                        sb.Append(If(n = 1, d.Hour.ToString(), d.Hour.ToString("00")))
                        afterHour = True
                    Case "n"c
                        sb.Append(If(n = 1, d.Minute.ToString(), d.Minute.ToString("00")))
                        afterHour = False
                    Case "s"c
                        sb.Append(If(n = 1, d.Second.ToString(), d.Second.ToString("00")))
                        afterHour = False
                    Case "/"c
                        For k As Integer = 1 To n : sb.Append(dtf.DateSeparator) : Next
                    Case ":"c
                        ' A separator keeps an hour pending, as in "hh:mm".
                        For k As Integer = 1 To n : sb.Append(dtf.TimeSeparator) : Next
                    Case "\"c
                        If i + 1 < s.Length Then sb.Append(s(i + 1))
                        n = 2
                    Case """"c
                        Dim e As Integer = s.IndexOf(""""c, i + 1)
                        If e < 0 Then e = s.Length
                        sb.Append(s, i + 1, e - i - 1)
                        n = e - i + 1
                    Case Else
                        sb.Append(s, i, n)
                End Select
                i += n
            End While
            Return sb.ToString()
        End Function

    End Module
End Namespace
