' On load, shows Goku.png from the executable's folder in Sprite after rewriting its first two
' palette entries.
Imports System.Drawing.Imaging

Public Class Sprite_Battlers
    Private Sub Sprite_Battlers_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim filepath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Goku.png")
        Dim src As New Bitmap(filepath)
        Dim pal(9) As ColorPalette
        pal(0) = src.Palette
        For i = 1 To 9
            pal(i) = src.Palette
            pal(i).Entries(0) = Color.FromArgb(&HFF000000 + i)
            pal(i).Entries(1) = Color.FromArgb(&HFF0000FF - i)
            ' Each pass replaces the bitmap's palette, so i = 9 remains: entry 0 FF000009, entry 1
            ' FF0000F6.
            src.Palette = pal(i)
        Next
        Sprite.Image = src
        AddHandler Disposed, Sub() src.Dispose()
    End Sub
End Class
