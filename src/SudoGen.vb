''' <summary>
''' Builds a random, complete 9x9 Sudoku solution by backtracking, shows part of it on Form1's
''' numbered text boxes as a puzzle, and later checks the player's entries against it. GenerateGrid
''' fills the shared Sudoku list in cell order, and checksum then records the digit sum in txtsu and
''' the digits as a string in win. Each generategame function draws random digits for one 3x3 block,
''' and its matching setnewgame function fills the text box of the cell holding that digit. newgame
''' runs these steps in order and then locks the shown boxes; checksolution compares the board with
''' win. The reveal and check steps depend on Sudoku holding 81 entries and on the module-level
''' values set by earlier calls.
''' </summary>
Module SudoGen

    'Declaring structures , public variables
    Public Structure Square
        ''' <summary>
        ''' Across is the column 1-9, Down the row 1-9, Region the 3x3 block 1-9 numbered left to
        ''' right then top to bottom, Value the digit and Index the 0-based position 0-80; a default
        ''' Square has all zeros, which Conflicts treats as an empty cell.
        ''' </summary>
        Dim Across, Down, Region, Value, Index As Integer
    End Structure
    Dim myArray As String
    ''' <summary>
    ''' Holds the solution in cell order, index 0 top-left to 80 bottom-right, row by row;
    ''' GenerateGrid appends to it, Clear empties it, and the reveal and checksum code read it by
    ''' position, so it must hold all 81 entries before they run.
    ''' </summary>
    Public Sudoku As New List(Of Square)
    Dim r As New Random()
    ''' <summary>
    ''' Sum of all 81 solution digits, set by checksum; a grid whose every row holds 1 to 9 once
    ''' sums to 9 × 45 = 405, the value newgame and checksolution test for.
    ''' </summary>
    Public txtsu As Double = 0.0#
    Public txtuu As String
    ''' <summary>
    ''' The solution as an 81-character digit string in cell order, built by checksum and compared
    ''' in checksolution.
    ''' </summary>
    Public win As String
    ''' <summary>
    ''' Each holds the last digit character drawn for one block by the matching generategame
    ''' function and read by the matching setnewgame function.
    ''' </summary>
    Public gg1, gg2, gg3, gg4, gg5, gg6, gg7, gg8, gg9 As String
    Public simvol, maxlength, N2, N1, savegenerat1, savegenerat2 As String
    ''' <summary>
    ''' Number of successful draws after which each generategame function stops, which caps how many
    ''' cells per block are shown.
    ''' </summary>
    Public levelsu As Double


    Sub GenerateGrid()

        ' square holds the grid being built, with slots filled only for positions below counter;
        ' options(n) holds the digits not yet tried at cell n since it was last reset.
        Dim square(80) As Square
        Dim options(80) As List(Of Integer)
        Dim counter As Integer = 0
        Clear()
        For n As Integer = 0 To options.Length - 1 'assign all the available options to every Square
            options(n) = New List(Of Integer)
            For j As Integer = 1 To 9
                options(n).Add(j)
            Next
        Next
        Do
            If options(counter).Count <> 0 Then 'if the current Square has available options...
                Dim pick As Integer = GetRan(0, options(counter).Count - 1) 'pick an option at random
                Dim op As Integer = options(counter)(pick)
                ' Item builds the candidate with its column, row and block, and Conflicts compares
                ' it only with cells already placed.
                If Not Conflicts(square, Item(counter, op)) Then ' test it
                    square(counter) = Item(counter, op) 'if it passes, adjust the number and move onto the next Square
                    ' The placed digit is also removed so that, if the search later backs up to
                    ' this cell, it tries a different digit instead of repeating the one that led
                    ' to a dead end.
                    Call options(counter).RemoveAt(pick)
                    counter += 1
                Else
                    options(counter).RemoveAt(pick) 'if it conflicts, remove the option and try another
                End If
            Else
                ' Backtracking step: for example, if cell 20 runs out, its options become 1-9
                ' again, cell 19 is emptied and the loop resumes at 19 with the digits it has not
                ' yet tried.
                For a = 1 To 9 ' if the current Square has failed all its options, reset its options
                    options(counter).Add(a)
                Next
                square(counter - 1) = Nothing 'set the previous Square to nothing, forcing it to find a new number
                counter -= 1
            End If
        Loop Until counter = 81 'no square but 81 is allowed through condition in loop, so it must be completed
        ' Sudoku is appended to, not replaced, so the Clear call at the start is what keeps it at
        ' exactly 81 entries.
        For j = 0 To 80 'take values from array and put them into list
            Sudoku.Add(square(j))
        Next
    End Sub
    Public Sub Clear()
        Sudoku.Clear()
    End Sub

    ''' <summary>
    ''' Random.Next excludes its upper bound, so adding 1 makes upper inclusive: GetRan(0, 3)
    ''' returns 0, 1, 2 or 3.
    ''' </summary>
    Private Function GetRan(ByVal lower As Integer, ByVal upper As Integer) As Integer
        Return r.Next(lower, upper + 1)
    End Function


    ''' <summary>
    ''' Returns True when a placed cell shares a column, row or block with test and holds the same
    ''' value; empty slots have zero Across, Down and Region, so the nonzero checks skip them, and
    ''' since only positions before the current one are filled, test is never compared with itself.
    ''' </summary>
    Private Function Conflicts(ByVal CurrentValues() As Square, ByVal test As Square) As Boolean
        For Each v As Square In CurrentValues 'check every given Square. If across, down or region match then test the value
            If (v.Across <> 0 And v.Across = test.Across) Or (v.Down <> 0 And v.Down = test.Down) Or (v.Region <> 0 And v.Region = test.Region) Then
                If v.Value = test.Value Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    Private Function Item(ByVal n As Integer, ByVal v As Integer) As Square 'set the Square object acroind the item Across, down and region
        n += 1  'first item is 1 not position 0 so adjust it
        ' Example: Item(17, 4) turns n into 18 and gives Across 9, Down 2, Region 3, Value 4 and
        ' Index 17.
        Dim i As New Square
        i.Across = GetAcrossFromNumber(n)
        i.Down = GetDownFromNumber(n)
        i.Region = GetRegionFromNumber(n)
        i.Value = v
        i.Index = n - 1
        Return i
    End Function


    ''' <summary>
    ''' Column from a 1-based position: n Mod 9, with 0 mapped to 9, so position 11 gives 2 and
    ''' position 18 gives 9.
    ''' </summary>
    Function GetAcrossFromNumber(ByVal n As Integer) As Integer
        Dim numberList As Integer = n Mod 9
        If numberList = 0 Then
            Return 9
        Else
            Return numberList
        End If
    End Function

    ''' <summary>
    ''' Positions in column 9 are exact multiples of 9, so n \ 9 is already their row, while other
    ''' positions round down and need 1 added: 18 gives row 2, 19 gives row 3.
    ''' </summary>
    Function GetDownFromNumber(ByVal n As Integer) As Integer
        If GetAcrossFromNumber(n) = 9 Then
            Return n \ 9
        Else
            Return (n \ 9) + 1
        End If
    End Function

    ''' <summary>
    ''' Finds the block from the column and row bands 1-3, 4-6 and 7-9; position 41 is column 5, row
    ''' 5 and so region 5, while a position outside 1-81 matches no branch and returns 0.
    ''' </summary>
    Private Function GetRegionFromNumber(ByVal n As Integer) As Integer
        Dim across = GetAcrossFromNumber(n)
        Dim down = GetDownFromNumber(n)
        Dim regionNum As Integer
        If (1 <= across) And (across < 4) And (1 <= down) And (down < 4) Then
            regionNum = 1
        ElseIf (4 <= across) And (across < 7) And (1 <= down) And (down < 4) Then
            regionNum = 2
        ElseIf (7 <= across) And (across < 10) And (1 <= down) And (down < 4) Then
            regionNum = 3
        ElseIf (1 <= across) And (across < 4) And (4 <= down) And (down < 7) Then
            regionNum = 4
        ElseIf (4 <= across) And (across < 7) And (4 <= down) And (down < 7) Then
            regionNum = 5
        ElseIf (7 <= across) And (across < 10) And (4 <= down) And (down < 7) Then
            regionNum = 6
        ElseIf (1 <= across) And (across < 4) And (7 <= down) And (down < 10) Then
            regionNum = 7
        ElseIf (4 <= across) And (across < 7) And (7 <= down) And (down < 10) Then
            regionNum = 8
        ElseIf (7 <= across) And (across < 10) And (7 <= down) And (down < 10) Then
            regionNum = 9
        End If
        Return regionNum
    End Function


    ''' <summary>
    ''' Returns no value; its results are txtsu and win, and On Error Resume Next skips failing
    ''' reads if Sudoku has fewer than 81 entries, leaving a smaller sum and a shorter string.
    ''' </summary>
    Function checksum() As Integer
        Dim i As Integer

        On Error Resume Next

        txtsu = 0.0#
        For i = 0 To 80
            txtsu = txtsu + Sudoku(i).Value
        Next i
        win = ""
        For i = 0 To 80
            win = win + CStr(Sudoku(i).Value)
        Next i
    End Function


    ''' <summary>
    ''' Makes 21 draws (n from 0 down to -20); each draw that lands on a digit code calls
    ''' setnewgame1 to show one cell of block 1, and the loop stops once the hit count equals
    ''' levelsu.
    ''' </summary>
    Function generategame1() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            ' TimeString(7) is the character at index 7 of the time text, the last digit of the
            ' seconds in the usual HH:mm:ss form; N2 is a String, so the + below converts it back
            ' to a number.
            N2 = Val(TimeString(7))
            simvol = ""
            ' The result ranges from 1 plus the seconds digit up to about 200 more, so only a
            ' small share of draws fall in the accepted range.
            simvol = (Int((200 * Rnd()) + N2 + 1))
            ' 49 to 57 are the character codes of "1" to "9", so Chr gives the digit as a
            ' one-character string.
            If simvol >= 49 And simvol <= 57 Then
                gg1 = Chr(simvol)
                i = i + 1
                Call setnewgame1()
            End If
            ' Checked on every pass, so with levelsu at 0 the function returns before revealing
            ' anything.
            If i = levelsu Then Exit Function
        Next n
    End Function


    ''' <summary>
    ''' Same draw as generategame1 with an offset of 2, revealing cells of block 2 through
    ''' setnewgame2.
    ''' </summary>
    Function generategame2() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 2))
            If simvol >= 49 And simvol <= 57 Then
                gg2 = Chr(simvol)
                i = i + 1
                Call setnewgame2()
            End If
            If i = levelsu Then Exit Function
        Next n
    End Function


    ''' <summary>
    ''' Same draw as generategame1 with an offset of 3, revealing cells of block 3 through
    ''' setnewgame3.
    ''' </summary>
    Function generategame3() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 3))
            If simvol >= 49 And simvol <= 57 Then
                gg3 = Chr(simvol)
                i = i + 1
                Call setnewgame3()
            End If
            If i = levelsu Then Exit Function
        Next n
    End Function


    ''' <summary>
    ''' Same draw with an offset of 4 for block 4, but levelsu is checked only after a hit, so with
    ''' levelsu at 0 all 21 draws run instead of returning at once; generategame5 to 9 behave the
    ''' same way.
    ''' </summary>
    Function generategame4() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 4))
            If simvol >= 49 And simvol <= 57 Then
                gg4 = Chr(simvol)
                i = i + 1
                Call setnewgame4()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Same pattern as generategame4 with an offset of 5, revealing cells of block 5 through
    ''' setnewgame5.
    ''' </summary>
    Function generategame5() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 5))
            If simvol >= 49 And simvol <= 57 Then
                gg5 = Chr(simvol)
                i = i + 1
                Call setnewgame5()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Same pattern as generategame4 with an offset of 6, revealing cells of block 6 through
    ''' setnewgame6.
    ''' </summary>
    Function generategame6() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 6))
            If simvol >= 49 And simvol <= 57 Then
                gg6 = Chr(simvol)
                i = i + 1
                Call setnewgame6()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Same pattern as generategame4 with an offset of 7, revealing cells of block 7 through
    ''' setnewgame7.
    ''' </summary>
    Function generategame7() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 7))
            If simvol >= 49 And simvol <= 57 Then
                gg7 = Chr(simvol)
                i = i + 1
                Call setnewgame7()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Same pattern as generategame4 with an offset of 8, revealing cells of block 8 through
    ''' setnewgame8.
    ''' </summary>
    Function generategame8() As Integer
        Dim i As Double
        Dim n As Integer


        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 8))
            If simvol >= 49 And simvol <= 57 Then
                gg8 = Chr(simvol)
                i = i + 1
                Call setnewgame8()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Same pattern as generategame4 with an offset of 9, revealing cells of block 9 through
    ''' setnewgame9.
    ''' </summary>
    Function generategame9() As Integer
        Dim i As Double
        Dim n As Integer

        On Error Resume Next

        i = 0
        For n = 0 To -20 Step -1
            N2 = ""
            N2 = Val(TimeString(7))
            simvol = ""
            simvol = (Int((200 * Rnd()) + N2 + 9))
            If simvol >= 49 And simvol <= 57 Then
                gg9 = Chr(simvol)
                i = i + 1
                Call setnewgame9()
                If i = levelsu Then Exit Function
            End If
        Next n
    End Function


    ''' <summary>
    ''' Block 1 is cells 0-2, 9-11 and 18-20, and box optK shows cell K-1; a full block holds each
    ''' digit once, so the cell holding the drawn digit is shown, e.g. gg1 "7" with Sudoku(10).Value
    ''' 7 fills opt11, and a repeated digit rewrites the same box, so fewer than levelsu cells may
    ''' appear.
    ''' </summary>
    Function setnewgame1() As String

        If gg1 = Sudoku(0).Value Then
            Form1.opt1.Text = Sudoku(0).Value
        ElseIf gg1 = Sudoku(1).Value Then
            Form1.opt2.Text = Sudoku(1).Value
        ElseIf gg1 = Sudoku(2).Value Then
            Form1.opt3.Text = Sudoku(2).Value
        ElseIf gg1 = Sudoku(9).Value Then
            Form1.opt10.Text = Sudoku(9).Value
        ElseIf gg1 = Sudoku(10).Value Then
            Form1.opt11.Text = Sudoku(10).Value
        ElseIf gg1 = Sudoku(11).Value Then
            Form1.opt12.Text = Sudoku(11).Value
        ElseIf gg1 = Sudoku(18).Value Then
            Form1.opt19.Text = Sudoku(18).Value
        ElseIf gg1 = Sudoku(19).Value Then
            Form1.opt20.Text = Sudoku(19).Value
        ElseIf gg1 = Sudoku(20).Value Then
            Form1.opt21.Text = Sudoku(20).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 2, cells 3-5, 12-14 and 21-23.
    ''' </summary>
    Function setnewgame2() As String

        If gg2 = Sudoku(3).Value Then
            Form1.opt4.Text = Sudoku(3).Value
        ElseIf gg2 = Sudoku(4).Value Then
            Form1.opt5.Text = Sudoku(4).Value
        ElseIf gg2 = Sudoku(5).Value Then
            Form1.opt6.Text = Sudoku(5).Value
        ElseIf gg2 = Sudoku(12).Value Then
            Form1.opt13.Text = Sudoku(12).Value
        ElseIf gg2 = Sudoku(13).Value Then
            Form1.opt14.Text = Sudoku(13).Value
        ElseIf gg2 = Sudoku(14).Value Then
            Form1.opt15.Text = Sudoku(14).Value
        ElseIf gg2 = Sudoku(21).Value Then
            Form1.opt22.Text = Sudoku(21).Value
        ElseIf gg2 = Sudoku(22).Value Then
            Form1.opt23.Text = Sudoku(22).Value
        ElseIf gg2 = Sudoku(23).Value Then
            Form1.opt24.Text = Sudoku(23).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 3, cells 6-8, 15-17 and 24-26.
    ''' </summary>
    Function setnewgame3() As String

        If gg3 = Sudoku(6).Value Then
            Form1.opt7.Text = Sudoku(6).Value
        ElseIf gg3 = Sudoku(7).Value Then
            Form1.opt8.Text = Sudoku(7).Value
        ElseIf gg3 = Sudoku(8).Value Then
            Form1.opt9.Text = Sudoku(8).Value
        ElseIf gg3 = Sudoku(15).Value Then
            Form1.opt16.Text = Sudoku(15).Value
        ElseIf gg3 = Sudoku(16).Value Then
            Form1.opt17.Text = Sudoku(16).Value
        ElseIf gg3 = Sudoku(17).Value Then
            Form1.opt18.Text = Sudoku(17).Value
        ElseIf gg3 = Sudoku(24).Value Then
            Form1.opt25.Text = Sudoku(24).Value
        ElseIf gg3 = Sudoku(25).Value Then
            Form1.opt26.Text = Sudoku(25).Value
        ElseIf gg3 = Sudoku(26).Value Then
            Form1.opt27.Text = Sudoku(26).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 4, cells 27-29, 36-38 and 45-47.
    ''' </summary>
    Function setnewgame4() As String

        If gg4 = Sudoku(27).Value Then
            Form1.opt28.Text = Sudoku(27).Value
        ElseIf gg4 = Sudoku(28).Value Then
            Form1.opt29.Text = Sudoku(28).Value
        ElseIf gg4 = Sudoku(29).Value Then
            Form1.opt30.Text = Sudoku(29).Value
        ElseIf gg4 = Sudoku(36).Value Then
            Form1.opt37.Text = Sudoku(36).Value
        ElseIf gg4 = Sudoku(37).Value Then
            Form1.opt38.Text = Sudoku(37).Value
        ElseIf gg4 = Sudoku(38).Value Then
            Form1.opt39.Text = Sudoku(38).Value
        ElseIf gg4 = Sudoku(45).Value Then
            Form1.opt46.Text = Sudoku(45).Value
        ElseIf gg4 = Sudoku(46).Value Then
            Form1.opt47.Text = Sudoku(46).Value
        ElseIf gg4 = Sudoku(47).Value Then
            Form1.opt48.Text = Sudoku(47).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 5, cells 30-32, 39-41 and 48-50.
    ''' </summary>
    Function setnewgame5() As String

        If gg5 = Sudoku(30).Value Then
            Form1.opt31.Text = Sudoku(30).Value
        ElseIf gg5 = Sudoku(31).Value Then
            Form1.opt32.Text = Sudoku(31).Value
        ElseIf gg5 = Sudoku(32).Value Then
            Form1.opt33.Text = Sudoku(32).Value
        ElseIf gg5 = Sudoku(39).Value Then
            Form1.opt40.Text = Sudoku(39).Value
        ElseIf gg5 = Sudoku(40).Value Then
            Form1.opt41.Text = Sudoku(40).Value
        ElseIf gg5 = Sudoku(41).Value Then
            Form1.opt42.Text = Sudoku(41).Value
        ElseIf gg5 = Sudoku(48).Value Then
            Form1.opt49.Text = Sudoku(48).Value
        ElseIf gg5 = Sudoku(49).Value Then
            Form1.opt50.Text = Sudoku(49).Value
        ElseIf gg5 = Sudoku(50).Value Then
            Form1.opt51.Text = Sudoku(50).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 6, cells 33-35, 42-44 and 51-53.
    ''' </summary>
    Function setnewgame6() As String

        If gg6 = Sudoku(33).Value Then
            Form1.opt34.Text = Sudoku(33).Value
        ElseIf gg6 = Sudoku(34).Value Then
            Form1.opt35.Text = Sudoku(34).Value
        ElseIf gg6 = Sudoku(35).Value Then
            Form1.opt36.Text = Sudoku(35).Value
        ElseIf gg6 = Sudoku(42).Value Then
            Form1.opt43.Text = Sudoku(42).Value
        ElseIf gg6 = Sudoku(43).Value Then
            Form1.opt44.Text = Sudoku(43).Value
        ElseIf gg6 = Sudoku(44).Value Then
            Form1.opt45.Text = Sudoku(44).Value
        ElseIf gg6 = Sudoku(51).Value Then
            Form1.opt52.Text = Sudoku(51).Value
        ElseIf gg6 = Sudoku(52).Value Then
            Form1.opt53.Text = Sudoku(52).Value
        ElseIf gg6 = Sudoku(53).Value Then
            Form1.opt54.Text = Sudoku(53).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 7, cells 54-56, 63-65 and 72-74.
    ''' </summary>
    Function setnewgame7() As String

        If gg7 = Sudoku(54).Value Then
            Form1.opt55.Text = Sudoku(54).Value
        ElseIf gg7 = Sudoku(55).Value Then
            Form1.opt56.Text = Sudoku(55).Value
        ElseIf gg7 = Sudoku(56).Value Then
            Form1.opt57.Text = Sudoku(56).Value
        ElseIf gg7 = Sudoku(63).Value Then
            Form1.opt64.Text = Sudoku(63).Value
        ElseIf gg7 = Sudoku(64).Value Then
            Form1.opt65.Text = Sudoku(64).Value
        ElseIf gg7 = Sudoku(65).Value Then
            Form1.opt66.Text = Sudoku(65).Value
        ElseIf gg7 = Sudoku(72).Value Then
            Form1.opt73.Text = Sudoku(72).Value
        ElseIf gg7 = Sudoku(73).Value Then
            Form1.opt74.Text = Sudoku(73).Value
        ElseIf gg7 = Sudoku(74).Value Then
            Form1.opt75.Text = Sudoku(74).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 8, cells 57-59, 66-68 and 75-77.
    ''' </summary>
    Function setnewgame8() As String

        If gg8 = Sudoku(57).Value Then
            Form1.opt58.Text = Sudoku(57).Value
        ElseIf gg8 = Sudoku(58).Value Then
            Form1.opt59.Text = Sudoku(58).Value
        ElseIf gg8 = Sudoku(59).Value Then
            Form1.opt60.Text = Sudoku(59).Value
        ElseIf gg8 = Sudoku(66).Value Then
            Form1.opt67.Text = Sudoku(66).Value
        ElseIf gg8 = Sudoku(67).Value Then
            Form1.opt68.Text = Sudoku(67).Value
        ElseIf gg8 = Sudoku(68).Value Then
            Form1.opt69.Text = Sudoku(68).Value
        ElseIf gg8 = Sudoku(75).Value Then
            Form1.opt76.Text = Sudoku(75).Value
        ElseIf gg8 = Sudoku(76).Value Then
            Form1.opt77.Text = Sudoku(76).Value
        ElseIf gg8 = Sudoku(77).Value Then
            Form1.opt78.Text = Sudoku(77).Value
        End If
    End Function


    ''' <summary>
    ''' Same as setnewgame1 for block 9, cells 60-62, 69-71 and 78-80.
    ''' </summary>
    Function setnewgame9() As String
        If gg9 = Sudoku(60).Value Then
            Form1.opt61.Text = Sudoku(60).Value
        ElseIf gg9 = Sudoku(61).Value Then
            Form1.opt62.Text = Sudoku(61).Value
        ElseIf gg9 = Sudoku(62).Value Then
            Form1.opt63.Text = Sudoku(62).Value
        ElseIf gg9 = Sudoku(69).Value Then
            Form1.opt70.Text = Sudoku(69).Value
        ElseIf gg9 = Sudoku(70).Value Then
            Form1.opt71.Text = Sudoku(70).Value
        ElseIf gg9 = Sudoku(71).Value Then
            Form1.opt72.Text = Sudoku(71).Value
        ElseIf gg9 = Sudoku(78).Value Then
            Form1.opt79.Text = Sudoku(78).Value
        ElseIf gg9 = Sudoku(79).Value Then
            Form1.opt80.Text = Sudoku(79).Value
        ElseIf gg9 = Sudoku(80).Value Then
            Form1.opt81.Text = Sudoku(80).Value
        End If
    End Function


    ''' <summary>
    ''' Makes each text box placed directly on Form1 read-only and red if it has text, editable and
    ''' black if empty, so it has to run after the reveal step for the shown digits to be the locked
    ''' ones.
    ''' </summary>
    Function lockgenerated() As Integer
        On Error Resume Next

        For Each c As TextBox In Form1.Controls.OfType(Of TextBox)()
            If c.Text <> "" Then
                c.ReadOnly = True
            Else
                c.ReadOnly = False
            End If
        Next

        For Each c As TextBox In Form1.Controls.OfType(Of TextBox)()
            If c.Text <> "" Then
                c.ForeColor = Color.Red
            Else
                c.ForeColor = Color.Black
            End If
        Next
    End Function


    Public Function newgame() As Integer

        ' Clearing first empties Sudoku before GenerateGrid appends to it.
        Call cleargame()
        Call GenerateGrid()
        ' Must follow GenerateGrid, because txtsu and win are taken from the new grid.
        Call checksum()
        Call generategame1()
        Call generategame2()
        Call generategame3()
        Call generategame4()
        Call generategame5()
        Call generategame6()
        Call generategame7()
        Call generategame8()
        Call generategame9()
        ' Locking runs after block 9, which is filled last, so all revealed digits are in place.
        Call lockgenerated()
        ' When the sum is not 405 the board is blanked again; cleargame leaves colours as they
        ' are.
        If Not txtsu = 405 Then Call cleargame()
        Call savegame1()
        maxbonus = 0.0#
    End Function


    ''' <summary>
    ''' Empties Sudoku, blanks every text box on Form1 and makes them editable; ForeColor is not
    ''' reset, so lockgenerated sets colours again on the next game.
    ''' </summary>
    Function cleargame() As Integer
        Dim ctl As Control
        Dim c As TextBox

        On Error Resume Next

        Call Clear()

        For Each ctl In Form1.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = Nothing
            End If
        Next

        For Each c In Form1.Controls.OfType(Of TextBox)()
            c.ReadOnly = False
        Next

    End Function

    Function checksolution() As Integer
        Dim letters As List(Of Char)

        On Error Resume Next

        txtuu = ""
        Dim txt As String
        Dim n As Double = 0.0#
        Dim n1 As Double = 0.0#

        For Each c As Control In Form1.Controls
            If TypeOf c Is TextBox Then
                txt = c.Text
                If txt <> "" Then
                    n1 = n1 + 1
                    ' The text is converted to a number here; if it cannot be, the error is
                    ' skipped and n keeps its old value while the text is still appended below.
                    n = n + txt
                    txtuu = txtuu & txt
                End If
            End If
        Next

        letters = New List(Of Char)
        letters.AddRange(txtuu.ToCharArray())
        ' The comparison with win needs the reversed text, so the boxes, read from the end of
        ' Form1.Controls back to the start, must follow cell order 0 to 80.
        letters.Reverse()

        txtuu = ""
        For Each c As Char In letters
            txtuu = txtuu & c
        Next

        ' Both tests must pass; any empty box shortens txtuu so it cannot equal the 81-digit win,
        ' and the Bulgarian message reads "Sudoku is solved!".
        If n = 405 And txtuu = win Then
            MsgBox("СУДОКУ е решено!", MsgBoxStyle.Information, "СУДОКУ")
            Exit Function
        End If

        ' Reached for any board that fails either test; the Bulgarian message reads "Not solved!".
        MsgBox("Не е решено!", MsgBoxStyle.Exclamation, "СУДОКУ")

    End Function

End Module
