''' <summary>
''' Checks that the Data_Items, Data_Battlers and Data_Groups pages decode fields from a built image
''' and write edits back. Each test fills Harness.Image, opens it and selects an entry in
''' HexListBox1. It then asserts what the controls show, edits them and reads the file back through
''' Saved, which saves again on each call. An entry's offset is its base plus index times record
''' size, as in &amp;HF4B06 + 4 * 2 for battler 2.
''' </summary>
Public Class DataTests
    ''' <summary>
    ''' HexBitFlag is expected to hold exactly one CheckBox; Single fails otherwise, and tests set
    ''' Checked on it as a click would.
    ''' </summary>
    Private Shared Function Box(flag As HexTools.HexBitFlag) As CheckBox
        Return flag.Controls.OfType(Of CheckBox)().Single()
    End Function

    Private Shared Sub Put(h As Harness, offset As Integer, ParamArray bytes As Byte())
        bytes.CopyTo(h.Image, offset)
    End Sub

    <Fact>
    Public Sub DataItemsPricelessAndZenieShareTheirByte()
        Using h As New Harness()
            ' &HFF marks item 2 as priceless; the page then disables Zenie and shows 254 in it.
            h.Image(&HCB8B + 2) = &HFF
            h.Open()
            Dim page = h.Page(Of Data_Items)()
            page.HexListBox1.SelectedIndex = 2
            Assert.True(page.Priceless.Checked)
            Assert.False(page.Zenie.Enabled)
            Assert.Equal(254D, page.Zenie.Value)
            ' Unchecking Priceless writes the shown 254 into the shared byte, and checking it
            ' again puts back &HFF over any price.
            page.Priceless.Checked = False
            Assert.True(page.Zenie.Enabled)
            Assert.Equal(254, h.Saved()(&HCB8B + 2))
            page.Zenie.Value = 100
            Assert.Equal(100, h.Saved()(&HCB8B + 2))
            page.Priceless.Checked = True
            Assert.Equal(&HFF, h.Saved()(&HCB8B + 2))
        End Using
    End Sub

    <Fact>
    Public Sub DataItemsEffectsPortraitAndAlternateBit()
        Using h As New Harness()
            h.Image(&HC584 + 2) = &H85
            ' Item 2's three-byte portrait pointer reads little-endian as &H09E9FE, the text shown
            ' for portrait sprite entry 1.
            Put(h, &H124EF + 3 * 2, &HFE, &HE9, &H9)
            ' Little-endian &HD220 selects portrait palette 1, and palette 3 saves as &H60 &HD2,
            ' so entries step by &H20.
            Put(h, &H12356 + 2 * 2, &H20, &HD2)
            ' Item n's alternate bit is bit n + 1 counted from &H12589, so item 2 uses bit 3 and
            ' item 7 runs into bit 0 of the next byte.
            h.Image(&H12589) = 1 << 3
            h.Open()
            Dim page = h.Page(Of Data_Items)()
            page.HexListBox1.SelectedIndex = 2
            Dim flags = {page.Effects.Flag1, page.Effects.Flag2, page.Effects.Flag3, page.Effects.Flag4, page.Effects.Flag5, page.Effects.Flag6, page.Effects.Flag7, page.Effects.Flag8}
            ' &H85 is binary 10000101, so flags 1, 3 and 8 are set; checking Flag2 later gives
            ' &H87.
            Assert.Equal({True, False, True, False, False, False, False, True}, flags.Select(Function(f) Box(f).Checked))
            Assert.Equal(1, page.PortraitSprite.SelectedIndex)
            Assert.Equal("09E9FE " & h.Page(Of Sprite_Portrait)().HexListBox1.Items(1).Text, page.PortraitSprite.ItemText(1))
            Assert.Equal(1, page.PortraitPalette.SelectedIndex)
            Assert.True(Box(page.PortraitSpriteIndex).Checked)
            Box(page.Effects.Flag2).Checked = True
            page.PortraitSprite.SelectedIndex = 2
            page.PortraitPalette.SelectedIndex = 3
            Box(page.PortraitSpriteIndex).Checked = False
            Dim saved = h.Saved()
            Assert.Equal(&H87, saved(&HC584 + 2))
            Assert.Equal(h.Page(Of Sprite_Portrait)().HexListBox1.Items(2).Value, "&H" & (saved(&H124F5 + 2) * &H10000 + saved(&H124F5 + 1) * &H100 + saved(&H124F5)).ToString("X6"))
            Assert.Equal(New Byte() {&H60, &HD2}, saved.Skip(&H12356 + 4).Take(2))
            Assert.Equal(0, saved(&H12589))
        End Using
    End Sub

    <Fact>
    Public Sub DataBattlersSpritesPalettesAlternateBitAndSkills()
        Using h As New Harness()
            ' Battler 2's four bytes: the first steps by &H20 per palette (&H20 is palette 1, &H40
            ' palette 2) and the fourth is the sprite index.
            Put(h, &HF4B06 + 4 * 2, &H20, &H80, &HD, 5)
            Put(h, &H123B4 + 3 * 2, &HFE, &HE9, &H9)
            Put(h, &H12284 + 2 * 2, &H20, &HD2)
            h.Image(&HE8C67 + 2) = 3
            ' Battler n's alternate bit is bit n counted from &H1257C, so battler 2 uses bit 2 and
            ' battler 9 bit 1 of the next byte.
            h.Image(&H1257C) = 1 << 2
            ' Little-endian pointer &H8400 leads to the skill list at &H10400: a count of 2, then
            ' skills 5 and 9.
            Put(h, &H137D2 + 2 * 2, &H0, &H84)
            Put(h, &H10400, 2, 5, 9)
            h.Open()
            Dim page = h.Page(Of Data_Battlers)()
            page.HexListBox1.SelectedIndex = 2
            Assert.Equal({1, 5, 1, 1, 3}, {page.BattlersPalette, page.BattlersSprite, page.PortraitSprite, page.PortraitPalette, page.RageSpritePalette}.Select(Function(c) c.SelectedIndex))
            Assert.True(Box(page.PortraitSpriteIndex).Checked)
            Dim skills = h.Page(Of Data_Skills)().HexListBox1.Items
            Assert.Equal({"0", "05 " & skills(5).Text, "1", "09 " & skills(9).Text},
                         page.Skills.Items.Cast(Of ListViewItem)().SelectMany(Function(row) row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
            page.BattlersPalette.SelectedIndex = 2
            page.BattlersSprite.SelectedIndex = 7
            page.RageSpritePalette.SelectedIndex = 4
            Box(page.PortraitSpriteIndex).Checked = False
            Dim saved = h.Saved()
            Assert.Equal(New Byte() {&H40, &H80, &HD, 7}, saved.Skip(&HF4B06 + 8).Take(4))
            Assert.Equal(4, saved(&HE8C67 + 2))
            Assert.Equal(0, saved(&H1257C))
        End Using
    End Sub

    <Fact>
    Public Sub DataGroupsSlotsInTheDesignersByteOrder()
        Using h As New Harness()
            Put(h, &H13F0B + 5 * 3, 10, 11, 12, 13, &HFF)
            h.Open()
            Dim page = h.Page(Of Data_Groups)()
            page.HexListBox1.SelectedIndex = 3
            ' The slot bytes 10, 11, 12, 13 and &HFF fill Battler3, Battler1, Battler2, Battler4
            ' and Battler5 in that order; &HFF selects nothing.
            Assert.Equal({11, 12, 10, 13, -1}, {page.Battler1, page.Battler2, page.Battler3, page.Battler4, page.Battler5}.Select(Function(c) c.SelectedIndex))
            page.Battler5.SelectedIndex = 20
            Assert.Equal(20, h.Saved()(&H13F0F + 5 * 3))
        End Using
    End Sub

    <Fact>
    Public Sub BitsRunOnIntoTheNextByteAndUnknownValuesSelectNothing()
        Using h As New Harness()
            h.Image(&H12589 + 1) = 1
            h.Image(&H1257C + 1) = 1 << 1
            ' Pointer &H030201 matches no portrait sprite, so the drop-down selects nothing.
            Put(h, &H124EF + 3 * 7, 1, 2, 3)
            h.Open()
            Dim items = h.Page(Of Data_Items)()
            items.HexListBox1.SelectedIndex = 7
            Dim battlers = h.Page(Of Data_Battlers)()
            battlers.HexListBox1.SelectedIndex = 9
            Assert.True(Box(items.PortraitSpriteIndex).Checked)
            Assert.True(Box(battlers.PortraitSpriteIndex).Checked)
            Assert.Equal(-1, items.PortraitSprite.SelectedIndex)
            battlers.HexListBox1.SelectedIndex = 8
            ' Battler 8 maps to bit 0 of &H1257C + 1, which joins battler 9's bit 1 to make 3.
            Box(battlers.PortraitSpriteIndex).Checked = True
            Assert.Equal(3, h.Saved()(&H1257C + 1))
        End Using
    End Sub
End Class
