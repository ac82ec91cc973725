Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label134)
        Me.Panel2.Location = New System.Drawing.Point(289, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 24)
        Me.Panel2.TabIndex = 14
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label134.Location = New System.Drawing.Point(97, 2)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(75, 17)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Extra Time"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Location = New System.Drawing.Point(8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(275, 24)
        Me.Panel1.TabIndex = 13
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(87, 2)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 17)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Normal Time"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.XMain)
        Me.GroupBox5.Controls.Add(Me.YMain)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "XY Main Time (SB Graphic, Time, "":"" )"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Y"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "X"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.XDoppel)
        Me.GroupBox9.Controls.Add(Me.YDoppel)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 260)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "XY "":"""
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 67)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Y"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 34)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "X"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label123)
        Me.GroupBox33.Controls.Add(Me.Label124)
        Me.GroupBox33.Controls.Add(Me.XMainET)
        Me.GroupBox33.Controls.Add(Me.YMainET)
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox33.Location = New System.Drawing.Point(289, 36)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox33.TabIndex = 11
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "XY Main Time (SB Graphic, Time, "":"" )"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 67)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(14, 13)
        Me.Label123.TabIndex = 4
        Me.Label123.Text = "Y"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 34)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(14, 13)
        Me.Label124.TabIndex = 3
        Me.Label124.Text = "X"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.XSBValue)
        Me.GroupBox4.Controls.Add(Me.YSBValue)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 148)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "XY Scoreboard Graphic"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Y"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "X"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label127)
        Me.GroupBox34.Controls.Add(Me.Label128)
        Me.GroupBox34.Controls.Add(Me.XDoppelET)
        Me.GroupBox34.Controls.Add(Me.YDoppelET)
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox34.Location = New System.Drawing.Point(289, 260)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox34.TabIndex = 12
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "XY "":"""
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 67)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(14, 13)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "Y"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 34)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(14, 13)
        Me.Label128.TabIndex = 3
        Me.Label128.Text = "X"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label131)
        Me.GroupBox35.Controls.Add(Me.Label132)
        Me.GroupBox35.Controls.Add(Me.XSBET)
        Me.GroupBox35.Controls.Add(Me.YSBET)
        Me.GroupBox35.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox35.Location = New System.Drawing.Point(289, 148)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox35.TabIndex = 10
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "XY Scoreboard Graphic"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(6, 67)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "Y"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 34)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 13)
        Me.Label132.TabIndex = 3
        Me.Label132.Text = "X"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton2)
        Me.GroupBox10.Controls.Add(Me.RadioButton1)
        Me.GroupBox10.Controls.Add(Me.RadioButton4)
        Me.GroupBox10.Controls.Add(Me.RadioButton3)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 467)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(275, 51)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Options"
        Me.GroupBox10.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(62, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "100 Step"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1 Step"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Location = New System.Drawing.Point(207, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "500 Step"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(134, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "250 Step"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.GroupBox27)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Controls.Add(Me.GroupBox29)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(905, 534)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "XY Time Icons"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label136)
        Me.Panel4.Location = New System.Drawing.Point(356, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(301, 24)
        Me.Panel4.TabIndex = 17
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label136.Location = New System.Drawing.Point(63, 2)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(157, 17)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Time Icons (Extra Time)"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.GroupBox40)
        Me.GroupBox26.Controls.Add(Me.Label90)
        Me.GroupBox26.Controls.Add(Me.Label93)
        Me.GroupBox26.Controls.Add(Me.Label94)
        Me.GroupBox26.Controls.Add(Me.XTimeET4)
        Me.GroupBox26.Controls.Add(Me.YTimeET4)
        Me.GroupBox26.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox26.Location = New System.Drawing.Point(514, 218)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(143, 177)
        Me.GroupBox26.TabIndex = 13
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "XY 4 Figure (22:2  )"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox40.Controls.Add(Me.Label96)
        Me.GroupBox40.Controls.Add(Me.Label97)
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox40.Location = New System.Drawing.Point(0, 92)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox40.TabIndex = 21
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Width and Height"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 56)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(15, 13)
        Me.Label96.TabIndex = 16
        Me.Label96.Text = "H"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 23)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(13, 13)
        Me.Label97.TabIndex = 14
        Me.Label97.Text = "L"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.ForeColor = System.Drawing.Color.Red
        Me.Label90.Location = New System.Drawing.Point(88, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(13, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "2"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 67)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(14, 13)
        Me.Label93.TabIndex = 4
        Me.Label93.Text = "Y"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 34)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 13)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "X"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label135)
        Me.Panel3.Location = New System.Drawing.Point(8, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(305, 24)
        Me.Panel3.TabIndex = 16
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(66, 2)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(170, 17)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Time Icons (Normal Time)"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.GroupBox38)
        Me.GroupBox27.Controls.Add(Me.Label95)
        Me.GroupBox27.Controls.Add(Me.Label98)
        Me.GroupBox27.Controls.Add(Me.Label99)
        Me.GroupBox27.Controls.Add(Me.XTimeET3)
        Me.GroupBox27.Controls.Add(Me.YTimeET3)
        Me.GroupBox27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox27.Location = New System.Drawing.Point(514, 36)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox27.TabIndex = 13
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "XY 3 Figure (22:  2)"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox38.Controls.Add(Me.Label51)
        Me.GroupBox38.Controls.Add(Me.Label55)
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox38.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox38.TabIndex = 19
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Width and Height"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 56)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 13)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "H"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "L"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.ForeColor = System.Drawing.Color.Red
        Me.Label95.Location = New System.Drawing.Point(82, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 13)
        Me.Label95.TabIndex = 8
        Me.Label95.Text = "2"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 67)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(14, 13)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Y"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 34)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(14, 13)
        Me.Label99.TabIndex = 3
        Me.Label99.Text = "X"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox36)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label57)
        Me.GroupBox17.Controls.Add(Me.XTimeNT4)
        Me.GroupBox17.Controls.Add(Me.YTimeNT4)
        Me.GroupBox17.Location = New System.Drawing.Point(170, 218)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox17.TabIndex = 13
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "XY 4 Figure (22:2  )"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.LSizeNT4)
        Me.GroupBox36.Controls.Add(Me.HSizeNT4)
        Me.GroupBox36.Controls.Add(Me.Label36)
        Me.GroupBox36.Controls.Add(Me.Label37)
        Me.GroupBox36.Location = New System.Drawing.Point(0, 92)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(143, 84)
        Me.GroupBox36.TabIndex = 18
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Width and Height"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 13)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "H"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 13)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "L"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(88, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "2"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 13)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Y"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 34)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 13)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "X"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.GroupBox37)
        Me.GroupBox28.Controls.Add(Me.Label100)
        Me.GroupBox28.Controls.Add(Me.Label103)
        Me.GroupBox28.Controls.Add(Me.Label104)
        Me.GroupBox28.Controls.Add(Me.XTimeET1)
        Me.GroupBox28.Controls.Add(Me.YTimeET1)
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox28.Location = New System.Drawing.Point(356, 36)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox28.TabIndex = 12
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "XY 1 Figure (  2:22)"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox37.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox37.Controls.Add(Me.Label46)
        Me.GroupBox37.Controls.Add(Me.Label47)
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox37.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox37.TabIndex = 18
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Width and Height"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 56)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(15, 13)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "H"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 13)
        Me.Label47.TabIndex = 14
        Me.Label47.Text = "L"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.ForeColor = System.Drawing.Color.Red
        Me.Label100.Location = New System.Drawing.Point(67, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(13, 13)
        Me.Label100.TabIndex = 9
        Me.Label100.Text = "2"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 67)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(14, 13)
        Me.Label103.TabIndex = 4
        Me.Label103.Text = "Y"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 34)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(14, 13)
        Me.Label104.TabIndex = 3
        Me.Label104.Text = "X"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox39)
        Me.GroupBox29.Controls.Add(Me.Label105)
        Me.GroupBox29.Controls.Add(Me.Label108)
        Me.GroupBox29.Controls.Add(Me.Label109)
        Me.GroupBox29.Controls.Add(Me.XTimeET2)
        Me.GroupBox29.Controls.Add(Me.YTimeET2)
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox29.Location = New System.Drawing.Point(356, 218)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(143, 177)
        Me.GroupBox29.TabIndex = 12
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "XY 2 Figure (2  :22)"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox39.Controls.Add(Me.Label91)
        Me.GroupBox39.Controls.Add(Me.Label92)
        Me.GroupBox39.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox39.Location = New System.Drawing.Point(0, 92)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox39.TabIndex = 20
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Width and Height"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 56)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(15, 13)
        Me.Label91.TabIndex = 16
        Me.Label91.Text = "H"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(13, 13)
        Me.Label92.TabIndex = 14
        Me.Label92.Text = "L"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.ForeColor = System.Drawing.Color.Red
        Me.Label105.Location = New System.Drawing.Point(73, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(13, 13)
        Me.Label105.TabIndex = 8
        Me.Label105.Text = "2"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 67)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(14, 13)
        Me.Label108.TabIndex = 4
        Me.Label108.Text = "Y"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 34)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(14, 13)
        Me.Label109.TabIndex = 3
        Me.Label109.Text = "X"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.GroupBox32)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.Label49)
        Me.GroupBox16.Controls.Add(Me.XTimeNT3)
        Me.GroupBox16.Controls.Add(Me.YTimeNT3)
        Me.GroupBox16.Location = New System.Drawing.Point(170, 36)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox16.TabIndex = 13
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "XY 3 Figure (22:  2)"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.LSizeNT3)
        Me.GroupBox32.Controls.Add(Me.HSizeNT3)
        Me.GroupBox32.Controls.Add(Me.Label32)
        Me.GroupBox32.Controls.Add(Me.Label33)
        Me.GroupBox32.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox32.TabIndex = 17
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Width and Height"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 13)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "H"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "L"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(82, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "2"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 67)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(14, 13)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "Y"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 34)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 13)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "X"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.LSizeNT1)
        Me.GroupBox14.Controls.Add(Me.HSizeNT1)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.Label38)
        Me.GroupBox14.Controls.Add(Me.Label39)
        Me.GroupBox14.Controls.Add(Me.XTimeNT1)
        Me.GroupBox14.Controls.Add(Me.YTimeNT1)
        Me.GroupBox14.Controls.Add(Me.GroupBox25)
        Me.GroupBox14.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "XY 1 Figure (  2:22)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(67, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 67)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Y"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 34)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(14, 13)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "X"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label152)
        Me.GroupBox25.Controls.Add(Me.Label150)
        Me.GroupBox25.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox25.TabIndex = 12
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Width and Height"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 56)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(15, 13)
        Me.Label152.TabIndex = 16
        Me.Label152.Text = "H"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 23)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(13, 13)
        Me.Label150.TabIndex = 14
        Me.Label150.Text = "L"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox31)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.XTimeNT2)
        Me.GroupBox13.Controls.Add(Me.YTimeNT2)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 218)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(143, 177)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "XY 2 Figure (2  :22)"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label153)
        Me.GroupBox31.Controls.Add(Me.Label151)
        Me.GroupBox31.Controls.Add(Me.LSizeNT2)
        Me.GroupBox31.Controls.Add(Me.HSizeNT2)
        Me.GroupBox31.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox31.TabIndex = 13
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Width and Height"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(6, 56)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(15, 13)
        Me.Label153.TabIndex = 17
        Me.Label153.Text = "H"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(6, 23)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(13, 13)
        Me.Label151.TabIndex = 15
        Me.Label151.Text = "L"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(73, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Y"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "X"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel6)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox24)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox19)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox21)
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(905, 534)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "XY Score"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Location = New System.Drawing.Point(8, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(143, 24)
        Me.Panel6.TabIndex = 21
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(19, 2)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(106, 17)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Score Graphics"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label137)
        Me.Panel5.Location = New System.Drawing.Point(186, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(617, 24)
        Me.Panel5.TabIndex = 17
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(236, 2)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(82, 17)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "Score Icons"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox42)
        Me.GroupBox23.Controls.Add(Me.Label80)
        Me.GroupBox23.Controls.Add(Me.Label83)
        Me.GroupBox23.Controls.Add(Me.Label84)
        Me.GroupBox23.Controls.Add(Me.XScore4)
        Me.GroupBox23.Controls.Add(Me.YScore4)
        Me.GroupBox23.Location = New System.Drawing.Point(344, 218)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox23.TabIndex = 13
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "XY 4 Figure (2:  )"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.LSizeSC4)
        Me.GroupBox42.Controls.Add(Me.HSizeSC4)
        Me.GroupBox42.Controls.Add(Me.Label11)
        Me.GroupBox42.Controls.Add(Me.Label12)
        Me.GroupBox42.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox42.TabIndex = 23
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Width and Height"
        '
        'LSizeSC4
        '
        Me.LSizeSC4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC4.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC4.Name = "LSizeSC4"
        Me.LSizeSC4.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC4.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC4, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC4
        '
        Me.HSizeSC4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC4.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC4.Name = "HSizeSC4"
        Me.HSizeSC4.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC4.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC4, "Up = BIGGER, Down = SMALLER")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "H"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "W"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ForeColor = System.Drawing.Color.Red
        Me.Label80.Location = New System.Drawing.Point(76, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(13, 13)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 67)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(14, 13)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "Y"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 34)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(14, 13)
        Me.Label84.TabIndex = 3
        Me.Label84.Text = "X"
        '
        'XScore4
        '
        Me.XScore4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XScore4.Location = New System.Drawing.Point(26, 32)
        Me.XScore4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XScore4.Name = "XScore4"
        Me.XScore4.Size = New System.Drawing.Size(92, 20)
        Me.XScore4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XScore4, "Up = RIGHT, Down = LEFT")
        '
        'YScore4
        '
        Me.YScore4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YScore4.Location = New System.Drawing.Point(26, 65)
        Me.YScore4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YScore4.Name = "YScore4"
        Me.YScore4.Size = New System.Drawing.Size(92, 20)
        Me.YScore4.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YScore4, "Up = DOWN, Down = UP")
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.GroupBox45)
        Me.GroupBox24.Controls.Add(Me.Label85)
        Me.GroupBox24.Controls.Add(Me.Label88)
        Me.GroupBox24.Controls.Add(Me.Label89)
        Me.GroupBox24.Controls.Add(Me.XScore3)
        Me.GroupBox24.Controls.Add(Me.YScore3)
        Me.GroupBox24.Location = New System.Drawing.Point(344, 36)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(143, 176)
        Me.GroupBox24.TabIndex = 13
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "XY 3 Figure (  2:22)"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.LSizeSC3)
        Me.GroupBox45.Controls.Add(Me.HSizeSC3)
        Me.GroupBox45.Controls.Add(Me.Label28)
        Me.GroupBox45.Controls.Add(Me.Label29)
        Me.GroupBox45.Location = New System.Drawing.Point(0, 91)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(143, 85)
        Me.GroupBox45.TabIndex = 23
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Width and Height"
        '
        'LSizeSC3
        '
        Me.LSizeSC3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeSC3.Location = New System.Drawing.Point(26, 21)
        Me.LSizeSC3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeSC3.Name = "LSizeSC3"
        Me.LSizeSC3.Size = New System.Drawing.Size(92, 20)
        Me.LSizeSC3.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeSC3, "Up = BIGGER, Down = SMALLER")
        '
        'HSizeSC3
        '
        Me.HSizeSC3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeSC3.Location = New System.Drawing.Point(26, 54)
        Me.HSizeSC3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeSC3.Name = "HSizeSC3"
        Me.HSizeSC3.Size = New System.Drawing.Size(92, 20)
        Me.HSizeSC3.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeSC3, "Up = BIGGER, Down = SMALLER")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 56)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "H"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "W"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(67, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(13, 13)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "2"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 67)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(14, 13)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "Y"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 34)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(14, 13)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "X"
    End Sub
End Class
