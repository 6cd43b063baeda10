''' <summary>
''' Checks that zero means DontAccess, Play and no defined enmCidType, that the access modes sum to
''' 1111111111, and that the save modes' Or and their sum both equal 191.
''' </summary>
Public Class EnumTests
    <Fact>
    Sub UnsetValuesMeanNoAccessPlayAndNoCidType()
        Assert.Equal(enmSecurityUserAccess.DontAccess, CType(0, enmSecurityUserAccess))
        Assert.Equal(enmCallInfoActionType.Play, CType(0, enmCallInfoActionType))
        Assert.False([Enum].IsDefined(GetType(enmCidType), 0))
    End Sub

    <Fact>
    Sub AccessModesEachHaveTheirOwnDigit()
        Assert.Equal(1111111111, [Enum].GetValues(Of enmSecurityAccessMod)().Sum(Function(m) CInt(m)))
    End Sub

    <Fact>
    Sub SaveModesEachHaveTheirOwnBit()
        Dim modes = [Enum].GetValues(Of enmSaveMode)().Select(Function(m) CInt(m))
        ' Or equals the sum only when no two modes share a bit.
        Assert.Equal(191, modes.Aggregate(Function(a, b) a Or b))
        Assert.Equal(191, modes.Sum())
    End Sub
End Class
