''' <summary>
''' Numbers three caller ID kinds, DTMF, FSK and signalling, from 1.
''' </summary>
Public Enum enmCidType As Integer
    DTMF = 1
    FSK = 2
    Signalling = 3
End Enum
