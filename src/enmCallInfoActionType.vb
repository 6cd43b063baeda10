''' <summary>
''' Numbers ten call-record actions, Play through Delete, from 0 to 9.
''' </summary>
Public Enum enmCallInfoActionType
    Play = 0
    SendTo = 1
    Cartable = 2
    Archive = 3
    ViewFax = 4
    FindDirectory = 5
    GetProperties = 6
    Lock = 7
    UnLock = 8
    Delete = 9
End Enum
