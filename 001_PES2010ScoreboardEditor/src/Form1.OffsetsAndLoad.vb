' Holds the form's coordinate settings and its UV point text boxes. At load, Form1_Load walks
' Positions.xml once and copies the text of each recognised element into the O-prefixed string
' field with the matching name; nothing here converts those strings to numbers. StartUV empties
' the eight point boxes, enables PictureBox1 and prompts for Point A. The Reset button puts those
' same eight boxes back from the saved-point strings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Old Config"

    ''' <summary>
    ''' Each field starts as Nothing and is set only when Form1_Load meets an element whose name
    ''' matches it. If Positions.xml lacks an element, its field stays Nothing. If a name appears
    ''' twice, the later element wins. Values are kept as the raw text of the element.
    ''' </summary>
    Dim OPointA, OPointB, OPointC, OPointD, OPointATV, OPointBTV, OPointCTV, OPointDTV, OXMain, OYMain, OXScoreboard, OYScoreboard, OXTV, OYTV, OXDoppel, OYDoppel, OXMainScore, _
        OYMainScore, OXScore1, OXScore2, OXScore3, OXScore4, OXScore5, OXScore6, OYScore1, OYScore2, OYScore3, OYScore4, OYScore5, OYScore6, OXFlagH, OYFlagH, _
        OXFlagA, OYFlagA, OXTimeNT1, OXTimeNT2, OXTimeNT3, OXTimeNT4, OYTimeNT1, OYTimeNT2, OYTimeNT3, OYTimeNT4, OXMainET, OYMainET, OXLPointA, OXLPointB, _
        OXLPointC, OXLPointD, OYLPointA, OYLPointB, OYLPointC, OYLPointD, OXLoss, OYLoss, OLSizeNT1, OLSizeNT2, OLSizeNT3, OLSizeNT4, OHSizeNT1, OHSizeNT2, _
        OHSizeNT3, OHSizeNT4, OLSizeSC1, OLSizeSC2, OLSizeSC3, OLSizeSC4, OLSizeSC5, OLSizeSC6, OHSizeSC1, OHSizeSC2, OHSizeSC3, OHSizeSC4, OHSizeSC5, OHSizeSC6 As String

#End Region


#Region "Saved Points"

    ''' <summary>
    ''' Reset copies each into the point box it is named after: savedPointA into PointA, and so on.
    ''' Whatever they hold when Reset is clicked is what the user gets back.
    ''' </summary>
    Dim savedPointA, savedPointA2, savedPointB, savedPointB2, savedPointC, savedPointC2, savedPointD, savedPointD2 As String
    ''' <summary>
    ''' The TV set and the X/Y L-point set follow the same naming pattern. Reset does not copy them,
    ''' so they have no effect on what it restores.
    ''' </summary>
    Dim savedPointATV, savedPointATV2, savedPointBTV, savedPointBTV2, savedPointCTV, savedPointCTV2, savedPointDTV, savedPointDTV2 As String
    Dim savedXLPointA, savedXLPointB, savedXLPointC, savedXLPointD, savedYLPointA, savedYLPointB, savedYLPointC, savedYLPointD As String

    ''' <summary>
    ''' The BIN opened by File > Open, which Save writes back into.
    ''' </summary>
    Dim Pfad As String

#End Region


    ''' <summary>
    ''' Prepares a fresh pick of the four UV points by wiping both rows of point boxes. It does not
    ''' touch the saved-point fields, so Reset can still bring back the earlier values.
    ''' </summary>
    Sub StartUV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartUV.Click

        ' A disabled control receives no mouse events, so the picture box must be enabled before
        ' clicks on it can register.
        PictureBox1.Enabled = True
        ' Cleared so that a value left over from an earlier pick is not mistaken for a new one.
        PointA.Text = ""
        PointB.Text = ""
        PointC.Text = ""
        PointD.Text = ""

        ' The second row is cleared as well, so no box in either row keeps a stale value.
        PointA2.Text = ""
        PointB2.Text = ""
        PointC2.Text = ""
        PointD2.Text = ""

        ' The prompt names Point A first, so the user is told to start with A.
        Label8.Text = "Click on Point A"
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to Reset.Click. It assigns only the eight point
    ''' boxes and leaves PictureBox1.Enabled and Label8 as they are. A saved field that still holds
    ''' Nothing shows as an empty box, because a TextBox turns a Nothing Text into an empty string.
    ''' </summary>
    Sub CancelUV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        PointA.Text = savedPointA
        PointB.Text = savedPointB
        PointC.Text = savedPointC
        PointD.Text = savedPointD

        PointA2.Text = savedPointA2
        PointB2.Text = savedPointB2
        PointC2.Text = savedPointC2
        PointD2.Text = savedPointD2
    End Sub

    ''' <summary>
    ''' The loading has no Try block, so a missing or malformed Positions.xml raises its exception
    ''' out of this Load handler. In that case only the fields read before the failure are set.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Application.StartupPath has no trailing separator, which is why a backslash is added
        ' before the file name. The Using block disposes the reader even if reading fails.
        Using reader As New System.Xml.XmlTextReader(Application.StartupPath & "\Positions.xml")

        ' Whitespace nodes are skipped, so the loop sees only element, text and end nodes.
        reader.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        ' With no resolver, no external DTD or entity is fetched while reading.
        reader.XmlResolver = Nothing

        With reader
            ' Each Read advances by one node through the whole tree. Matching is by element name
            ' alone, so an element with a known name is picked up at any nesting depth.
            Do While .Read
                If .NodeType = System.Xml.XmlNodeType.Element Then
                    ' Element names that match no Case are ignored. Their text nodes come through
                    ' later reads, but they are not elements, so they are skipped too.
                    Select Case .Name
                        Case "UvMappingPointA"
                            ' ReadString returns the element's text content and leaves the reader
                            ' past it. An empty element such as <UvMappingPointA/> yields an empty
                            ' string, not Nothing.
                            OPointA = .ReadString
                        Case "UvMappingPointB"
                            OPointB = .ReadString
                        Case "UvMappingPointC"
                            OPointC = .ReadString
                        Case "UvMappingPointD"
                            OPointD = .ReadString
                            'Koordinaten Scoreboard
                        Case "XScoreboard"
                            ' The scoreboard position is stored as two separate strings, X and Y,
                            ' and the same pairing is used for the other positions below.
                            OXScoreboard = .ReadString
                        Case "YScoreboard"
                            OYScoreboard = .ReadString
                        Case "XMain"
                            OXMain = .ReadString
                        Case "YMain"
                            OYMain = .ReadString
                        Case "PointATV"
                            OPointATV = .ReadString
                        Case "PointBTV"
                            OPointBTV = .ReadString
                        Case "PointCTV"
                            OPointCTV = .ReadString
                        Case "PointDTV"
                            OPointDTV = .ReadString
                        Case "XTV"
                            OXTV = .ReadString
                        Case "YTV"
                            OYTV = .ReadString
                        Case "XDoppel"
                            OXDoppel = .ReadString
                        Case "YDoppel"
                            OYDoppel = .ReadString
                        Case "XMainScore"
                            OXMainScore = .ReadString
                        Case "YMainScore"
                            OYMainScore = .ReadString
                        Case "XScore1"
                            OXScore1 = .ReadString
                        Case "YScore1"
                            OYScore1 = .ReadString
                        Case "XScore2"
                            OXScore2 = .ReadString
                        Case "YScore2"
                            OYScore2 = .ReadString
                        Case "XScore3"
                            OXScore3 = .ReadString
                        Case "YScore3"
                            OYScore3 = .ReadString
                        Case "XScore4"
                            OXScore4 = .ReadString
                        Case "YScore4"
                            OYScore4 = .ReadString
                        Case "XScore5"
                            OXScore5 = .ReadString
                        Case "YScore5"
                            OYScore5 = .ReadString
                        Case "XScore6"
                            OXScore6 = .ReadString
                        Case "YScore6"
                            OYScore6 = .ReadString
                        Case "XFlagH"
                            OXFlagH = .ReadString
                        Case "YFlagH"
                            OYFlagH = .ReadString
                        Case "XFlagA"
                            OXFlagA = .ReadString
                        Case "YFlagA"
                            OYFlagA = .ReadString
                        ' Four numbered time positions, 1 to 4, each with its own X and Y element.
                        Case "XTimeNT1"
                            OXTimeNT1 = .ReadString
                        Case "YTimeNT1"
                            OYTimeNT1 = .ReadString
                        Case "XTimeNT2"
                            OXTimeNT2 = .ReadString
                        Case "YTimeNT2"
                            OYTimeNT2 = .ReadString
                        Case "XTimeNT3"
                            OXTimeNT3 = .ReadString
                        Case "YTimeNT3"
                            OYTimeNT3 = .ReadString
                        Case "XTimeNT4"
                            OXTimeNT4 = .ReadString
                        Case "YTimeNT4"
                            OYTimeNT4 = .ReadString
                        Case "XMainET"
                            OXMainET = .ReadString
                        Case "YMainET"
                            OYMainET = .ReadString
                        ' The L-point coordinates are read into their own O-prefixed fields. They
                        ' are separate from the saved X/Y L-point fields that Reset leaves
                        ' untouched.
                        Case "XLPointA"
                            OXLPointA = .ReadString
                        Case "YLPointA"
                            OYLPointA = .ReadString
                        Case "XLPointB"
                            OXLPointB = .ReadString
                        Case "YLPointB"
                            OYLPointB = .ReadString
                        Case "XLPointC"
                            OXLPointC = .ReadString
                        Case "YLPointC"
                            OYLPointC = .ReadString
                        Case "XLPointD"
                            OXLPointD = .ReadString
                        Case "YLPointD"
                            OYLPointD = .ReadString
                        Case "XLoss"
                            OXLoss = .ReadString
                        Case "YLoss"
                            OYLoss = .ReadString
                        ' Each numbered LSize element pairs with the HSize element of the same
                        ' suffix.
                        Case "LSizeNT1"
                            OLSizeNT1 = .ReadString
                        Case "HSizeNT1"
                            OHSizeNT1 = .ReadString
                        Case "LSizeNT2"
                            OLSizeNT2 = .ReadString
                        Case "HSizeNT2"
                            OHSizeNT2 = .ReadString
                        Case "LSizeNT3"
                            OLSizeNT3 = .ReadString
                        Case "HSizeNT3"
                            OHSizeNT3 = .ReadString
                        Case "LSizeNT4"
                            OLSizeNT4 = .ReadString
                        Case "HSizeNT4"
                            OHSizeNT4 = .ReadString
                        ' The SC sizes run from 1 to 6, matching the six score positions read
                        ' above, while the NT sizes run from 1 to 4.
                        Case "LSizeSC1"
                            OLSizeSC1 = .ReadString
                        Case "HSizeSC1"
                            OHSizeSC1 = .ReadString
                        Case "LSizeSC2"
                            OLSizeSC2 = .ReadString
                        Case "HSizeSC2"
                            OHSizeSC2 = .ReadString
                        Case "LSizeSC3"
                            OLSizeSC3 = .ReadString
                        Case "HSizeSC3"
                            OHSizeSC3 = .ReadString
                        Case "LSizeSC4"
                            OLSizeSC4 = .ReadString
                        Case "HSizeSC4"
                            OHSizeSC4 = .ReadString
                        Case "LSizeSC5"
                            OLSizeSC5 = .ReadString
                        Case "HSizeSC5"
                            OHSizeSC5 = .ReadString
                        Case "LSizeSC6"
                            OLSizeSC6 = .ReadString
                        Case "HSizeSC6"
                            ' This is the last recognised name. After it, the loop continues until
                            ' Read returns False at the end of the document.
                            OHSizeSC6 = .ReadString
                    End Select
                End If
            Loop

            ' Closing releases the file handle. If the loop throws, End Using releases it
            ' instead.
            .Close()
        End With
        End Using


    End Sub

End Class
