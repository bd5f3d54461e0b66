' One test a job of ../shared/jobs.md, through Form1 as the program makes it.
Public Class JobTests

    <Fact>
    Sub StartOpensALevelTwoGame()
        ' NewForm drops any earlier Form1 and shows a new one, so each test starts from the
        ' start-up game and not from the board a previous test left behind.
        Dim f = NewForm()
        Assert.Equal("СУДОКУ", f.Text)
        Assert.Equal(4.0, levelsu)
        AssertValidGrid(win)
        ' At least one box must hold a digit, so the opening game is never blank.
        Assert.Contains(Board(f), Function(c) c <> "."c)
        AssertGivensLocked(f)
    End Sub

    <Fact>
    Sub NewGameAsksAndMakesAGameAtTheChosenLevel()
        Dim f = NewForm()
        ' This click runs without Answer, so it must not open a modal message box, or the test
        ' would block here.
        f.btnNewGame.PerformClick()
        ' Each pair is a menu item and the levelsu value it must set: items 1 and 01 give 5.0, 2
        ' and 02 give 4.0, 3 and 03 give 3.0.
        Dim levels = {(f.MnuLevel1ToolStripMenuItem, 5.0), (f.MnuLevel2ToolStripMenuItem, 4.0), (f.MnuLevel3ToolStripMenuItem, 3.0),
                      (f.MnuLevel01ToolStripMenuItem, 5.0), (f.MnuLevel02ToolStripMenuItem, 4.0), (f.MnuLevel03ToolStripMenuItem, 3.0)}
        For Each level In levels
            Dim before = win
            ' Zeroing levelsu first means the equality below can only pass if the click itself set
            ' the value.
            levelsu = 0
            Assert.StartsWith("Да се генерира ли нова игра ?", Answer(DialogResult.Yes, AddressOf level.Item1.PerformClick))
            Assert.Equal(level.Item2, levelsu)
            Assert.NotEqual(before, win)
            AssertGivensLocked(f)
        Next
        Dim board0 = Board(f), win0 = win
        ' Answering No to the same question must leave both the board and win unchanged.
        Answer(DialogResult.No, AddressOf f.MnuLevel2ToolStripMenuItem.PerformClick)
        Assert.Equal(board0, Board(f))
        Assert.Equal(win0, win)
    End Sub

    <Fact>
    Sub CheckTellsSolvedFromNotSolved()
        Dim f = NewForm()
        For n = 1 To 81
            ' Box n shows character n-1 of win, so filling every box this way gives the solved
            ' grid.
            Box(f, n).Text = win(n - 1)
        Next
        Assert.Equal("СУДОКУ е решено!", Answer(DialogResult.OK, AddressOf f.btnSave.PerformClick))
        ' Two digits swapped keep the total of 405, but the grid is not win.
        Box(f, 1).Text = win(1)
        Box(f, 2).Text = win(0)
        ' The menu item runs the same check as btnSave and gives the other message once the grid
        ' differs from win.
        Assert.Equal("Не е решено!", Answer(DialogResult.OK, AddressOf f.MnuCheckSolutionToolStripMenuItem.PerformClick))
    End Sub

    <Fact>
    Sub JokerFillsZerosFiveTimesAGame()
        Dim f = NewForm()
        ' These are the box numbers the game left blank, in ascending order; the test needs at
        ' least six of them.
        Dim empty = Enumerable.Range(1, 81).Where(Function(n) Box(f, n).Text = "").ToList()
        Assert.StartsWith("Където желаете да се покаже 'Жокер'", Answer(DialogResult.OK, AddressOf f.MnuGetBonusToolStripMenuItem.PerformClick))
        ' A "0" marks the box the bonus should fill; Button1 then writes the answer digit without
        ' raising any message box.
        Box(f, empty(0)).Text = "0"
        Assert.Null(Answer(DialogResult.OK, AddressOf f.Button1.PerformClick))
        Assert.Equal(win(empty(0) - 1).ToString(), Box(f, empty(0)).Text)
        ' One bonus is already used, so of these five zeros the next use fills empty(1) to
        ' empty(4) and shows the limit message, and empty(5) stays "0": five fills per game.
        For i = 1 To 5
            Box(f, empty(i)).Text = "0"
        Next
        Assert.Equal("Имате право на Жокер 5 пъти :-P", Answer(DialogResult.OK, AddressOf f.MnuGetBonusToolStripMenuItem.PerformClick))
        For i = 1 To 4
            Assert.Equal(win(empty(i) - 1).ToString(), Box(f, empty(i)).Text)
        Next
        Assert.Equal("0", Box(f, empty(5)).Text)
    End Sub

    <Fact>
    Sub SaveAndOpenRestoreTheGame()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim home = Environment.CurrentDirectory
        ' The current directory moves to an empty temporary folder, and Finally puts it back and
        ' deletes the folder even when an assertion fails.
        Environment.CurrentDirectory = folder
        Try
            Dim f = NewForm()
            Assert.Equal("Няма записана игра!", Answer(DialogResult.OK, AddressOf f.MnuOpenGameToolStripMenuItem.PerformClick))
            Dim givens = Board(f)
            ' IndexOf is zero-based and boxes start at opt1, so an index of 4 gives opt5.
            Dim played = givens.IndexOf("."c) + 1
            Box(f, played).Text = win(played - 1)
            Dim progress = Board(f), win0 = win
            f.MnuSaveGameToolStripMenuItem.PerformClick()
            ' The first three lines of the save file are win, the givens and the board in
            ' progress, each as 81 characters with "." for a blank box.
            Assert.Equal({win0, givens, progress}, IO.File.ReadAllLines("C:\SUDOKU\sudoku-game.dat").Take(3))

            newgame()
            f.MnuOpenGameToolStripMenuItem.PerformClick()
            Assert.Equal(win0, win)
            Assert.Equal(progress, Board(f))
            ' The box filled during play comes back editable, not locked as a given; clearing it
            ' restores the start layout that AssertGivensLocked checks.
            Assert.False(Box(f, played).ReadOnly)
            Box(f, played).Text = ""
            AssertGivensLocked(f)
        Finally
            Environment.CurrentDirectory = home
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Sub AboutShowsTheAuthor()
        Dim f = NewForm()
        Assert.StartsWith("Автор на играта", Answer(DialogResult.OK, AddressOf f.MnuAboutToolStripMenuItem.PerformClick))
        Assert.StartsWith("Автор на играта", Answer(DialogResult.OK, AddressOf f.ToolStripStatusLabel1.PerformClick))
    End Sub

    <Fact>
    Sub ExitAsksFirst()
        Dim f = NewForm()
        Assert.Equal("Желаете ли да излезете от играта ?", Answer(DialogResult.No, AddressOf f.MnuExitToolStripMenuItem.PerformClick))
        Assert.True(f.Visible)
        ' Close runs through Answer so that any exit question is answered Yes, and the form must
        ' then end up disposed.
        Answer(DialogResult.Yes, AddressOf f.Close)
        Assert.True(f.IsDisposed)
    End Sub
End Class
