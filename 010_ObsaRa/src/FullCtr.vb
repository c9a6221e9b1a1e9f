' Spin control that can show a text in place of its numeric value, used for values outside its
' current limits. While ShowText is non-empty it replaces the edit text; a key press or either
' spin button clears it, raises ValueChanged and redraws the real value before the base behaviour
' runs. UpdateOOR, SetMax and SetMin set ShowText when a value falls outside the limits, and
' SetDecimal rescales the limits, the value or the shown text when the decimal places change.
Option Strict On
Imports Microsoft.VisualBasic
Public Class FullCtr
    Inherits System.Windows.Forms.NumericUpDown

    Public ShowText As String

    Public Property ShowTextValue() As String
        Get
            Return ShowText
        End Get
        Set(ByVal Value As String)
            ShowText = Value
        End Set
    End Property

    Protected Overrides Sub UpdateEditText()
        If ShowText <> "" Then
            ' Assigning Text directly bypasses the base formatting of Value.
            Text = ShowText
        Else
            MyBase.UpdateEditText()
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        If ShowText = "" Then
        Else
            ShowText = ""
            ' Listeners are told because the displayed number changes, even though Value itself
            ' does not.
            OnValueChanged(Nothing)
            UpdateEditText()
        End If
        MyBase.OnKeyDown(e)
    End Sub

    Public Overrides Sub UpButton()
        If ShowText = "" Then
        Else
            ShowText = ""
            OnValueChanged(Nothing)
            UpdateEditText()
        End If
        MyBase.UpButton()
    End Sub

    Public Overrides Sub DownButton()
        If ShowText = "" Then
        Else
            ShowText = ""
            OnValueChanged(Nothing)
            UpdateEditText()
        End If
        MyBase.DownButton()
    End Sub

    ''' <summary>
    ''' With limits 0 to 100, x = 150 leaves Value untouched and shows "150"; x = 40 sets Value and
    ''' clears the text.
    ''' </summary>
    Public Sub UpdateOOR(ByVal x As Decimal)
        'setto novalore
        If x < Minimum Or x > Maximum Then
            ShowText = CStr(x)
        Else
            Value = x
            ShowText = ""
        End If

        Me.UpdateEditText()
    End Sub

    Public Sub SetMax(ByVal max As Decimal)
        ' The current text is saved before the limit shrinks, because lowering Maximum below Value
        ' makes the base control clamp Value.
        If Value > max Then
            'mostro valore
            ShowText = Text
        End If
        Maximum = max
    End Sub

    Public Sub SetMin(ByVal min As Decimal)
        If Value < min Then
            'mostro valore
            ShowText = Text
        End If
        Minimum = min
    End Sub

    Public Sub SetDecimal(ByVal decimali As Double)
        Dim decact As Double
        Dim tpVal As Decimal
        decact = DecimalPlaces

        ' Value is saved before the limits change, since changing them can clamp it; the limits
        ' are rescaled before Value so the new Value lies in range.
        If ShowText = "" Then
            'vuol dire ke visulizzo il valore
            tpVal = Value
            ' The factor is 10^(old - new): going from 2 to 1 decimals multiplies by 10, so 1.25
            ' becomes 12.5.
            Minimum = CDec(Minimum * 10 ^ (decact - decimali))
            Maximum = CDec(Maximum * 10 ^ (decact - decimali))
            Value = CDec(tpVal * 10 ^ (decact - decimali))
        Else
            ShowText = CStr(CDec(ShowText) * 10 ^ (decact - decimali))
            Minimum = CDec(Minimum * 10 ^ (decact - decimali))
            Maximum = CDec(Maximum * 10 ^ (decact - decimali))

        End If
        ' One step is one unit in the last decimal, so 2 decimals gives 0.01.
        Increment = CDec(1 / 10 ^ decimali)

        DecimalPlaces = CInt(decimali)

    End Sub
End Class
