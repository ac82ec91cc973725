Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Convert16943ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.To43ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.To169ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ModdingWayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label110 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label149 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.YTimeNT2 = New System.Windows.Forms.NumericUpDown
        Me.XTimeNT2 = New System.Windows.Forms.NumericUpDown
        Me.HSizeNT2 = New System.Windows.Forms.NumericUpDown
        Me.LSizeNT2 = New System.Windows.Forms.NumericUpDown
        Me.YTimeNT1 = New System.Windows.Forms.NumericUpDown
        Me.XTimeNT1 = New System.Windows.Forms.NumericUpDown
        Me.HSizeNT1 = New System.Windows.Forms.NumericUpDown
        Me.LSizeNT1 = New System.Windows.Forms.NumericUpDown
        Me.YTimeNT3 = New System.Windows.Forms.NumericUpDown
        Me.XTimeNT3 = New System.Windows.Forms.NumericUpDown
        Me.HSizeNT3 = New System.Windows.Forms.NumericUpDown
        Me.LSizeNT3 = New System.Windows.Forms.NumericUpDown
        Me.YTimeET2 = New System.Windows.Forms.NumericUpDown
        Me.XTimeET2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.YTimeET1 = New System.Windows.Forms.NumericUpDown
        Me.XTimeET1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.YTimeNT4 = New System.Windows.Forms.NumericUpDown
        Me.XTimeNT4 = New System.Windows.Forms.NumericUpDown
        Me.HSizeNT4 = New System.Windows.Forms.NumericUpDown
        Me.LSizeNT4 = New System.Windows.Forms.NumericUpDown
        Me.YTimeET3 = New System.Windows.Forms.NumericUpDown
        Me.XTimeET3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.YTimeET4 = New System.Windows.Forms.NumericUpDown
        Me.XTimeET4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.YSBET = New System.Windows.Forms.NumericUpDown
        Me.XSBET = New System.Windows.Forms.NumericUpDown
        Me.YDoppelET = New System.Windows.Forms.NumericUpDown
        Me.XDoppelET = New System.Windows.Forms.NumericUpDown
        Me.YSBValue = New System.Windows.Forms.NumericUpDown
        Me.XSBValue = New System.Windows.Forms.NumericUpDown
        Me.YMainET = New System.Windows.Forms.NumericUpDown
        Me.XMainET = New System.Windows.Forms.NumericUpDown
        Me.YDoppel = New System.Windows.Forms.NumericUpDown
        Me.XDoppel = New System.Windows.Forms.NumericUpDown
        Me.YMain = New System.Windows.Forms.NumericUpDown
        Me.XMain = New System.Windows.Forms.NumericUpDown
        Me.YLoss = New System.Windows.Forms.NumericUpDown
        Me.XLoss = New System.Windows.Forms.NumericUpDown
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PointD2 = New System.Windows.Forms.TextBox
        Me.PointC2 = New System.Windows.Forms.TextBox
        Me.PointB2 = New System.Windows.Forms.TextBox
        Me.PointA2 = New System.Windows.Forms.TextBox
        Me.Reset = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.StartUV = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PointD = New System.Windows.Forms.TextBox
        Me.PointC = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PointB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PointA = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label115 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.YLPointD = New System.Windows.Forms.TextBox
        Me.YLPointC = New System.Windows.Forms.TextBox
        Me.YLPointB = New System.Windows.Forms.TextBox
        Me.YLPointA = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label139 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.XLPointD = New System.Windows.Forms.TextBox
        Me.XLPointC = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.XLPointB = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.XLPointA = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.PointDTV2 = New System.Windows.Forms.TextBox
        Me.PointCTV2 = New System.Windows.Forms.TextBox
        Me.PointBTV2 = New System.Windows.Forms.TextBox
        Me.PointATV2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.PointDTV = New System.Windows.Forms.TextBox
        Me.PointCTV = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.PointBTV = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.PointATV = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label144 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label134 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label133 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label136 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label135 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label138 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label137 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.LSizeSC4 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC4 = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.XScore4 = New System.Windows.Forms.NumericUpDown
        Me.YScore4 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.LSizeSC3 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC3 = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.XScore3 = New System.Windows.Forms.NumericUpDown
        Me.YScore3 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.XMainScore = New System.Windows.Forms.NumericUpDown
        Me.YMainScore = New System.Windows.Forms.NumericUpDown
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.LSizeSC6 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC6 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.XScore6 = New System.Windows.Forms.NumericUpDown
        Me.YScore6 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.XFlagA = New System.Windows.Forms.NumericUpDown
        Me.YFlagA = New System.Windows.Forms.NumericUpDown
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.LSizeSC5 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC5 = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.XScore5 = New System.Windows.Forms.NumericUpDown
        Me.YScore5 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.XTV = New System.Windows.Forms.NumericUpDown
        Me.YTV = New System.Windows.Forms.NumericUpDown
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.LSizeSC1 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC1 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.XScore1 = New System.Windows.Forms.NumericUpDown
        Me.YScore1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.LSizeSC2 = New System.Windows.Forms.NumericUpDown
        Me.HSizeSC2 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.XScore2 = New System.Windows.Forms.NumericUpDown
        Me.YScore2 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.XFlagH = New System.Windows.Forms.NumericUpDown
        Me.YFlagH = New System.Windows.Forms.NumericUpDown
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.YTimeNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSizeNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSizeNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSizeNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeET2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeET2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeET1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeET1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeNT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeNT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeNT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSizeNT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeET3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeET3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTimeET4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTimeET4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XSBET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YDoppelET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XDoppelET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XSBValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YMainET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XMainET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YDoppel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XDoppel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        CType(Me.LSizeSC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.LSizeSC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.XMainScore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YMainScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        CType(Me.LSizeSC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.XFlagA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YFlagA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        CType(Me.LSizeSC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.XTV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YTV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.LSizeSC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        CType(Me.LSizeSC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSizeSC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XScore2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YScore2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.XFlagH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YFlagH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(913, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Convert16943ToolStripMenuItem})
        Me.EditToolStripMenuItem.Enabled = False
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'Convert16943ToolStripMenuItem
        '
        Me.Convert16943ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.To43ToolStripMenuItem, Me.To169ToolStripMenuItem})
        Me.Convert16943ToolStripMenuItem.Name = "Convert16943ToolStripMenuItem"
        Me.Convert16943ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Convert16943ToolStripMenuItem.Text = "Convert 16:9 <--> 4:3"
        '
        'To43ToolStripMenuItem
        '
        Me.To43ToolStripMenuItem.Name = "To43ToolStripMenuItem"
        Me.To43ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.To43ToolStripMenuItem.Text = "16:9 --> 4:3"
        '
        'To169ToolStripMenuItem
        '
        Me.To169ToolStripMenuItem.Name = "To169ToolStripMenuItem"
        Me.To169ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.To169ToolStripMenuItem.Text = "4:3 --> 16:9"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator2, Me.ModdingWayToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(143, 6)
        '
        'ModdingWayToolStripMenuItem
        '
        Me.ModdingWayToolStripMenuItem.Name = "ModdingWayToolStripMenuItem"
        Me.ModdingWayToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ModdingWayToolStripMenuItem.Text = "ModdingWay"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 584)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(913, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(197, 17)
        Me.ToolStripStatusLabel1.Text = "Copyright © Sample Author| Thanks to Sample Helper"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(165, 104)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 20
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(165, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 19
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(165, 52)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 18
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(165, 26)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 17
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(296, 53)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Reset"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Red
        Me.Label110.Location = New System.Drawing.Point(56, 137)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(0, 16)
        Me.Label110.TabIndex = 10
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(296, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Start"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 107)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 13)
        Me.Label111.TabIndex = 14
        Me.Label111.Text = "Point D :"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 81)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(47, 13)
        Me.Label112.TabIndex = 12
        Me.Label112.Text = "Point C :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(59, 104)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 13
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(59, 78)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 11
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 55)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(47, 13)
        Me.Label113.TabIndex = 10
        Me.Label113.Text = "Point B :"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(59, 52)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 9
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 29)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(47, 13)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "Point A :"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(59, 26)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 7
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label149)
        Me.Panel8.Location = New System.Drawing.Point(313, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(598, 19)
        Me.Panel8.TabIndex = 12
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(3, 2)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(0, 13)
        Me.Label149.TabIndex = 0
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        '
        'YTimeNT2
        '
        Me.YTimeNT2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeNT2.Location = New System.Drawing.Point(26, 65)
        Me.YTimeNT2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeNT2.Name = "YTimeNT2"
        Me.YTimeNT2.Size = New System.Drawing.Size(92, 20)
        Me.YTimeNT2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeNT2, "Up = DOWN, Down = UP")
        '
        'XTimeNT2
        '
        Me.XTimeNT2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeNT2.Location = New System.Drawing.Point(26, 32)
        Me.XTimeNT2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeNT2.Name = "XTimeNT2"
        Me.XTimeNT2.Size = New System.Drawing.Size(92, 20)
        Me.XTimeNT2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeNT2, "Up = RIGHT, Down = LEFT")
        '
        'HSizeNT2
        '
        Me.HSizeNT2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeNT2.Location = New System.Drawing.Point(26, 54)
        Me.HSizeNT2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeNT2.Name = "HSizeNT2"
        Me.HSizeNT2.Size = New System.Drawing.Size(92, 20)
        Me.HSizeNT2.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeNT2, "Up = BIGGER, Down = SMALLER")
        '
        'LSizeNT2
        '
        Me.LSizeNT2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeNT2.Location = New System.Drawing.Point(26, 21)
        Me.LSizeNT2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeNT2.Name = "LSizeNT2"
        Me.LSizeNT2.Size = New System.Drawing.Size(92, 20)
        Me.LSizeNT2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeNT2, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeNT1
        '
        Me.YTimeNT1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeNT1.Location = New System.Drawing.Point(26, 65)
        Me.YTimeNT1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeNT1.Name = "YTimeNT1"
        Me.YTimeNT1.Size = New System.Drawing.Size(92, 20)
        Me.YTimeNT1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeNT1, "Up = DOWN, Down = UP")
        '
        'XTimeNT1
        '
        Me.XTimeNT1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeNT1.Location = New System.Drawing.Point(26, 32)
        Me.XTimeNT1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeNT1.Name = "XTimeNT1"
        Me.XTimeNT1.Size = New System.Drawing.Size(92, 20)
        Me.XTimeNT1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeNT1, "Up = RIGHT, Down = LEFT")
        '
        'HSizeNT1
        '
        Me.HSizeNT1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeNT1.Location = New System.Drawing.Point(26, 145)
        Me.HSizeNT1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeNT1.Name = "HSizeNT1"
        Me.HSizeNT1.Size = New System.Drawing.Size(92, 20)
        Me.HSizeNT1.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.HSizeNT1, "Up = BIGGER, Down = SMALLER")
        '
        'LSizeNT1
        '
        Me.LSizeNT1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeNT1.Location = New System.Drawing.Point(26, 112)
        Me.LSizeNT1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeNT1.Name = "LSizeNT1"
        Me.LSizeNT1.Size = New System.Drawing.Size(92, 20)
        Me.LSizeNT1.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.LSizeNT1, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeNT3
        '
        Me.YTimeNT3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeNT3.Location = New System.Drawing.Point(26, 65)
        Me.YTimeNT3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeNT3.Name = "YTimeNT3"
        Me.YTimeNT3.Size = New System.Drawing.Size(92, 20)
        Me.YTimeNT3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeNT3, "Up = DOWN, Down = UP")
        '
        'XTimeNT3
        '
        Me.XTimeNT3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeNT3.Location = New System.Drawing.Point(26, 32)
        Me.XTimeNT3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeNT3.Name = "XTimeNT3"
        Me.XTimeNT3.Size = New System.Drawing.Size(92, 20)
        Me.XTimeNT3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeNT3, "Up = RIGHT, Down = LEFT")
        '
        'HSizeNT3
        '
        Me.HSizeNT3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeNT3.Location = New System.Drawing.Point(26, 54)
        Me.HSizeNT3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeNT3.Name = "HSizeNT3"
        Me.HSizeNT3.Size = New System.Drawing.Size(92, 20)
        Me.HSizeNT3.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeNT3, "Up = BIGGER, Down = SMALLER")
        '
        'LSizeNT3
        '
        Me.LSizeNT3.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.LSizeNT3.Location = New System.Drawing.Point(26, 21)
        Me.LSizeNT3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.LSizeNT3.Name = "LSizeNT3"
        Me.LSizeNT3.Size = New System.Drawing.Size(92, 20)
        Me.LSizeNT3.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LSizeNT3, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeET2
        '
        Me.YTimeET2.Enabled = False
        Me.YTimeET2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeET2.Location = New System.Drawing.Point(26, 65)
        Me.YTimeET2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeET2.Name = "YTimeET2"
        Me.YTimeET2.Size = New System.Drawing.Size(92, 20)
        Me.YTimeET2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeET2, "Up = DOWN, Down = UP")
        '
        'XTimeET2
        '
        Me.XTimeET2.Enabled = False
        Me.XTimeET2.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeET2.Location = New System.Drawing.Point(26, 32)
        Me.XTimeET2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeET2.Name = "XTimeET2"
        Me.XTimeET2.Size = New System.Drawing.Size(92, 20)
        Me.XTimeET2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeET2, "Up = RIGHT, Down = LEFT")
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Enabled = False
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown12.Location = New System.Drawing.Point(26, 54)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown12.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.NumericUpDown12, "Up = BIGGER, Down = SMALLER")
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Enabled = False
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown11.Location = New System.Drawing.Point(26, 21)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown11.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.NumericUpDown11, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeET1
        '
        Me.YTimeET1.Enabled = False
        Me.YTimeET1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeET1.Location = New System.Drawing.Point(26, 65)
        Me.YTimeET1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeET1.Name = "YTimeET1"
        Me.YTimeET1.Size = New System.Drawing.Size(92, 20)
        Me.YTimeET1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeET1, "Up = DOWN, Down = UP")
        '
        'XTimeET1
        '
        Me.XTimeET1.Enabled = False
        Me.XTimeET1.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeET1.Location = New System.Drawing.Point(26, 32)
        Me.XTimeET1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeET1.Name = "XTimeET1"
        Me.XTimeET1.Size = New System.Drawing.Size(92, 20)
        Me.XTimeET1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeET1, "Up = RIGHT, Down = LEFT")
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Enabled = False
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown8.Location = New System.Drawing.Point(26, 54)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown8.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.NumericUpDown8, "Up = BIGGER, Down = SMALLER")
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Enabled = False
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(26, 21)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(92, 20)
        Me.NumericUpDown7.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.NumericUpDown7, "Up = BIGGER, Down = SMALLER")
        '
        'YTimeNT4
        '
        Me.YTimeNT4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.YTimeNT4.Location = New System.Drawing.Point(26, 65)
        Me.YTimeNT4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.YTimeNT4.Name = "YTimeNT4"
        Me.YTimeNT4.Size = New System.Drawing.Size(92, 20)
        Me.YTimeNT4.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.YTimeNT4, "Up = DOWN, Down = UP")
        '
        'XTimeNT4
        '
        Me.XTimeNT4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.XTimeNT4.Location = New System.Drawing.Point(26, 32)
        Me.XTimeNT4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.XTimeNT4.Name = "XTimeNT4"
        Me.XTimeNT4.Size = New System.Drawing.Size(92, 20)
        Me.XTimeNT4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.XTimeNT4, "Up = RIGHT, Down = LEFT")
        '
        'HSizeNT4
        '
        Me.HSizeNT4.Increment = New Decimal(New Integer() {16, 0, 0, 0})
        Me.HSizeNT4.Location = New System.Drawing.Point(26, 54)
        Me.HSizeNT4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.HSizeNT4.Name = "HSizeNT4"
        Me.HSizeNT4.Size = New System.Drawing.Size(92, 20)
        Me.HSizeNT4.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.HSizeNT4, "Up = BIGGER, Down = SMALLER")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

#End Region


End Class
