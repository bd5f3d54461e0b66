' Helpers for the tests: a fresh Form1 as the program makes it, the board as text, and the answer
' to a message box (see ../shared/jobs.md).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui

    Function NewForm() As Form1
        Global.Sudoku.My.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = Global.Sudoku.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Function Box(f As Form1, n As Integer) As TextBox
        Return CType(f.Controls("opt" & n), TextBox)
    End Function

    ' The board in the order opt1 to opt81, "." for an empty box.
    Function Board(f As Form1) As String
        Dim s As String = ""
        For n = 1 To 81
            s &= If(Box(f, n).Text = "", ".", Box(f, n).Text)
        Next
        Return s
    End Function

    ' Runs act, answers the first message box it raises with result, and returns that message's
    ' text, or Nothing when none was shown.
    Function Answer(result As DialogResult, act As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If Not TypeOf box Is Form1 Then
                        text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        timer.Stop()
                        box.DialogResult = result
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        act()
        timer.Stop()
        timer.Dispose()
        Return text
    End Function

    ' Every row, column and 3x3 region of an 81-digit grid holds 1 to 9 once.
    Sub AssertValidGrid(grid As String)
        Assert.Matches("^[1-9]{81}$", grid)
        For k = 0 To 8
            Dim row = "", col = "", region = ""
            For j = 0 To 8
                row &= grid(k * 9 + j)
                col &= grid(j * 9 + k)
                region &= grid(((k \ 3) * 3 + j \ 3) * 9 + (k Mod 3) * 3 + j Mod 3)
            Next
            For Each unit In {row, col, region}
                Assert.Equal("123456789", New String(unit.OrderBy(Function(c) c).ToArray()))
            Next
        Next
    End Sub

    ' Filled boxes are givens that match win, red and read-only; the others are black and editable.
    Sub AssertGivensLocked(f As Form1)
        For n = 1 To 81
            Dim b = Box(f, n)
            If b.Text <> "" Then
                Assert.Equal(win(n - 1).ToString(), b.Text)
                Assert.True(b.ReadOnly, "opt" & n & " is a given")
                Assert.Equal(Color.Red, b.ForeColor)
            Else
                Assert.False(b.ReadOnly, "opt" & n & " is empty")
                Assert.Equal(Color.Black, b.ForeColor)
            End If
        Next
    End Sub
End Module
