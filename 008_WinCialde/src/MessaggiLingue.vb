''' <summary>
''' Holds localized interface text in the shared jagged table Matrice, with one row per form: column
''' 0 stores the form name, column 1 its caption, and columns 2 onward the texts of its controls.
''' Titolo and NumForm find a form's row by matching its Name against column 0. VisualizzaMessaggi
''' copies that row's texts into a collection of controls, in order.
''' </summary>
Module MessaggiLingue
    Public Const MAX_MESSAGGI As Integer = 500
    Public Const MAX_FORM As Integer = 100
    Public Const EXTN As String = ".lng"
    Public Matrice As New TipoMatrice(Of String)(MAX_FORM, MAX_MESSAGGI)

    Public Class TipoMatrice(Of T)
        Private values As T()()
        Public Sub New(ByVal NumLingueMax As Byte, ByVal NumMessaggiMax As Integer)
            ReDim values(0 To NumLingueMax)
            For n As Integer = 0 To NumLingueMax
                values(n) = New T(0 To NumMessaggiMax) {}
            Next
        End Sub
        Default Public Property Item(ByVal Numlingue As String, ByVal NumMessaggi As String) As T
            Get
                Return values(Numlingue)(NumMessaggi)
            End Get
            Set(ByVal value As T)
                values(Numlingue)(NumMessaggi) = value
            End Set
        End Property
    End Class
    Public Function Titolo(ByRef f As Form) As Byte
        Dim cont As Byte
        ' Rows 0 to MAX_FORM are all valid because the constructor allocates inclusive bounds.
        ' With no match, the function ends without Return and yields 0.
        For cont = 0 To MAX_FORM
            If f.Name = Matrice(cont, 0) Then
                f.Text = Matrice(cont, 1)
                Return cont
            End If
        Next cont
    End Function
    Public Function NumForm(ByRef f As Form) As Byte
        Dim cont As Byte
        For cont = 0 To MAX_FORM
            If f.Name = Matrice(cont, 0) Then
                Return cont
            End If
        Next cont
    End Function
    Public Sub VisualizzaMessaggi(ByRef Insieme As Collection, ByVal num As Byte)
        Dim cont As Object
        Dim ind As Byte = 2
        For Each cont In Insieme
            cont.Text = Matrice(num, ind)
            ind = ind + 1
        Next
    End Sub
End Module
