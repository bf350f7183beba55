''' <summary>
''' Handles selection changes on HexListBox1 and clicks on HexColorSwatch1, but both handler bodies
''' are empty, so neither event does anything.
''' </summary>
Public Class Palette_Battlers

    Private Sub HexListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HexListBox1.SelectedIndexChanged

    End Sub

    Private Sub HexColorSwatch1_Click(sender As Object, e As EventArgs) Handles HexColorSwatch1.Click

    End Sub

End Class
