''' <summary>
''' Holds program-wide shared settings and buffers, including the 64-byte block size, which matches
''' the data length that ReadBlock returns (70 bytes received minus 6).
''' </summary>
Module Variabili
    Public Const DIM_BLOCK_READ As Integer = 64
    Public RND As New Random
    Public Pcom As String
    Public Language As String
    Public NomeMNE() As Byte
    Public Anagrafica() As Byte
    Public EepromDati() As Byte
    Public Mess(18) As String
    Public E_CodSch As String
    Public E_RevSW As Byte
    Public E_RevHW As Byte
    Public E_Cliente As Byte

End Module

''' <summary>
''' Splits one time value into two 32-bit halves, the low part and the high part.
''' </summary>
Structure FileTime
    Public dwLowDateTime As Integer
    Public dwHighDateTime As Integer
End Structure
