Imports System.IO

''' <summary>
''' Each job of Form1, driven through its menus, buttons and dialogs, on a BIN laid out by the
''' Positions.xml beside the program with a different value in every field.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Shown at the end of the constructor, so its controls exist while the tests find, fill and
    ''' click them; Dispose releases it after each test.
    ''' </summary>
    ReadOnly form As New Form1()
    ReadOnly bin As String = Path.GetTempFileName()
    ReadOnly png As String = Path.GetTempFileName()
    ''' <summary>Each field's box, its offset in the BIN and whether it shows the value divided by 8.</summary>
    ReadOnly fields As New List(Of (Box As String, Offset As Integer, Eighths As Boolean))
    ''' <summary>
    ''' Bytes first written to the BIN; tests compare the saved file or the shown fields against
    ''' them.
    ''' </summary>
    ReadOnly original As Byte()

    ''' <summary>
    ''' Turns each Positions.xml element into one or two fields, fills a byte array with a distinct
    ''' value for every field, and writes it and a blank PNG to the temp files.
    ''' </summary>
    Sub New()
        For Each element In Offsets()
            Dim name = element.Key, offset = element.Value
            ' AndAlso binds tighter than OrElse, so this matches UvMappingPoint names, or names
            ' that start with Point and end with TV.
            If name.StartsWith("UvMappingPoint") OrElse name.EndsWith("TV") AndAlso name.StartsWith("Point") Then
                Dim box = name.Replace("UvMapping", "")
                ' A point holds X at its offset and Y two bytes later; the Y box has the same name
                ' plus "2".
                fields.Add((box, offset, True))
                fields.Add((box & "2", offset + 2, True))
            Else
                ' Other fields are shown raw, except Losstime points (names containing LPoint),
                ' which are also shown in eighths.
                fields.Add((name.Replace("Scoreboard", "SBValue"), offset, name.Contains("LPoint")))
            End If
        Next
        ' Bytes no field covers stay &HAB, so a save that writes outside the listed offsets
        ' changes the file and fails the byte comparison.
        original = Enumerable.Repeat(CByte(&HAB), fields.Max(Function(f) f.Offset) + 40).ToArray()
        For n = 0 To fields.Count - 1
            ' 1201 + 16n divided by 8 is 150.125 + 2n, so every eighths field shows a distinct
            ' value with a .125 fraction, and converting it back gives the exact raw value. Raw
            ' fields get 300, 301 and so on.
            Dim value = If(fields(n).Eighths, 1201 + 16 * n, 300 + n)
            ' Written in BitConverter's byte order, the same order Raw reads back.
            BitConverter.GetBytes(CUShort(value)).CopyTo(original, fields(n).Offset)
        Next
        File.WriteAllBytes(bin, original)
        Using picture As New Bitmap(64, 48)
            picture.Save(png, Imaging.ImageFormat.Png)
        End Using
        form.Show()
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so each test starts
    ''' with a new form and new files.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(bin)
        File.Delete(png)
    End Sub

    Function Offset(field As String) As Integer
        ' First throws if no field has that box name.
        Return fields.First(Function(f) f.Box = field).Offset
    End Function

    Function Raw(bytes As Byte(), field As String) As Integer
        Return BitConverter.ToUInt16(bytes, Offset(field))
    End Function

    Function Shown(field As String) As String
        Return Find(Of Control)(form, field).Text
    End Function

    Sub OpenBin()
        ChooseFile(Sub() Menu(form, "OpenToolStripMenuItem").PerformClick(), bin)
    End Sub

    Sub OpenPicture()
        ChooseFile(Sub() Find(Of Button)(form, "Button1").PerformClick(), png)
    End Sub

    ''' <summary>Brings the button's tabs to the front, as a user must, and clicks it.</summary>
    Sub Click(button As String)
        Dim target = Find(Of Button)(form, button)
        Dim page = target.Parent
        ' Selects the page in every enclosing TabControl, from the button's own tab out to the
        ' form.
        While page IsNot form
            If TypeOf page Is TabPage Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
            page = page.Parent
        End While
        target.PerformClick()
    End Sub

    Sub Save()
        ' Save reports with a message box that includes the BIN path; MessageOf closes it.
        Assert.Contains(bin, MessageOf(Sub() Menu(form, "SaveToolStripMenuItem").PerformClick()))
    End Sub

    <Fact>
    Sub OpenShowsEveryFieldAndEnablesTheEditing()
        OpenBin()

        For Each field In fields
            Dim value = Raw(original, field.Box)
            ' CStr of a Double: 1201 / 8 shows as "150.125", and 300 shows as "300".
            Assert.Equal(If(field.Eighths, CStr(value / 8), CStr(value)), Shown(field.Box))
        Next
        ' Fixes the text format: PointA must be the first field, with raw value 1201.
        Assert.Equal("150.125", Shown("PointA"))
        Assert.Equal(bin, Shown("Label149"))
        Assert.True(Menu(form, "SaveToolStripMenuItem").Enabled)
        Assert.True(Menu(form, "EditToolStripMenuItem").Enabled)
        Assert.True(Find(Of Button)(form, "Button1").Enabled)
    End Sub

    <Fact>
    Sub CancellingOpenChangesNothing()
        ' A path of Nothing makes ChooseFile press Cancel.
        ChooseFile(Sub() Menu(form, "OpenToolStripMenuItem").PerformClick(), Nothing)

        Assert.Equal("", Shown("PointA"))
        Assert.Equal("", Shown("Label149"))
        Assert.False(Menu(form, "SaveToolStripMenuItem").Enabled)
        Assert.False(Find(Of Button)(form, "Button1").Enabled)
    End Sub

    <Fact>
    Sub SaveWritesEditedValuesBackAtTheirOffsets()
        OpenBin()
        OpenPicture()
        Find(Of NumericUpDown)(form, "XMain").Value = 1234
        Find(Of NumericUpDown)(form, "LSizeSC1").Value = 77
        ' StartUV is enabled only once a picture is open; starting it clears PointA to PointD.
        Click("StartUV")
        For n = 1 To 4
            ' Clicks at (10,20), (20,40), (30,60) and (40,80) fill PointA, B, C and D with those
            ' pixel values.
            ClickPreview(form, 10 * n, 20 * n)
        Next

        Save()

        Dim expected = original.ToArray()
        ' Saved values are the shown values times 8, so PointA 10 is saved as 80, PointB2 40 as
        ' 320, and PointD2 80 as 640.
        For Each edit In {("XMain", 1234), ("LSizeSC1", 77), ("PointA", 80), ("PointA2", 160), ("PointB", 160), ("PointB2", 320),
                          ("PointC", 240), ("PointC2", 480), ("PointD", 320), ("PointD2", 640)}
            BitConverter.GetBytes(CUShort(edit.Item2)).CopyTo(expected, Offset(edit.Item1))
        Next
        Assert.Equal(expected, File.ReadAllBytes(bin))
    End Sub

    <Fact>
    Sub OpenThenSaveWritesEveryPointBackUnchanged()
        ' With every field's value an exact multiple of 1/8, opening and saving changes no byte.
        OpenBin()

        Save()

        Assert.Equal(original, File.ReadAllBytes(bin))
    End Sub

    <Fact>
    Sub SaveThatFailsOnAClearedPointLeavesTheBinFree()
        OpenBin()
        OpenPicture()
        Click("StartUV")

        ' StartUV left the points empty, so saving them throws.
        Assert.Throws(Of InvalidCastException)(Sub() Menu(form, "SaveToolStripMenuItem").PerformClick())

        ' Opening with FileShare.None succeeds only if no handle to the BIN is still open after
        ' the failed save.
        File.Open(bin, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
    End Sub

    <Fact>
    Sub OpenPictureShowsItAndEnablesThePicking()
        OpenBin()

        OpenPicture()

        Assert.Equal(New Size(64, 48), Find(Of PictureBox)(form, "PictureBox1").Image.Size)
        Assert.Equal(png, Shown("Label7"))
        For Each button In {"StartUV", "Reset", "Button2", "Button3", "Button8", "Button9"}
            Assert.True(Find(Of Button)(form, button).Enabled, button)
        Next
    End Sub

    <Fact>
    Sub ClicksFillTheStartedPointsInOrder()
        OpenBin()
        OpenPicture()

        Click("StartUV")
        Assert.Equal({"", "", "", ""}, {Shown("PointA"), Shown("PointB"), Shown("PointC"), Shown("PointD")})
        Assert.Equal("Click on Point A", Shown("Label8"))
        For Each p In {"A", "B", "C", "D"}
            ' The x coordinate is the letter's character code (65 for A, 66 for B and so on) and y
            ' is x plus 100, so each point gets different numbers.
            ClickPreview(form, Asc(p), Asc(p) + 100)
            Assert.Equal({CStr(Asc(p)), CStr(Asc(p) + 100)}, {Shown("Point" & p), Shown("Point" & p & "2")})
            ' The prompt moves to the next letter, and says "Done" after D.
            Assert.Equal(If(p = "D", "Done", "Click on Point " & Chr(Asc(p) + 1)), Shown("Label8"))
        Next
        Assert.False(Find(Of PictureBox)(form, "PictureBox1").Enabled)

        Click("Button3")
        Assert.Equal("Click on Point A", Shown("Label15"))
        For Each p In {"A", "B", "C", "D"}
            ClickPreview(form, Asc(p), 7)
            Assert.Equal({CStr(Asc(p)), "7"}, {Shown("Point" & p & "TV"), Shown("Point" & p & "TV2")})
        Next
        Assert.Equal("Done", Shown("Label15"))
        ' The TV Logo points leave the preview enabled; the Losstime points, still set, take no click.
        ClickPreview(form, 1, 1)
        ' This click changes nothing, so XLPointA still shows its raw value divided by 8.
        Assert.Equal(CStr(Raw(original, "XLPointA") / 8), Shown("XLPointA"))

        Click("Button9")
        Assert.Equal("Click on Point A", Shown("Label139"))
        For Each p In {"A", "B", "C", "D"}
            ClickPreview(form, Asc(p), 9)
            Assert.Equal({CStr(Asc(p)), "9"}, {Shown("XLPoint" & p), Shown("YLPoint" & p)})
        Next
        Assert.Equal("Done", Shown("Label139"))
        Assert.False(Find(Of PictureBox)(form, "PictureBox1").Enabled)
    End Sub

    <Fact>
    Sub LosstimeStartAloneTakesTheFirstClick()
        OpenBin()
        OpenPicture()

        Click("Button9")
        ClickPreview(form, 3, 4)

        ' Starting Losstime clears its points. The first click goes to A and leaves B empty, and
        ' the TV Logo points keep their values.
        Assert.Equal({"3", "4", ""}, {Shown("XLPointA"), Shown("YLPointA"), Shown("XLPointB")})
        Assert.Equal(CStr(Raw(original, "PointATV") / 8), Shown("PointATV"))
    End Sub

    <Fact>
    Sub ResetBringsBackThePointsReadFromTheBin()
        OpenBin()
        OpenPicture()
        ' Records the shown points before the three pickings clear or change them.
        Dim read = fields.Where(Function(f) f.Eighths).ToDictionary(Function(f) f.Box, Function(f) Shown(f.Box))
        Click("StartUV")
        Click("Button3")
        Click("Button9")
        ClickPreview(form, 5, 5)

        Click("Reset")
        Click("Button2")
        Click("Button8")

        For Each field In read
            Assert.Equal(field.Value, Shown(field.Key))
        Next
    End Sub

    <Fact>
    Sub ConvertMovesTheTvLogoAndSaveWritesIt()
        OpenBin()
        Dim x = Raw(original, "XTV")

        ' The conversion shows a message box. Its text is not checked here; MessageOf closes it.
        MessageOf(Sub() Menu(form, "To169ToolStripMenuItem").PerformClick())
        ' XTV is a raw field, and converting to 16:9 adds 4208 to it; converting back to 4:3
        ' subtracts the same amount.
        Assert.Equal(CStr(x + 4208), Shown("XTV"))
        Save()
        Assert.Equal(x + 4208, Raw(File.ReadAllBytes(bin), "XTV"))

        MessageOf(Sub() Menu(form, "To43ToolStripMenuItem").PerformClick())
        Assert.Equal(CStr(x), Shown("XTV"))
    End Sub

    <Fact>
    Sub AboutShowsTheCredits()
        ' The About box must show Credits.txt, read from beside the program, with no changes.
        Dim credits = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Credits.txt"))

        Assert.Equal(credits, MessageOf(Sub() Menu(form, "AboutToolStripMenuItem").PerformClick()))
    End Sub

    <Fact>
    Sub ExitEndsTheProgram()
        ' The test uses its own form on its own thread, so the shared form is closed first.
        form.Dispose()
        Dim program As New Threading.Thread(
            Sub()
                Dim main As New Form1()
                AddHandler main.Shown, Sub() Menu(main, "ExitToolStripMenuItem").PerformClick()
                ' Returns only when the form's message loop ends. The thread runs in the
                ' background, so a loop that never ends cannot keep the test run alive.
                Application.Run(main)
            End Sub) With {.IsBackground = True}
        program.Start()

        ' Join returns false if the program has not ended within 20 seconds.
        Assert.True(program.Join(20000))
    End Sub

End Class
