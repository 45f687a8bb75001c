Imports Xunit

Public Class MeisaiMemoTests

    <Fact>
    Public Sub AssignmentCopiesTheMemo()
        Dim original As New MeisaiMemo()
        Assert.False(original.TaxSwitchFlag)

        ' Passes only if MeisaiMemo is a Structure, so assignment copies it rather than sharing
        ' it.
        Dim copy As MeisaiMemo = original
        copy.TaxSwitchFlag = True

        Assert.False(original.TaxSwitchFlag)
    End Sub

End Class
