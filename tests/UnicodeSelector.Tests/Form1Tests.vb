Imports Xunit

''' <summary>
''' One test a job of the main window, each through Form1's own controls as a user works them.
''' </summary>
Public Class Form1Tests

    ''' <summary>A new main window, shown, so that its Load has run.</summary>
    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Looks only among the form's direct children by name, and returns Object so that callers can
    ''' assign the result straight to a typed variable.
    ''' </summary>
    Private Shared Function Ctl(f As Form, name As String) As Object
        Return f.Controls(name)
    End Function

    ''' <summary>Raises a control's event through Control's protected On... method.</summary>
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        ' Control's On... methods are protected, so they are found with NonPublic binding and
        ' called by reflection; this runs the same event handlers a real mouse action would.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Private Shared Sub MoveTo(f As Form, x As Integer, y As Integer)
        ' The coordinates are relative to PictureBox1's top-left corner, with no button held.
        Raise(Ctl(f, "PictureBox1"), "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
    End Sub

    Private Shared Sub ChooseBlock(f As Form, prefix As String)
        Dim blocks As ComboBox = Ctl(f, "ComboBox1")
        ' FindString returns the first item that starts with the prefix; setting SelectedIndex
        ' raises the same selection change a user's pick would.
        blocks.SelectedIndex = blocks.FindString(prefix)
    End Sub

    Private Shared Function Grid(f As Form) As Bitmap
        Dim box As Control = Ctl(f, "PictureBox1")
        Dim b As New Bitmap(box.Width, box.Height)
        ' Captures the grid as it is currently painted, at the control's full size.
        box.DrawToBitmap(b, New Rectangle(0, 0, box.Width, box.Height))
        Return b
    End Function

    ''' <summary>True when a pixel between the two rows is darker than the light gray grid lines.</summary>
    Private Shared Function Inked(b As Bitmap, top As Integer, bottom As Integer) As Boolean
        For y As Integer = top To bottom - 1
            For x As Integer = 0 To b.Width - 1
                ' Only the red channel is tested, so dark glyph pixels count and the light gray
                ' grid lines do not; top is inclusive and bottom is exclusive.
                If b.GetPixel(x, y).R < 128 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub StartShowsBasicLatinTheFontsAndTheClipboardText()
        ' The clipboard is set before the form exists, so the check on TextBox1 shows what
        ' start-up copied in.
        Clipboard.SetText("before start")
        Using f As Form1 = Shown()
            Assert.Equal("0000 - 00FF :  Basic Latin", Ctl(f, "ComboBox1").Text)
            Dim fonts As ComboBox = Ctl(f, "ComboBox2")
            Assert.Equal(New Text.InstalledFontCollection().Families.Length, fonts.Items.Count)
            Assert.Contains("DejaVu Sans", fonts.Items.Cast(Of String)())
            Assert.Equal("before start", Ctl(f, "TextBox1").Text)
            Assert.True(Inked(Grid(f), 0, 640))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingABlockDrawsItsRowsAndNoMore()
        Using f As Form1 = Shown()
            ChooseBlock(f, "0500 - 052F")
            Dim b As Bitmap = Grid(f)
            ' The test's numbers imply 40-pixel cells, 16 to a row: block 0500–052F has 48 codes,
            ' which is 3 rows covering y 0–119, so row 2 (80–119) is inked and nothing appears
            ' from 125 down.
            Assert.True(Inked(b, 80, 120))
            Assert.False(Inked(b, 125, b.Height))
            ' The grid's last cell holds each block's last code, or nothing past a shorter block.
            Raise(Ctl(f, "PictureBox1"), "OnMouseEnter", EventArgs.Empty)
            ' Entering the grid opened Form2, the hover popup, whose Label1 shows "H" followed by
            ' the hex code.
            Dim code As Control = Application.OpenForms("Form2").Controls("Label1")
            For Each block As String In Ctl(f, "ComboBox1").Items
                ChooseBlock(f, block)
                MoveTo(f, 625, 625)
                ' Cell (625, 625) is column 15, row 15, which is offset 255; for "0000 - 00FF",
                ' Substring(7, 4) gives "00FF", the block's end code.
                Assert.Contains(Convert.ToInt32(code.Text.Substring(1), 16), {0, Convert.ToInt32(block.Substring(7, 4), 16)})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAFontDrawsTheGridAgainInIt()
        Using f As Form1 = Shown()
            Dim fonts As ComboBox = Ctl(f, "ComboBox2")
            Dim box As Control = Ctl(f, "PictureBox1")
            fonts.SelectedIndex = fonts.FindStringExact("DejaVu Sans")
            Dim sans As Bitmap = Grid(f)
            ' Flushes pending paints, so the flag below is set only by the repaint that follows
            ' the font change.
            box.Update()
            Dim painted As Boolean = False
            AddHandler box.Paint, Sub() painted = True
            fonts.SelectedIndex = fonts.FindStringExact("DejaVu Serif")
            box.Update()
            Assert.True(painted)
            Dim serif As Bitmap = Grid(f)
            ' Passes when at least one pixel differs between the two renderings.
            Assert.True(Enumerable.Range(0, sans.Height).Any(Function(y) Enumerable.Range(0, sans.Width).Any(Function(x) sans.GetPixel(x, y) <> serif.GetPixel(x, y))))
        End Using
    End Sub

    <Fact>
    Public Sub HoverShowsTheCodeUnderThePointerAndLeavingHidesIt()
        Using f As Form1 = Shown()
            ChooseBlock(f, "0370 - 03FF")
            Dim box As Control = Ctl(f, "PictureBox1")
            Raise(box, "OnMouseEnter", EventArgs.Empty)
            Dim popup As Form = Application.OpenForms("Form2")
            Assert.True(popup.Visible)
            ' Column 85/40 = 2 and row 130/40 = 3 give offset 3×16+2 = 50, and 0370 + 50 = 03A2.
            MoveTo(f, 85, 130)
            Assert.Equal("H3A2", popup.Controls("Label1").Text)
            ' Row 10 gives offset 162, which would be 0412, past the block's end at 03FF, so the
            ' label shows H0.
            MoveTo(f, 85, 400)
            Assert.Equal("H0", popup.Controls("Label1").Text)
            Raise(box, "OnMouseLeave", EventArgs.Empty)
            Assert.False(popup.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingACellInsertsItsCharacterAtTheCaret()
        Using f As Form1 = Shown()
            Dim text As TextBox = Ctl(f, "TextBox1")
            text.Text = "ab"
            text.SelectionStart = 1
            ' Column 1, row 4 in Basic Latin, the block shown at start, gives offset 65, which is
            ' hex 41, "A".
            MoveTo(f, 45, 165)
            Raise(Ctl(f, "PictureBox1"), "OnClick", EventArgs.Empty)
            Assert.Equal("aAb", text.Text)
            ' The caret moves to just after the inserted character.
            Assert.Equal(2, text.SelectionStart)
            Assert.Equal("aAb", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub TheClipboardFollowsTheTextBox()
        Using f As Form1 = Shown()
            Dim text As TextBox = Ctl(f, "TextBox1")
            text.Text = "typed"
            Assert.Equal("typed", Clipboard.GetText())
            text.Text = ""
            ' Emptying the box leaves no text on the clipboard at all.
            Assert.False(Clipboard.ContainsText())
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonEmptiesTheTextBoxAndTheClipboard()
        Using f As Form1 = Shown()
            Ctl(f, "TextBox1").Text = "to clear"
            Ctl(f, "Button1").PerformClick()
            Assert.Equal("", Ctl(f, "TextBox1").Text)
            ' GetText gives an empty string when the clipboard holds no text.
            Assert.Equal("", Clipboard.GetText())
        End Using
    End Sub
End Class
