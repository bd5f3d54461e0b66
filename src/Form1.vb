''' <summary>
''' Handles the Sudoku window's events, turning menu, button and status-bar clicks into calls on the
''' game routines newgame, checksolution, saveinfile, opengame and bonus. Each level item follows
''' one pattern: ask a Yes/No question, then set the shared field levelsu and call newgame, so
''' levelsu is always assigned before newgame reads it. Loading the form sets levelsu to 4 and
''' starts a game straight away. Every close of the window, including the one from the exit item,
''' goes through the confirmation in FormClosing.
''' </summary>
Public Class Form1

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are ignored here so that a failure in Process.Start cannot stop the window from
        ' closing after the user has said Yes.
        On Error Resume Next
        Select Case MsgBox("Желаете ли да излезете от играта ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "СУДОКУ")
            Case MsgBoxResult.Yes
                ' On Yes the close goes ahead, and the web page is opened just before the window
                ' disappears.
                e.Cancel = False
                System.Diagnostics.Process.Start("http://www.puzzle-author.example/")
            Case MsgBoxResult.No
                ' Setting Cancel to True on No keeps the form open and leaves the current game as
                ' it is.
                e.Cancel = True
        End Select
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "www.puzzle-author.example"
        ToolStripStatusLabel2.Visible = False
        ' The default level on start is the same as level 2, which also uses the value 4.
        levelsu = 4
        ' The first puzzle is generated at load, so the board is never shown empty.
        newgame()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim menuX As Integer
        Dim menuY As Integer
        menuX = MousePosition.X - Me.Location.X - 5
        menuY = MousePosition.Y - Me.Location.Y - 23
        Dim menuPoint As New Point(menuX, menuY)
        ContextMenuStrip1.Show(Me, menuPoint)
    End Sub

    Private Sub MnuNewGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuNewGameToolStripMenuItem.Click


    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        checksolution()
    End Sub

    Private Sub MnuCheckSolutionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuCheckSolutionToolStripMenuItem.Click
        checksolution()
    End Sub

    Private Sub MnuAboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAboutToolStripMenuItem.Click
        MsgBox("Автор на играта - author@puzzle-author.example" & vbCrLf & "www.puzzle-author.example", MsgBoxStyle.Information, "СУДОКУ")
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.puzzle-author.example/")
    End Sub

    Private Sub MnuExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExitToolStripMenuItem.Click
        ' Close raises FormClosing, so the user is still asked to confirm before the window
        ' closes.
        Me.Close()
    End Sub

    Private Sub MnuLevel1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel1ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 1", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                ' Level 1 sets levelsu to 5, level 2 sets it to 4 and level 3 sets it to 3, so a
                ' higher level number gives a smaller levelsu.
                levelsu = 5
                newgame()
            ' On No nothing changes: levelsu keeps its old value and the current game stays.
            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub MnuLevel2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel2ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 2", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                levelsu = 4
                newgame()
            Case MsgBoxResult.No

        End Select
    End Sub

    ''' <summary>
    ''' Same as the level 1 item, with the same prompt and value, so the two can be reached from
    ''' different menus.
    ''' </summary>
    Private Sub MnuLevel01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel01ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 1", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                levelsu = 5
                newgame()
            Case MsgBoxResult.No

        End Select
    End Sub

    ''' <summary>
    ''' Same as the level 2 item, with levelsu set to 4.
    ''' </summary>
    Private Sub MnuLevel02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel02ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 2", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                levelsu = 4
                newgame()
            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub MnuSaveGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSaveGameToolStripMenuItem.Click
        saveinfile()
    End Sub

    Private Sub MnuOpenGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuOpenGameToolStripMenuItem.Click
        opengame()
    End Sub

    Private Sub MnuLevel3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel3ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 3", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                levelsu = 3
                newgame()
            Case MsgBoxResult.No

        End Select
    End Sub

    ''' <summary>
    ''' Same as the level 3 item, with levelsu set to 3.
    ''' </summary>
    Private Sub MnuLevel03ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLevel03ToolStripMenuItem.Click
        Select Case MsgBox("Да се генерира ли нова игра ?" & vbCrLf & "Ниво: 3", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "СУДОКУ")
            Case MsgBoxResult.Yes
                levelsu = 3
                newgame()
            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        MsgBox("Автор на играта - author@puzzle-author.example" & vbCrLf & "www.puzzle-author.example", MsgBoxStyle.Information, "СУДОКУ")
        ' Resume Next is turned on only after the message box, so it covers just the attempt to
        ' open the browser.
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.puzzle-author.example/")
    End Sub

    Private Sub MnuGetBonusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuGetBonusToolStripMenuItem.Click
        bonus()
    End Sub

    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        ' Tells the player how to ask for the joker: type 0 in a square, up to five times. This
        ' label is hidden at load, so the handler only runs once the label has been made visible.
        MsgBox("Където желаете да се покаже 'Жокер', трябва да въведете в квадратчето '0' (нула)!" & vbCrLf & vbCrLf & "Имате право на Жокер 5 пъти.", MsgBoxStyle.Information, "СУДОКУ")
    End Sub

    Private Sub btnJoker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bonus()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        bonus()
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        On Error Resume Next
        Dim menuX As Integer
        Dim menuY As Integer
        ' The menu is placed at the mouse position converted to form-relative coordinates, then
        ' moved 5 left and 23 up. For example, with the mouse at (300, 200) and the form at (100,
        ' 50), the menu opens at (195, 127) relative to the form.
        menuX = MousePosition.X - Me.Location.X - 5
        menuY = MousePosition.Y - Me.Location.Y - 23
        Dim menuPoint As New Point(menuX, menuY)
        ContextMenuStrip1.Show(Me, menuPoint)
    End Sub

    Private Sub btnSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        checksolution()
    End Sub
End Class
