' Declares part of the Form1 window, which derives from the Windows Forms Form, as a list of
' control fields and nothing else: labels, group boxes, two panels, a tab page, and NumericUpDown
' fields. Most of the NumericUpDown fields are named as X/Y pairs for two scores, a flag and four
' ET times, plus an NT4 time. LSize/HSize pairs exist for NT3 and NT4. Every field stays Nothing
' until a control is assigned to it, and no part of this code reads or sets any values.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend lets any code in the same assembly reach each control. WithEvents lets methods in any
    ''' part of Form1 attach to its events through a Handles clause, and assigning a new control to
    ''' the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' XScore1 and YScore1 form one X/Y pair, and the trailing digit ties them together. A
    ''' NumericUpDown Value is a Decimal kept between the control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents XScore1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YScore1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' This second score pair matches XScore1 and YScore1 by its trailing digit 2.
    ''' </summary>
    Friend WithEvents XScore2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YScore2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' XFlagH and YFlagH keep the X/Y naming but end in H instead of a digit.
    ''' </summary>
    Friend WithEvents XFlagH As System.Windows.Forms.NumericUpDown
    Friend WithEvents YFlagH As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown13 and NumericUpDown14 have generic names that link them to no pair, so check
    ''' every place they are read before changing them.
    ''' </summary>
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ET time pairs are numbered 1 to 4 but declared in the order 4, 3, 1, 2, so the digit in
    ''' the name identifies each pair, not its place in this list.
    ''' </summary>
    Friend WithEvents XTimeET4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YTimeET4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents XTimeET3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YTimeET3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' LSizeNT4 and HSizeNT4 share the NT4 suffix with XTimeNT4 and YTimeNT4 below.
    ''' </summary>
    Friend WithEvents LSizeNT4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeNT4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents XTimeNT4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YTimeNT4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents XTimeET1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YTimeET1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents XTimeET2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents YTimeET2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' LSizeNT3 and HSizeNT3 are the NT3 size pair; no XTimeNT3 or YTimeNT3 field is declared here.
    ''' </summary>
    Friend WithEvents LSizeNT3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeNT3 As System.Windows.Forms.NumericUpDown
End Class
