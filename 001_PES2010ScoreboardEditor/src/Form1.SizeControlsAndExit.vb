' Declares part of the main window: six group boxes, each pairing an L and an H numeric spinner
' for one numbered SC slot, along with labels, a text box, a tab control and several menu items.
' It also closes the whole application when the Exit menu item is clicked. The controls are shared
' with the rest of the partial class, which must create them before any event handlers can fire.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class subscribe to a control's events, and the
    ''' subscription follows whatever instance is later assigned to the field.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PointATV As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A NumericUpDown clamps its Value to its Minimum–Maximum range, so code reading these
    ''' spinners gets values only within that range.
    ''' </summary>
    Friend WithEvents LSizeSC4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents LSizeSC5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents LSizeSC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents LSizeSC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents LSizeSC3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents LSizeSC6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HSizeSC6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' These menu fields are declared here, but only the Exit item has a handler in this part of
    ''' the class.
    ''' </summary>
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModdingWayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Convert16943ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents To43ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents To169ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Handles binds this handler to the Exit item's Click event whenever the field holds a menu
    ''' item.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit raises FormClosing on each open form, so a handler there can cancel it.
        Application.Exit()

    End Sub


End Class
