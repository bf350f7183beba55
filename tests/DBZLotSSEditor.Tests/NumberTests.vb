''' <summary>
''' Checks the numeric boxes on the Data_Skills and Data_Battlers pages. Values decode from
''' little-endian fields and edits are written back. Showing a value or moving the selection writes
''' nothing, and a missing image or empty selection leaves the boxes blank.
''' </summary>
Public Class NumberTests
    <Fact>
    Public Sub DataSkillsShowsAndSavesKiCost()
        Using h As New Harness()
            h.Image(&H1884B + 5) = 42
            h.Open()
            Dim page = h.Page(Of Data_Skills)()
            page.HexListBox1.SelectedIndex = 5
            Assert.Equal(42D, page.Ki.Value)
            page.Ki.Value = 77
            Assert.Equal(77, h.Saved()(&H1884B + 5))
        End Using
    End Sub

    <Fact>
    Public Sub DataBattlersShowsAndSavesItsEightNumbers()
        Using h As New Harness()
            Dim record = &H13214 + 14 * 3
            ' Record 3: card 4, level 33, health &H04D2 = 1234, battle power &H0A1B2C, ki &H012C =
            ' 300, defense 99, rage 77, experience &H012345.
            Array.Copy(New Byte() {4, 33, &HD2, &H4, &H2C, &H1B, &HA, &H2C, &H1, 99, 77, &H45, &H23, &H1}, 0, h.Image, record, 14)
            h.Open()
            Dim page = h.Page(Of Data_Battlers)()
            page.HexListBox1.SelectedIndex = 3
            Dim boxes = {page.FavoriteCard, page.Level, page.Health, page.BattlePower, page.Ki, page.Defense, page.Rage, page.Experience}
            Assert.Equal(New Decimal() {4, 33, 1234, &HA1B2C, 300, 99, 77, &H12345}, boxes.Select(Function(b) b.Value))
            Assert.Equal("1,234", page.Health.Text)
            For Each box In boxes
                ' No field's low byte is 0, so taking one away changes only that low byte and no
                ' borrow reaches higher bytes.
                box.Value -= 1
            Next
            Assert.Equal(New Byte() {3, 32, &HD1, &H4, &H2B, &H1B, &HA, &H2B, &H1, 98, 76, &H44, &H23, &H1}, h.Saved().Skip(record).Take(14))
        End Using
    End Sub

    <Fact>
    Public Sub ReadingAValueOrChangingTheSelectionWritesNothing()
        Using h As New Harness()
            h.Image(&H13214 + 14 * 2 + 1) = 200
            h.Open()
            Dim page = h.Page(Of Data_Battlers)()
            page.HexListBox1.SelectedIndex = 2
            ' The stored 200 shows as 50, yet the saved file still equals the image, so the shown
            ' value is never written back.
            Assert.Equal(50D, page.Level.Value)
            page.HexListBox1.SelectedIndex = 7
            h.Page(Of Data_Items)().HexListBox1.SelectedIndex = 9
            h.Page(Of Text_Items)().HexListBox1.SelectedIndex = 4
            Assert.Equal(h.Image, h.Saved())
        End Using
    End Sub

    <Fact>
    Public Sub NoImageOrNoSelectionShowsNothing()
        Using h As New Harness()
            Dim page = h.Page(Of Data_Skills)()
            page.HexListBox1.SelectedIndex = 1
            ' With no image the selected entry shows blank; Open then fills in the selection
            ' already made.
            Assert.Equal("", page.Ki.Text)
            h.Image(&H1884B + 1) = 9
            h.Open()
            Assert.Equal("9", page.Ki.Text)
            page.HexListBox1.SelectedIndex = -1
            Assert.Equal("", page.Ki.Text)
        End Using
    End Sub
End Class
