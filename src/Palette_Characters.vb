''' <summary>
''' Runs on each HexListBox1 selection change, through its Handles clause, and takes no action in
''' response.
''' </summary>
Public Class Palette_Characters

    Private Sub HexListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HexListBox1.SelectedIndexChanged

    End Sub

    Private Sub HexColorSwatch1_Click(sender As Object, e As EventArgs)
    End Sub
End Class
