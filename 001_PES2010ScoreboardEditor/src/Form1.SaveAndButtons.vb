Option Explicit On

Imports System.IO.Ports
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Xml.Serialization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'Save Bin file - Neue Dialogbox: Bin speichern
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        With dlg
            .DefaultExt = ""
            .FileName = "*.BIN"
            .Filter = "Bin File (*.BIN)|*.BIN"
            .FilterIndex = 1
            .OverwritePrompt = False
            .Title = "Select the bin file to import"
            dlg.FileName = Pfad
            ' FileMode.Open requires Pfad to name an existing file, and that file is changed in
            ' place. Each write below replaces just the 2 bytes at its offset, and every other
            ' byte keeps its value. BinaryWriter writes each UShort little-endian, the same layout
            ' ReadUInt16 uses when opening, so a value saved and then reopened comes back
            ' unchanged.
            Using savebin As New System.IO.BinaryWriter(File.Open(Pfad, FileMode.Open))
            ' The F and S values are UShort, so each Write call emits exactly 2 bytes. The P
            ' intermediates are Strings, so a scaled product is turned into text and then
            ' converted again to UShort. That conversion rounds a fraction to the nearest whole
            ' number and throws OverflowException for anything outside 0 to 65535.
            Dim FPointAX As UShort
            Dim FPointAY As UShort
            Dim FPointBX As UShort
            Dim FPointBY As UShort
            Dim FPointCX As UShort
            Dim FPointCY As UShort
            Dim FPointDX As UShort
            Dim FPointDY As UShort
            Dim FPointATVX As UShort
            Dim FPointATVY As UShort
            Dim FPointBTVX As UShort
            Dim FPointBTVY As UShort
            Dim FPointCTVX As UShort
            Dim FPointCTVY As UShort
            Dim FPointDTVX As UShort
            Dim FPointDTVY As UShort
            Dim FXLA As UShort
            Dim FXLB As UShort
            Dim FXLC As UShort
            Dim FXLD As UShort
            Dim FYLA As UShort
            Dim FYLB As UShort
            Dim FYLC As UShort
            Dim FYLD As UShort
            Dim FLS1 As UShort
            Dim FHS1 As UShort
            Dim FLS2 As UShort
            Dim FHS2 As UShort
            Dim FLS3 As UShort
            Dim FHS3 As UShort
            Dim FLS4 As UShort
            Dim FHS4 As UShort
            Dim FLSC1 As UShort
            Dim FHSC1 As UShort
            Dim FLSC2 As UShort
            Dim FHSC2 As UShort
            Dim FLSC3 As UShort
            Dim FHSC3 As UShort
            Dim FLSC4 As UShort
            Dim FHSC4 As UShort
            Dim FLSC5 As UShort
            Dim FHSC5 As UShort
            Dim FLSC6 As UShort
            Dim FHSC6 As UShort
            Dim PXPointA As String
            Dim PYPointA As String
            Dim PXPointB As String
            Dim PYPointB As String
            Dim PXPointC As String
            Dim PYPointC As String
            Dim PXPointD As String
            Dim PYPointD As String
            Dim PLXA As String
            Dim PLXB As String
            Dim PLXC As String
            Dim PLXD As String
            Dim PLYA As String
            Dim PLYB As String
            Dim PLYC As String
            Dim PLYD As String
            Dim PXTVA As String
            Dim PXTVB As String
            Dim PXTVC As String
            Dim PXTVD As String
            Dim PYTVA As String
            Dim PYTVB As String
            Dim PYTVC As String
            Dim PYTVD As String
            Dim SXMain As UShort
            Dim SYMain As UShort
            Dim SXSBV As UShort
            Dim SYSBV As UShort
            Dim SXTV As UShort
            Dim SYTV As UShort
            Dim SXDop As UShort
            Dim SYDop As UShort
            Dim SXMainS As UShort
            Dim SYMainS As UShort
            Dim SXSco1 As UShort
            Dim SYSco1 As UShort
            Dim SXSco2 As UShort
            Dim SYSco2 As UShort
            Dim SXSco3 As UShort
            Dim SYSco3 As UShort
            Dim SXSco4 As UShort
            Dim SYSco4 As UShort
            Dim SXSco5 As UShort
            Dim SYSco5 As UShort
            Dim SXSco6 As UShort
            Dim SYSco6 As UShort
            Dim SXFH As UShort
            Dim SYFH As UShort
            Dim SXFA As UShort
            Dim SYFA As UShort
            Dim SXT1 As UShort
            Dim SYT1 As UShort
            Dim SXT2 As UShort
            Dim SYT2 As UShort
            Dim SXT3 As UShort
            Dim SYT3 As UShort
            Dim SXT4 As UShort
            Dim SYT4 As UShort
            Dim SXMET As UShort
            Dim SYMET As UShort
            Dim SXLoss As UShort
            Dim SYLoss As UShort
            ' Corner points go back with the inverse of the divide-by-8 used when opening: text
            ' 150.5 becomes 1204, which reopens as 150.5, and a clicked pixel such as 150 is saved
            ' as 1200. Empty or non-numeric text makes CDbl throw. The writes made before that
            ' point stay in the file, and the success message is skipped.
            PXPointA = CDbl(PointA.Text) * 8
            savebin.BaseStream.Position = OPointA
            FPointAX = PXPointA
            savebin.Write(FPointAX)
            PYPointA = CDbl(PointA2.Text) * 8
            ' The Y value sits 2 bytes after X, matching the adjacent pair layout the Open handler
            ' reads.
            savebin.BaseStream.Position = OPointA + 2
            FPointAY = PYPointA
            savebin.Write(FPointAY)
            PXPointB = CDbl(PointB.Text) * 8
            savebin.BaseStream.Position = OPointB
            FPointBX = PXPointB
            savebin.Write(FPointBX)
            PYPointB = CDbl(PointB2.Text) * 8
            savebin.BaseStream.Position = OPointB + 2
            FPointBY = PYPointB
            savebin.Write(FPointBY)
            PXPointC = CDbl(PointC.Text) * 8
            savebin.BaseStream.Position = OPointC
            FPointCX = PXPointC
            savebin.Write(FPointCX)
            PYPointC = CDbl(PointC2.Text) * 8
            savebin.BaseStream.Position = OPointC + 2
            FPointCY = PYPointC
            savebin.Write(FPointCY)
            PXPointD = CDbl(PointD.Text) * 8
            savebin.BaseStream.Position = OPointD
            FPointDX = PXPointD
            savebin.Write(FPointDX)
            PYPointD = CDbl(PointD2.Text) * 8
            savebin.BaseStream.Position = OPointD + 2
            FPointDY = PYPointD
            savebin.Write(FPointDY)
            ' The TV corners use the same adjacent pair layout and the same multiplication by 8 as
            ' the main corners.
            PXTVA = CDbl(PointATV.Text) * 8
            savebin.BaseStream.Position = OPointATV
            FPointATVX = PXTVA
            savebin.Write(FPointATVX)
            PYTVA = CDbl(PointATV2.Text) * 8
            savebin.BaseStream.Position = OPointATV + 2
            FPointATVY = PYTVA
            savebin.Write(FPointATVY)
            PXTVB = CDbl(PointBTV.Text) * 8
            savebin.BaseStream.Position = OPointBTV
            FPointBTVX = PXTVB
            savebin.Write(FPointBTVX)
            PYTVB = CDbl(PointBTV2.Text) * 8
            savebin.BaseStream.Position = OPointBTV + 2
            FPointBTVY = PYTVB
            savebin.Write(FPointBTVY)
            PXTVC = CDbl(PointCTV.Text) * 8
            savebin.BaseStream.Position = OPointCTV
            FPointCTVX = PXTVC
            savebin.Write(FPointCTVX)
            PYTVC = CDbl(PointCTV2.Text) * 8
            savebin.BaseStream.Position = OPointCTV + 2
            FPointCTVY = PYTVC
            savebin.Write(FPointCTVY)
            PXTVD = CDbl(PointDTV.Text) * 8
            savebin.BaseStream.Position = OPointDTV
            FPointDTVX = PXTVD
            savebin.Write(FPointDTVX)
            PYTVD = CDbl(PointDTV2.Text) * 8
            savebin.BaseStream.Position = OPointDTV + 2
            FPointDTVY = PYTVD
            savebin.Write(FPointDTVY)


            ' From here positions are written as typed, unscaled, matching how Open shows them.
            ' Assigning the box text to a UShort converts it implicitly, so text 300 is written as
            ' 300. Text that is not a number from 0 to 65535 throws before the write.
            savebin.BaseStream.Position = OXMain

            SXMain = XMain.Text
            savebin.Write(SXMain)
            savebin.BaseStream.Position = OYMain

            SYMain = YMain.Text
            savebin.Write(SYMain)

            savebin.BaseStream.Position = OXScoreboard

            SXSBV = XSBValue.Text
            savebin.Write(SXSBV)

            savebin.BaseStream.Position = OYScoreboard

            SYSBV = YSBValue.Text
            savebin.Write(SYSBV)

            savebin.BaseStream.Position = OXTV

            SXTV = XTV.Text
            savebin.Write(SXTV)

            savebin.BaseStream.Position = OYTV

            SYTV = YTV.Text
            savebin.Write(SYTV)

            savebin.BaseStream.Position = OXDoppel

            SXDop = XDoppel.Text
            savebin.Write(SXDop)

            savebin.BaseStream.Position = OYDoppel

            SYDop = YDoppel.Text
            savebin.Write(SYDop)

            savebin.BaseStream.Position = OXMainScore

            'Main Scoreboard Score X
            SXMainS = XMainScore.Text
            savebin.Write(SXMainS)

            savebin.BaseStream.Position = OYMainScore
            'Main Scoreboard Score Y
            SYMainS = YMainScore.Text
            savebin.Write(SYMainS)

            savebin.BaseStream.Position = OXScore1

            SXSco1 = XScore1.Text
            savebin.Write(SXSco1)

            savebin.BaseStream.Position = OYScore1

            SYSco1 = YScore1.Text
            savebin.Write(SYSco1)

            savebin.BaseStream.Position = OXScore2

            SXSco2 = XScore2.Text
            savebin.Write(SXSco2)

            savebin.BaseStream.Position = OYScore2

            SYSco2 = YScore2.Text
            savebin.Write(SYSco2)

            savebin.BaseStream.Position = OXScore3

            SXSco3 = XScore3.Text
            savebin.Write(SXSco3)

            savebin.BaseStream.Position = OYScore3

            SYSco3 = YScore3.Text
            savebin.Write(SYSco3)

            savebin.BaseStream.Position = OXScore4

            SXSco4 = XScore4.Text
            savebin.Write(SXSco4)

            savebin.BaseStream.Position = OYScore4

            SYSco4 = YScore4.Text
            savebin.Write(SYSco4)

            savebin.BaseStream.Position = OXScore5

            SXSco5 = XScore5.Text
            savebin.Write(SXSco5)

            savebin.BaseStream.Position = OYScore5

            SYSco5 = YScore5.Text
            savebin.Write(SYSco5)

            savebin.BaseStream.Position = OXScore6

            SXSco6 = XScore6.Text
            savebin.Write(SXSco6)

            savebin.BaseStream.Position = OYScore6

            SYSco6 = YScore6.Text
            savebin.Write(SYSco6)

            savebin.BaseStream.Position = OXFlagH

            SXFH = XFlagH.Text
            savebin.Write(SXFH)

            savebin.BaseStream.Position = OYFlagH

            SYFH = YFlagH.Text
            savebin.Write(SYFH)

            savebin.BaseStream.Position = OXFlagA

            SXFA = XFlagA.Text
            savebin.Write(SXFA)

            savebin.BaseStream.Position = OYFlagA

            SYFA = YFlagA.Text
            savebin.Write(SYFA)

            savebin.BaseStream.Position = OXTimeNT1

            SXT1 = XTimeNT1.Text
            savebin.Write(SXT1)

            savebin.BaseStream.Position = OYTimeNT1

            SYT1 = YTimeNT1.Text
            savebin.Write(SYT1)

            savebin.BaseStream.Position = OXTimeNT2

            SXT2 = XTimeNT2.Text
            savebin.Write(SXT2)

            savebin.BaseStream.Position = OYTimeNT2

            SYT2 = YTimeNT2.Text
            savebin.Write(SYT2)

            savebin.BaseStream.Position = OXTimeNT3

            SXT3 = XTimeNT3.Text
            savebin.Write(SXT3)

            savebin.BaseStream.Position = OYTimeNT3

            SYT3 = YTimeNT3.Text
            savebin.Write(SYT3)

            savebin.BaseStream.Position = OXTimeNT4

            SXT4 = XTimeNT4.Text
            savebin.Write(SXT4)

            savebin.BaseStream.Position = OYTimeNT4

            SYT4 = YTimeNT4.Text
            savebin.Write(SYT4)

            savebin.BaseStream.Position = OXMainET

            SXMET = XMainET.Text
            savebin.Write(SXMET)

            savebin.BaseStream.Position = OYMainET

            SYMET = YMainET.Text
            savebin.Write(SYMET)

            'Logos replacement

            PLXA = CDbl(XLPointA.Text) * 8
            ' Rounding means a typed value that is not a multiple of one eighth does not survive
            ' the round trip: 10.3 becomes 82.4, is stored as 82 and reopens as 10.25.
            savebin.BaseStream.Position = OXLPointA
            FXLA = PLXA
            savebin.Write(FXLA)

            PLYA = CDbl(YLPointA.Text) * 8
            savebin.BaseStream.Position = OYLPointA
            FYLA = PLYA
            savebin.Write(FYLA)

            PLXB = CDbl(XLPointB.Text) * 8
            savebin.BaseStream.Position = OXLPointB
            FXLB = PLXB
            savebin.Write(FXLB)

            PLYB = CDbl(YLPointB.Text) * 8
            savebin.BaseStream.Position = OYLPointB
            FYLB = PLYB
            savebin.Write(FYLB)

            PLXC = CDbl(XLPointC.Text) * 8
            savebin.BaseStream.Position = OXLPointC
            FXLC = PLXC
            savebin.Write(FXLC)

            PLYC = CDbl(YLPointC.Text) * 8
            savebin.BaseStream.Position = OYLPointC
            FYLC = PLYC
            savebin.Write(FYLC)

            PLXD = CDbl(XLPointD.Text) * 8
            savebin.BaseStream.Position = OXLPointD
            FXLD = PLXD
            savebin.Write(FXLD)
            PLYD = CDbl(YLPointD.Text) * 8
            savebin.BaseStream.Position = OYLPointD
            FYLD = PLYD
            savebin.Write(FYLD)


            ' The order of writes carries no meaning, because each write seeks first. Only two
            ' names in Positions.xml sharing an offset would let a later write replace an earlier
            ' one.
            savebin.BaseStream.Position = OXLoss

            SXLoss = XLoss.Text
            savebin.Write(SXLoss)

            savebin.BaseStream.Position = OYLoss

            SYLoss = YLoss.Text
            savebin.Write(SYLoss)

            'Text

            savebin.BaseStream.Position = OLSizeNT1

            ' Sizes are written as typed, one UShort per L and H value, under the same 0 to 65535
            ' rule as positions.
            FLS1 = LSizeNT1.Text
            savebin.Write(FLS1)

            savebin.BaseStream.Position = OHSizeNT1

            FHS1 = HSizeNT1.Text
            savebin.Write(FHS1)

            savebin.BaseStream.Position = OLSizeNT2

            FLS2 = LSizeNT2.Text
            savebin.Write(FLS2)

            savebin.BaseStream.Position = OHSizeNT2

            FHS2 = HSizeNT2.Text
            savebin.Write(FHS2)

            savebin.BaseStream.Position = OLSizeNT3

            FLS3 = LSizeNT3.Text
            savebin.Write(FLS3)

            savebin.BaseStream.Position = OHSizeNT3

            FHS3 = HSizeNT3.Text
            savebin.Write(FHS3)

            savebin.BaseStream.Position = OLSizeNT4

            FLS4 = LSizeNT4.Text
            savebin.Write(FLS4)

            savebin.BaseStream.Position = OHSizeNT4

            FHS4 = HSizeNT4.Text
            savebin.Write(FHS4)

            'Score North

            savebin.BaseStream.Position = OLSizeSC1

            FLSC1 = LSizeSC1.Text
            savebin.Write(FLSC1)

            savebin.BaseStream.Position = OHSizeSC1

            FHSC1 = HSizeSC1.Text
            savebin.Write(FHSC1)

            savebin.BaseStream.Position = OLSizeSC2

            FLSC2 = LSizeSC2.Text
            savebin.Write(FLSC2)

            savebin.BaseStream.Position = OHSizeSC2

            FHSC2 = HSizeSC2.Text
            savebin.Write(FHSC2)

            savebin.BaseStream.Position = OLSizeSC3

            FLSC3 = LSizeSC3.Text
            savebin.Write(FLSC3)

            savebin.BaseStream.Position = OHSizeSC3

            FHSC3 = HSizeSC3.Text
            savebin.Write(FHSC3)

            savebin.BaseStream.Position = OLSizeSC4

            FLSC4 = LSizeSC4.Text
            savebin.Write(FLSC4)

            savebin.BaseStream.Position = OHSizeSC4

            FHSC4 = HSizeSC4.Text
            savebin.Write(FHSC4)

            savebin.BaseStream.Position = OLSizeSC5

            FLSC5 = LSizeSC5.Text
            savebin.Write(FLSC5)

            savebin.BaseStream.Position = OHSizeSC5

            FHSC5 = HSizeSC5.Text
            savebin.Write(FHSC5)

            savebin.BaseStream.Position = OLSizeSC6

            FLSC6 = LSizeSC6.Text
            savebin.Write(FLSC6)

            savebin.BaseStream.Position = OHSizeSC6

            FHSC6 = HSizeSC6.Text
            savebin.Write(FHSC6)


            ' Closing here flushes the file stream, so the bytes are on disk before the message
            ' below is shown. End Using then disposes a writer that is already closed, which does
            ' nothing more.
            savebin.Close()
            End Using
            ' This line is reached only when every conversion and write above succeeded, since any
            ' exception leaves the method first. Pfad is shown so the user sees which file was
            ' changed.
            MessageBox.Show("Save succesfull! " + vbNewLine + Pfad, "PES2010 ScoreboardEditor by zenlelix", MessageBoxButtons.OK)
        End With
    End Sub

    'Change Increment Value
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Sets the step that the up and down arrows add to eight position boxes, the main,
        ' scoreboard, TV and Doppel X and Y, while every other box keeps its own step. The handler
        ' runs on every change of Checked, including when this button is unchecked, and does not
        ' test which button ended up checked.
        XMain.Increment = 1
        YMain.Increment = 1
        XSBValue.Increment = 1
        YSBValue.Increment = 1
        XTV.Increment = 1
        YTV.Increment = 1
        XDoppel.Increment = 1
        YDoppel.Increment = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The same eight boxes get a step of 100 here, and the RadioButton3 and RadioButton4
        ' handlers repeat this with 250 and 500.
        XMain.Increment = 100
        YMain.Increment = 100
        XSBValue.Increment = 100
        YSBValue.Increment = 100
        XTV.Increment = 100
        YTV.Increment = 100
        XDoppel.Increment = 100
        YDoppel.Increment = 100
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        XMain.Increment = 250
        YMain.Increment = 250
        XSBValue.Increment = 250
        YSBValue.Increment = 250
        XTV.Increment = 250
        YTV.Increment = 250
        XDoppel.Increment = 250
        YDoppel.Increment = 250
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        XMain.Increment = 500
        YMain.Increment = 500
        XSBValue.Increment = 500
        YSBValue.Increment = 500
        XTV.Increment = 500
        YTV.Increment = 500
        XDoppel.Increment = 500
        YDoppel.Increment = 500
    End Sub

    ''' <summary>
    ''' Restores the L points to the values read when the file was opened, the L counterpart of
    ''' Reset. PictureBox1 and the prompt in Label139 are left as they are. Once restored from a
    ''' file, all eight L boxes hold text, so further clicks fill no L point until Button9 clears
    ''' them.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        XLPointA.Text = savedXLPointA
        XLPointB.Text = savedXLPointB
        XLPointC.Text = savedXLPointC
        XLPointD.Text = savedXLPointD
        YLPointA.Text = savedYLPointA
        YLPointB.Text = savedYLPointB
        YLPointC.Text = savedYLPointC
        YLPointD.Text = savedYLPointD
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Clicks reach the L branch of PictureBox1_MouseDown only when PointA to PointD and
        ' PointATV to PointDTV all hold text, because that handler fills the first empty box in
        ' order. If a main or TV box is empty, the next click goes there instead.
        PictureBox1.Enabled = True
        YLPointA.Text = ""
        YLPointB.Text = ""
        YLPointC.Text = ""
        YLPointD.Text = ""
        XLPointA.Text = ""
        XLPointB.Text = ""
        XLPointC.Text = ""
        XLPointD.Text = ""
        ' The L prompt restarts at Point A, matching the first box MouseDown will fill once the
        ' main and TV sets are complete.
        Label139.Text = "Click on Point A"

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clears the TV set so the picker can fill it again. Clicks fill the TV points only when
        ' PointA to PointD already hold text, and once PointDTV is filled, the next click goes on
        ' to the first empty L point.
        PictureBox1.Enabled = True

        PointATV.Text = ""


        PointBTV.Text = ""


        PointCTV.Text = ""


        PointDTV.Text = ""


        PointATV2.Text = ""


        PointBTV2.Text = ""


        PointCTV2.Text = ""

        PointDTV2.Text = ""
        Label15.Text = "Click on Point A"
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Puts back the TV corner values read when the file was opened. Like Reset, it leaves
        ' PictureBox1 and the prompt in Label15 unchanged.
        PointATV.Text = savedPointATV
        PointBTV.Text = savedPointBTV
        PointCTV.Text = savedPointCTV
        PointDTV.Text = savedPointDTV

        PointATV2.Text = savedPointATV2
        PointBTV2.Text = savedPointBTV2
        PointCTV2.Text = savedPointCTV2
        PointDTV2.Text = savedPointDTV2
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim credits As String
        Dim reader As StreamReader

        ' Credits.txt is looked up beside the executable through Application.StartupPath, like
        ' Positions.xml. If the file is missing, the StreamReader constructor throws
        ' FileNotFoundException and no message box appears.
        reader = New StreamReader(Application.StartupPath & "\Credits.txt")

        credits = reader.ReadToEnd
        reader.Close()

        ' The whole file is shown as one message, with its line breaks kept.
        MessageBox.Show(credits, "PES2010 ScoreboardEditor Credits", MessageBoxButtons.OK)
    End Sub

    Private Sub ModdingWayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingWayToolStripMenuItem.Click
        ' Process.Start given a web address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.moddingway.com/")
    End Sub

    Private Sub To169ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles To169ToolStripMenuItem.Click
        ' Option Strict is off, so + with a String and a number converts the text to Double and
        ' adds them: text 300 becomes 4508. Only XTV changes, and nothing is written until Save.
        ' Choosing this twice adds 8416 in all.
        XTV.Text = XTV.Text + 4208
        MessageBox.Show("Scoreboard converted from 4:3 to 16:9." + vbNewLine + "You must save the Scoreboard!", "PES2010 ScoreboardEditor by zenlelix", MessageBoxButtons.OK)
    End Sub

    Private Sub To43ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles To43ToolStripMenuItem.Click
        ' The inverse of the 16:9 step: text 4508 becomes 300, so choosing To169 and then this
        ' returns XTV to its starting value.
        XTV.Text = XTV.Text - 4208
        MessageBox.Show("Scoreboard converted from 16:9 to 4:3." + vbNewLine + "You must save the Scoreboard!", "PES2010 ScoreboardEditor by zenlelix", MessageBoxButtons.OK)
    End Sub
End Class
