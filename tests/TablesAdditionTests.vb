''' <summary>
''' Tests a TablesAddition form by showing it, pumping the message loop so its load and paint code
''' runs, then inspecting its controls. Helpers find a RichTextBox by name anywhere in the form and
''' read one character's colour by selecting it. Each test disposes its form with Using, and the
''' exception test unhooks its ThreadException handler in Finally.
''' </summary>
Public Class TablesAdditionTests

    Private Shared Function ShownForm() As TablesAddition
        Dim form As New TablesAddition()
        form.Show()
        ' Twenty DoEvents passes let queued load and paint messages be handled before the caller
        ' inspects the form.
        For i = 1 To 20
            Application.DoEvents()
        Next
        Return form
    End Function

    Private Shared Function Box(form As TablesAddition, name As String) As RichTextBox
        ' Find with True searches nested containers; indexing (0) throws when no control has that
        ' name.
        Return CType(form.Controls.Find(name, True)(0), RichTextBox)
    End Function

    Private Shared Function ColourAt(rTb As RichTextBox, offset As Integer) As Color
        ' Selecting a single character makes SelectionColor report that character's colour, and it
        ' moves the box's selection.
        rTb.Select(offset, 1)
        Return rTb.SelectionColor
    End Function

    ' .ci/run docks a panel at the top of the display, so the working area does not start at zero.
    <Fact>
    Public Sub OnLoadTheWindowSitsAtTheLeftEdgeOnTheBottomOfTheWorkingArea()
        Using form = ShownForm()
            Assert.Equal(2, form.Left)
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Bottom, form.Top + form.Height)
        End Using
    End Sub

    <Fact>
    Public Sub PaintingColoursTensDigitsRedAndSignsBlack()
        Using form = ShownForm()
            Dim twoDigits = Box(form, "RichTextBox100")
            Assert.Equal("10 + 10 = 20", twoDigits.Text)
            ' In "10 + 10 = 20", offsets 0, 5 and 10 are the tens digits, 3 and 8 are '+' and '=',
            ' and offset 1 is a units digit.
            For Each offset In {0, 5, 10}
                Assert.Equal(Color.Red.ToArgb(), ColourAt(twoDigits, offset).ToArgb())
            Next
            For Each offset In {3, 8}
                Assert.Equal(Color.Black.ToArgb(), ColourAt(twoDigits, offset).ToArgb())
            Next
            Assert.Equal(Color.Blue.ToArgb(), ColourAt(twoDigits, 1).ToArgb())

            Dim oneDigit = Box(form, "RichTextBox37")
            Assert.Equal("3 + 4 = 7", oneDigit.Text)
            For offset = 0 To oneDigit.TextLength - 1
                Assert.NotEqual(Color.Red.ToArgb(), ColourAt(oneDigit, offset).ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RepaintingAnEditedLineWithoutSignsThrowsNothing()
        Dim thrown As Exception = Nothing
        ' Exceptions raised on the UI thread while painting reach ThreadException rather than the
        ' test, so the handler records them for Assert.Null.
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) thrown = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            Using form = ShownForm()
                Box(form, "RichTextBox100").Text = "10 10 20"
                Box(form, "RichTextBox101").Text = ""
                ' Refresh repaints the tab control synchronously, so the edited boxes are painted
                ' before the check.
                CType(form.Controls.Find("TabControl1", False)(0), TabControl).Refresh()
                Assert.Null(thrown)
            End Using
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
    End Sub

    <Fact>
    Public Sub EachTabShowsItsLabel()
        Using form = ShownForm()
            Dim tabs = CType(form.Controls.Find("TabControl1", False)(0), TabControl)
            Using bmp As New Bitmap(tabs.Width, tabs.Height)
                tabs.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
                For i = 0 To tabs.TabCount - 1
                    ' Clipping the tab rectangle to the bitmap keeps GetPixel within range.
                    Dim area = Rectangle.Intersect(tabs.GetTabRect(i), New Rectangle(Point.Empty, bmp.Size))
                    Dim dark = 0
                    For x = area.Left To area.Right - 1
                        For y = area.Top To area.Bottom - 1
                            ' A tab's label counts as drawn when any pixel in its header has
                            ' brightness below 0.3.
                            If bmp.GetPixel(x, y).GetBrightness() < 0.3 Then dark += 1
                        Next
                    Next
                    Assert.True(dark > 0, tabs.TabPages(i).Text & " has no label")
                Next
            End Using
        End Using
    End Sub
End Class
