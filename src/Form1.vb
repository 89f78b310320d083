''' <summary>
''' A Unicode character map: ComboBox1 picks a hex range, ComboBox2 picks a font, and PictureBox1
''' paints that range as a grid of d-pixel cells, 16 per row. The fields first and last are set by
''' the range handler and read by both painting and hit-testing. Hovering works out the code under
''' the pointer into charactercode and shows it in Form2. Clicking inserts that character at the
''' caret in TextBox1, whose text is mirrored to the clipboard.
''' </summary>
Public Class Form1

    Dim d As Integer = 40
    Dim charactercode As Integer = 0 'current selected unicode character
    Dim first As Integer
    Dim last As Integer
    Dim FontFamilies As FontFamily() 'fontlist
    Dim NumberOfFamilies As Integer 'count of fonts
    Dim CurrentFont As Font

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Clipboard.GetText()
        ' Selecting the first range runs the ComboBox1 handler, which sets first and last before
        ' any painting.
        ComboBox1.SelectedIndex = 0
        Dim FontList As New System.Drawing.Text.InstalledFontCollection()
        FontFamilies = FontList.Families
        NumberOfFamilies = FontFamilies.Count()
        Dim fontName As String

        For Idx As Integer = 0 To NumberOfFamilies - 1
            ' Drops the fixed prefix that ToString puts before the family name; the next line
            ' removes the closing bracket.
            fontName = FontFamilies(Idx).ToString().Substring(18)
            fontName = fontName.Trim({"]"c})
            ComboBox2.Items.Add(fontName)
        Next

        ComboBox2.Text = "Times New Roman"
    End Sub

    'update on-fly clipboard with every garbage
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        UpdateClipboard()
    End Sub

    'update on-fly clipboard with every garbage
    Private Sub UpdateClipboard()
        ' Clipboard.SetText rejects an empty string, so empty text clears the clipboard instead.
        If TextBox1.Text = "" Then
            Clipboard.Clear()
        Else
            Clipboard.SetText(TextBox1.Text)
        End If
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim s As String
        Dim p As Integer
        s = ComboBox1.Text
        p = s.IndexOf("-")
        ' Val reads hex digits up to the dash, so "0400-04FF" gives first = 1024 and last = 1279.
        first = Val("&H" & s)
        last = Val("&H" & s.Substring(p + 1))
        PictureBox1.Invalidate()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        Form2.Show()
        Me.Focus()
    End Sub


    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        Form2.Hide()
    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Row times 16 plus column; with d = 40, X = 85 and Y = 45 give row 1, column 2, so first
        ' + 18.
        charactercode = first + (e.Y \ d << 4) + e.X \ d
        ' Pointer coordinates are relative to the picture box, so the form position and a fixed
        ' offset are added.
        Form2.Location = e.Location + CType(Me.Location, Size) + New Size(30, 90)
        If charactercode > last Then charactercode = 0
        Form2.Label1.Text = "H" + Hex(charactercode)
    End Sub

    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim c As Long
        Dim x As Integer
        Dim y As Integer
        Dim f As Font = New Font(ComboBox2.Text, 24, FontStyle.Regular)
        ' For 0400-04FF, 255 \ 16 = 15, so rows 0 to 15 are drawn.
        Dim l As Integer = (last - first) \ 16

        For a As Integer = 1 To 15
            e.Graphics.DrawLine(System.Drawing.Pens.LightGray, 0, a * d, 16 * d, a * d)
            e.Graphics.DrawLine(System.Drawing.Pens.LightGray, a * d, 0, a * d, 16 * d)
        Next

        For y = 0 To l
            For x = 0 To 15
                ' Uses the same row and column mapping as MouseMove, so the hovered code matches
                ' the drawn glyph.
                c = first + (y << 4) + x
                e.Graphics.DrawString(ChrW(c), f, Brushes.Black, x * d, y * d)
            Next
        Next
        f.Dispose()
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim j As Integer
        j = TextBox1.SelectionStart
        ' Setting Text raises TextChanged, which already copies the text to the clipboard.
        TextBox1.Text = TextBox1.Text.Insert(j, ChrW(charactercode))
        TextBox1.Select(j + 1, 0)
        UpdateClipboard()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing raises TextChanged, which also clears the clipboard.
        TextBox1.Text = ""
    End Sub
End Class
