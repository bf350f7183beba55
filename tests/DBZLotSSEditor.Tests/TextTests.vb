Imports System.Text

''' <summary>
''' Checks name pages and hex fields: names reached through a pointer table, the room limit, escapes
''' for bytes without a table entry, and hex-only typing.
''' </summary>
Public Class TextTests
    ' Entry 6's pointer &H9234 in bank 2 leads to &H11234: a length byte, then its name; the next name follows.
    Private Const NameOffset = &H11234

    ''' <summary>
    ''' Writes &amp;H9234 little-endian as entry 6's pointer, then the length byte, the name, and XY
    ''' as the start of the next name, and opens the image.
    ''' </summary>
    Private Shared Sub OpenName(h As Harness, pointerTable As Integer, text As String)
        h.Image(pointerTable + 2 * 6) = &H34
        h.Image(pointerTable + 2 * 6 + 1) = &H92
        h.Image(NameOffset) = CByte(text.Length)
        Encoding.ASCII.GetBytes(text & "XY").CopyTo(h.Image, NameOffset + 1)
        h.Open()
    End Sub

    <Theory>
    <InlineData(GetType(Text_Items), &H132D9)>
    <InlineData(GetType(Text_Skills), &H130A6)>
    <InlineData(GetType(Text_Battlers), &H12EE8)>
    Public Sub NamesShowAndSaveWithinTheirRoom(pageType As Type, pointerTable As Integer)
        Using h As New Harness()
            OpenName(h, pointerTable, "GOKU!")
            Dim page = h.Page(pageType)
            CType(page.Controls.Find("HexListBox1", True)(0), ListBox).SelectedIndex = 6
            Dim box = page.Controls.Find("_Text", True)(0)
            Assert.Equal("GOKU!", box.Text)
            ' The label shows current length over the room, which is the original name's length.
            Assert.Equal("5/5", box.Parent.Controls.OfType(Of Label)().Single().Text)
            box.Text = "Bob"
            Assert.Equal("3/5", box.Parent.Controls.OfType(Of Label)().Single().Text)
            ' A shorter name rewrites the length byte and its own characters only, so U! from the
            ' old name stays and XY is untouched.
            Assert.Equal(Encoding.ASCII.GetBytes(ChrW(3) & "BobU!XY"), h.Saved().Skip(NameOffset).Take(8))
            box.Text = "Vegeta the prince"
            ' Text longer than the room is cut to five characters, and the length byte becomes 5.
            Assert.Equal("Veget", box.Text)
            Assert.Equal(Encoding.ASCII.GetBytes(ChrW(5) & "VegetXY"), h.Saved().Skip(NameOffset).Take(8))
        End Using
    End Sub

    <Fact>
    Public Sub BytesWithoutATableEntryShowAndTypeAsEscapes()
        Using h As New Harness()
            Dim page = h.Page(Of Text_Items)()
            OpenName(h, &H132D9, "A" & ChrW(5) & "B")
            page.HexListBox1.SelectedIndex = 6
            ' Byte 5 has no table character, so it shows as [05]; typing [07] stores byte 7, and
            ' the length byte counts it as one.
            Assert.Equal("A[05]B", page._Text.Text)
            page._Text.Text = "[07]C"
            Assert.Equal(New Byte() {2, 7, Asc("C")}, h.Saved().Skip(NameOffset).Take(3))
        End Using
    End Sub

    <Fact>
    Public Sub DataItemsUseScriptShowsHexBehindTheExperimentalSwitch()
        Using h As New Harness()
            ' Item 4's script pointer, little-endian &H8500, leads to the ten bytes UseScript
            ' shows.
            h.Image(&HDC1E + 10 * 4) = &H0
            h.Image(&HDC1E + 10 * 4 + 1) = &H85
            Array.Copy(Enumerable.Range(1, 10).Select(Function(b) CByte(b)).ToArray(), 0, h.Image, &H8500, 10)
            h.Open()
            Dim page = h.Page(Of Data_Items)()
            page.HexListBox1.SelectedIndex = 4
            Assert.Equal("01 02 03 04 05 06 07 08 09 0A", page.UseScript.Text)
            Assert.False(page.UseScript.Enabled)
            page.ExperimentUseScript.Checked = True
            Assert.True(page.UseScript.Enabled)
            page.UseScript.Text = "FF EE DD CC BB AA 99 88 77 66"
            ' The edit replaces the ten bytes in place, and the byte after them stays 0.
            Assert.Equal(New Byte() {&HFF, &HEE, &HDD, &HCC, &HBB, &HAA, &H99, &H88, &H77, &H66, 0}, h.Saved().Skip(&H8500).Take(11))
        End Using
    End Sub

    <Fact>
    Public Sub HexInputRefusesOtherKeys()
        Using h As New Harness()
            Dim box = h.Page(Of Data_Items)().UseScript
            Dim refused = Function(key As Char)
                              Dim args As New KeyPressEventArgs(key)
                              Harness.Raise(box, "OnKeyPress", args)
                              Return args.Handled
                          End Function
            ' Hex digits pass, while other characters are marked Handled and never reach the box.
            Assert.Equal({False, False, True, True}, {"a"c, "7"c, "g"c, "-"c}.Select(refused))
        End Using
    End Sub

    <Fact>
    Public Sub TextGameListsItsMessagesAndCaptionsTheSelectedOne()
        Using h As New Harness()
            h.Open()
            Dim page = h.Page(Of Text_Game)()
            ' Even on an all-zero image the page lists 366 messages.
            Assert.Equal(366, page.HexListBox1.Items.Count)
            page.HexListBox1.SelectedIndex = 7
            Assert.Equal(page.HexListBox1.SelectedItem.Text, page.BasicListBoxAssociate1.Text)
            Assert.NotNull(page.MessageBox)
        End Using
    End Sub
End Class
