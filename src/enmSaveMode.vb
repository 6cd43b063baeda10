''' <summary>
''' Save modes take distinct powers of two, so they can combine as bit flags.
''' </summary>
Public Enum enmSaveMode As Integer
    ManualSave = 1
    Scheduling = 2
    Signalling = 4
    VOX = 8
    Ring = 16
    CID = 32
    UNKNOWN = 128
End Enum
