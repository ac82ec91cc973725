Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.XScore3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore3.Location = New System.Drawing.Point(26, 32)
        Me.XScore3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore3.Name = "XScore3"
        Me.XScore3.Size = New System.Drawing.Size(92, 20)
        Me.XScore3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore3, "Up = RIGHT, Down = LEFT")
        '
        'YScore3
        '
        Me.YScore3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore3.Location = New System.Drawing.Point(26, 65)
        Me.YScore3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore3.Name = "YScore3"
        Me.YScore3.Size = New System.Drawing.Size(92, 20)
        Me.YScore3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore3, "Up = DOWN, Down = UP")
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Controls.Add(Me.XMainScore)
        Me.GroupBox15.Controls.Add(Me.YMainScore)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "XY Main Score (Flags, Score, TV Logo)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 67)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 13)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "Y"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 34)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(14, 13)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "X"
        '
        'XMainScore
        '
        Me.XMainScore.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XMainScore.Location = New System.Drawing.Point(26, 32)
        Me.XMainScore.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XMainScore.Name = "XMainScore"
        Me.XMainScore.Size = New System.Drawing.Size(92, 20)
        Me.XMainScore.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XMainScore, "Up = RIGHT, Down = LEFT")
        '
        'YMainScore
        '
        Me.YMainScore.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YMainScore.Location = New System.Drawing.Point(26, 65)
        Me.YMainScore.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YMainScore.Name = "YMainScore"
        Me.YMainScore.Size = New System.Drawing.Size(92, 20)
        Me.YMainScore.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YMainScore, "Up = DOWN, Down = UP")
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.GroupBox46)
        Me.GroupBox19.Controls.Add(Me.Label60)
        Me.GroupBox19.Controls.Add(Me.Label63)
        Me.GroupBox19.Controls.Add(Me.Label64)
        Me.GroupBox19.Controls.Add(Me.XScore6)
        Me.GroupBox19.Controls.Add(Me.YScore6)
        Me.GroupBox19.Location = New System.Drawing.Point(660, 36)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox19.TabIndex = 13
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "XY 6 Figure (22:2  )"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.LSizeSC6)
        Me.GroupBox46.Controls.Add(Me.HSizeSC6)
        Me.GroupBox46.Controls.Add(Me.Label40)
        Me.GroupBox46.Controls.Add(Me.Label41)
        Me.GroupBox46.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox46.TabIndex = 23
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Width and Height"
        '
        'LSizeSC6
        '
        Me.LSizeSC6.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC6.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC6.Name = "LSizeSC6"
        Me.LSizeSC6.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC6.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC6, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC6
        '
        Me.HSizeSC6.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC6.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC6.Name = "HSizeSC6"
        Me.HSizeSC6.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC6.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC6, "Up = BIGGER, Down = SMALLER")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(15, 13)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "H"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 13)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "W"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(88, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 13)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 67)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 13)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "Y"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 13)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "X"
        '
        'XScore6
        '
        Me.XScore6.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore6.Location = New System.Drawing.Point(26, 32)
        Me.XScore6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore6.Name = "XScore6"
        Me.XScore6.Size = New System.Drawing.Size(92, 20)
        Me.XScore6.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore6, "Up = RIGHT, Down = LEFT")
        '
        'YScore6
        '
        Me.YScore6.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore6.Location = New System.Drawing.Point(26, 65)
        Me.YScore6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore6.Name = "YScore6"
        Me.YScore6.Size = New System.Drawing.Size(92, 20)
        Me.YScore6.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore6, "Up = DOWN, Down = UP")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label42)
        Me.GroupBox12.Controls.Add(Me.Label43)
        Me.GroupBox12.Controls.Add(Me.XFlagA)
        Me.GroupBox12.Controls.Add(Me.YFlagA)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 372)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox12.TabIndex = 20
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "XY Flag Away"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 67)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(14, 13)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Y"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 34)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(14, 13)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "X"
        '
        'XFlagA
        '
        Me.XFlagA.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XFlagA.Location = New System.Drawing.Point(26, 32)
        Me.XFlagA.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XFlagA.Name = "XFlagA"
        Me.XFlagA.Size = New System.Drawing.Size(92, 20)
        Me.XFlagA.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XFlagA, "Up = RIGHT, Down = LEFT")
        '
        'YFlagA
        '
        Me.YFlagA.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YFlagA.Location = New System.Drawing.Point(26, 65)
        Me.YFlagA.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YFlagA.Name = "YFlagA"
        Me.YFlagA.Size = New System.Drawing.Size(92, 20)
        Me.YFlagA.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YFlagA, "Up = DOWN, Down = UP")
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox44)
        Me.GroupBox20.Controls.Add(Me.Label65)
        Me.GroupBox20.Controls.Add(Me.Label68)
        Me.GroupBox20.Controls.Add(Me.Label69)
        Me.GroupBox20.Controls.Add(Me.XScore5)
        Me.GroupBox20.Controls.Add(Me.YScore5)
        Me.GroupBox20.Location = New System.Drawing.Point(502, 36)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox20.TabIndex = 13
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "XY 5 Figure (22:  2)"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.LSizeSC5)
        Me.GroupBox44.Controls.Add(Me.HSizeSC5)
        Me.GroupBox44.Controls.Add(Me.Label24)
        Me.GroupBox44.Controls.Add(Me.Label25)
        Me.GroupBox44.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox44.TabIndex = 23
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Width and Height"
        '
        'LSizeSC5
        '
        Me.LSizeSC5.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC5.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC5.Name = "LSizeSC5"
        Me.LSizeSC5.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC5.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC5, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC5
        '
        Me.HSizeSC5.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC5.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC5.Name = "HSizeSC5"
        Me.HSizeSC5.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC5.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC5, "Up = BIGGER, Down = SMALLER")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "H"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 13)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "W"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(82, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "2"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(14, 13)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Y"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 34)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(14, 13)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "X"
        '
        'XScore5
        '
        Me.XScore5.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore5.Location = New System.Drawing.Point(26, 32)
        Me.XScore5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore5.Name = "XScore5"
        Me.XScore5.Size = New System.Drawing.Size(92, 20)
        Me.XScore5.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore5, "Up = RIGHT, Down = LEFT")
        '
        'YScore5
        '
        Me.YScore5.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore5.Location = New System.Drawing.Point(26, 65)
        Me.YScore5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore5.Name = "YScore5"
        Me.YScore5.Size = New System.Drawing.Size(92, 20)
        Me.YScore5.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore5, "Up = DOWN, Down = UP")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.XTV)
        Me.GroupBox7.Controls.Add(Me.YTV)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 148)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "XY TV Logo Graphic"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Y"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "X"
        '
        'XTV
        '
        Me.XTV.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTV.Location = New System.Drawing.Point(26, 32)
        Me.XTV.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTV.Name = "XTV"
        Me.XTV.Size = New System.Drawing.Size(92, 20)
        Me.XTV.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTV, "Up = RIGHT, Down = LEFT")
        '
        'YTV
        '
        Me.YTV.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTV.Location = New System.Drawing.Point(26, 65)
        Me.YTV.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTV.Name = "YTV"
        Me.YTV.Size = New System.Drawing.Size(92, 20)
        Me.YTV.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTV, "Up = DOWN, Down = UP")
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox41)
        Me.GroupBox21.Controls.Add(Me.Label70)
        Me.GroupBox21.Controls.Add(Me.Label73)
        Me.GroupBox21.Controls.Add(Me.Label74)
        Me.GroupBox21.Controls.Add(Me.XScore1)
        Me.GroupBox21.Controls.Add(Me.YScore1)
        Me.GroupBox21.Location = New System.Drawing.Point(186, 36)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox21.TabIndex = 12
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "XY 1 Figure (  :2)"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.LSizeSC1)
        Me.GroupBox41.Controls.Add(Me.HSizeSC1)
        Me.GroupBox41.Controls.Add(Me.Label9)
        Me.GroupBox41.Controls.Add(Me.Label10)
        Me.GroupBox41.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox41.TabIndex = 22
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Width and Height"
        '
        'LSizeSC1
        '
        Me.LSizeSC1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC1.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC1.Name = "LSizeSC1"
        Me.LSizeSC1.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC1.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC1, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC1
        '
        Me.HSizeSC1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC1.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC1.Name = "HSizeSC1"
        Me.HSizeSC1.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC1.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC1, "Up = BIGGER, Down = SMALLER")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "H"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "W"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(67, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(13, 13)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "2"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(14, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Y"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 34)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(14, 13)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "X"
        '
        'XScore1
        '
        Me.XScore1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore1.Location = New System.Drawing.Point(26, 32)
        Me.XScore1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore1.Name = "XScore1"
        Me.XScore1.Size = New System.Drawing.Size(92, 20)
        Me.XScore1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore1, "Up = RIGHT, Down = LEFT")
        '
        'YScore1
        '
        Me.YScore1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore1.Location = New System.Drawing.Point(26, 65)
        Me.YScore1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore1.Name = "YScore1"
        Me.YScore1.Size = New System.Drawing.Size(92, 20)
        Me.YScore1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore1, "Up = DOWN, Down = UP")
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.GroupBox43)
        Me.GroupBox22.Controls.Add(Me.Label75)
        Me.GroupBox22.Controls.Add(Me.Label78)
        Me.GroupBox22.Controls.Add(Me.Label79)
        Me.GroupBox22.Controls.Add(Me.XScore2)
        Me.GroupBox22.Controls.Add(Me.YScore2)
        Me.GroupBox22.Location = New System.Drawing.Point(186, 218)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "XY 2 Figure (2  :22)"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.LSizeSC2)
        Me.GroupBox43.Controls.Add(Me.HSizeSC2)
        Me.GroupBox43.Controls.Add(Me.Label20)
        Me.GroupBox43.Controls.Add(Me.Label21)
        Me.GroupBox43.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox43.TabIndex = 23
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Width and Height"
        '
        'LSizeSC2
        '
        Me.LSizeSC2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC2.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC2.Name = "LSizeSC2"
        Me.LSizeSC2.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC2, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC2
        '
        Me.HSizeSC2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC2.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC2.Name = "HSizeSC2"
        Me.HSizeSC2.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC2.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC2, "Up = BIGGER, Down = SMALLER")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "H"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "W"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(73, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(13, 13)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "2"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 67)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(14, 13)
        Me.Label78.TabIndex = 4
        Me.Label78.Text = "Y"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 34)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 13)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "X"
        '
        'XScore2
        '
        Me.XScore2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore2.Location = New System.Drawing.Point(26, 32)
        Me.XScore2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore2.Name = "XScore2"
        Me.XScore2.Size = New System.Drawing.Size(92, 20)
        Me.XScore2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore2, "Up = RIGHT, Down = LEFT")
        '
        'YScore2
        '
        Me.YScore2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore2.Location = New System.Drawing.Point(26, 65)
        Me.YScore2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore2.Name = "YScore2"
        Me.YScore2.Size = New System.Drawing.Size(92, 20)
        Me.YScore2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore2, "Up = DOWN, Down = UP")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.XFlagH)
        Me.GroupBox8.Controls.Add(Me.YFlagH)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 260)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "XY Flag Home"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Y"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "X"
        '
        'XFlagH
        '
        Me.XFlagH.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XFlagH.Location = New System.Drawing.Point(26, 32)
        Me.XFlagH.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XFlagH.Name = "XFlagH"
        Me.XFlagH.Size = New System.Drawing.Size(92, 20)
        Me.XFlagH.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XFlagH, "Up = RIGHT, Down = LEFT")
        '
        'YFlagH
        '
        Me.YFlagH.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YFlagH.Location = New System.Drawing.Point(26, 65)
        Me.YFlagH.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YFlagH.Name = "YFlagH"
        Me.YFlagH.Size = New System.Drawing.Size(92, 20)
        Me.YFlagH.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YFlagH, "Up = DOWN, Down = UP")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 606)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES2010 ScoreboardEditor by ScoreFan"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.YTimeNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSizeNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSizeNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSizeNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeET2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeET2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeET1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeET1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeNT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeNT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeNT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSizeNT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeET3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeET3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTimeET4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTimeET4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XSBET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YDoppelET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XDoppelET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XSBValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YMainET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XMainET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YDoppel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XDoppel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XLoss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.LSizeSC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.LSizeSC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.XMainScore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YMainScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.LSizeSC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.XFlagA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YFlagA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.LSizeSC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.XTV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YTV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.LSizeSC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.LSizeSC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSizeSC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XScore2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YScore2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.XFlagH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YFlagH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
