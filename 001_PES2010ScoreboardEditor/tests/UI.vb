Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives Form1 as a user would: controls found by name, dialogs and message boxes answered from a
''' timer started before the click that opens them.
''' </summary>
Module UI

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Function Menu(form As Form, name As String) As ToolStripMenuItem
        Dim items = Find(Of MenuStrip)(form, "MenuStrip1").Items.OfType(Of ToolStripMenuItem)().ToList()
        Dim n = 0
        While items(n).Name <> name
            items.AddRange(items(n).DropDownItems.OfType(Of ToolStripMenuItem)())
            n += 1
        End While
        Return items(n)
    End Function

    ''' <summary>Runs click and hands the modal form it opens to answer.</summary>
    Sub Answer(click As Action, answer As Action(Of Form))
        Dim owner = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not owner.Contains(f) AndAlso f.Visible)
                If modal IsNot Nothing Then
                    timer.Stop()
                    answer(modal)
                End If
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Answers the file dialog that click opens with path, or cancels it.</summary>
    Sub ChooseFile(click As Action, path As String)
        Answer(click,
            Sub(dialog)
                Dim buttons = dialog.Controls.OfType(Of Button)()
                If path Is Nothing Then
                    buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                    buttons.First(Function(b) b.Text = "Open").PerformClick()
                End If
            End Sub)
    End Sub

    ''' <summary>Clicks OK on the message box that click shows, and returns its text.</summary>
    Function MessageOf(click As Action) As String
        Dim text As String = Nothing
        Answer(click,
            Sub(box)
                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Controls.OfType(Of Button)().First().PerformClick()
            End Sub)
        Return text
    End Function

    ''' <summary>A click on the preview, which a disabled box does not receive.</summary>
    Sub ClickPreview(form As Form, x As Integer, y As Integer)
        Dim preview = Find(Of PictureBox)(form, "PictureBox1")
        If preview.Enabled Then
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(preview, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        End If
    End Sub

    ''' <summary>The byte offset of each element of the Positions.xml beside the program.</summary>
    Function Offsets() As Dictionary(Of String, Integer)
        Dim xml = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Positions.xml"))
        Return xml.Root.Elements().ToDictionary(Function(e) e.Name.LocalName, Function(e) CInt(e.Value))
    End Function

End Module
