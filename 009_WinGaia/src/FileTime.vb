''' <summary>
''' Holds two 32-bit integers, the low half declared before the high half.
''' </summary>
Friend Structure FileTime

    Public dwLowDateTime As Integer
    Public dwHighDateTime As Integer

End Structure
