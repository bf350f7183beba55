''' <summary>
''' Checks that the window builds 14 distinct page types, and that a random image, once opened,
''' saves back byte for byte by File &gt; Save and by SaveImageAs.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub StartsWithItsPagesThenOpenSaveAndSaveAsWriteTheImage()
        Using h As New Harness()
            Assert.Equal(14, h.Window.Tabs.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Controls(0).GetType()).Distinct().Count())
            Call New Random(1).NextBytes(h.Image)
            h.Open()
            Assert.Equal(h.Image, h.Saved())
            Dim other = Path.GetTempFileName()
            h.Window.SaveImageAs(other)
            Assert.Equal(h.Image, File.ReadAllBytes(other))
            File.Delete(other)
        End Using
    End Sub
End Class
