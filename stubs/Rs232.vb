' STAND-IN for the serial-port class and the PC's COM ports. No serial line can reach a panel on
' this machine, so every port from COM1 to COM8 leads to the panel stand-in in CommQTP.vb. Only the
' members that the program uses.
Public Class Rs232

    Public Enum DataParity
        Parity_None
        Parity_Odd
        Parity_Even
    End Enum

    Public Enum DataStopBit
        StopBit_1 = 1
        StopBit_2 = 2
    End Enum

    Public Function IsPortAvailable(ByVal port As Integer) As Boolean
        Return port >= 1 And port <= 8
    End Function

End Class
