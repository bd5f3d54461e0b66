''' <summary>
''' Snapshots, saves, restores and hints a 9x9 Sudoku board held in Form1's text boxes. Each board
''' is encoded as a string with one character per cell and "." for an empty cell. savegame1 and
''' savegame2 build that string into savegenerat1 and savegenerat2. saveinfile writes win,
''' savegenerat1 and savegenerat2 as three lines of C:\SUDOKU\sudoku-game.dat, and opengame reads
''' them back in the same order into win, gamecond and gamesolv. readgame1 lays gamecond onto boxes
''' opt1 to opt81 and locks the filled ones, then readgame2 lays gamesolv over them. bonus copies
''' cells from win into boxes where the player typed 0.
''' </summary>
Module Module1
    ''' <summary>
    ''' gamecond holds the starting board and gamesolv the board in progress, both loaded by
    ''' opengame; getzero is the snapshot bonus scans for "0".
    ''' </summary>
    Public gamecond, gamesolv, getzero As String
    ''' <summary>
    ''' Counts hints given by bonus; nothing in this module resets it, so the five-hint cap spans
    ''' every call.
    ''' </summary>
    Public maxbonus As Double

    'REGION МЕНЮ: Save game - Записва състоянието на игра във програмата
    Function savegame1() As Integer
        On Error Resume Next
        Dim c As Control
        Dim t As String
        '---------------------
        Dim field As String = ""

        ' Only Form1's direct controls are visited; each text box adds its text, or "." when
        ' empty, so boxes "5", "", "3" give "5.3".
        For Each c In Form1.Controls
            If TypeOf c Is TextBox Then
                t = c.Text
                If t <> "" Then field = field + t Else If t = "" Then field = field + "."
            End If
        Next
        ' The characters are then reversed, turning "5.3" into "3.5"; a box holding several
        ' characters adds them all, which shifts every later position.
        Dim charList As New List(Of Char)
        charList.AddRange(field.ToCharArray)
        charList.Reverse()

        field = ""
        For Each letter As Char In charList
            field = field + letter
        Next
        ' The result is kept in savegenerat1 rather than returned; opengame later overwrites it
        ' with the loaded starting board.
        savegenerat1 = field
    End Function

    ''' <summary>
    ''' Same scan as savegame1, storing into savegenerat2, but without its own On Error Resume Next.
    ''' </summary>
    Function savegame2() As Integer
        Dim c As Control
        Dim t As String

        '---------------------
        Dim field As String = ""

        For Each c In Form1.Controls
            If TypeOf c Is TextBox Then
                t = c.Text
                If t <> "" Then field = field + t Else If t = "" Then field = field + "."
            End If
        Next
        Dim charList As New List(Of Char)
        charList.AddRange(field.ToCharArray)
        charList.Reverse()

        field = ""
        For Each letter As Char In charList
            field = field + letter
        Next
        savegenerat2 = field
       
    End Function
    '------------------------------------
    '------------------------------------
    Function saveinfile() As Integer
        On Error Resume Next
        If My.Computer.FileSystem.DirectoryExists("C:\SUDOKU\") Then
        Else
            MkDir("C:\SUDOKU\")
        End If
        ' Only the current board is refreshed here; savegenerat1 is written as last set by
        ' savegame1 or opengame.
        savegame2()

        Dim gamesave As String = ""

        gamesave = win + vbNewLine
        gamesave = gamesave + savegenerat1 + vbNewLine
        gamesave = gamesave + savegenerat2 + vbNewLine
        ' The StreamWriter overwrites any earlier save; WriteLine adds one more line break after
        ' the third line, giving an empty fourth line that opengame ignores.
        Dim sw As New System.IO.StreamWriter("C:\SUDOKU\sudoku-game.dat")
        sw.WriteLine(gamesave)
        sw.Close()
    End Function
    '------------------------------------
    '------------------------------------
    Function opengame() As Integer
        On Error Resume Next
        If IO.File.Exists("C:\SUDOKU\sudoku-game.dat") Then
            ' Line order must match saveinfile: 0 is win, 1 the starting board, 2 the board in
            ' progress; a file with fewer lines makes the read fail and On Error Resume Next skips
            ' it.
            Dim win1 As String = IO.File.ReadAllLines("C:\SUDOKU\sudoku-game.dat")(0)
            Dim gamecond1 As String = IO.File.ReadAllLines("C:\SUDOKU\sudoku-game.dat")(1)
            Dim gamesolv1 As String = IO.File.ReadAllLines("C:\SUDOKU\sudoku-game.dat")(2)

            win = win1
            gamecond = gamecond1
            gamesolv = gamesolv1
            cleargame()

            ' Setting savegenerat1 to the loaded starting board lets a later saveinfile keep it,
            ' and savegame2 then records the restored board in savegenerat2.
            savegenerat1 = gamecond
            readgame1()
            savegame2()
        Else
            MsgBox("Няма записана игра!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "СУДОКУ")
        End If
    End Function
    '------------------------------------
    '------------------------------------
    '------------------------------------
    Function readgame1() As Integer
        On Error Resume Next
        For i As Integer = 1 To 81
            ' Find with True also searches nested containers; character i-1 of gamecond feeds box
            ' opt{i}, and "." clears it.
            Dim foundControls() As Control = Form1.Controls.Find("opt" & i, True)

            If foundControls.Length > 0 AndAlso TypeOf foundControls(0) Is TextBox Then
                Dim txt As TextBox = CType(foundControls(0), TextBox)

                If gamecond.Substring(i - 1, 1) <> "." Then
                    txt.Text = gamecond.Substring(i - 1, 1)
                Else
                    If gamecond.Substring(i - 1, 1) = "." Then
                        txt.Text = ""
                    End If
                End If
            End If
        Next
        ' Only direct children of Form1 are styled: boxes filled from the starting board become
        ' read-only red givens, empty ones stay editable black.
        For Each box As TextBox In Form1.Controls.OfType(Of TextBox)()
            If box.Text <> "" Then
                box.ReadOnly = True
            Else
                box.ReadOnly = False
            End If
        Next

        For Each box As TextBox In Form1.Controls.OfType(Of TextBox)()
            If box.Text <> "" Then
                box.ForeColor = Color.Red
            Else
                box.ForeColor = Color.Black
            End If
        Next
        ' readgame2 runs after locking, so cells it fills from gamesolv keep the editable black
        ' style.
        readgame2()
    End Function

    Function readgame2() As Integer
        On Error Resume Next
        For i As Integer = 1 To 81
            Dim foundControls() As Control = Form1.Controls.Find("opt" & i, True)

            If foundControls.Length > 0 AndAlso TypeOf foundControls(0) Is TextBox Then
                Dim txt As TextBox = CType(foundControls(0), TextBox)

                ' A gamesolv shorter than 81 characters makes Substring throw, and that cell is
                ' skipped under On Error Resume Next.
                If gamesolv.Substring(i - 1, 1) <> "." Then
                    txt.Text = gamesolv.Substring(i - 1, 1)
                Else
                    If gamesolv.Substring(i - 1, 1) = "." Then
                        txt.Text = ""
                    End If
                End If
            End If
        Next
    End Function
    '------------------------------------
    '------------------------------------
    Function bonus() As Integer
        On Error Resume Next
        Dim c As Control
        Dim t As String

        '---------------------
        Dim field As String = ""

        For Each c In Form1.Controls
            If TypeOf c Is TextBox Then
                t = c.Text
                If t <> "" Then field = field + t Else If t = "" Then field = field + "."
            End If
        Next
        Dim charList As New List(Of Char)
        charList.AddRange(field.ToCharArray)
        charList.Reverse()

        field = ""
        For Each letter As Char In charList
            field = field + letter
        Next
        getzero = field
        '----------------------
        Dim zeroFound As Boolean = False
        ' The scan stops at the first "0"; zeroFound ends True only if one lies in the first 81
        ' characters.
        For i As Integer = 1 To 81
            If getzero.Substring(i - 1, 1) = "0" Then
                zeroFound = True
                Exit For
            Else
                If getzero.Substring(i - 1, 1) <> "0" Then
                    zeroFound = False
                End If
            End If
        Next
        If zeroFound = True Then
            For i As Integer = 1 To 81
                Dim foundControls() As Control = Form1.Controls.Find("opt" & i, True)

                If foundControls.Length > 0 AndAlso TypeOf foundControls(0) Is TextBox Then
                    Dim txt As TextBox = CType(foundControls(0), TextBox)

                    If getzero.Substring(i - 1, 1) = "0" Then
                        ' Each "0" cell uses one hint: with maxbonus at 4 and two zeros, the first
                        ' becomes 5 and is filled from win at the same position, the second
                        ' becomes 6, shows the limit message and ends the loop.
                        maxbonus = maxbonus + 1
                        If maxbonus <= 5 Then
                            txt.Text = win.Substring(i - 1, 1)
                        Else
                            If maxbonus > 5 Then
                                MsgBox("Имате право на Жокер 5 пъти :-P", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "СУДОКУ")
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        Else
            ' With no "0" on the board, the player is told how to ask for a hint.
            If zeroFound = False Then
                MsgBox("Където желаете да се покаже 'Жокер', трябва да въведете в квадратчето '0' (нула)!" & vbNewLine _
                       + vbNewLine + "Имате право на Жокер 5 пъти.", _
                       MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "СУДОКУ")
            End If
        End If
    End Function
End Module
