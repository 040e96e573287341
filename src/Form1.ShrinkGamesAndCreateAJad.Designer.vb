Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Japanese.Location = New System.Drawing.Point(82, 153)
        Me.Japanese.Name = "Japanese"
        Me.Japanese.Size = New System.Drawing.Size(72, 17)
        Me.Japanese.TabIndex = 8
        Me.Japanese.Text = "Japanese"
        Me.Japanese.UseVisualStyleBackColor = True
        '
        'Italian
        '
        Me.Italian.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Italian.AutoSize = True
        Me.Italian.Checked = My.MySettings.Default.Italian
        Me.Italian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Italian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Italian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Italian.Location = New System.Drawing.Point(82, 136)
        Me.Italian.Name = "Italian"
        Me.Italian.Size = New System.Drawing.Size(54, 17)
        Me.Italian.TabIndex = 7
        Me.Italian.Text = "Italian"
        Me.Italian.UseVisualStyleBackColor = True
        '
        'UKEnglish
        '
        Me.UKEnglish.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.UKEnglish.AutoSize = True
        Me.UKEnglish.Checked = My.MySettings.Default.UKEnglish
        Me.UKEnglish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UKEnglish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UKEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UKEnglish.Location = New System.Drawing.Point(160, 153)
        Me.UKEnglish.Name = "UKEnglish"
        Me.UKEnglish.Size = New System.Drawing.Size(78, 17)
        Me.UKEnglish.TabIndex = 1
        Me.UKEnglish.Text = "UK English"
        Me.UKEnglish.UseVisualStyleBackColor = True
        '
        'French
        '
        Me.French.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.French.AutoSize = True
        Me.French.Checked = My.MySettings.Default.French
        Me.French.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "French", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.French.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.French.Location = New System.Drawing.Point(6, 187)
        Me.French.Name = "French"
        Me.French.Size = New System.Drawing.Size(59, 17)
        Me.French.TabIndex = 2
        Me.French.Text = "French"
        Me.French.UseVisualStyleBackColor = True
        '
        'Spanish
        '
        Me.Spanish.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Spanish.AutoSize = True
        Me.Spanish.Checked = My.MySettings.Default.Spanish
        Me.Spanish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Spanish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Spanish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spanish.Location = New System.Drawing.Point(160, 85)
        Me.Spanish.Name = "Spanish"
        Me.Spanish.Size = New System.Drawing.Size(64, 17)
        Me.Spanish.TabIndex = 3
        Me.Spanish.Text = "Spanish"
        Me.Spanish.UseVisualStyleBackColor = True
        '
        'Portuguese
        '
        Me.Portuguese.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Portuguese.AutoSize = True
        Me.Portuguese.Checked = My.MySettings.Default.Portuguese
        Me.Portuguese.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Portuguese", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Portuguese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Portuguese.Location = New System.Drawing.Point(160, 34)
        Me.Portuguese.Name = "Portuguese"
        Me.Portuguese.Size = New System.Drawing.Size(80, 17)
        Me.Portuguese.TabIndex = 4
        Me.Portuguese.Text = "Portuguese"
        Me.Portuguese.UseVisualStyleBackColor = True
        '
        'Dutch
        '
        Me.Dutch.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Dutch.AutoSize = True
        Me.Dutch.Checked = My.MySettings.Default.Dutch
        Me.Dutch.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Dutch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dutch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dutch.Location = New System.Drawing.Point(6, 170)
        Me.Dutch.Name = "Dutch"
        Me.Dutch.Size = New System.Drawing.Size(55, 17)
        Me.Dutch.TabIndex = 5
        Me.Dutch.Text = "Dutch"
        Me.Dutch.UseVisualStyleBackColor = True
        '
        'RemoveLangs
        '
        Me.RemoveLangs.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveLangs.AutoSize = True
        Me.RemoveLangs.Checked = My.MySettings.Default.RemoveLangs
        Me.RemoveLangs.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveLangs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveLangs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveLangs.Location = New System.Drawing.Point(6, 17)
        Me.RemoveLangs.Name = "RemoveLangs"
        Me.RemoveLangs.Size = New System.Drawing.Size(79, 17)
        Me.RemoveLangs.TabIndex = 0
        Me.RemoveLangs.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveLangs, "Shrink all languages")
        Me.RemoveLangs.UseVisualStyleBackColor = True
        '
        'GamesGroupBox
        '
        Me.GamesGroupBox.Controls.Add(Me.TheSims)
        Me.GamesGroupBox.Controls.Add(Me.Tetris)
        Me.GamesGroupBox.Controls.Add(Me.Peggle)
        Me.GamesGroupBox.Controls.Add(Me.Monoply)
        Me.GamesGroupBox.Controls.Add(Me.Bejeweled)
        Me.GamesGroupBox.Controls.Add(Me.BlockBreaker)
        Me.GamesGroupBox.Controls.Add(Me.RemoveGames)
        Me.GamesGroupBox.Controls.Add(Me.WordMole)
        Me.GamesGroupBox.Controls.Add(Me.Brickbreaker)
        Me.GamesGroupBox.Controls.Add(Me.Sudoku)
        Me.GamesGroupBox.Controls.Add(Me.Texas)
        Me.GamesGroupBox.Controls.Add(Me.Klondike)
        Me.GamesGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.GamesGroupBox.Location = New System.Drawing.Point(315, 125)
        Me.GamesGroupBox.Name = "GamesGroupBox"
        Me.GamesGroupBox.Size = New System.Drawing.Size(248, 121)
        Me.GamesGroupBox.TabIndex = 198
        Me.GamesGroupBox.TabStop = False
        Me.GamesGroupBox.Text = "Games:"
        '
        'TheSims
        '
        Me.TheSims.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.TheSims.AutoSize = True
        Me.TheSims.Checked = My.MySettings.Default.Sims
        Me.TheSims.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sims", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TheSims.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TheSims.Location = New System.Drawing.Point(108, 85)
        Me.TheSims.Name = "TheSims"
        Me.TheSims.Size = New System.Drawing.Size(79, 17)
        Me.TheSims.TabIndex = 72
        Me.TheSims.Text = "The Sims 3"
        Me.ToolTip1.SetToolTip(Me.TheSims, "The Sims 3 Demo")
        Me.TheSims.UseVisualStyleBackColor = True
        '
        'Tetris
        '
        Me.Tetris.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Tetris.AutoSize = True
        Me.Tetris.Checked = My.MySettings.Default.Tetris
        Me.Tetris.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tetris", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tetris.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tetris.Location = New System.Drawing.Point(108, 51)
        Me.Tetris.Name = "Tetris"
        Me.Tetris.Size = New System.Drawing.Size(52, 17)
        Me.Tetris.TabIndex = 71
        Me.Tetris.Text = "Tetris"
        Me.ToolTip1.SetToolTip(Me.Tetris, "Tetris - A game by Electronic Arts, Inc.")
        Me.Tetris.UseVisualStyleBackColor = True
        '
        'Peggle
        '
        Me.Peggle.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Peggle.AutoSize = True
        Me.Peggle.Checked = My.MySettings.Default.Peggle
        Me.Peggle.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Peggle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Peggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Peggle.Location = New System.Drawing.Point(108, 17)
        Me.Peggle.Name = "Peggle"
        Me.Peggle.Size = New System.Drawing.Size(59, 17)
        Me.Peggle.TabIndex = 70
        Me.Peggle.Text = "Peggle"
        Me.ToolTip1.SetToolTip(Me.Peggle, "Peggle Demo")
        Me.Peggle.UseVisualStyleBackColor = True
        '
        'Monoply
        '
        Me.Monoply.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Monoply.AutoSize = True
        Me.Monoply.Checked = My.MySettings.Default.Monopoly
        Me.Monoply.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Monopoly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Monoply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monoply.Location = New System.Drawing.Point(6, 102)
        Me.Monoply.Name = "Monoply"
        Me.Monoply.Size = New System.Drawing.Size(72, 17)
        Me.Monoply.TabIndex = 69
        Me.Monoply.Text = "Monopoly"
        Me.ToolTip1.SetToolTip(Me.Monoply, "Monopoly World Demo")
        Me.Monoply.UseVisualStyleBackColor = True
        '
        'Bejeweled
        '
        Me.Bejeweled.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Bejeweled.AutoSize = True
        Me.Bejeweled.Checked = My.MySettings.Default.Bejeweled
        Me.Bejeweled.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Bejeweled", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Bejeweled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bejeweled.Location = New System.Drawing.Point(6, 51)
        Me.Bejeweled.Name = "Bejeweled"
        Me.Bejeweled.Size = New System.Drawing.Size(103, 17)
        Me.Bejeweled.TabIndex = 68
        Me.Bejeweled.Text = "Bejeweled Twist"
        Me.ToolTip1.SetToolTip(Me.Bejeweled, "Bejeweled Twist Demo")
        Me.Bejeweled.UseVisualStyleBackColor = True
        '
        'BlockBreaker
        '
        Me.BlockBreaker.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BlockBreaker.AutoSize = True
        Me.BlockBreaker.Checked = My.MySettings.Default.BlockBreaker
        Me.BlockBreaker.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BlockBreaker", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BlockBreaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockBreaker.Location = New System.Drawing.Point(6, 34)
        Me.BlockBreaker.Name = "BlockBreaker"
        Me.BlockBreaker.Size = New System.Drawing.Size(102, 17)
        Me.BlockBreaker.TabIndex = 67
        Me.BlockBreaker.Text = "Block Breaker 2"
        Me.ToolTip1.SetToolTip(Me.BlockBreaker, "Block Breaker Deluxe 2")
        Me.BlockBreaker.UseVisualStyleBackColor = True
        '
        'RemoveGames
        '
        Me.RemoveGames.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveGames.AutoSize = True
        Me.RemoveGames.Checked = My.MySettings.Default.RemoveGames
        Me.RemoveGames.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveGames", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveGames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveGames.Location = New System.Drawing.Point(6, 17)
        Me.RemoveGames.Name = "RemoveGames"
        Me.RemoveGames.Size = New System.Drawing.Size(80, 17)
        Me.RemoveGames.TabIndex = 17
        Me.RemoveGames.Text = "Shrink All"
        Me.ToolTip1.SetToolTip(Me.RemoveGames, "Shrink all games")
        Me.RemoveGames.UseVisualStyleBackColor = True
        '
        'WordMole
        '
        Me.WordMole.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.WordMole.AutoSize = True
        Me.WordMole.Checked = My.MySettings.Default.WordMole
        Me.WordMole.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WordMole", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WordMole.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordMole.Location = New System.Drawing.Point(108, 102)
        Me.WordMole.Name = "WordMole"
        Me.WordMole.Size = New System.Drawing.Size(78, 17)
        Me.WordMole.TabIndex = 19
        Me.WordMole.Text = "Word Mole"
        Me.ToolTip1.SetToolTip(Me.WordMole, "Word Mole Word Game")
        Me.WordMole.UseVisualStyleBackColor = True
        '
        'Brickbreaker
        '
        Me.Brickbreaker.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Brickbreaker.AutoSize = True
        Me.Brickbreaker.Checked = My.MySettings.Default.BrickBreaker
        Me.Brickbreaker.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BrickBreaker", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Brickbreaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brickbreaker.Location = New System.Drawing.Point(6, 68)
        Me.Brickbreaker.Name = "Brickbreaker"
        Me.Brickbreaker.Size = New System.Drawing.Size(87, 17)
        Me.Brickbreaker.TabIndex = 18
        Me.Brickbreaker.Text = "BrickBreaker"
        Me.ToolTip1.SetToolTip(Me.Brickbreaker, "BrickBreaker - A brick breaking game")
        Me.Brickbreaker.UseVisualStyleBackColor = True
        '
        'Sudoku
        '
        Me.Sudoku.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Sudoku.AutoSize = True
        Me.Sudoku.Checked = My.MySettings.Default.Sudoku
        Me.Sudoku.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sudoku", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Sudoku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sudoku.Location = New System.Drawing.Point(108, 34)
        Me.Sudoku.Name = "Sudoku"
        Me.Sudoku.Size = New System.Drawing.Size(63, 17)
        Me.Sudoku.TabIndex = 65
        Me.Sudoku.Text = "Sudoku"
        Me.ToolTip1.SetToolTip(Me.Sudoku, "Sudoku")
        Me.Sudoku.UseVisualStyleBackColor = True
        '
        'Texas
        '
        Me.Texas.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Texas.AutoSize = True
        Me.Texas.Checked = My.MySettings.Default.Texas
        Me.Texas.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Texas", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Texas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texas.Location = New System.Drawing.Point(108, 68)
        Me.Texas.Name = "Texas"
        Me.Texas.Size = New System.Drawing.Size(100, 17)
        Me.Texas.TabIndex = 64
        Me.Texas.Text = "Texas Hold 'Em"
        Me.ToolTip1.SetToolTip(Me.Texas, "Texas Hold'Em Poker - ""Learning to play poker is now within your reach.""")
        Me.Texas.UseVisualStyleBackColor = True
        '
        'Klondike
        '
        Me.Klondike.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Klondike.AutoSize = True
        Me.Klondike.Checked = My.MySettings.Default.Klondike
        Me.Klondike.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Klondike", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Klondike.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klondike.Location = New System.Drawing.Point(6, 85)
        Me.Klondike.Name = "Klondike"
        Me.Klondike.Size = New System.Drawing.Size(67, 17)
        Me.Klondike.TabIndex = 66
        Me.Klondike.Text = "Klondike"
        Me.Klondike.UseVisualStyleBackColor = True
        '
        'Putitback
        '
        Me.Putitback.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Putitback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Putitback.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Putitback.Location = New System.Drawing.Point(540, 444)
        Me.Putitback.Name = "Putitback"
        Me.Putitback.Size = New System.Drawing.Size(151, 34)
        Me.Putitback.TabIndex = 201
        Me.Putitback.Text = "Put It Back!"
        Me.ToolTip1.SetToolTip(Me.Putitback, "Put It Back!")
        Me.Putitback.UseVisualStyleBackColor = True
        '
        'ShrinkInfoBox
        '
        Me.ShrinkInfoBox.Controls.Add(Me.Label5)
        Me.ShrinkInfoBox.Controls.Add(Me.BeforeFiles)
        Me.ShrinkInfoBox.Controls.Add(Me.AfterFiles)
        Me.ShrinkInfoBox.Controls.Add(Me.Label6)
        Me.ShrinkInfoBox.Controls.Add(Me.ShrinkTotal)
        Me.ShrinkInfoBox.Controls.Add(Me.Label1)
        Me.ShrinkInfoBox.Controls.Add(Me.Before)
        Me.ShrinkInfoBox.Controls.Add(Me.JavaSize)
        Me.ShrinkInfoBox.Controls.Add(Me.JavaSizeShrunk)
        Me.ShrinkInfoBox.Controls.Add(Me.After)
        Me.ShrinkInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ShrinkInfoBox.Location = New System.Drawing.Point(694, 422)
        Me.ShrinkInfoBox.Name = "ShrinkInfoBox"
        Me.ShrinkInfoBox.Size = New System.Drawing.Size(134, 94)
        Me.ShrinkInfoBox.TabIndex = 204
        Me.ShrinkInfoBox.TabStop = False
        Me.ShrinkInfoBox.Text = "Shrink Info:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 190
        Me.Label5.Text = "Files:"
        '
        'BeforeFiles
        '
        Me.BeforeFiles.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BeforeFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BeforeFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeforeFiles.Location = New System.Drawing.Point(62, 33)
        Me.BeforeFiles.Name = "BeforeFiles"
        Me.BeforeFiles.Size = New System.Drawing.Size(63, 13)
        Me.BeforeFiles.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.BeforeFiles, "Total Java size before shrinking")
        '
        'AfterFiles
        '
        Me.AfterFiles.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AfterFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AfterFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AfterFiles.Location = New System.Drawing.Point(62, 63)
        Me.AfterFiles.Name = "AfterFiles"
        Me.AfterFiles.Size = New System.Drawing.Size(63, 13)
        Me.AfterFiles.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.AfterFiles, "Total Java size after shrinking")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 191
        Me.Label6.Text = "Files:"
        '
        'ShrinkTotal
        '
        Me.ShrinkTotal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ShrinkTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShrinkTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrinkTotal.Location = New System.Drawing.Point(59, 77)
        Me.ShrinkTotal.Name = "ShrinkTotal"
        Me.ShrinkTotal.Size = New System.Drawing.Size(73, 13)
        Me.ShrinkTotal.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.ShrinkTotal, "Total Java size change")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Total:"
        '
        'Before
        '
        Me.Before.AutoSize = True
        Me.Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Before.Location = New System.Drawing.Point(6, 18)
        Me.Before.Name = "Before"
        Me.Before.Size = New System.Drawing.Size(48, 13)
        Me.Before.TabIndex = 184
        Me.Before.Text = "Before:"
        '
        'JavaSize
        '
        Me.JavaSize.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.JavaSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JavaSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JavaSize.Location = New System.Drawing.Point(59, 19)
        Me.JavaSize.Name = "JavaSize"
        Me.JavaSize.Size = New System.Drawing.Size(63, 13)
        Me.JavaSize.TabIndex = 178
        Me.ToolTip1.SetToolTip(Me.JavaSize, "Total Java size before shrinking")
        '
        'JavaSizeShrunk
        '
        Me.JavaSizeShrunk.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.JavaSizeShrunk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JavaSizeShrunk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JavaSizeShrunk.Location = New System.Drawing.Point(62, 48)
        Me.JavaSizeShrunk.Name = "JavaSizeShrunk"
        Me.JavaSizeShrunk.Size = New System.Drawing.Size(63, 13)
        Me.JavaSizeShrunk.TabIndex = 180
        Me.ToolTip1.SetToolTip(Me.JavaSizeShrunk, "Total Java size after shrinking")
        '
        'After
        '
        Me.After.AutoSize = True
        Me.After.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.After.Location = New System.Drawing.Point(9, 48)
        Me.After.Name = "After"
        Me.After.Size = New System.Drawing.Size(38, 13)
        Me.After.TabIndex = 185
        Me.After.Text = "After:"
        '
        'ShrinkProgressBar
        '
        Me.ShrinkProgressBar.Location = New System.Drawing.Point(136, 482)
        Me.ShrinkProgressBar.MarqueeAnimationSpeed = 0
        Me.ShrinkProgressBar.Name = "ShrinkProgressBar"
        Me.ShrinkProgressBar.Size = New System.Drawing.Size(555, 18)
        Me.ShrinkProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ShrinkProgressBar.TabIndex = 200
        '
        'Shrink
        '
        Me.Shrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Shrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Shrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shrink.Location = New System.Drawing.Point(336, 444)
        Me.Shrink.Name = "Shrink"
        Me.Shrink.Size = New System.Drawing.Size(202, 34)
        Me.Shrink.TabIndex = 192
        Me.Shrink.Text = "Shrink My OS!"
        Me.ToolTip1.SetToolTip(Me.Shrink, "Shrink your OS!")
        Me.Shrink.UseVisualStyleBackColor = True
        '
        'CaJTab
        '
        Me.CaJTab.BackColor = System.Drawing.SystemColors.Control
        Me.CaJTab.Controls.Add(Me.CODFilesGBox)
        Me.CaJTab.Controls.Add(Me.CreateSuccessful)
        Me.CaJTab.Controls.Add(Me.CAJHelp)
        Me.CaJTab.Controls.Add(Me.ClearGroupBox)
        Me.CaJTab.Controls.Add(Me.OptionsGroupBox)
        Me.CaJTab.Controls.Add(Me.AfterCAJGroupBox)
        Me.CaJTab.Controls.Add(Me.Browse1)
        Me.CaJTab.Controls.Add(Me.SaveTo)
        Me.CaJTab.Controls.Add(Me.CaJSaveTo)
        Me.CaJTab.Controls.Add(Me.FileType)
        Me.CaJTab.Controls.Add(Me.FileText)
        Me.CaJTab.Controls.Add(Me.FileName)
        Me.CaJTab.Controls.Add(Me.Create)
        Me.CaJTab.Controls.Add(Me.FileCount)
        Me.CaJTab.Controls.Add(Me.Description)
        Me.CaJTab.Controls.Add(Me.DescText)
        Me.CaJTab.Controls.Add(Me.VendorText)
        Me.CaJTab.Controls.Add(Me.VersionText)
        Me.CaJTab.Controls.Add(Me.AppText)
        Me.CaJTab.Controls.Add(Me.Vendor)
        Me.CaJTab.Controls.Add(Me.CaJVersion)
        Me.CaJTab.Controls.Add(Me.AppName)
        Me.CaJTab.Location = New System.Drawing.Point(4, 22)
        Me.CaJTab.Name = "CaJTab"
        Me.CaJTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CaJTab.Size = New System.Drawing.Size(838, 534)
        Me.CaJTab.TabIndex = 1
        Me.CaJTab.Text = "Create-A-JAD"
        Me.ToolTip1.SetToolTip(Me.CaJTab, "For all your OS install creating needs!")
        '
        'CODFilesGBox
        '
        Me.CODFilesGBox.Controls.Add(Me.DragCOD)
        Me.CODFilesGBox.Controls.Add(Me.FileBox)
        Me.CODFilesGBox.Controls.Add(Me.Alx2Jadbox)
        Me.CODFilesGBox.Controls.Add(Me.AddCODsToList)
        Me.CODFilesGBox.Controls.Add(Me.SizeBox)
        Me.CODFilesGBox.Controls.Add(Me.FilePathBox)
        Me.CODFilesGBox.Controls.Add(Me.CaJBrowse)
        Me.CODFilesGBox.Location = New System.Drawing.Point(422, 25)
        Me.CODFilesGBox.Name = "CODFilesGBox"
        Me.CODFilesGBox.Size = New System.Drawing.Size(356, 320)
        Me.CODFilesGBox.TabIndex = 234
        Me.CODFilesGBox.TabStop = False
        Me.CODFilesGBox.Text = ".COD Files: (You must drag all files required at once)"
        '
        'DragCOD
        '
        Me.DragCOD.AllowDrop = True
        Me.DragCOD.AutoSize = True
        Me.DragCOD.BackColor = System.Drawing.Color.White
        Me.DragCOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Bold)
        Me.DragCOD.Location = New System.Drawing.Point(26, 124)
        Me.DragCOD.Name = "DragCOD"
        Me.DragCOD.Size = New System.Drawing.Size(298, 17)
        Me.DragCOD.TabIndex = 105
        Me.DragCOD.Text = "Drag & Drop .COD/.ALX/.JAD Files Here"
        Me.DragCOD.UseMnemonic = False
        '
        'FileBox
        '
        Me.FileBox.AllowDrop = True
        Me.FileBox.FormattingEnabled = True
        Me.FileBox.Location = New System.Drawing.Point(6, 19)
        Me.FileBox.Name = "FileBox"
        Me.FileBox.Size = New System.Drawing.Size(341, 238)
        Me.FileBox.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.FileBox, "Drag your .COD, .JAD, or .ALX here")
        '
        'Alx2Jadbox
        '
        Me.Alx2Jadbox.AllowDrop = True
        Me.Alx2Jadbox.FormattingEnabled = True
        Me.Alx2Jadbox.Location = New System.Drawing.Point(64, 44)
        Me.Alx2Jadbox.Name = "Alx2Jadbox"
        Me.Alx2Jadbox.Size = New System.Drawing.Size(31, 4)
        Me.Alx2Jadbox.TabIndex = 106
        Me.Alx2Jadbox.Visible = False
        '
        'AddCODsToList
        '
        Me.AddCODsToList.AutoSize = True
        Me.AddCODsToList.Checked = My.MySettings.Default.AddCODFileToList
        Me.AddCODsToList.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddCODFileToList", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddCODsToList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCODsToList.Location = New System.Drawing.Point(6, 296)
        Me.AddCODsToList.Name = "AddCODsToList"
        Me.AddCODsToList.Size = New System.Drawing.Size(277, 17)
        Me.AddCODsToList.TabIndex = 233
        Me.AddCODsToList.Text = "Add .cod files to list when dragging .alx/.jad"
        Me.ToolTip1.SetToolTip(Me.AddCODsToList, "Add .cod files to list when drag & dropping an .alx/.jad")
        Me.AddCODsToList.UseVisualStyleBackColor = True
        '
        'SizeBox
        '
        Me.SizeBox.AllowDrop = True
        Me.SizeBox.FormattingEnabled = True
        Me.SizeBox.Location = New System.Drawing.Point(241, 65)
        Me.SizeBox.Name = "SizeBox"
        Me.SizeBox.Size = New System.Drawing.Size(77, 30)
        Me.SizeBox.TabIndex = 102
        Me.SizeBox.Visible = False
        '
        'FilePathBox
        '
        Me.FilePathBox.AllowDrop = True
        Me.FilePathBox.FormattingEnabled = True
        Me.FilePathBox.Location = New System.Drawing.Point(241, 50)
        Me.FilePathBox.Name = "FilePathBox"
        Me.FilePathBox.Size = New System.Drawing.Size(77, 30)
        Me.FilePathBox.TabIndex = 107
        Me.FilePathBox.Visible = False
        '
        'CaJBrowse
        '
        Me.CaJBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaJBrowse.Location = New System.Drawing.Point(223, 263)
        Me.CaJBrowse.Name = "CaJBrowse"
        Me.CaJBrowse.Size = New System.Drawing.Size(124, 27)
        Me.CaJBrowse.TabIndex = 211
        Me.CaJBrowse.Text = "Add .COD Files"
        Me.ToolTip1.SetToolTip(Me.CaJBrowse, "Add .COD files to the install")
        Me.CaJBrowse.UseVisualStyleBackColor = True
        '
        'CreateSuccessful
        '
        Me.CreateSuccessful.AutoSize = True
        Me.CreateSuccessful.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CreateSuccessful.Location = New System.Drawing.Point(10, 515)
        Me.CreateSuccessful.Name = "CreateSuccessful"
        Me.CreateSuccessful.Size = New System.Drawing.Size(125, 17)
        Me.CreateSuccessful.TabIndex = 232
        Me.CreateSuccessful.Text = "CreateSuccessful"
        Me.CreateSuccessful.UseVisualStyleBackColor = True
        Me.CreateSuccessful.Visible = False
        '
        'CAJHelp
        '
        Me.CAJHelp.AutoSize = True
        Me.CAJHelp.Location = New System.Drawing.Point(797, 519)
        Me.CAJHelp.Name = "CAJHelp"
        Me.CAJHelp.Size = New System.Drawing.Size(33, 13)
        Me.CAJHelp.TabIndex = 217
        Me.CAJHelp.TabStop = True
        Me.CAJHelp.Text = "Help"
        '
        'ClearGroupBox
        '
        Me.ClearGroupBox.Controls.Add(Me.NameBox)
        Me.ClearGroupBox.Controls.Add(Me.VersionBox)
        Me.ClearGroupBox.Controls.Add(Me.DescBox)
        Me.ClearGroupBox.Controls.Add(Me.VendorBox)
        Me.ClearGroupBox.Controls.Add(Me.FilesBox)
        Me.ClearGroupBox.Controls.Add(Me.FileNameClear)
        Me.ClearGroupBox.Controls.Add(Me.Clear)
        Me.ClearGroupBox.Controls.Add(Me.ClearAll)
        Me.ClearGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.ClearGroupBox.Location = New System.Drawing.Point(466, 354)
        Me.ClearGroupBox.Name = "ClearGroupBox"
        Me.ClearGroupBox.Size = New System.Drawing.Size(312, 99)
        Me.ClearGroupBox.TabIndex = 200
        Me.ClearGroupBox.TabStop = False
        Me.ClearGroupBox.Text = "Clear:"
        '
        'NameBox
        '
        Me.NameBox.AutoSize = True
        Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NameBox.Location = New System.Drawing.Point(6, 21)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(125, 17)
        Me.NameBox.TabIndex = 113
        Me.NameBox.Text = "Application Name"
        Me.NameBox.UseVisualStyleBackColor = True
        '
        'VersionBox
        '
        Me.VersionBox.AutoSize = True
        Me.VersionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VersionBox.Location = New System.Drawing.Point(134, 21)
        Me.VersionBox.Name = "VersionBox"
        Me.VersionBox.Size = New System.Drawing.Size(68, 17)
        Me.VersionBox.TabIndex = 114
        Me.VersionBox.Text = "Version"
        Me.VersionBox.UseVisualStyleBackColor = True
        '
        'DescBox
        '
        Me.DescBox.AutoSize = True
        Me.DescBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DescBox.Location = New System.Drawing.Point(6, 44)
        Me.DescBox.Name = "DescBox"
        Me.DescBox.Size = New System.Drawing.Size(90, 17)
        Me.DescBox.TabIndex = 115
        Me.DescBox.Text = "Description"
        Me.DescBox.UseVisualStyleBackColor = True
        '
        'VendorBox
        '
        Me.VendorBox.AutoSize = True
        Me.VendorBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VendorBox.Location = New System.Drawing.Point(134, 44)
        Me.VendorBox.Name = "VendorBox"
        Me.VendorBox.Size = New System.Drawing.Size(66, 17)
        Me.VendorBox.TabIndex = 116
        Me.VendorBox.Text = "Vendor"
        Me.VendorBox.UseVisualStyleBackColor = True
        '
        'FilesBox
        '
        Me.FilesBox.AutoSize = True
        Me.FilesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FilesBox.Location = New System.Drawing.Point(214, 21)
        Me.FilesBox.Name = "FilesBox"
        Me.FilesBox.Size = New System.Drawing.Size(52, 17)
        Me.FilesBox.TabIndex = 117
        Me.FilesBox.Text = "Files"
        Me.FilesBox.UseVisualStyleBackColor = True
        '
        'FileNameClear
        '
        Me.FileNameClear.AutoSize = True
        Me.FileNameClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FileNameClear.Location = New System.Drawing.Point(214, 44)
        Me.FileNameClear.Name = "FileNameClear"
        Me.FileNameClear.Size = New System.Drawing.Size(82, 17)
        Me.FileNameClear.TabIndex = 118
        Me.FileNameClear.Text = "File Name"
        Me.FileNameClear.UseVisualStyleBackColor = True
        '
        'Clear
        '
        Me.Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear.Location = New System.Drawing.Point(59, 67)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(90, 27)
        Me.Clear.TabIndex = 112
        Me.Clear.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.Clear, "Clear selected app information")
        Me.Clear.UseVisualStyleBackColor = True
        '
        'ClearAll
        '
        Me.ClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAll.Location = New System.Drawing.Point(155, 67)
        Me.ClearAll.Name = "ClearAll"
        Me.ClearAll.Size = New System.Drawing.Size(90, 27)
        Me.ClearAll.TabIndex = 111
        Me.ClearAll.Text = "Clear All"
        Me.ToolTip1.SetToolTip(Me.ClearAll, "Clear all app information")
        Me.ClearAll.UseVisualStyleBackColor = True
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.Controls.Add(Me.Save2Shrink)
        Me.OptionsGroupBox.Controls.Add(Me.MoveToDir)
        Me.OptionsGroupBox.Controls.Add(Me.JavaBox)
        Me.OptionsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.OptionsGroupBox.Location = New System.Drawing.Point(76, 310)
        Me.OptionsGroupBox.Name = "OptionsGroupBox"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(228, 86)
        Me.OptionsGroupBox.TabIndex = 200
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "Options:"
        '
        'Save2Shrink
        '
        Me.Save2Shrink.AutoSize = True
        Me.Save2Shrink.Checked = My.MySettings.Default.SaveToShrink
        Me.Save2Shrink.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SaveToShrink", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Save2Shrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save2Shrink.Location = New System.Drawing.Point(6, 21)
        Me.Save2Shrink.Name = "Save2Shrink"
        Me.Save2Shrink.Size = New System.Drawing.Size(185, 17)
        Me.Save2Shrink.TabIndex = 131
        Me.Save2Shrink.Text = "Use OS Install Folder above"
        Me.Save2Shrink.UseVisualStyleBackColor = True
        '
        'MoveToDir
        '
        Me.MoveToDir.AutoSize = True
        Me.MoveToDir.Checked = My.MySettings.Default.MoveToDir
        Me.MoveToDir.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MoveToDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MoveToDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveToDir.Location = New System.Drawing.Point(6, 44)
        Me.MoveToDir.Name = "MoveToDir"
        Me.MoveToDir.Size = New System.Drawing.Size(220, 17)
        Me.MoveToDir.TabIndex = 130
        Me.MoveToDir.Text = "Move COD Files to Save To folder"
        Me.MoveToDir.UseVisualStyleBackColor = True
        '
        'JavaBox
        '
        Me.JavaBox.AutoSize = True
        Me.JavaBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JavaBox.Location = New System.Drawing.Point(6, 66)
        Me.JavaBox.Name = "JavaBox"
        Me.JavaBox.Size = New System.Drawing.Size(199, 17)
        Me.JavaBox.TabIndex = 121
        Me.JavaBox.Text = "COD Files will be in Java (.alx)"
        Me.JavaBox.UseVisualStyleBackColor = True
        Me.JavaBox.Visible = False
        '
        'AfterCAJGroupBox
        '
        Me.AfterCAJGroupBox.Controls.Add(Me.InstallIt)
        Me.AfterCAJGroupBox.Controls.Add(Me.TweetOTA)
        Me.AfterCAJGroupBox.Controls.Add(Me.ZipIt)
        Me.AfterCAJGroupBox.Controls.Add(Me.UploadIt)
        Me.AfterCAJGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.AfterCAJGroupBox.Location = New System.Drawing.Point(76, 402)
        Me.AfterCAJGroupBox.Name = "AfterCAJGroupBox"
        Me.AfterCAJGroupBox.Size = New System.Drawing.Size(228, 102)
        Me.AfterCAJGroupBox.TabIndex = 199
        Me.AfterCAJGroupBox.TabStop = False
        Me.AfterCAJGroupBox.Text = "After Completion:"
        '
        'InstallIt
        '
        Me.InstallIt.AutoSize = True
        Me.InstallIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallIt.Location = New System.Drawing.Point(7, 21)
        Me.InstallIt.Name = "InstallIt"
        Me.InstallIt.Size = New System.Drawing.Size(181, 17)
        Me.InstallIt.TabIndex = 136
        Me.InstallIt.Text = "Install to connected device"
        Me.InstallIt.UseVisualStyleBackColor = True
        '
        'TweetOTA
        '
        Me.TweetOTA.AutoSize = True
        Me.TweetOTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TweetOTA.Location = New System.Drawing.Point(7, 61)
        Me.TweetOTA.Name = "TweetOTA"
        Me.TweetOTA.Size = New System.Drawing.Size(141, 17)
        Me.TweetOTA.TabIndex = 135
        Me.TweetOTA.Text = "Tweet uploaded link"
        Me.TweetOTA.UseVisualStyleBackColor = True
        '
        'ZipIt
        '
        Me.ZipIt.AutoSize = True
        Me.ZipIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipIt.Location = New System.Drawing.Point(6, 81)
        Me.ZipIt.Name = "ZipIt"
        Me.ZipIt.Size = New System.Drawing.Size(88, 17)
        Me.ZipIt.TabIndex = 134
        Me.ZipIt.Text = "Zip all files"
        Me.ZipIt.UseVisualStyleBackColor = True
        '
        'UploadIt
        '
        Me.UploadIt.AutoSize = True
        Me.UploadIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UploadIt.Location = New System.Drawing.Point(7, 41)
        Me.UploadIt.Name = "UploadIt"
        Me.UploadIt.Size = New System.Drawing.Size(184, 17)
        Me.UploadIt.TabIndex = 133
        Me.UploadIt.Text = "Upload to fileshare.example"
        Me.UploadIt.UseVisualStyleBackColor = True
        '
        'Browse1
        '
        Me.Browse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browse1.Location = New System.Drawing.Point(329, 303)
        Me.Browse1.Name = "Browse1"
        Me.Browse1.Size = New System.Drawing.Size(69, 27)
        Me.Browse1.TabIndex = 99
        Me.Browse1.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Browse1, "Browse for Save Folder")
        Me.Browse1.UseVisualStyleBackColor = True
        '
        'SaveTo
        '
        Me.SaveTo.Location = New System.Drawing.Point(76, 277)
        Me.SaveTo.Name = "SaveTo"
        Me.SaveTo.Size = New System.Drawing.Size(323, 20)
        Me.SaveTo.TabIndex = 125
        Me.SaveTo.Text = "Browse for Save To folder..."
        Me.ToolTip1.SetToolTip(Me.SaveTo, "Your save folder")
        '
        'CaJSaveTo
        '
        Me.CaJSaveTo.AutoSize = True
        Me.CaJSaveTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaJSaveTo.Location = New System.Drawing.Point(76, 261)
        Me.CaJSaveTo.Name = "CaJSaveTo"
        Me.CaJSaveTo.Size = New System.Drawing.Size(59, 13)
        Me.CaJSaveTo.TabIndex = 126
        Me.CaJSaveTo.Text = "Save To:"
        '
        'FileType
        '
        Me.FileType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FileType.FormattingEnabled = True
        Me.FileType.Items.AddRange(New Object() {"File Type", "OTA (.jad)", "Desktop (.alx)", "OTA & Desktop", "JavaLoader (.bat)", "All of the Above"})
        Me.FileType.Location = New System.Drawing.Point(273, 238)
        Me.FileType.Name = "FileType"
        Me.FileType.Size = New System.Drawing.Size(125, 21)
        Me.FileType.TabIndex = 120
        '
        'FileText
        '
        Me.FileText.Location = New System.Drawing.Point(76, 238)
        Me.FileText.Name = "FileText"
        Me.FileText.Size = New System.Drawing.Size(189, 20)
        Me.FileText.TabIndex = 98
        Me.FileText.Text = "File Name"
        Me.ToolTip1.SetToolTip(Me.FileText, "File Name")
        '
        'FileName
        '
        Me.FileName.AutoSize = True
        Me.FileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileName.Location = New System.Drawing.Point(76, 222)
        Me.FileName.Name = "FileName"
        Me.FileName.Size = New System.Drawing.Size(67, 13)
        Me.FileName.TabIndex = 110
        Me.FileName.Text = "File Name:"
        '
        'Create
        '
        Me.Create.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create.Location = New System.Drawing.Point(316, 470)
        Me.Create.Name = "Create"
        Me.Create.Size = New System.Drawing.Size(204, 44)
        Me.Create.TabIndex = 109
        Me.Create.Text = "Create It!"
        Me.ToolTip1.SetToolTip(Me.Create, "Create your install")
        Me.Create.UseVisualStyleBackColor = True
        '
        'FileCount
        '
        Me.FileCount.AutoSize = True
        Me.FileCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileCount.Location = New System.Drawing.Point(419, 278)
        Me.FileCount.Name = "FileCount"
        Me.FileCount.Size = New System.Drawing.Size(0, 13)
        Me.FileCount.TabIndex = 104
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(76, 80)
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(322, 61)
        Me.Description.TabIndex = 95
        Me.Description.Text = "Description"
        Me.ToolTip1.SetToolTip(Me.Description, "Description")
        '
        'DescText
        '
        Me.DescText.AutoSize = True
        Me.DescText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescText.Location = New System.Drawing.Point(76, 64)
        Me.DescText.Name = "DescText"
        Me.DescText.Size = New System.Drawing.Size(75, 13)
        Me.DescText.TabIndex = 101
        Me.DescText.Text = "Description:"
        '
        'VendorText
        '
        Me.VendorText.Location = New System.Drawing.Point(77, 199)
        Me.VendorText.Name = "VendorText"
        Me.VendorText.Size = New System.Drawing.Size(322, 20)
        Me.VendorText.TabIndex = 97
        Me.VendorText.Text = "Vendor"
        Me.ToolTip1.SetToolTip(Me.VendorText, "Vendor")
        '
        'VersionText
        '
        Me.VersionText.Location = New System.Drawing.Point(76, 160)
        Me.VersionText.Name = "VersionText"
        Me.VersionText.Size = New System.Drawing.Size(322, 20)
        Me.VersionText.TabIndex = 96
        Me.VersionText.Text = "Version"
        Me.ToolTip1.SetToolTip(Me.VersionText, "Version")
        '
        'AppText
        '
        Me.AppText.Location = New System.Drawing.Point(76, 41)
        Me.AppText.Name = "AppText"
        Me.AppText.Size = New System.Drawing.Size(322, 20)
        Me.AppText.TabIndex = 94
        Me.AppText.Text = "Application Name"
        Me.ToolTip1.SetToolTip(Me.AppText, "Application Name")
        '
        'Vendor
        '
        Me.Vendor.AutoSize = True
        Me.Vendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vendor.Location = New System.Drawing.Point(76, 183)
        Me.Vendor.Name = "Vendor"
    End Sub

End Class
