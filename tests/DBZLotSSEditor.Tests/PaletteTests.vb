Imports BasicTools.BasicControls
Imports HexTools

''' <summary>
''' Drives each palette page with a built image and a stub colour editor, checking the decoded
''' swatch colours and the two bytes a chosen colour saves.
''' </summary>
Public Class PaletteTests
    ''' <summary>Answers the colour editor as a user who picks Colour would.</summary>
    Private Class Picks
        Inherits BasicColorSelector

        ''' <summary>
        ''' Reports OK without showing a window, so a click on a swatch stores this colour at once.
        ''' </summary>
        Public Overrides Function ShowDialog() As DialogResult
            Color = Color.FromArgb(8, 16, 24)
            Return DialogResult.OK
        End Function
    End Class

    Private Shared Function Swatches(page As Control) As HexColorSwatch()
        ' The swatch container is named Palette or GroupBox1; Single needs exactly one of them,
        ' and ordering by HexOffset makes index i the i-th colour.
        Return page.Controls.Find("Palette", True).Concat(page.Controls.Find("GroupBox1", True)).Single().Controls.OfType(Of HexColorSwatch)().
            OrderBy(Function(s) Hex.ParseOffset(s.HexOffset)).ToArray()
    End Function

    ''' <summary>Swatch 0 is white, swatch 1 red, read little-endian at offset.</summary>
    Private Shared Sub PutPalette(h As Harness, offset As Integer)
        ' FF 7F 1F 00 read as &H7FFF and &H001F; red sits in the low five bits, and each five-bit
        ' channel shows times 8, so 31 becomes 248.
        h.Image(offset) = &HFF
        h.Image(offset + 1) = &H7F
        h.Image(offset + 2) = &H1F
    End Sub

    <Theory>
    <InlineData(GetType(Palette_Battlers), &H68020)>
    <InlineData(GetType(Palette_Portrait), &HD220)>
    <InlineData(GetType(Palette_Characters), &H8EA80 + &H20)>
    Public Sub SwatchesShowTheEntrysColoursAndSaveAChosenOne(pageType As Type, offset As Integer)
        Using h As New Harness()
            PutPalette(h, offset)
            h.Open()
            Dim page = h.Page(pageType)
            CType(page.Controls.Find("HexListBox1", True)(0), ListBox).SelectedIndex = 1
            Dim swatch = Swatches(page)
            Assert.Equal(16, swatch.Length)
            Assert.Equal({Color.FromArgb(248, 248, 248), Color.FromArgb(248, 0, 0)}, swatch.Take(2).Select(Function(s) s.BackColor))
            swatch(15).Editor = New Picks()
            Harness.Raise(swatch(15), "OnClick", EventArgs.Empty)
            ' RGB 8, 16, 24 becomes channels 1, 2, 3, packed as 1 + 2 * 32 + 3 * 1024 = &HC41,
            ' stored little-endian at offset + &H1E for swatch 15.
            Assert.Equal(New Byte() {&H41, &HC}, h.Saved().Skip(offset + &H1E).Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub PaletteRageReadsBigEndianThroughItsPointerTable()
        Using h As New Harness()
            ' Entry 4's three-byte rage pointer leads to &HF8020, whose colours are big-endian: 00
            ' 1F is red and &HC41 saves as 0C 41.
            h.Image(&H2119F + 3 * 4) = &H20
            h.Image(&H2119F + 3 * 4 + 1) = &H80
            h.Image(&H2119F + 3 * 4 + 2) = &H1F
            h.Image(&HF8020 + 1) = &H1F
            h.Open()
            Dim page = h.Page(Of Palette_Rage)()
            page.HexListBox1.SelectedIndex = 4
            Dim swatch = Swatches(page)
            Assert.Equal(Color.FromArgb(248, 0, 0), swatch(0).BackColor)
            swatch(15).Editor = New Picks()
            Harness.Raise(swatch(15), "OnClick", EventArgs.Empty)
            Assert.Equal(New Byte() {&HC, &H41}, h.Saved().Skip(&HF8020 + &H1E).Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub SpritePagesShowThePictureInItsEditedPaletteAndFeedThePortraitDropDowns()
        Using h As New Harness()
            h.Open()
            Dim page = h.Page(Of Sprite_Battlers)()
            h.Window.Tabs.SelectedTab = CType(page.Parent, TabPage)
            Application.DoEvents()
            Assert.Equal(Color.FromArgb(&HFF000009), CType(page.Sprite.Image, Bitmap).GetPixel(0, 0))
            Assert.Equal(39, h.Page(Of Sprite_Portrait)().HexListBox1.Items.Count)
            h.Page(Of Data_Items)().HexListBox1.SelectedIndex = 0
            h.Page(Of Data_Battlers)().HexListBox1.SelectedIndex = 0
            ' Both data pages fill their portrait drop-downs with the 39 Sprite_Portrait entries.
            Assert.Equal({39, 39}, {h.Page(Of Data_Items)().PortraitSprite.Items.Count, h.Page(Of Data_Battlers)().PortraitSprite.Items.Count})
        End Using
    End Sub
End Class
