' Reads scoreboard layout numbers from a binary file the user picks, and lets the user load a PNG
' and click on it to fill in corner points. The open handler reads unsigned 16-bit values at fixed
' offsets held in the O-prefixed fields and writes each one into its text box. Corner-point values
' are divided by 8 and also kept in the saved-prefixed fields, while positions and sizes are shown
' unscaled. The mouse handler fills those same point boxes in a fixed order, one X/Y pair per
' click, into whichever box is still empty.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows a file dialog, then fills every layout text box from the chosen file in one pass, and
    ''' unlocks the picture and edit controls once all reads have finished.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim ofd As New System.Windows.Forms.OpenFileDialog
        ofd.Filter = "All Files (*.*)|*.*"
        ofd.FileName = "*.*"
        ofd.Title = "Open Scoreboard Decompressed BIN..."


        ' On Cancel nothing is read and no state changes.
        If ofd.ShowDialog() = DialogResult.OK Then
            ' Pfad and the enabled Save item are set before any read, so they already point at the
            ' new file if a later read throws.
            Pfad = ofd.FileName
            Label149.Text = Pfad

            SaveToolStripMenuItem.Enabled = True
            ' BinaryReader reads little-endian, so bytes 50 00 give 80. The encoding argument has
            ' no effect here, because only ReadUInt16 is called. If the file is shorter than an
            ' offset plus 2, ReadUInt16 throws EndOfStreamException, leaving the boxes filled so
            ' far in place.
            Using IO As New BinaryReader(ofd.OpenFile, System.Text.Encoding.Default)
            ' Each read sets Position explicitly, so the reads do not depend on one another and
            ' could be reordered.
            IO.BaseStream.Position = OPointA
            ' The / operator does floating division, so the stored unit is eighths. For example,
            ' 80 becomes "10" and 84 becomes "10.5". The string goes both to savedPointA and to
            ' the box, so the saved copy matches what the box first showed.
            savedPointA = CStr(IO.ReadUInt16 / 8)
            PointA.Text = savedPointA

            ' The second coordinate of each point sits in the two bytes right after the first, at
            ' offset + 2.
            IO.BaseStream.Position = OPointA + 2
            savedPointA2 = CStr(IO.ReadUInt16 / 8)
            PointA2.Text = savedPointA2

            IO.BaseStream.Position = OPointB
            savedPointB = CStr(IO.ReadUInt16 / 8)
            PointB.Text = savedPointB

            IO.BaseStream.Position = OPointB + 2
            savedPointB2 = CStr(IO.ReadUInt16 / 8)
            PointB2.Text = savedPointB2

            IO.BaseStream.Position = OPointC
            savedPointC = CStr(IO.ReadUInt16 / 8)
            PointC.Text = savedPointC

            IO.BaseStream.Position = OPointC + 2
            savedPointC2 = CStr(IO.ReadUInt16 / 8)
            PointC2.Text = savedPointC2


            IO.BaseStream.Position = OPointD
            savedPointD = CStr(IO.ReadUInt16 / 8)
            PointD.Text = savedPointD

            IO.BaseStream.Position = OPointD + 2
            savedPointD2 = CStr(IO.ReadUInt16 / 8)
            PointD2.Text = savedPointD2

            ' The TV set of four points follows the same layout and scaling as points A to D.
            IO.BaseStream.Position = OPointATV
            savedPointATV = CStr(IO.ReadUInt16 / 8)
            PointATV.Text = savedPointATV

            IO.BaseStream.Position = OPointATV + 2
            savedPointATV2 = CStr(IO.ReadUInt16 / 8)
            PointATV2.Text = savedPointATV2

            IO.BaseStream.Position = OPointBTV
            savedPointBTV = CStr(IO.ReadUInt16 / 8)

            PointBTV.Text = savedPointBTV

            IO.BaseStream.Position = OPointBTV + 2
            savedPointBTV2 = CStr(IO.ReadUInt16 / 8)

            PointBTV2.Text = savedPointBTV2

            IO.BaseStream.Position = OPointCTV
            savedPointCTV = CStr(IO.ReadUInt16 / 8)
            PointCTV.Text = savedPointCTV

            IO.BaseStream.Position = OPointCTV + 2
            savedPointCTV2 = CStr(IO.ReadUInt16 / 8)
            PointCTV2.Text = savedPointCTV2

            IO.BaseStream.Position = OPointDTV
            savedPointDTV = CStr(IO.ReadUInt16 / 8)
            PointDTV.Text = savedPointDTV

            IO.BaseStream.Position = OPointDTV + 2
            savedPointDTV2 = CStr(IO.ReadUInt16 / 8)
            PointDTV2.Text = savedPointDTV2


            ' Positions from here on are shown as raw 16-bit values, with no division by 8.
            IO.BaseStream.Position = OXMain
            XMain.Text = CStr(IO.ReadUInt16)


            IO.BaseStream.Position = OYMain
            YMain.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScoreboard
            XSBValue.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScoreboard
            YSBValue.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXTV
            XTV.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYTV
            YTV.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXDoppel
            XDoppel.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYDoppel
            YDoppel.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXMainScore
            XMainScore.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYMainScore
            YMainScore.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore1
            XScore1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore1
            YScore1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore2
            XScore2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore2
            YScore2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore3
            XScore3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore3
            YScore3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore4
            XScore4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore4
            YScore4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore5
            XScore5.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore5
            YScore5.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXScore6
            XScore6.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYScore6
            YScore6.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXFlagH
            XFlagH.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYFlagH
            YFlagH.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXFlagA
            XFlagA.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYFlagA
            YFlagA.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXTimeNT1
            XTimeNT1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYTimeNT1
            YTimeNT1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXTimeNT2
            XTimeNT2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYTimeNT2
            YTimeNT2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXTimeNT3
            XTimeNT3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYTimeNT3
            YTimeNT3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXTimeNT4
            XTimeNT4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYTimeNT4
            YTimeNT4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXMainET
            XMainET.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYMainET
            YMainET.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OXLoss
            XLoss.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OYLoss
            YLoss.Text = CStr(IO.ReadUInt16)

            ' The L points go back to the eighths scaling used by the corner points, unlike the
            ' positions just above them.
            IO.BaseStream.Position = OXLPointA
            savedXLPointA = CStr(IO.ReadUInt16 / 8)
            XLPointA.Text = savedXLPointA

            IO.BaseStream.Position = OYLPointA
            savedYLPointA = CStr(IO.ReadUInt16 / 8)
            YLPointA.Text = savedYLPointA

            IO.BaseStream.Position = OXLPointB
            savedXLPointB = CStr(IO.ReadUInt16 / 8)
            XLPointB.Text = savedXLPointB

            IO.BaseStream.Position = OYLPointB
            savedYLPointB = CStr(IO.ReadUInt16 / 8)
            YLPointB.Text = savedYLPointB

            IO.BaseStream.Position = OXLPointC
            savedXLPointC = CStr(IO.ReadUInt16 / 8)
            XLPointC.Text = savedXLPointC

            IO.BaseStream.Position = OYLPointC
            savedYLPointC = CStr(IO.ReadUInt16 / 8)
            YLPointC.Text = savedYLPointC

            IO.BaseStream.Position = OXLPointD
            savedXLPointD = CStr(IO.ReadUInt16 / 8)
            XLPointD.Text = savedXLPointD

            IO.BaseStream.Position = OYLPointD
            savedYLPointD = CStr(IO.ReadUInt16 / 8)
            YLPointD.Text = savedYLPointD

            'DIMENSIONES
            IO.BaseStream.Position = OLSizeNT1
            ' Each NT or SC element has a pair of sizes, L and H, read unscaled from separate
            ' offsets.
            LSizeNT1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeNT1
            HSizeNT1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeNT2
            LSizeNT2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeNT2
            HSizeNT2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeNT3
            LSizeNT3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeNT3
            HSizeNT3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeNT4
            LSizeNT4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeNT4
            HSizeNT4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC1
            LSizeSC1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC1
            HSizeSC1.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC2
            LSizeSC2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC2
            HSizeSC2.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC3
            LSizeSC3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC3
            HSizeSC3.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC4
            LSizeSC4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC4
            HSizeSC4.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC5
            LSizeSC5.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC5
            HSizeSC5.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OLSizeSC6
            LSizeSC6.Text = CStr(IO.ReadUInt16)

            IO.BaseStream.Position = OHSizeSC6
            HSizeSC6.Text = CStr(IO.ReadUInt16)

            ' The Using block would dispose the reader anyway. Close here just releases the file
            ' before the buttons below are enabled.
            IO.Close()
            End Using

            ' Reached only if every read succeeded, so the picture button and Edit menu stay
            ' locked after a failed open.
            Button1.Enabled = True
            EditToolStripMenuItem.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads a PNG into PictureBox1 and enables the point-picking and related buttons. Nothing
    ''' changes if the dialog is cancelled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As New System.Windows.Forms.OpenFileDialog
        ofd.Filter = "PNG (*.PNG)|*.PNG"
        ' FileName sets the text shown in the dialog's name box, not a real file.
        ofd.FileName = "Open Picture..."
        If ofd.ShowDialog() = DialogResult.OK Then
            ' Load reads the image at once and throws if the file cannot be read as an image, in
            ' which case no buttons are enabled.
            PictureBox1.Load(ofd.FileName)
            Label7.Text = ofd.FileName
            StartUV.Enabled = True
            Reset.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True
        End If
    End Sub



    ''' <summary>
    ''' Each click fills the first empty point in a fixed order: A to D, then TV A to D, then L A to
    ''' D. Only the X box is checked, and the Y box is written alongside it. The open handler fills
    ''' every one of these boxes, so clicks change nothing until some X box has been emptied.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If PointA.Text = "" Then
            ' e.X and e.Y are pixels relative to the picture box and are stored as they are,
            ' without the division by 8 used when reading the file.
            PointA.Text = CStr(e.X)
            PointA2.Text = CStr(e.Y)
            Label8.Text = "Click on Point B"

        ElseIf PointB.Text = "" Then
            PointB.Text = CStr(e.X)
            PointB2.Text = CStr(e.Y)
            Label8.Text = "Click on Point C"
        ElseIf PointC.Text = "" Then
            PointC.Text = CStr(e.X)
            PointC2.Text = CStr(e.Y)
            Label8.Text = "Click on Point D"
        ElseIf PointD.Text = "" Then
            PointD.Text = CStr(e.X)
            PointD2.Text = CStr(e.Y)
            Label8.Text = "Done"
            ' A disabled control raises no MouseDown, so picking stops here until PictureBox1 is
            ' enabled again. The TV and L points can only be reached after that.
            PictureBox1.Enabled = False
        ElseIf PointATV.Text = "" Then
            PointATV.Text = CStr(e.X)
            PointATV2.Text = CStr(e.Y)
            Label15.Text = "Click on Point B"

        ElseIf PointBTV.Text = "" Then
            PointBTV.Text = CStr(e.X)
            PointBTV2.Text = CStr(e.Y)
            Label15.Text = "Click on Point C"
        ElseIf PointCTV.Text = "" Then
            PointCTV.Text = CStr(e.X)
            PointCTV2.Text = CStr(e.Y)
            Label15.Text = "Click on Point D"
        ElseIf PointDTV.Text = "" Then
            PointDTV.Text = CStr(e.X)
            PointDTV2.Text = CStr(e.Y)
            Label15.Text = "Done"
        ElseIf XLPointA.Text = "" Then
            XLPointA.Text = CStr(e.X)
            YLPointA.Text = CStr(e.Y)
            Label139.Text = "Click on Point B"

        ElseIf XLPointB.Text = "" Then
            XLPointB.Text = CStr(e.X)
            YLPointB.Text = CStr(e.Y)
            Label139.Text = "Click on Point C"
        ElseIf XLPointC.Text = "" Then
            XLPointC.Text = CStr(e.X)
            YLPointC.Text = CStr(e.Y)
            Label139.Text = "Click on Point D"
        ElseIf XLPointD.Text = "" Then
            XLPointD.Text = CStr(e.X)
            YLPointD.Text = CStr(e.Y)
            Label139.Text = "Done"
            ' Disabling the picture after L Point D ends the sequence. Any further click, once
            ' re-enabled, finds all boxes filled and does nothing.
            PictureBox1.Enabled = False
        End If

    End Sub

End Class
