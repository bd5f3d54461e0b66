' One test a job of ../shared/jobs.md, through Form1 as the program makes it.
Public Class JobTests

    <Fact>
    Sub StartOpensALevelTwoGame()
        Dim f = NewForm()
        Assert.Equal("СУДОКУ", f.Text)
        Assert.Equal(4.0, levelsu)
        AssertValidGrid(win)
        Assert.Contains(Board(f), Function(c) c <> "."c)
        AssertGivensLocked(f)
    End Sub
End Class
