' Stand-in for one member of the VB run time, My.Computer.Ports.SerialPortNames: under Mono it
' lists only /dev/tty… paths, never COMn names. Linked into each VB part's own My namespace, it
' lists the COMn ports that stand in the working folder (such as the serial line's links).
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Ports As New MyPorts
    End Class

    Friend Class MyPorts
        Inherits Global.Microsoft.VisualBasic.Devices.Ports

        Public Shadows ReadOnly Property SerialPortNames As Global.System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            Get
                Dim names As New Global.System.Collections.Generic.List(Of String)
                For Each f As String In Global.System.IO.Directory.GetFileSystemEntries(Global.System.IO.Directory.GetCurrentDirectory(), "COM*")
                    Dim n As String = Global.System.IO.Path.GetFileName(f)
                    If Global.System.Text.RegularExpressions.Regex.IsMatch(n, "^COM[0-9]+$") Then names.Add(n)
                Next
                Return names.AsReadOnly()
            End Get
        End Property
    End Class
End Namespace
