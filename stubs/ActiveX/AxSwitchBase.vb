' Stand-in for what the aximp wrappers of the isDigitalLibrary ActiveX controls (AxisDigitalLibrary,
' AxHost) share: the OcxState the designers load from their .resx, and ISupportInitialize. There
' is no COM here; the state is kept and, when missing, the control opens with its defaults.
Imports System.ComponentModel

Namespace AxisDigitalLibrary
    Public MustInherit Class AxSwitchBase
        Inherits Control
        Implements ISupportInitialize

        Private State As AxHost.State

        Public Property OcxState As AxHost.State
            Get
                Return State
            End Get
            Set(ByVal value As AxHost.State)
                State = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
