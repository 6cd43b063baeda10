''' <summary>
''' Defines user security values: a 0/1 access flag, power-of-ten access modes and four user levels,
''' from Guest to Custom.
''' </summary>
Public Enum enmSecurityUserAccess As Integer
    HasAccess = 1
    DontAccess = 0
End Enum

Public Enum enmSecurityAccessMod As Integer
    Read = 1
    Write = 10
    Delete = 100
    Play = 1000
    DelUser = 10000
    CreateUser = 100000
    OnlinePlay = 10000000
    Setting = 100000000
    Search = 1000000
    RLStatus = 1000000000
End Enum

Public Enum enmSecurityUserLevel As Integer
    Guest = 0
    Limited = 1
    Administrator = 2
    Custom = 3
End Enum
