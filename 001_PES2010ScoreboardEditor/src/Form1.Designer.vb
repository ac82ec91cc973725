<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.LSizeNT4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeNT4.Location = New System.Drawing.Point(26, 21)
        Me.LSizeNT4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeNT4.Name = "LSizeNT4"
        Me.LSizeNT4.Size = New System.Drawing.Size(92, 20)
        Me.LSizeNT4.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeNT4, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeET3
        '
        Me.YTimeET3.Enabled = False
        Me.YTimeET3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeET3.Location = New System.Drawing.Point(26, 65)
        Me.YTimeET3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeET3.Name = "YTimeET3"
        Me.YTimeET3.Size = New System.Drawing.Size(92, 20)
        Me.YTimeET3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeET3, "Up = DOWN, Down = UP")
        '
        'XTimeET3
        '
        Me.XTimeET3.Enabled = False
        Me.XTimeET3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeET3.Location = New System.Drawing.Point(26, 32)
        Me.XTimeET3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeET3.Name = "XTimeET3"
        Me.XTimeET3.Size = New System.Drawing.Size(92, 20)
        Me.XTimeET3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeET3, "Up = RIGHT, Down = LEFT")
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Enabled = False
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown10.Location = New System.Drawing.Point(26, 54)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown10.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.NumericUpDown10, "Up = BIGGER, Down = SMALLER")
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Enabled = False
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown9.Location = New System.Drawing.Point(26, 21)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown9.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.NumericUpDown9, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeET4
        '
        Me.YTimeET4.Enabled = False
        Me.YTimeET4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeET4.Location = New System.Drawing.Point(26, 65)
        Me.YTimeET4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeET4.Name = "YTimeET4"
        Me.YTimeET4.Size = New System.Drawing.Size(92, 20)
        Me.YTimeET4.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeET4, "Up = DOWN, Down = UP")
        '
        'XTimeET4
        '
        Me.XTimeET4.Enabled = False
        Me.XTimeET4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeET4.Location = New System.Drawing.Point(26, 32)
        Me.XTimeET4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeET4.Name = "XTimeET4"
        Me.XTimeET4.Size = New System.Drawing.Size(92, 20)
        Me.XTimeET4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeET4, "Up = RIGHT, Down = LEFT")
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Enabled = False
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown14.Location = New System.Drawing.Point(26, 54)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown14.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.NumericUpDown14, "Up = BIGGER, Down = SMALLER")
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Enabled = False
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown13.Location = New System.Drawing.Point(26, 21)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown13.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.NumericUpDown13, "Up = BIGGER, Down = SMALLER")
        '
        'YSBET
        '
        Me.YSBET.Enabled = False
        Me.YSBET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YSBET.Location = New System.Drawing.Point(26, 65)
        Me.YSBET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YSBET.Name = "YSBET"
        Me.YSBET.Size = New System.Drawing.Size(92, 20)
        Me.YSBET.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YSBET, "Up = DOWN, Down = UP")
        '
        'XSBET
        '
        Me.XSBET.Enabled = False
        Me.XSBET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XSBET.Location = New System.Drawing.Point(26, 32)
        Me.XSBET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XSBET.Name = "XSBET"
        Me.XSBET.Size = New System.Drawing.Size(92, 20)
        Me.XSBET.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XSBET, "Up = RIGHT, Down = LEFT")
        '
        'YDoppelET
        '
        Me.YDoppelET.Enabled = False
        Me.YDoppelET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YDoppelET.Location = New System.Drawing.Point(26, 65)
        Me.YDoppelET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YDoppelET.Name = "YDoppelET"
        Me.YDoppelET.Size = New System.Drawing.Size(92, 20)
        Me.YDoppelET.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YDoppelET, "Up = DOWN, Down = UP")
        '
        'XDoppelET
        '
        Me.XDoppelET.Enabled = False
        Me.XDoppelET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XDoppelET.Location = New System.Drawing.Point(26, 32)
        Me.XDoppelET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XDoppelET.Name = "XDoppelET"
        Me.XDoppelET.Size = New System.Drawing.Size(92, 20)
        Me.XDoppelET.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XDoppelET, "Up = RIGHT, Down = LEFT")
        '
        'YSBValue
        '
        Me.YSBValue.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YSBValue.Location = New System.Drawing.Point(26, 65)
        Me.YSBValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YSBValue.Name = "YSBValue"
        Me.YSBValue.Size = New System.Drawing.Size(92, 20)
        Me.YSBValue.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YSBValue, "Up = DOWN, Down = UP")
        '
        'XSBValue
        '
        Me.XSBValue.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XSBValue.Location = New System.Drawing.Point(26, 32)
        Me.XSBValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XSBValue.Name = "XSBValue"
        Me.XSBValue.Size = New System.Drawing.Size(92, 20)
        Me.XSBValue.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XSBValue, "Up = RIGHT, Down = LEFT")
        '
        'YMainET
        '
        Me.YMainET.Enabled = False
        Me.YMainET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YMainET.Location = New System.Drawing.Point(26, 65)
        Me.YMainET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YMainET.Name = "YMainET"
        Me.YMainET.Size = New System.Drawing.Size(92, 20)
        Me.YMainET.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YMainET, "Up = DOWN, Down = UP")
        '
        'XMainET
        '
        Me.XMainET.Enabled = False
        Me.XMainET.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XMainET.Location = New System.Drawing.Point(26, 32)
        Me.XMainET.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XMainET.Name = "XMainET"
        Me.XMainET.Size = New System.Drawing.Size(92, 20)
        Me.XMainET.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XMainET, "Up = RIGHT, Down = LEFT")
        '
        'YDoppel
        '
        Me.YDoppel.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YDoppel.Location = New System.Drawing.Point(26, 65)
        Me.YDoppel.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YDoppel.Name = "YDoppel"
        Me.YDoppel.Size = New System.Drawing.Size(92, 20)
        Me.YDoppel.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YDoppel, "Up = DOWN, Down = UP")
        '
        'XDoppel
        '
        Me.XDoppel.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XDoppel.Location = New System.Drawing.Point(26, 32)
        Me.XDoppel.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XDoppel.Name = "XDoppel"
        Me.XDoppel.Size = New System.Drawing.Size(92, 20)
        Me.XDoppel.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XDoppel, "Up = RIGHT, Down = LEFT")
        '
        'YMain
        '
        Me.YMain.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YMain.Location = New System.Drawing.Point(26, 65)
        Me.YMain.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YMain.Name = "YMain"
        Me.YMain.Size = New System.Drawing.Size(92, 20)
        Me.YMain.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YMain, "Up = DOWN, Down = UP")
        '
        'XMain
        '
        Me.XMain.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XMain.Location = New System.Drawing.Point(26, 32)
        Me.XMain.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XMain.Name = "XMain"
        Me.XMain.Size = New System.Drawing.Size(92, 20)
        Me.XMain.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XMain, "Up = RIGHT, Down = LEFT")
        '
        'YLoss
        '
        Me.YLoss.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YLoss.Location = New System.Drawing.Point(26, 65)
        Me.YLoss.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YLoss.Name = "YLoss"
        Me.YLoss.Size = New System.Drawing.Size(92, 20)
        Me.YLoss.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YLoss, "Up = DOWN, Down = UP")
        '
        'XLoss
        '
        Me.XLoss.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XLoss.Location = New System.Drawing.Point(26, 32)
        Me.XLoss.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XLoss.Name = "XLoss"
        Me.XLoss.Size = New System.Drawing.Size(92, 20)
        Me.XLoss.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XLoss, "Up = RIGHT, Down = LEFT")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(913, 560)
        Me.TabControl1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TabControl1, "Up = DOWN, Down = UP")
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(905, 534)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "UV Mapping"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(520, 293)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(377, 235)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Help"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(47, 219)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(248, 13)
        Me.Label120.TabIndex = 11
        Me.Label120.Text = "This is a help to show where is point A, B, C and D."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ABCD
        Me.PictureBox2.Location = New System.Drawing.Point(28, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(328, 197)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(518, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 71)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Open youre Scoreboard Graphic"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Open Picture"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Lime
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(512, 529)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Location = New System.Drawing.Point(513, 81)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(392, 206)
        Me.TabControl2.TabIndex = 3
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(384, 180)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "UV Scoreboard"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PointD2)
        Me.GroupBox2.Controls.Add(Me.PointC2)
        Me.GroupBox2.Controls.Add(Me.PointB2)
        Me.GroupBox2.Controls.Add(Me.PointA2)
        Me.GroupBox2.Controls.Add(Me.Reset)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.StartUV)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.PointD)
        Me.GroupBox2.Controls.Add(Me.PointC)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PointB)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PointA)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(377, 164)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "UV Scoreboard Graphic"
        '
        'PointD2
        '
        Me.PointD2.Location = New System.Drawing.Point(165, 104)
        Me.PointD2.Name = "PointD2"
        Me.PointD2.ReadOnly = True
        Me.PointD2.Size = New System.Drawing.Size(100, 20)
        Me.PointD2.TabIndex = 20
        '
        'PointC2
        '
        Me.PointC2.Location = New System.Drawing.Point(165, 78)
        Me.PointC2.Name = "PointC2"
        Me.PointC2.ReadOnly = True
        Me.PointC2.Size = New System.Drawing.Size(100, 20)
        Me.PointC2.TabIndex = 19
        '
        'PointB2
        '
        Me.PointB2.Location = New System.Drawing.Point(165, 52)
        Me.PointB2.Name = "PointB2"
        Me.PointB2.ReadOnly = True
        Me.PointB2.Size = New System.Drawing.Size(100, 20)
        Me.PointB2.TabIndex = 18
        '
        'PointA2
        '
        Me.PointA2.Location = New System.Drawing.Point(165, 26)
        Me.PointA2.Name = "PointA2"
        Me.PointA2.ReadOnly = True
        Me.PointA2.Size = New System.Drawing.Size(100, 20)
        Me.PointA2.TabIndex = 17
        '
        'Reset
        '
        Me.Reset.Enabled = False
        Me.Reset.Location = New System.Drawing.Point(296, 53)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(75, 23)
        Me.Reset.TabIndex = 16
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(56, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 16)
        Me.Label8.TabIndex = 10
        '
        'StartUV
        '
        Me.StartUV.Enabled = False
        Me.StartUV.Location = New System.Drawing.Point(296, 24)
        Me.StartUV.Name = "StartUV"
        Me.StartUV.Size = New System.Drawing.Size(75, 23)
        Me.StartUV.TabIndex = 15
        Me.StartUV.Text = "Start"
        Me.StartUV.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Point D :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Point C :"
        '
        'PointD
        '
        Me.PointD.Location = New System.Drawing.Point(59, 104)
        Me.PointD.Name = "PointD"
        Me.PointD.ReadOnly = True
        Me.PointD.Size = New System.Drawing.Size(100, 20)
        Me.PointD.TabIndex = 13
        '
        'PointC
        '
        Me.PointC.Location = New System.Drawing.Point(59, 78)
        Me.PointC.Name = "PointC"
        Me.PointC.ReadOnly = True
        Me.PointC.Size = New System.Drawing.Size(100, 20)
        Me.PointC.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Point B :"
        '
        'PointB
        '
        Me.PointB.Location = New System.Drawing.Point(59, 52)
        Me.PointB.Name = "PointB"
        Me.PointB.ReadOnly = True
        Me.PointB.Size = New System.Drawing.Size(100, 20)
        Me.PointB.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Point A :"
        '
        'PointA
        '
        Me.PointA.Location = New System.Drawing.Point(59, 26)
        Me.PointA.Name = "PointA"
        Me.PointA.ReadOnly = True
        Me.PointA.Size = New System.Drawing.Size(100, 20)
        Me.PointA.TabIndex = 7
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox30)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(384, 180)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "UV Extra Time"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox9)
        Me.GroupBox30.Controls.Add(Me.TextBox10)
        Me.GroupBox30.Controls.Add(Me.TextBox11)
        Me.GroupBox30.Controls.Add(Me.TextBox12)
        Me.GroupBox30.Controls.Add(Me.Button6)
        Me.GroupBox30.Controls.Add(Me.Label115)
        Me.GroupBox30.Controls.Add(Me.Button7)
        Me.GroupBox30.Controls.Add(Me.Label116)
        Me.GroupBox30.Controls.Add(Me.Label117)
        Me.GroupBox30.Controls.Add(Me.TextBox13)
        Me.GroupBox30.Controls.Add(Me.TextBox14)
        Me.GroupBox30.Controls.Add(Me.Label118)
        Me.GroupBox30.Controls.Add(Me.TextBox15)
        Me.GroupBox30.Controls.Add(Me.Label119)
        Me.GroupBox30.Controls.Add(Me.TextBox16)
        Me.GroupBox30.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox30.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(377, 164)
        Me.GroupBox30.TabIndex = 10
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "UV Scoreboard Graphic Extra Time"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(165, 104)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 20
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(165, 78)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 19
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(165, 52)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 18
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(165, 26)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 17
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(296, 53)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "Reset"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Red
        Me.Label115.Location = New System.Drawing.Point(56, 137)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(0, 16)
        Me.Label115.TabIndex = 10
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(296, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "Start"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 107)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 13)
        Me.Label116.TabIndex = 14
        Me.Label116.Text = "Point D :"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 81)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(47, 13)
        Me.Label117.TabIndex = 12
        Me.Label117.Text = "Point C :"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(59, 104)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 13
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(59, 78)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 11
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 55)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(47, 13)
        Me.Label118.TabIndex = 10
        Me.Label118.Text = "Point B :"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(59, 52)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 9
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 29)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(47, 13)
        Me.Label119.TabIndex = 8
        Me.Label119.Text = "Point A :"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(59, 26)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 7
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(384, 180)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "UV Losstime"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.YLPointD)
        Me.GroupBox11.Controls.Add(Me.YLPointC)
        Me.GroupBox11.Controls.Add(Me.YLPointB)
        Me.GroupBox11.Controls.Add(Me.YLPointA)
        Me.GroupBox11.Controls.Add(Me.Button8)
        Me.GroupBox11.Controls.Add(Me.Label139)
        Me.GroupBox11.Controls.Add(Me.Button9)
        Me.GroupBox11.Controls.Add(Me.Label140)
        Me.GroupBox11.Controls.Add(Me.Label141)
        Me.GroupBox11.Controls.Add(Me.XLPointD)
        Me.GroupBox11.Controls.Add(Me.XLPointC)
        Me.GroupBox11.Controls.Add(Me.Label142)
        Me.GroupBox11.Controls.Add(Me.XLPointB)
        Me.GroupBox11.Controls.Add(Me.Label143)
        Me.GroupBox11.Controls.Add(Me.XLPointA)
        Me.GroupBox11.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(377, 164)
        Me.GroupBox11.TabIndex = 11
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "UV Scoreboard Graphic Losstime"
        '
        'YLPointD
        '
        Me.YLPointD.Location = New System.Drawing.Point(165, 104)
        Me.YLPointD.Name = "YLPointD"
        Me.YLPointD.ReadOnly = True
        Me.YLPointD.Size = New System.Drawing.Size(100, 20)
        Me.YLPointD.TabIndex = 20
        '
        'YLPointC
        '
        Me.YLPointC.Location = New System.Drawing.Point(165, 78)
        Me.YLPointC.Name = "YLPointC"
        Me.YLPointC.ReadOnly = True
        Me.YLPointC.Size = New System.Drawing.Size(100, 20)
        Me.YLPointC.TabIndex = 19
        '
        'YLPointB
        '
        Me.YLPointB.Location = New System.Drawing.Point(165, 52)
        Me.YLPointB.Name = "YLPointB"
        Me.YLPointB.ReadOnly = True
        Me.YLPointB.Size = New System.Drawing.Size(100, 20)
        Me.YLPointB.TabIndex = 18
        '
        'YLPointA
        '
        Me.YLPointA.Location = New System.Drawing.Point(165, 26)
        Me.YLPointA.Name = "YLPointA"
        Me.YLPointA.ReadOnly = True
        Me.YLPointA.Size = New System.Drawing.Size(100, 20)
        Me.YLPointA.TabIndex = 17
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(296, 53)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 16
        Me.Button8.Text = "Reset"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Red
        Me.Label139.Location = New System.Drawing.Point(56, 137)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(0, 16)
        Me.Label139.TabIndex = 10
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(296, 24)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "Start"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(6, 107)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(48, 13)
        Me.Label140.TabIndex = 14
        Me.Label140.Text = "Point D :"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(6, 81)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(47, 13)
        Me.Label141.TabIndex = 12
        Me.Label141.Text = "Point C :"
        '
        'XLPointD
        '
        Me.XLPointD.Location = New System.Drawing.Point(59, 104)
        Me.XLPointD.Name = "XLPointD"
        Me.XLPointD.ReadOnly = True
        Me.XLPointD.Size = New System.Drawing.Size(100, 20)
        Me.XLPointD.TabIndex = 13
        '
        'XLPointC
        '
        Me.XLPointC.Location = New System.Drawing.Point(59, 78)
        Me.XLPointC.Name = "XLPointC"
        Me.XLPointC.ReadOnly = True
        Me.XLPointC.Size = New System.Drawing.Size(100, 20)
        Me.XLPointC.TabIndex = 11
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(6, 55)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(47, 13)
        Me.Label142.TabIndex = 10
        Me.Label142.Text = "Point B :"
        '
        'XLPointB
        '
        Me.XLPointB.Location = New System.Drawing.Point(59, 52)
        Me.XLPointB.Name = "XLPointB"
        Me.XLPointB.ReadOnly = True
        Me.XLPointB.Size = New System.Drawing.Size(100, 20)
        Me.XLPointB.TabIndex = 9
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(6, 29)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(47, 13)
        Me.Label143.TabIndex = 8
        Me.Label143.Text = "Point A :"
        '
        'XLPointA
        '
        Me.XLPointA.Location = New System.Drawing.Point(59, 26)
        Me.XLPointA.Name = "XLPointA"
        Me.XLPointA.ReadOnly = True
        Me.XLPointA.Size = New System.Drawing.Size(100, 20)
        Me.XLPointA.TabIndex = 7
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(384, 180)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "UV TV Logo"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PointDTV2)
        Me.GroupBox6.Controls.Add(Me.PointCTV2)
        Me.GroupBox6.Controls.Add(Me.PointBTV2)
        Me.GroupBox6.Controls.Add(Me.PointATV2)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.PointDTV)
        Me.GroupBox6.Controls.Add(Me.PointCTV)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.PointBTV)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.PointATV)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(377, 164)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "UV TV Logo Graphic"
        '
        'PointDTV2
        '
        Me.PointDTV2.Location = New System.Drawing.Point(165, 104)
        Me.PointDTV2.Name = "PointDTV2"
        Me.PointDTV2.ReadOnly = True
        Me.PointDTV2.Size = New System.Drawing.Size(100, 20)
        Me.PointDTV2.TabIndex = 20
        '
        'PointCTV2
        '
        Me.PointCTV2.Location = New System.Drawing.Point(165, 78)
        Me.PointCTV2.Name = "PointCTV2"
        Me.PointCTV2.ReadOnly = True
        Me.PointCTV2.Size = New System.Drawing.Size(100, 20)
        Me.PointCTV2.TabIndex = 19
        '
        'PointBTV2
        '
        Me.PointBTV2.Location = New System.Drawing.Point(165, 52)
        Me.PointBTV2.Name = "PointBTV2"
        Me.PointBTV2.ReadOnly = True
        Me.PointBTV2.Size = New System.Drawing.Size(100, 20)
        Me.PointBTV2.TabIndex = 18
        '
        'PointATV2
        '
        Me.PointATV2.Location = New System.Drawing.Point(165, 26)
        Me.PointATV2.Name = "PointATV2"
        Me.PointATV2.ReadOnly = True
        Me.PointATV2.Size = New System.Drawing.Size(100, 20)
        Me.PointATV2.TabIndex = 17
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(296, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(56, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 16)
        Me.Label15.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(296, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Start"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 107)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Point D :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Point C :"
        '
        'PointDTV
        '
        Me.PointDTV.Location = New System.Drawing.Point(59, 104)
        Me.PointDTV.Name = "PointDTV"
        Me.PointDTV.ReadOnly = True
        Me.PointDTV.Size = New System.Drawing.Size(100, 20)
        Me.PointDTV.TabIndex = 13
        '
        'PointCTV
        '
        Me.PointCTV.Location = New System.Drawing.Point(59, 78)
        Me.PointCTV.Name = "PointCTV"
        Me.PointCTV.ReadOnly = True
        Me.PointCTV.Size = New System.Drawing.Size(100, 20)
        Me.PointCTV.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 55)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Point B :"
        '
        'PointBTV
        '
        Me.PointBTV.Location = New System.Drawing.Point(59, 52)
        Me.PointBTV.Name = "PointBTV"
        Me.PointBTV.ReadOnly = True
        Me.PointBTV.Size = New System.Drawing.Size(100, 20)
        Me.PointBTV.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Point A :"
        '
        'PointATV
        '
        Me.PointATV.Location = New System.Drawing.Point(59, 26)
        Me.PointATV.Name = "PointATV"
        Me.PointATV.ReadOnly = True
        Me.PointATV.Size = New System.Drawing.Size(100, 20)
        Me.PointATV.TabIndex = 7
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox33)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox34)
        Me.TabPage2.Controls.Add(Me.GroupBox35)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(905, 534)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "XY Time Graphics"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label144)
        Me.Panel7.Location = New System.Drawing.Point(570, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(275, 24)
        Me.Panel7.TabIndex = 16
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(103, 2)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(64, 17)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Losstime"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label147)
        Me.GroupBox18.Controls.Add(Me.Label148)
        Me.GroupBox18.Controls.Add(Me.XLoss)
        Me.GroupBox18.Controls.Add(Me.YLoss)
        Me.GroupBox18.Location = New System.Drawing.Point(570, 36)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(143, 106)
        Me.GroupBox18.TabIndex = 15
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "XY Losstime Scoreboard Graphic"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(6, 67)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 4
        Me.Label147.Text = "Y"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 34)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(14, 13)
        Me.Label148.TabIndex = 3
        Me.Label148.Text = "X"
    End Sub
End Class
