<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(12, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(640, 640)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(547, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Clear clpboard"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(379, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(149, 20)
        Me.TextBox1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(319, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Clipboard:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0000 - 00FF :  Basic Latin", "0100 - 01FF :  Latin Extended-A & B", "0200 - 024F :  Latin Extended-A & B", "0250 - 02AF :  IPA Extensions", "02B0 - 02FF :  Spacing Modifier Letters", "0300 - 036F :  Combining Diacritical Marks", "0370 - 03FF :  Greek and Coptic", "0400 - 04FF :  Cyrillic", "0500 - 052F :  Cyrillic Supplement", "0530 - 058F :  Armenian", "0590 - 05FF :  Hebrew", "0600 - 06FF :  Arabic", "0700 - 074F :  Syriac", "0750 - 077F :  Arabic Supplement", "0780 - 07BF :  Thaana", "07C0 - 07FF :  NKo", "0800 - 083F :  Samaritan", "0840 - 085F :  Mandaic", "0900 - 097F :  Devanagari", "0980 - 09FF :  Bengali", "0A00 - 0A7F :  Gurmukhi", "0A80 - 0AFF :  Gujarati", "0B00 - 0B7F :  Oriya", "0B80 - 0BFF :  Tamil", "0C00 - 0C7F :  Telugu", "0C80 - 0CFF :  Kannada", "0D00 - 0D7F :  Malayalam", "0D80 - 0DFF :  Sinhala", "0E00 - 0E7F :  Thai", "0E80 - 0EFF :  Lao", "0F00 - 0FFF :  Tibetan", "1000 - 109F :  Myanmar", "10A0 - 10FF :  Georgian", "1100 - 11FF :  Hangul Jamo", "1200 - 12FF :  Ethiopic", "1300 - 137F :  Ethiopic", "1380 - 139F :  Ethiopic Supplement", "13A0 - 13FF :  Cherokee", "1400 - 14FF :  Unified Canadian Aboriginal Syllabics", "1500 - 15FF :  Unified Canadian Aboriginal Syllabics", "1600 - 167F :  Unified Canadian Aboriginal Syllabics", "1680 - 169F :  Ogham", "16A0 - 16FF :  Runic", "1700 - 171F :  Tagalog", "1720 - 173F :  Hanunoo", "1740 - 175F :  Buhid", "1760 - 177F :  Tagbanwa", "1780 - 17FF :  Khmer", "1800 - 18AF :  Mongolian", "18B0 - 18FF :  Unified Canadian Aboriginal Syllabics Extended", "1900 - 194F :  Limbu", "1950 - 197F :  Tai Le", "1980 - 19DF :  New Tai Lue", "19E0 - 19FF :  Khmer Symbols", "1A00 - 1A1F :  Buginese", "1A20 - 1AAF :  Tai Tham", "1B00 - 1B7F :  Balinese", "1B80 - 1BBF :  Sundanese", "1BC0 - 1BFF :  Batak", "1C00 - 1C4F :  Lepcha", "1C50 - 1C7F :  Ol Chiki", "1CD0 - 1CFF :  Vedic Extensions", "1D00 - 1D7F :  Phonetic Extensions", "1D80 - 1DBF :  Phonetic Extensions Supplement", "1DC0 - 1DFF :  Combining Diacritical Marks Supplement", "1E00 - 1EFF :  Latin Extended Additional", "1F00 - 1FFF :  Greek Extended", "2000 - 206F :  General Punctuation", "2070 - 209F :  Superscripts and Subscripts", "20A0 - 20CF :  Currency Symbols", "20D0 - 20FF :  Combining Diacritical Marks for Symbols", "2100 - 214F :  Letterlike Symbols", "2150 - 218F :  Number Forms", "2190 - 21FF :  Arrows", "2200 - 22FF :  Mathematical Operators", "2300 - 23FF :  Miscellaneous Technical", "2400 - 243F :  Control Pictures", "2440 - 245F :  Optical Character Recognition", "2460 - 24FF :  Enclosed Alphanumerics", "2500 - 257F :  Box Drawing", "2580 - 259F :  Block Elements", "25A0 - 25FF :  Geometric Shapes", "2600 - 26FF :  Miscellaneous Symbols", "2700 - 27BF :  Dingbats", "27C0 - 27EF :  Miscellaneous Mathematical Symbols-A", "27F0 - 27FF :  Supplemental Arrows-A", "2800 - 28FF :  Braille Patterns", "2900 - 297F :  Supplemental Arrows-B", "2980 - 29FF :  Miscellaneous Mathematical Symbols-B", "2A00 - 2AFF :  Supplemental Mathematical Operators", "2B00 - 2BFF :  Miscellaneous Symbols and Arrows", "2C00 - 2C5F :  Glagolitic", "2C60 - 2C7F :  Latin Extended-C", "2C80 - 2CFF :  Coptic", "2D00 - 2D2F :  Georgian Supplement", "2D30 - 2D7F :  Tifinagh", "2D80 - 2DDF :  Ethiopic Extended", "2DE0 - 2DFF :  Cyrillic Extended-A", "2E00 - 2E7F :  Supplemental Punctuation", "2E80 - 2EFF :  CJK Radicals Supplement", "2F00 - 2FDF :  Kangxi Radicals", "2FF0 - 2FFF :  Ideographic Description Characters", "3000 - 303F :  CJK Symbols and Punctuation", "3040 - 309F :  Hiragana", "30A0 - 30FF :  Katakana", "3100 - 312F :  Bopomofo", "3130 - 318F :  Hangul Compatibility Jamo", "3190 - 319F :  Kanbun", "31A0 - 31BF :  Bopomofo Extended", "31C0 - 31EF :  CJK Strokes", "31F0 - 31FF :  Katakana Phonetic Extensions", "3200 - 32FF :  Enclosed CJK Letters and Months", "3300 - 33FF :  CJK Compatibility", "3400 - 34FF :  CJK Unified Ideographs Extension A", "3500 - 35FF :  CJK Unified Ideographs Extension A", "3600 - 36FF :  CJK Unified Ideographs Extension A", "3700 - 37FF :  CJK Unified Ideographs Extension A", "3800 - 38FF :  CJK Unified Ideographs Extension A", "3900 - 39FF :  CJK Unified Ideographs Extension A", "3A00 - 3AFF :  CJK Unified Ideographs Extension A", "3B00 - 3BFF :  CJK Unified Ideographs Extension A", "3C00 - 3CFF :  CJK Unified Ideographs Extension A", "3D00 - 3DFF :  CJK Unified Ideographs Extension A", "3E00 - 3EFF :  CJK Unified Ideographs Extension A", "3F00 - 3FFF :  CJK Unified Ideographs Extension A", "4000 - 40FF :  CJK Unified Ideographs Extension A", "4100 - 41FF :  CJK Unified Ideographs Extension A", "4200 - 42FF :  CJK Unified Ideographs Extension A", "4300 - 43FF :  CJK Unified Ideographs Extension A", "4400 - 44FF :  CJK Unified Ideographs Extension A", "4500 - 45FF :  CJK Unified Ideographs Extension A", "4600 - 46FF :  CJK Unified Ideographs Extension A", "4700 - 47FF :  CJK Unified Ideographs Extension A", "4800 - 48FF :  CJK Unified Ideographs Extension A", "4900 - 49FF :  CJK Unified Ideographs Extension A", "4A00 - 4AFF :  CJK Unified Ideographs Extension A", "4B00 - 4BFF :  CJK Unified Ideographs Extension A", "4C00 - 4CFF :  CJK Unified Ideographs Extension A", "4D00 - 4DBF :  CJK Unified Ideographs Extension A", "4DC0 - 4DFF :  Yijing Hexagram Symbols"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(300, 21)
        Me.ComboBox1.TabIndex = 8
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(300, 21)
        Me.ComboBox2.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 728)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Unicode symbol selector"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

End Class
