' Looks each given name up in the library's enums, then combines the save modes with Or and adds up the access modes.
Module Program
    Sub Main(args As String())
        Dim save = 0, access = 0
        For Each name In args
            For Each t In {GetType(enmSecurityUserAccess), GetType(enmSecurityAccessMod), GetType(enmSecurityUserLevel), GetType(enmCallInfoActionType), GetType(enmCidType), GetType(enmSaveMode)}
                If Not [Enum].IsDefined(t, name) Then Continue For
                Dim value = CInt([Enum].Parse(t, name))
                Console.WriteLine($"{t.Name}.{name} = {value}")
                If t Is GetType(enmSaveMode) Then save = save Or value
                If t Is GetType(enmSecurityAccessMod) Then access += value
            Next
        Next
        Console.WriteLine($"save mode = {save}, access = {access}")
    End Sub
End Module
