Namespace CockpitX
''' <summary>
''' One grid row as a poller keeps it: the last value shown, the Enable box (column 1) and the
''' card port (column 5) that setMydata, SetMySegmentData and SetMyGaugesData copy from the grid.
''' </summary>
Public Structure cellData
    Public val As String
    Public enable As Boolean
    Public port As Byte
End Structure

''' <summary>
''' One line received from a card: the code and the number (1 to 10) of the card that sent it.
''' </summary>
Public Structure PortData
    Public Key As String
    Public ID As Integer
End Structure
End Namespace
