' The rules that the jobs rest on.
Public Class RuleTests

    <Fact>
    Sub GeneratedGridsAreValid()
        For i = 1 To 20
            ' GenerateGrid followed by checksum must leave win a valid solved grid on every one of
            ' the twenty runs.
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

    <Fact>
    Sub BoxOptNIsPositionNMinusOneOfWinAndOfTheSavedLines()
        Dim f = NewForm()
        ' readgame2 loads gamesolv into the boxes and savegame2 writes them back into
        ' savegenerat2, so opt N and index N-1 must match both ways.
        gamesolv = win
        readgame2()
        For n = 1 To 81
            Assert.Equal(win(n - 1).ToString(), Box(f, n).Text)
        Next
        savegame2()
        Assert.Equal(win, savegenerat2)
    End Sub
End Class
