''' <summary>
''' A parameter form that shows values another form may change: PublishVal calls refreshDati on
''' every open form that implements it, with the group and ID that was written.
''' </summary>
Public Interface Upgradable
    Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer)
End Interface
