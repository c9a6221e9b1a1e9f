' One protocol the board stand-in speaks (see Board.vb for how to add one).
Public Interface IProtocol
    ''' <summary>
    ''' Looks at the bytes received so far (buffer(0) is the oldest unhandled byte). If they start
    ''' with a whole frame of this protocol, answers it through board.Send and returns the number of
    ''' bytes the frame used. Returns 0 when they start a frame of this protocol that is not complete
    ''' yet, and -1 when they are not this protocol's frame (or its checksum is wrong).
    ''' </summary>
    Function Handle(buffer As List(Of Byte), board As BoardStandIn) As Integer
End Interface
