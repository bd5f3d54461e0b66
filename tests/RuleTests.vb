' The rules that the jobs rest on.
Public Class RuleTests

    <Fact>
    Sub GeneratedGridsAreValid()
        For i = 1 To 20
            GenerateGrid()
            checksum()
            AssertValidGrid(win)
        Next
    End Sub

    <Fact>
    Sub EveryNewGameLocksItsGivens()
        Dim f = NewForm()
        For i = 1 To 20
            newgame()
            AssertGivensLocked(f)
        Next
    End Sub
End Class
