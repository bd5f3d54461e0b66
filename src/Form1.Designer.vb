<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuNewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLevel01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLevel02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLevel03ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCheckSolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGetBonusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSaveGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOpenGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuAboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.opt1 = New System.Windows.Forms.TextBox()
        Me.opt2 = New System.Windows.Forms.TextBox()
        Me.opt3 = New System.Windows.Forms.TextBox()
        Me.opt4 = New System.Windows.Forms.TextBox()
        Me.opt5 = New System.Windows.Forms.TextBox()
        Me.opt6 = New System.Windows.Forms.TextBox()
        Me.opt7 = New System.Windows.Forms.TextBox()
        Me.opt8 = New System.Windows.Forms.TextBox()
        Me.opt9 = New System.Windows.Forms.TextBox()
        Me.opt18 = New System.Windows.Forms.TextBox()
        Me.opt17 = New System.Windows.Forms.TextBox()
        Me.opt16 = New System.Windows.Forms.TextBox()
        Me.opt15 = New System.Windows.Forms.TextBox()
        Me.opt14 = New System.Windows.Forms.TextBox()
        Me.opt13 = New System.Windows.Forms.TextBox()
        Me.opt12 = New System.Windows.Forms.TextBox()
        Me.opt11 = New System.Windows.Forms.TextBox()
        Me.opt10 = New System.Windows.Forms.TextBox()
        Me.opt27 = New System.Windows.Forms.TextBox()
        Me.opt26 = New System.Windows.Forms.TextBox()
        Me.opt25 = New System.Windows.Forms.TextBox()
        Me.opt24 = New System.Windows.Forms.TextBox()
        Me.opt23 = New System.Windows.Forms.TextBox()
        Me.opt22 = New System.Windows.Forms.TextBox()
        Me.opt21 = New System.Windows.Forms.TextBox()
        Me.opt20 = New System.Windows.Forms.TextBox()
        Me.opt19 = New System.Windows.Forms.TextBox()
        Me.opt36 = New System.Windows.Forms.TextBox()
        Me.opt35 = New System.Windows.Forms.TextBox()
        Me.opt34 = New System.Windows.Forms.TextBox()
        Me.opt33 = New System.Windows.Forms.TextBox()
        Me.opt32 = New System.Windows.Forms.TextBox()
        Me.opt31 = New System.Windows.Forms.TextBox()
        Me.opt30 = New System.Windows.Forms.TextBox()
        Me.opt29 = New System.Windows.Forms.TextBox()
        Me.opt28 = New System.Windows.Forms.TextBox()
        Me.opt45 = New System.Windows.Forms.TextBox()
        Me.opt44 = New System.Windows.Forms.TextBox()
        Me.opt43 = New System.Windows.Forms.TextBox()
        Me.opt42 = New System.Windows.Forms.TextBox()
        Me.opt41 = New System.Windows.Forms.TextBox()
        Me.opt40 = New System.Windows.Forms.TextBox()
        Me.opt39 = New System.Windows.Forms.TextBox()
        Me.opt38 = New System.Windows.Forms.TextBox()
        Me.opt37 = New System.Windows.Forms.TextBox()
        Me.opt54 = New System.Windows.Forms.TextBox()
        Me.opt53 = New System.Windows.Forms.TextBox()
        Me.opt52 = New System.Windows.Forms.TextBox()
        Me.opt51 = New System.Windows.Forms.TextBox()
        Me.opt50 = New System.Windows.Forms.TextBox()
        Me.opt49 = New System.Windows.Forms.TextBox()
        Me.opt48 = New System.Windows.Forms.TextBox()
        Me.opt47 = New System.Windows.Forms.TextBox()
        Me.opt46 = New System.Windows.Forms.TextBox()
        Me.opt63 = New System.Windows.Forms.TextBox()
        Me.opt62 = New System.Windows.Forms.TextBox()
        Me.opt61 = New System.Windows.Forms.TextBox()
        Me.opt60 = New System.Windows.Forms.TextBox()
        Me.opt59 = New System.Windows.Forms.TextBox()
        Me.opt58 = New System.Windows.Forms.TextBox()
        Me.opt57 = New System.Windows.Forms.TextBox()
        Me.opt56 = New System.Windows.Forms.TextBox()
        Me.opt55 = New System.Windows.Forms.TextBox()
        Me.opt72 = New System.Windows.Forms.TextBox()
        Me.opt71 = New System.Windows.Forms.TextBox()
        Me.opt70 = New System.Windows.Forms.TextBox()
        Me.opt69 = New System.Windows.Forms.TextBox()
        Me.opt68 = New System.Windows.Forms.TextBox()
        Me.opt67 = New System.Windows.Forms.TextBox()
        Me.opt66 = New System.Windows.Forms.TextBox()
        Me.opt65 = New System.Windows.Forms.TextBox()
        Me.opt64 = New System.Windows.Forms.TextBox()
        Me.opt81 = New System.Windows.Forms.TextBox()
        Me.opt80 = New System.Windows.Forms.TextBox()
        Me.opt79 = New System.Windows.Forms.TextBox()
        Me.opt78 = New System.Windows.Forms.TextBox()
        Me.opt77 = New System.Windows.Forms.TextBox()
        Me.opt76 = New System.Windows.Forms.TextBox()
        Me.opt75 = New System.Windows.Forms.TextBox()
        Me.opt74 = New System.Windows.Forms.TextBox()
        Me.opt73 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MnuLevel1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLevel2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLevel3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 440)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(375, 22)
        Me.StatusStrip1.TabIndex = 93
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel1.Text = "---"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel2.Text = "---"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuMenuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(375, 24)
        Me.MenuStrip1.TabIndex = 92
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuMenuToolStripMenuItem
        '
        Me.MnuMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuNewGameToolStripMenuItem, Me.MnuCheckSolutionToolStripMenuItem, Me.MnuGetBonusToolStripMenuItem, Me.ToolStripSeparator3, Me.MnuSaveGameToolStripMenuItem, Me.MnuOpenGameToolStripMenuItem, Me.ToolStripSeparator2, Me.MnuAboutToolStripMenuItem, Me.ToolStripSeparator1, Me.MnuExitToolStripMenuItem})
        Me.MnuMenuToolStripMenuItem.Name = "MnuMenuToolStripMenuItem"
        Me.MnuMenuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.MnuMenuToolStripMenuItem.Text = "ИГРА"
        '
        'MnuNewGameToolStripMenuItem
        '
        Me.MnuNewGameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuLevel01ToolStripMenuItem, Me.MnuLevel02ToolStripMenuItem, Me.MnuLevel03ToolStripMenuItem})
        Me.MnuNewGameToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MnuNewGameToolStripMenuItem.Name = "MnuNewGameToolStripMenuItem"
        Me.MnuNewGameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuNewGameToolStripMenuItem.Text = "Нова игра"
        '
        'MnuLevel01ToolStripMenuItem
        '
        Me.MnuLevel01ToolStripMenuItem.Name = "MnuLevel01ToolStripMenuItem"
        Me.MnuLevel01ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.MnuLevel01ToolStripMenuItem.Text = "Ниво 1"
        '
        'MnuLevel02ToolStripMenuItem
        '
        Me.MnuLevel02ToolStripMenuItem.Name = "MnuLevel02ToolStripMenuItem"
        Me.MnuLevel02ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.MnuLevel02ToolStripMenuItem.Text = "Ниво 2"
        '
        'MnuLevel03ToolStripMenuItem
        '
        Me.MnuLevel03ToolStripMenuItem.Name = "MnuLevel03ToolStripMenuItem"
        Me.MnuLevel03ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.MnuLevel03ToolStripMenuItem.Text = "Ниво 3"
        '
        'MnuCheckSolutionToolStripMenuItem
        '
        Me.MnuCheckSolutionToolStripMenuItem.Name = "MnuCheckSolutionToolStripMenuItem"
        Me.MnuCheckSolutionToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuCheckSolutionToolStripMenuItem.Text = "Проверка"
        '
        'MnuGetBonusToolStripMenuItem
        '
        Me.MnuGetBonusToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.MnuGetBonusToolStripMenuItem.Name = "MnuGetBonusToolStripMenuItem"
        Me.MnuGetBonusToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuGetBonusToolStripMenuItem.Text = "Жокер"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(198, 6)
        '
        'MnuSaveGameToolStripMenuItem
        '
        Me.MnuSaveGameToolStripMenuItem.Name = "MnuSaveGameToolStripMenuItem"
        Me.MnuSaveGameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuSaveGameToolStripMenuItem.Text = "Запиши игра"
        '
        'MnuOpenGameToolStripMenuItem
        '
        Me.MnuOpenGameToolStripMenuItem.Name = "MnuOpenGameToolStripMenuItem"
        Me.MnuOpenGameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuOpenGameToolStripMenuItem.Text = "Зареди предишна игра"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(198, 6)
        '
        'MnuAboutToolStripMenuItem
        '
        Me.MnuAboutToolStripMenuItem.Name = "MnuAboutToolStripMenuItem"
        Me.MnuAboutToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuAboutToolStripMenuItem.Text = "За автора"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(198, 6)
        '
        'MnuExitToolStripMenuItem
        '
        Me.MnuExitToolStripMenuItem.Name = "MnuExitToolStripMenuItem"
        Me.MnuExitToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MnuExitToolStripMenuItem.Text = "Изход"
        '
        'opt1
        '
        Me.opt1.BackColor = System.Drawing.Color.LightCyan
        Me.opt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt1.Location = New System.Drawing.Point(30, 36)
        Me.opt1.MaxLength = 1
        Me.opt1.Multiline = True
        Me.opt1.Name = "opt1"
        Me.opt1.Size = New System.Drawing.Size(30, 30)
        Me.opt1.TabIndex = 0
        Me.opt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt1.WordWrap = False
        '
        'opt2
        '
        Me.opt2.BackColor = System.Drawing.Color.LightCyan
        Me.opt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt2.Location = New System.Drawing.Point(66, 36)
        Me.opt2.MaxLength = 1
        Me.opt2.Multiline = True
        Me.opt2.Name = "opt2"
        Me.opt2.Size = New System.Drawing.Size(30, 30)
        Me.opt2.TabIndex = 1
        Me.opt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt2.WordWrap = False
        '
        'opt3
        '
        Me.opt3.BackColor = System.Drawing.Color.LightCyan
        Me.opt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt3.Location = New System.Drawing.Point(102, 36)
        Me.opt3.MaxLength = 1
        Me.opt3.Multiline = True
        Me.opt3.Name = "opt3"
        Me.opt3.Size = New System.Drawing.Size(30, 30)
        Me.opt3.TabIndex = 2
        Me.opt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt3.WordWrap = False
        '
        'opt4
        '
        Me.opt4.BackColor = System.Drawing.Color.LightYellow
        Me.opt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt4.Location = New System.Drawing.Point(138, 36)
        Me.opt4.MaxLength = 1
        Me.opt4.Multiline = True
        Me.opt4.Name = "opt4"
        Me.opt4.Size = New System.Drawing.Size(30, 30)
        Me.opt4.TabIndex = 3
        Me.opt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt4.WordWrap = False
        '
        'opt5
        '
        Me.opt5.BackColor = System.Drawing.Color.LightYellow
        Me.opt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt5.Location = New System.Drawing.Point(174, 36)
        Me.opt5.MaxLength = 1
        Me.opt5.Multiline = True
        Me.opt5.Name = "opt5"
        Me.opt5.Size = New System.Drawing.Size(30, 30)
        Me.opt5.TabIndex = 4
        Me.opt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt5.WordWrap = False
        '
        'opt6
        '
        Me.opt6.BackColor = System.Drawing.Color.LightYellow
        Me.opt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt6.Location = New System.Drawing.Point(210, 36)
        Me.opt6.MaxLength = 1
        Me.opt6.Multiline = True
        Me.opt6.Name = "opt6"
        Me.opt6.Size = New System.Drawing.Size(30, 30)
        Me.opt6.TabIndex = 5
        Me.opt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt6.WordWrap = False
        '
        'opt7
        '
        Me.opt7.BackColor = System.Drawing.Color.LightCyan
        Me.opt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt7.Location = New System.Drawing.Point(246, 36)
        Me.opt7.MaxLength = 1
        Me.opt7.Multiline = True
        Me.opt7.Name = "opt7"
        Me.opt7.Size = New System.Drawing.Size(30, 30)
        Me.opt7.TabIndex = 6
        Me.opt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt7.WordWrap = False
        '
        'opt8
        '
        Me.opt8.BackColor = System.Drawing.Color.LightCyan
        Me.opt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt8.Location = New System.Drawing.Point(282, 36)
        Me.opt8.MaxLength = 1
        Me.opt8.Multiline = True
        Me.opt8.Name = "opt8"
        Me.opt8.Size = New System.Drawing.Size(30, 30)
        Me.opt8.TabIndex = 7
        Me.opt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt8.WordWrap = False
        '
        'opt9
        '
        Me.opt9.BackColor = System.Drawing.Color.LightCyan
        Me.opt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt9.Location = New System.Drawing.Point(318, 36)
        Me.opt9.MaxLength = 1
        Me.opt9.Multiline = True
        Me.opt9.Name = "opt9"
        Me.opt9.Size = New System.Drawing.Size(30, 30)
        Me.opt9.TabIndex = 8
        Me.opt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt9.WordWrap = False
        '
        'opt18
        '
        Me.opt18.BackColor = System.Drawing.Color.LightCyan
        Me.opt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt18.Location = New System.Drawing.Point(318, 72)
        Me.opt18.MaxLength = 1
        Me.opt18.Multiline = True
        Me.opt18.Name = "opt18"
        Me.opt18.Size = New System.Drawing.Size(30, 30)
        Me.opt18.TabIndex = 17
        Me.opt18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt18.WordWrap = False
        '
        'opt17
        '
        Me.opt17.BackColor = System.Drawing.Color.LightCyan
        Me.opt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt17.Location = New System.Drawing.Point(282, 72)
        Me.opt17.MaxLength = 1
        Me.opt17.Multiline = True
        Me.opt17.Name = "opt17"
        Me.opt17.Size = New System.Drawing.Size(30, 30)
        Me.opt17.TabIndex = 16
        Me.opt17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt17.WordWrap = False
        '
        'opt16
        '
        Me.opt16.BackColor = System.Drawing.Color.LightCyan
        Me.opt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt16.Location = New System.Drawing.Point(246, 72)
        Me.opt16.MaxLength = 1
        Me.opt16.Multiline = True
        Me.opt16.Name = "opt16"
        Me.opt16.Size = New System.Drawing.Size(30, 30)
        Me.opt16.TabIndex = 15
        Me.opt16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt16.WordWrap = False
        '
        'opt15
        '
        Me.opt15.BackColor = System.Drawing.Color.LightYellow
        Me.opt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt15.Location = New System.Drawing.Point(210, 72)
        Me.opt15.MaxLength = 1
        Me.opt15.Multiline = True
        Me.opt15.Name = "opt15"
        Me.opt15.Size = New System.Drawing.Size(30, 30)
        Me.opt15.TabIndex = 14
        Me.opt15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt15.WordWrap = False
        '
        'opt14
        '
        Me.opt14.BackColor = System.Drawing.Color.LightYellow
        Me.opt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt14.Location = New System.Drawing.Point(174, 72)
        Me.opt14.MaxLength = 1
        Me.opt14.Multiline = True
        Me.opt14.Name = "opt14"
        Me.opt14.Size = New System.Drawing.Size(30, 30)
        Me.opt14.TabIndex = 13
        Me.opt14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt14.WordWrap = False
        '
        'opt13
        '
        Me.opt13.BackColor = System.Drawing.Color.LightYellow
        Me.opt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt13.Location = New System.Drawing.Point(138, 72)
        Me.opt13.MaxLength = 1
        Me.opt13.Multiline = True
        Me.opt13.Name = "opt13"
        Me.opt13.Size = New System.Drawing.Size(30, 30)
        Me.opt13.TabIndex = 12
        Me.opt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt13.WordWrap = False
        '
        'opt12
        '
        Me.opt12.BackColor = System.Drawing.Color.LightCyan
        Me.opt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt12.Location = New System.Drawing.Point(102, 72)
        Me.opt12.MaxLength = 1
        Me.opt12.Multiline = True
        Me.opt12.Name = "opt12"
        Me.opt12.Size = New System.Drawing.Size(30, 30)
        Me.opt12.TabIndex = 11
        Me.opt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt12.WordWrap = False
        '
        'opt11
        '
        Me.opt11.BackColor = System.Drawing.Color.LightCyan
        Me.opt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt11.Location = New System.Drawing.Point(66, 72)
        Me.opt11.MaxLength = 1
        Me.opt11.Multiline = True
        Me.opt11.Name = "opt11"
        Me.opt11.Size = New System.Drawing.Size(30, 30)
        Me.opt11.TabIndex = 10
        Me.opt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt11.WordWrap = False
        '
        'opt10
        '
        Me.opt10.BackColor = System.Drawing.Color.LightCyan
        Me.opt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt10.Location = New System.Drawing.Point(30, 72)
        Me.opt10.MaxLength = 1
        Me.opt10.Multiline = True
        Me.opt10.Name = "opt10"
        Me.opt10.Size = New System.Drawing.Size(30, 30)
        Me.opt10.TabIndex = 9
        Me.opt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt10.WordWrap = False
        '
        'opt27
        '
        Me.opt27.BackColor = System.Drawing.Color.LightCyan
        Me.opt27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt27.Location = New System.Drawing.Point(318, 108)
        Me.opt27.MaxLength = 1
        Me.opt27.Multiline = True
        Me.opt27.Name = "opt27"
        Me.opt27.Size = New System.Drawing.Size(30, 30)
        Me.opt27.TabIndex = 26
        Me.opt27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt27.WordWrap = False
        '
        'opt26
        '
        Me.opt26.BackColor = System.Drawing.Color.LightCyan
        Me.opt26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt26.Location = New System.Drawing.Point(282, 108)
        Me.opt26.MaxLength = 1
        Me.opt26.Multiline = True
        Me.opt26.Name = "opt26"
        Me.opt26.Size = New System.Drawing.Size(30, 30)
        Me.opt26.TabIndex = 25
        Me.opt26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt26.WordWrap = False
        '
        'opt25
        '
        Me.opt25.BackColor = System.Drawing.Color.LightCyan
        Me.opt25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt25.Location = New System.Drawing.Point(246, 108)
        Me.opt25.MaxLength = 1
        Me.opt25.Multiline = True
        Me.opt25.Name = "opt25"
        Me.opt25.Size = New System.Drawing.Size(30, 30)
        Me.opt25.TabIndex = 24
        Me.opt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt25.WordWrap = False
        '
        'opt24
        '
        Me.opt24.BackColor = System.Drawing.Color.LightYellow
        Me.opt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt24.Location = New System.Drawing.Point(210, 108)
        Me.opt24.MaxLength = 1
        Me.opt24.Multiline = True
        Me.opt24.Name = "opt24"
        Me.opt24.Size = New System.Drawing.Size(30, 30)
        Me.opt24.TabIndex = 23
        Me.opt24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt24.WordWrap = False
        '
        'opt23
        '
        Me.opt23.BackColor = System.Drawing.Color.LightYellow
        Me.opt23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt23.Location = New System.Drawing.Point(174, 108)
        Me.opt23.MaxLength = 1
        Me.opt23.Multiline = True
        Me.opt23.Name = "opt23"
        Me.opt23.Size = New System.Drawing.Size(30, 30)
        Me.opt23.TabIndex = 22
        Me.opt23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt23.WordWrap = False
        '
        'opt22
        '
        Me.opt22.BackColor = System.Drawing.Color.LightYellow
        Me.opt22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt22.Location = New System.Drawing.Point(138, 108)
        Me.opt22.MaxLength = 1
        Me.opt22.Multiline = True
        Me.opt22.Name = "opt22"
        Me.opt22.Size = New System.Drawing.Size(30, 30)
        Me.opt22.TabIndex = 21
        Me.opt22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt22.WordWrap = False
        '
        'opt21
        '
        Me.opt21.BackColor = System.Drawing.Color.LightCyan
        Me.opt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt21.Location = New System.Drawing.Point(102, 108)
        Me.opt21.MaxLength = 1
        Me.opt21.Multiline = True
        Me.opt21.Name = "opt21"
        Me.opt21.Size = New System.Drawing.Size(30, 30)
        Me.opt21.TabIndex = 20
        Me.opt21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt21.WordWrap = False
        '
        'opt20
        '
        Me.opt20.BackColor = System.Drawing.Color.LightCyan
        Me.opt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt20.Location = New System.Drawing.Point(66, 108)
        Me.opt20.MaxLength = 1
        Me.opt20.Multiline = True
        Me.opt20.Name = "opt20"
        Me.opt20.Size = New System.Drawing.Size(30, 30)
        Me.opt20.TabIndex = 19
        Me.opt20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt20.WordWrap = False
        '
        'opt19
        '
        Me.opt19.BackColor = System.Drawing.Color.LightCyan
        Me.opt19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt19.Location = New System.Drawing.Point(30, 108)
        Me.opt19.MaxLength = 1
        Me.opt19.Multiline = True
        Me.opt19.Name = "opt19"
        Me.opt19.Size = New System.Drawing.Size(30, 30)
        Me.opt19.TabIndex = 18
        Me.opt19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt19.WordWrap = False
        '
        'opt36
        '
        Me.opt36.BackColor = System.Drawing.Color.LightYellow
        Me.opt36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt36.Location = New System.Drawing.Point(318, 144)
        Me.opt36.MaxLength = 1
        Me.opt36.Multiline = True
        Me.opt36.Name = "opt36"
        Me.opt36.Size = New System.Drawing.Size(30, 30)
        Me.opt36.TabIndex = 35
        Me.opt36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt36.WordWrap = False
        '
        'opt35
        '
        Me.opt35.BackColor = System.Drawing.Color.LightYellow
        Me.opt35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt35.Location = New System.Drawing.Point(282, 144)
        Me.opt35.MaxLength = 1
        Me.opt35.Multiline = True
        Me.opt35.Name = "opt35"
        Me.opt35.Size = New System.Drawing.Size(30, 30)
        Me.opt35.TabIndex = 34
        Me.opt35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt35.WordWrap = False
        '
        'opt34
        '
        Me.opt34.BackColor = System.Drawing.Color.LightYellow
        Me.opt34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt34.Location = New System.Drawing.Point(246, 144)
        Me.opt34.MaxLength = 1
        Me.opt34.Multiline = True
        Me.opt34.Name = "opt34"
        Me.opt34.Size = New System.Drawing.Size(30, 30)
        Me.opt34.TabIndex = 33
        Me.opt34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt34.WordWrap = False
        '
        'opt33
        '
        Me.opt33.BackColor = System.Drawing.Color.LightCyan
        Me.opt33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt33.Location = New System.Drawing.Point(210, 144)
        Me.opt33.MaxLength = 1
        Me.opt33.Multiline = True
        Me.opt33.Name = "opt33"
        Me.opt33.Size = New System.Drawing.Size(30, 30)
        Me.opt33.TabIndex = 32
        Me.opt33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt33.WordWrap = False
        '
        'opt32
        '
        Me.opt32.BackColor = System.Drawing.Color.LightCyan
        Me.opt32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt32.Location = New System.Drawing.Point(174, 144)
        Me.opt32.MaxLength = 1
        Me.opt32.Multiline = True
        Me.opt32.Name = "opt32"
        Me.opt32.Size = New System.Drawing.Size(30, 30)
        Me.opt32.TabIndex = 31
        Me.opt32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt32.WordWrap = False
        '
        'opt31
        '
        Me.opt31.BackColor = System.Drawing.Color.LightCyan
        Me.opt31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt31.Location = New System.Drawing.Point(138, 144)
        Me.opt31.MaxLength = 1
        Me.opt31.Multiline = True
        Me.opt31.Name = "opt31"
        Me.opt31.Size = New System.Drawing.Size(30, 30)
        Me.opt31.TabIndex = 30
        Me.opt31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt31.WordWrap = False
        '
        'opt30
        '
        Me.opt30.BackColor = System.Drawing.Color.LightYellow
        Me.opt30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt30.Location = New System.Drawing.Point(102, 144)
        Me.opt30.MaxLength = 1
        Me.opt30.Multiline = True
        Me.opt30.Name = "opt30"
        Me.opt30.Size = New System.Drawing.Size(30, 30)
        Me.opt30.TabIndex = 29
        Me.opt30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt30.WordWrap = False
        '
        'opt29
        '
        Me.opt29.BackColor = System.Drawing.Color.LightYellow
        Me.opt29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt29.Location = New System.Drawing.Point(66, 144)
        Me.opt29.MaxLength = 1
        Me.opt29.Multiline = True
        Me.opt29.Name = "opt29"
        Me.opt29.Size = New System.Drawing.Size(30, 30)
        Me.opt29.TabIndex = 28
        Me.opt29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt29.WordWrap = False
        '
        'opt28
        '
        Me.opt28.BackColor = System.Drawing.Color.LightYellow
        Me.opt28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt28.Location = New System.Drawing.Point(30, 144)
        Me.opt28.MaxLength = 1
        Me.opt28.Multiline = True
        Me.opt28.Name = "opt28"
        Me.opt28.Size = New System.Drawing.Size(30, 30)
        Me.opt28.TabIndex = 27
        Me.opt28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt28.WordWrap = False
        '
        'opt45
        '
        Me.opt45.BackColor = System.Drawing.Color.LightYellow
        Me.opt45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt45.Location = New System.Drawing.Point(318, 180)
        Me.opt45.MaxLength = 1
        Me.opt45.Multiline = True
        Me.opt45.Name = "opt45"
        Me.opt45.Size = New System.Drawing.Size(30, 30)
        Me.opt45.TabIndex = 44
        Me.opt45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt45.WordWrap = False
        '
        'opt44
        '
        Me.opt44.BackColor = System.Drawing.Color.LightYellow
        Me.opt44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt44.Location = New System.Drawing.Point(282, 180)
        Me.opt44.MaxLength = 1
        Me.opt44.Multiline = True
        Me.opt44.Name = "opt44"
        Me.opt44.Size = New System.Drawing.Size(30, 30)
        Me.opt44.TabIndex = 43
        Me.opt44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt44.WordWrap = False
        '
        'opt43
        '
        Me.opt43.BackColor = System.Drawing.Color.LightYellow
        Me.opt43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt43.Location = New System.Drawing.Point(246, 180)
        Me.opt43.MaxLength = 1
        Me.opt43.Multiline = True
        Me.opt43.Name = "opt43"
        Me.opt43.Size = New System.Drawing.Size(30, 30)
        Me.opt43.TabIndex = 42
        Me.opt43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt43.WordWrap = False
        '
        'opt42
        '
        Me.opt42.BackColor = System.Drawing.Color.LightCyan
        Me.opt42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt42.Location = New System.Drawing.Point(210, 180)
        Me.opt42.MaxLength = 1
        Me.opt42.Multiline = True
        Me.opt42.Name = "opt42"
        Me.opt42.Size = New System.Drawing.Size(30, 30)
        Me.opt42.TabIndex = 41
        Me.opt42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt42.WordWrap = False
        '
        'opt41
        '
        Me.opt41.BackColor = System.Drawing.Color.LightCyan
        Me.opt41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt41.Location = New System.Drawing.Point(174, 180)
        Me.opt41.MaxLength = 1
        Me.opt41.Multiline = True
        Me.opt41.Name = "opt41"
        Me.opt41.Size = New System.Drawing.Size(30, 30)
        Me.opt41.TabIndex = 40
        Me.opt41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt41.WordWrap = False
        '
        'opt40
        '
        Me.opt40.BackColor = System.Drawing.Color.LightCyan
        Me.opt40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt40.Location = New System.Drawing.Point(138, 180)
        Me.opt40.MaxLength = 1
        Me.opt40.Multiline = True
        Me.opt40.Name = "opt40"
        Me.opt40.Size = New System.Drawing.Size(30, 30)
        Me.opt40.TabIndex = 39
        Me.opt40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt40.WordWrap = False
        '
        'opt39
        '
        Me.opt39.BackColor = System.Drawing.Color.LightYellow
        Me.opt39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt39.Location = New System.Drawing.Point(102, 180)
        Me.opt39.MaxLength = 1
        Me.opt39.Multiline = True
        Me.opt39.Name = "opt39"
        Me.opt39.Size = New System.Drawing.Size(30, 30)
        Me.opt39.TabIndex = 38
        Me.opt39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt39.WordWrap = False
        '
        'opt38
        '
        Me.opt38.BackColor = System.Drawing.Color.LightYellow
        Me.opt38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt38.Location = New System.Drawing.Point(66, 180)
        Me.opt38.MaxLength = 1
        Me.opt38.Multiline = True
        Me.opt38.Name = "opt38"
        Me.opt38.Size = New System.Drawing.Size(30, 30)
        Me.opt38.TabIndex = 37
        Me.opt38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt38.WordWrap = False
        '
        'opt37
        '
        Me.opt37.BackColor = System.Drawing.Color.LightYellow
        Me.opt37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt37.Location = New System.Drawing.Point(30, 180)
        Me.opt37.MaxLength = 1
        Me.opt37.Multiline = True
        Me.opt37.Name = "opt37"
        Me.opt37.Size = New System.Drawing.Size(30, 30)
        Me.opt37.TabIndex = 36
        Me.opt37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt37.WordWrap = False
        '
        'opt54
        '
        Me.opt54.BackColor = System.Drawing.Color.LightYellow
        Me.opt54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt54.Location = New System.Drawing.Point(318, 216)
        Me.opt54.MaxLength = 1
        Me.opt54.Multiline = True
        Me.opt54.Name = "opt54"
        Me.opt54.Size = New System.Drawing.Size(30, 30)
        Me.opt54.TabIndex = 53
        Me.opt54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt54.WordWrap = False
        '
        'opt53
        '
        Me.opt53.BackColor = System.Drawing.Color.LightYellow
        Me.opt53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt53.Location = New System.Drawing.Point(282, 216)
        Me.opt53.MaxLength = 1
        Me.opt53.Multiline = True
        Me.opt53.Name = "opt53"
        Me.opt53.Size = New System.Drawing.Size(30, 30)
        Me.opt53.TabIndex = 52
        Me.opt53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt53.WordWrap = False
        '
        'opt52
        '
        Me.opt52.BackColor = System.Drawing.Color.LightYellow
        Me.opt52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt52.Location = New System.Drawing.Point(246, 216)
        Me.opt52.MaxLength = 1
        Me.opt52.Multiline = True
        Me.opt52.Name = "opt52"
        Me.opt52.Size = New System.Drawing.Size(30, 30)
        Me.opt52.TabIndex = 51
        Me.opt52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt52.WordWrap = False
        '
        'opt51
        '
        Me.opt51.BackColor = System.Drawing.Color.LightCyan
        Me.opt51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt51.Location = New System.Drawing.Point(210, 216)
        Me.opt51.MaxLength = 1
        Me.opt51.Multiline = True
        Me.opt51.Name = "opt51"
        Me.opt51.Size = New System.Drawing.Size(30, 30)
        Me.opt51.TabIndex = 50
        Me.opt51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt51.WordWrap = False
        '
        'opt50
        '
        Me.opt50.BackColor = System.Drawing.Color.LightCyan
        Me.opt50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt50.Location = New System.Drawing.Point(174, 216)
        Me.opt50.MaxLength = 1
        Me.opt50.Multiline = True
        Me.opt50.Name = "opt50"
        Me.opt50.Size = New System.Drawing.Size(30, 30)
        Me.opt50.TabIndex = 49
        Me.opt50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt50.WordWrap = False
        '
        'opt49
        '
        Me.opt49.BackColor = System.Drawing.Color.LightCyan
        Me.opt49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt49.Location = New System.Drawing.Point(138, 216)
        Me.opt49.MaxLength = 1
        Me.opt49.Multiline = True
        Me.opt49.Name = "opt49"
        Me.opt49.Size = New System.Drawing.Size(30, 30)
        Me.opt49.TabIndex = 48
        Me.opt49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt49.WordWrap = False
        '
        'opt48
        '
        Me.opt48.BackColor = System.Drawing.Color.LightYellow
        Me.opt48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt48.Location = New System.Drawing.Point(102, 216)
        Me.opt48.MaxLength = 1
        Me.opt48.Multiline = True
        Me.opt48.Name = "opt48"
        Me.opt48.Size = New System.Drawing.Size(30, 30)
        Me.opt48.TabIndex = 47
        Me.opt48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt48.WordWrap = False
        '
        'opt47
        '
        Me.opt47.BackColor = System.Drawing.Color.LightYellow
        Me.opt47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt47.Location = New System.Drawing.Point(66, 216)
        Me.opt47.MaxLength = 1
        Me.opt47.Multiline = True
        Me.opt47.Name = "opt47"
        Me.opt47.Size = New System.Drawing.Size(30, 30)
        Me.opt47.TabIndex = 46
        Me.opt47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt47.WordWrap = False
        '
        'opt46
        '
        Me.opt46.BackColor = System.Drawing.Color.LightYellow
        Me.opt46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt46.Location = New System.Drawing.Point(30, 216)
        Me.opt46.MaxLength = 1
        Me.opt46.Multiline = True
        Me.opt46.Name = "opt46"
        Me.opt46.Size = New System.Drawing.Size(30, 30)
        Me.opt46.TabIndex = 45
        Me.opt46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt46.WordWrap = False
        '
        'opt63
        '
        Me.opt63.BackColor = System.Drawing.Color.LightCyan
        Me.opt63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt63.Location = New System.Drawing.Point(318, 252)
        Me.opt63.MaxLength = 1
        Me.opt63.Multiline = True
        Me.opt63.Name = "opt63"
        Me.opt63.Size = New System.Drawing.Size(30, 30)
        Me.opt63.TabIndex = 62
        Me.opt63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt63.WordWrap = False
        '
        'opt62
        '
        Me.opt62.BackColor = System.Drawing.Color.LightCyan
        Me.opt62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt62.Location = New System.Drawing.Point(282, 252)
        Me.opt62.MaxLength = 1
        Me.opt62.Multiline = True
        Me.opt62.Name = "opt62"
        Me.opt62.Size = New System.Drawing.Size(30, 30)
        Me.opt62.TabIndex = 61
        Me.opt62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt62.WordWrap = False
        '
        'opt61
        '
        Me.opt61.BackColor = System.Drawing.Color.LightCyan
        Me.opt61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt61.Location = New System.Drawing.Point(246, 252)
        Me.opt61.MaxLength = 1
        Me.opt61.Multiline = True
        Me.opt61.Name = "opt61"
        Me.opt61.Size = New System.Drawing.Size(30, 30)
        Me.opt61.TabIndex = 60
        Me.opt61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt61.WordWrap = False
        '
        'opt60
        '
        Me.opt60.BackColor = System.Drawing.Color.LightYellow
        Me.opt60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt60.Location = New System.Drawing.Point(210, 252)
        Me.opt60.MaxLength = 1
        Me.opt60.Multiline = True
        Me.opt60.Name = "opt60"
        Me.opt60.Size = New System.Drawing.Size(30, 30)
        Me.opt60.TabIndex = 59
        Me.opt60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt60.WordWrap = False
        '
        'opt59
        '
        Me.opt59.BackColor = System.Drawing.Color.LightYellow
        Me.opt59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt59.Location = New System.Drawing.Point(174, 252)
        Me.opt59.MaxLength = 1
        Me.opt59.Multiline = True
        Me.opt59.Name = "opt59"
        Me.opt59.Size = New System.Drawing.Size(30, 30)
        Me.opt59.TabIndex = 58
        Me.opt59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt59.WordWrap = False
        '
        'opt58
        '
        Me.opt58.BackColor = System.Drawing.Color.LightYellow
        Me.opt58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt58.Location = New System.Drawing.Point(138, 252)
        Me.opt58.MaxLength = 1
        Me.opt58.Multiline = True
        Me.opt58.Name = "opt58"
        Me.opt58.Size = New System.Drawing.Size(30, 30)
        Me.opt58.TabIndex = 57
        Me.opt58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt58.WordWrap = False
        '
        'opt57
        '
        Me.opt57.BackColor = System.Drawing.Color.LightCyan
        Me.opt57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt57.Location = New System.Drawing.Point(102, 252)
        Me.opt57.MaxLength = 1
        Me.opt57.Multiline = True
        Me.opt57.Name = "opt57"
        Me.opt57.Size = New System.Drawing.Size(30, 30)
        Me.opt57.TabIndex = 56
        Me.opt57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt57.WordWrap = False
        '
        'opt56
        '
        Me.opt56.BackColor = System.Drawing.Color.LightCyan
        Me.opt56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt56.Location = New System.Drawing.Point(66, 252)
        Me.opt56.MaxLength = 1
        Me.opt56.Multiline = True
        Me.opt56.Name = "opt56"
        Me.opt56.Size = New System.Drawing.Size(30, 30)
        Me.opt56.TabIndex = 55
        Me.opt56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt56.WordWrap = False
        '
        'opt55
        '
        Me.opt55.BackColor = System.Drawing.Color.LightCyan
        Me.opt55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt55.Location = New System.Drawing.Point(30, 252)
        Me.opt55.MaxLength = 1
        Me.opt55.Multiline = True
        Me.opt55.Name = "opt55"
        Me.opt55.Size = New System.Drawing.Size(30, 30)
        Me.opt55.TabIndex = 54
        Me.opt55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt55.WordWrap = False
        '
        'opt72
        '
        Me.opt72.BackColor = System.Drawing.Color.LightCyan
        Me.opt72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt72.Location = New System.Drawing.Point(318, 288)
        Me.opt72.MaxLength = 1
        Me.opt72.Multiline = True
        Me.opt72.Name = "opt72"
        Me.opt72.Size = New System.Drawing.Size(30, 30)
        Me.opt72.TabIndex = 71
        Me.opt72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt72.WordWrap = False
        '
        'opt71
        '
        Me.opt71.BackColor = System.Drawing.Color.LightCyan
        Me.opt71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt71.Location = New System.Drawing.Point(282, 288)
        Me.opt71.MaxLength = 1
        Me.opt71.Multiline = True
        Me.opt71.Name = "opt71"
        Me.opt71.Size = New System.Drawing.Size(30, 30)
        Me.opt71.TabIndex = 70
        Me.opt71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt71.WordWrap = False
        '
        'opt70
        '
        Me.opt70.BackColor = System.Drawing.Color.LightCyan
        Me.opt70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt70.Location = New System.Drawing.Point(246, 288)
        Me.opt70.MaxLength = 1
        Me.opt70.Multiline = True
        Me.opt70.Name = "opt70"
        Me.opt70.Size = New System.Drawing.Size(30, 30)
        Me.opt70.TabIndex = 69
        Me.opt70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt70.WordWrap = False
        '
        'opt69
        '
        Me.opt69.BackColor = System.Drawing.Color.LightYellow
        Me.opt69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt69.Location = New System.Drawing.Point(210, 288)
        Me.opt69.MaxLength = 1
        Me.opt69.Multiline = True
        Me.opt69.Name = "opt69"
        Me.opt69.Size = New System.Drawing.Size(30, 30)
        Me.opt69.TabIndex = 68
        Me.opt69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt69.WordWrap = False
        '
        'opt68
        '
        Me.opt68.BackColor = System.Drawing.Color.LightYellow
        Me.opt68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt68.Location = New System.Drawing.Point(174, 288)
        Me.opt68.MaxLength = 1
        Me.opt68.Multiline = True
        Me.opt68.Name = "opt68"
        Me.opt68.Size = New System.Drawing.Size(30, 30)
        Me.opt68.TabIndex = 67
        Me.opt68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt68.WordWrap = False
        '
        'opt67
        '
        Me.opt67.BackColor = System.Drawing.Color.LightYellow
        Me.opt67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt67.Location = New System.Drawing.Point(138, 288)
        Me.opt67.MaxLength = 1
        Me.opt67.Multiline = True
        Me.opt67.Name = "opt67"
        Me.opt67.Size = New System.Drawing.Size(30, 30)
        Me.opt67.TabIndex = 66
        Me.opt67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt67.WordWrap = False
        '
        'opt66
        '
        Me.opt66.BackColor = System.Drawing.Color.LightCyan
        Me.opt66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt66.Location = New System.Drawing.Point(102, 288)
        Me.opt66.MaxLength = 1
        Me.opt66.Multiline = True
        Me.opt66.Name = "opt66"
        Me.opt66.Size = New System.Drawing.Size(30, 30)
        Me.opt66.TabIndex = 65
        Me.opt66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt66.WordWrap = False
        '
        'opt65
        '
        Me.opt65.BackColor = System.Drawing.Color.LightCyan
        Me.opt65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt65.Location = New System.Drawing.Point(66, 288)
        Me.opt65.MaxLength = 1
        Me.opt65.Multiline = True
        Me.opt65.Name = "opt65"
        Me.opt65.Size = New System.Drawing.Size(30, 30)
        Me.opt65.TabIndex = 64
        Me.opt65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt65.WordWrap = False
        '
        'opt64
        '
        Me.opt64.BackColor = System.Drawing.Color.LightCyan
        Me.opt64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt64.Location = New System.Drawing.Point(30, 288)
        Me.opt64.MaxLength = 1
        Me.opt64.Multiline = True
        Me.opt64.Name = "opt64"
        Me.opt64.Size = New System.Drawing.Size(30, 30)
        Me.opt64.TabIndex = 63
        Me.opt64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt64.WordWrap = False
        '
        'opt81
        '
        Me.opt81.BackColor = System.Drawing.Color.LightCyan
        Me.opt81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt81.Location = New System.Drawing.Point(318, 324)
        Me.opt81.MaxLength = 1
        Me.opt81.Multiline = True
        Me.opt81.Name = "opt81"
        Me.opt81.Size = New System.Drawing.Size(30, 30)
        Me.opt81.TabIndex = 80
        Me.opt81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt81.WordWrap = False
        '
        'opt80
        '
        Me.opt80.BackColor = System.Drawing.Color.LightCyan
        Me.opt80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt80.Location = New System.Drawing.Point(282, 324)
        Me.opt80.MaxLength = 1
        Me.opt80.Multiline = True
        Me.opt80.Name = "opt80"
        Me.opt80.Size = New System.Drawing.Size(30, 30)
        Me.opt80.TabIndex = 79
        Me.opt80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt80.WordWrap = False
        '
        'opt79
        '
        Me.opt79.BackColor = System.Drawing.Color.LightCyan
        Me.opt79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt79.Location = New System.Drawing.Point(246, 324)
        Me.opt79.MaxLength = 1
        Me.opt79.Multiline = True
        Me.opt79.Name = "opt79"
        Me.opt79.Size = New System.Drawing.Size(30, 30)
        Me.opt79.TabIndex = 78
        Me.opt79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt79.WordWrap = False
        '
        'opt78
        '
        Me.opt78.BackColor = System.Drawing.Color.LightYellow
        Me.opt78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt78.Location = New System.Drawing.Point(210, 324)
        Me.opt78.MaxLength = 1
        Me.opt78.Multiline = True
        Me.opt78.Name = "opt78"
        Me.opt78.Size = New System.Drawing.Size(30, 30)
        Me.opt78.TabIndex = 77
        Me.opt78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt78.WordWrap = False
        '
        'opt77
        '
        Me.opt77.BackColor = System.Drawing.Color.LightYellow
        Me.opt77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt77.Location = New System.Drawing.Point(174, 324)
        Me.opt77.MaxLength = 1
        Me.opt77.Multiline = True
        Me.opt77.Name = "opt77"
        Me.opt77.Size = New System.Drawing.Size(30, 30)
        Me.opt77.TabIndex = 76
        Me.opt77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt77.WordWrap = False
        '
        'opt76
        '
        Me.opt76.BackColor = System.Drawing.Color.LightYellow
        Me.opt76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt76.Location = New System.Drawing.Point(138, 324)
        Me.opt76.MaxLength = 1
        Me.opt76.Multiline = True
        Me.opt76.Name = "opt76"
        Me.opt76.Size = New System.Drawing.Size(30, 30)
        Me.opt76.TabIndex = 75
        Me.opt76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt76.WordWrap = False
        '
        'opt75
        '
        Me.opt75.BackColor = System.Drawing.Color.LightCyan
        Me.opt75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt75.Location = New System.Drawing.Point(102, 324)
        Me.opt75.MaxLength = 1
        Me.opt75.Multiline = True
        Me.opt75.Name = "opt75"
        Me.opt75.Size = New System.Drawing.Size(30, 30)
        Me.opt75.TabIndex = 74
        Me.opt75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt75.WordWrap = False
        '
        'opt74
        '
        Me.opt74.BackColor = System.Drawing.Color.LightCyan
        Me.opt74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt74.Location = New System.Drawing.Point(66, 324)
        Me.opt74.MaxLength = 1
        Me.opt74.Multiline = True
        Me.opt74.Name = "opt74"
        Me.opt74.Size = New System.Drawing.Size(30, 30)
        Me.opt74.TabIndex = 73
        Me.opt74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt74.WordWrap = False
        '
        'opt73
        '
        Me.opt73.BackColor = System.Drawing.Color.LightCyan
        Me.opt73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.opt73.Location = New System.Drawing.Point(30, 324)
        Me.opt73.MaxLength = 1
        Me.opt73.Multiline = True
        Me.opt73.Name = "opt73"
        Me.opt73.Size = New System.Drawing.Size(30, 30)
        Me.opt73.TabIndex = 72
        Me.opt73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.opt73.WordWrap = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuLevel1ToolStripMenuItem, Me.MnuLevel2ToolStripMenuItem, Me.MnuLevel3ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(113, 70)
        '
        'MnuLevel1ToolStripMenuItem
        '
        Me.MnuLevel1ToolStripMenuItem.Name = "MnuLevel1ToolStripMenuItem"
        Me.MnuLevel1ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.MnuLevel1ToolStripMenuItem.Text = "Ниво 1"
        '
        'MnuLevel2ToolStripMenuItem
        '
        Me.MnuLevel2ToolStripMenuItem.Name = "MnuLevel2ToolStripMenuItem"
        Me.MnuLevel2ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.MnuLevel2ToolStripMenuItem.Text = "Ниво 2"
        '
        'MnuLevel3ToolStripMenuItem
        '
        Me.MnuLevel3ToolStripMenuItem.Name = "MnuLevel3ToolStripMenuItem"
        Me.MnuLevel3ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.MnuLevel3ToolStripMenuItem.Text = "Ниво 3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnNewGame)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 360)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 75)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(99, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 25)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "Жокер"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSave.Location = New System.Drawing.Point(179, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(155, 25)
        Me.btnSave.TabIndex = 98
        Me.btnSave.Text = "Проверка"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnNewGame
        '
        Me.btnNewGame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNewGame.Location = New System.Drawing.Point(18, 13)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(155, 25)
        Me.btnNewGame.TabIndex = 97
        Me.btnNewGame.Text = "Нова игра"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(375, 462)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.opt81)
        Me.Controls.Add(Me.opt80)
        Me.Controls.Add(Me.opt79)
        Me.Controls.Add(Me.opt78)
        Me.Controls.Add(Me.opt77)
        Me.Controls.Add(Me.opt76)
        Me.Controls.Add(Me.opt75)
        Me.Controls.Add(Me.opt74)
        Me.Controls.Add(Me.opt73)
        Me.Controls.Add(Me.opt72)
        Me.Controls.Add(Me.opt71)
        Me.Controls.Add(Me.opt70)
        Me.Controls.Add(Me.opt69)
        Me.Controls.Add(Me.opt68)
        Me.Controls.Add(Me.opt67)
        Me.Controls.Add(Me.opt66)
        Me.Controls.Add(Me.opt65)
        Me.Controls.Add(Me.opt64)
        Me.Controls.Add(Me.opt63)
        Me.Controls.Add(Me.opt62)
        Me.Controls.Add(Me.opt61)
        Me.Controls.Add(Me.opt60)
        Me.Controls.Add(Me.opt59)
        Me.Controls.Add(Me.opt58)
        Me.Controls.Add(Me.opt57)
        Me.Controls.Add(Me.opt56)
        Me.Controls.Add(Me.opt55)
        Me.Controls.Add(Me.opt54)
        Me.Controls.Add(Me.opt53)
        Me.Controls.Add(Me.opt52)
        Me.Controls.Add(Me.opt51)
        Me.Controls.Add(Me.opt50)
        Me.Controls.Add(Me.opt49)
        Me.Controls.Add(Me.opt48)
        Me.Controls.Add(Me.opt47)
        Me.Controls.Add(Me.opt46)
        Me.Controls.Add(Me.opt45)
        Me.Controls.Add(Me.opt44)
        Me.Controls.Add(Me.opt43)
        Me.Controls.Add(Me.opt42)
        Me.Controls.Add(Me.opt41)
        Me.Controls.Add(Me.opt40)
        Me.Controls.Add(Me.opt39)
        Me.Controls.Add(Me.opt38)
        Me.Controls.Add(Me.opt37)
        Me.Controls.Add(Me.opt36)
        Me.Controls.Add(Me.opt35)
        Me.Controls.Add(Me.opt34)
        Me.Controls.Add(Me.opt33)
        Me.Controls.Add(Me.opt32)
        Me.Controls.Add(Me.opt31)
        Me.Controls.Add(Me.opt30)
        Me.Controls.Add(Me.opt29)
        Me.Controls.Add(Me.opt28)
        Me.Controls.Add(Me.opt27)
        Me.Controls.Add(Me.opt26)
        Me.Controls.Add(Me.opt25)
        Me.Controls.Add(Me.opt24)
        Me.Controls.Add(Me.opt23)
        Me.Controls.Add(Me.opt22)
        Me.Controls.Add(Me.opt21)
        Me.Controls.Add(Me.opt20)
        Me.Controls.Add(Me.opt19)
        Me.Controls.Add(Me.opt18)
        Me.Controls.Add(Me.opt17)
        Me.Controls.Add(Me.opt16)
        Me.Controls.Add(Me.opt15)
        Me.Controls.Add(Me.opt14)
        Me.Controls.Add(Me.opt13)
        Me.Controls.Add(Me.opt12)
        Me.Controls.Add(Me.opt11)
        Me.Controls.Add(Me.opt10)
        Me.Controls.Add(Me.opt9)
        Me.Controls.Add(Me.opt8)
        Me.Controls.Add(Me.opt7)
        Me.Controls.Add(Me.opt6)
        Me.Controls.Add(Me.opt5)
        Me.Controls.Add(Me.opt4)
        Me.Controls.Add(Me.opt3)
        Me.Controls.Add(Me.opt2)
        Me.Controls.Add(Me.opt1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "СУДОКУ"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuNewGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuAboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents opt1 As System.Windows.Forms.TextBox
    Friend WithEvents opt2 As System.Windows.Forms.TextBox
    Friend WithEvents opt3 As System.Windows.Forms.TextBox
    Friend WithEvents opt4 As System.Windows.Forms.TextBox
    Friend WithEvents opt5 As System.Windows.Forms.TextBox
    Friend WithEvents opt6 As System.Windows.Forms.TextBox
    Friend WithEvents opt7 As System.Windows.Forms.TextBox
    Friend WithEvents opt8 As System.Windows.Forms.TextBox
    Friend WithEvents opt9 As System.Windows.Forms.TextBox
    Friend WithEvents opt18 As System.Windows.Forms.TextBox
    Friend WithEvents opt17 As System.Windows.Forms.TextBox
    Friend WithEvents opt16 As System.Windows.Forms.TextBox
    Friend WithEvents opt15 As System.Windows.Forms.TextBox
    Friend WithEvents opt14 As System.Windows.Forms.TextBox
    Friend WithEvents opt13 As System.Windows.Forms.TextBox
    Friend WithEvents opt12 As System.Windows.Forms.TextBox
    Friend WithEvents opt11 As System.Windows.Forms.TextBox
    Friend WithEvents opt10 As System.Windows.Forms.TextBox
    Friend WithEvents opt27 As System.Windows.Forms.TextBox
    Friend WithEvents opt26 As System.Windows.Forms.TextBox
    Friend WithEvents opt25 As System.Windows.Forms.TextBox
    Friend WithEvents opt24 As System.Windows.Forms.TextBox
    Friend WithEvents opt23 As System.Windows.Forms.TextBox
    Friend WithEvents opt22 As System.Windows.Forms.TextBox
    Friend WithEvents opt21 As System.Windows.Forms.TextBox
    Friend WithEvents opt20 As System.Windows.Forms.TextBox
    Friend WithEvents opt19 As System.Windows.Forms.TextBox
    Friend WithEvents opt36 As System.Windows.Forms.TextBox
    Friend WithEvents opt35 As System.Windows.Forms.TextBox
    Friend WithEvents opt34 As System.Windows.Forms.TextBox
    Friend WithEvents opt33 As System.Windows.Forms.TextBox
    Friend WithEvents opt32 As System.Windows.Forms.TextBox
    Friend WithEvents opt31 As System.Windows.Forms.TextBox
    Friend WithEvents opt30 As System.Windows.Forms.TextBox
    Friend WithEvents opt29 As System.Windows.Forms.TextBox
    Friend WithEvents opt28 As System.Windows.Forms.TextBox
    Friend WithEvents opt45 As System.Windows.Forms.TextBox
    Friend WithEvents opt44 As System.Windows.Forms.TextBox
    Friend WithEvents opt43 As System.Windows.Forms.TextBox
    Friend WithEvents opt42 As System.Windows.Forms.TextBox
    Friend WithEvents opt41 As System.Windows.Forms.TextBox
    Friend WithEvents opt40 As System.Windows.Forms.TextBox
    Friend WithEvents opt39 As System.Windows.Forms.TextBox
    Friend WithEvents opt38 As System.Windows.Forms.TextBox
    Friend WithEvents opt37 As System.Windows.Forms.TextBox
    Friend WithEvents opt54 As System.Windows.Forms.TextBox
    Friend WithEvents opt53 As System.Windows.Forms.TextBox
    Friend WithEvents opt52 As System.Windows.Forms.TextBox
    Friend WithEvents opt51 As System.Windows.Forms.TextBox
    Friend WithEvents opt50 As System.Windows.Forms.TextBox
    Friend WithEvents opt49 As System.Windows.Forms.TextBox
    Friend WithEvents opt48 As System.Windows.Forms.TextBox
    Friend WithEvents opt47 As System.Windows.Forms.TextBox
    Friend WithEvents opt46 As System.Windows.Forms.TextBox
    Friend WithEvents opt63 As System.Windows.Forms.TextBox
    Friend WithEvents opt62 As System.Windows.Forms.TextBox
    Friend WithEvents opt61 As System.Windows.Forms.TextBox
    Friend WithEvents opt60 As System.Windows.Forms.TextBox
    Friend WithEvents opt59 As System.Windows.Forms.TextBox
    Friend WithEvents opt58 As System.Windows.Forms.TextBox
    Friend WithEvents opt57 As System.Windows.Forms.TextBox
    Friend WithEvents opt56 As System.Windows.Forms.TextBox
    Friend WithEvents opt55 As System.Windows.Forms.TextBox
    Friend WithEvents opt72 As System.Windows.Forms.TextBox
    Friend WithEvents opt71 As System.Windows.Forms.TextBox
    Friend WithEvents opt70 As System.Windows.Forms.TextBox
    Friend WithEvents opt69 As System.Windows.Forms.TextBox
    Friend WithEvents opt68 As System.Windows.Forms.TextBox
    Friend WithEvents opt67 As System.Windows.Forms.TextBox
    Friend WithEvents opt66 As System.Windows.Forms.TextBox
    Friend WithEvents opt65 As System.Windows.Forms.TextBox
    Friend WithEvents opt64 As System.Windows.Forms.TextBox
    Friend WithEvents opt81 As System.Windows.Forms.TextBox
    Friend WithEvents opt80 As System.Windows.Forms.TextBox
    Friend WithEvents opt79 As System.Windows.Forms.TextBox
    Friend WithEvents opt78 As System.Windows.Forms.TextBox
    Friend WithEvents opt77 As System.Windows.Forms.TextBox
    Friend WithEvents opt76 As System.Windows.Forms.TextBox
    Friend WithEvents opt75 As System.Windows.Forms.TextBox
    Friend WithEvents opt74 As System.Windows.Forms.TextBox
    Friend WithEvents opt73 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuCheckSolutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MnuLevel1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLevel2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLevel01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLevel02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSaveGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuOpenGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuLevel3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLevel03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuGetBonusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button

End Class
