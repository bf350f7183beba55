' Stand-in for HexTools' colour swatch, which cannot be had.
Imports BasicTools.BasicControls
Imports HexTools.Enumerations

Namespace HexTools
    ''' <summary>A box in the colour of its 2-byte SNES value (BGR555); a click opens its Editor.</summary>
    Public Class HexColorSwatch
        Inherits UserControl
        Implements IHexControl

        Public Property HexOffset As String
        Public Property Endian As EndianType = EndianType.Little
        Public Property MaxLength As Integer = 2
        Public Property BorderColor As Color = SystemColors.ControlText
        Public Property Editor As BasicColorSelector

        Public Shared Function ToColor(bgr555 As Long) As Color
            Return Color.FromArgb(CInt(bgr555 And 31) * 8, CInt(bgr555 >> 5 And 31) * 8, CInt(bgr555 >> 10 And 31) * 8)
        End Function

        Public Shared Function ToBgr555(color As Color) As Long
            Return (color.R \ 8) Or (color.G \ 8) << 5 Or (color.B \ 8) << 10
        End Function

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            BackColor = If(offset < 0, Color.Empty, ToColor(Hex.ReadValue(offset, MaxLength, Endian)))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, BorderColor, ButtonBorderStyle.Solid)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If offset < 0 OrElse Editor Is Nothing Then Return
            Editor.Color = BackColor
            If Editor.ShowDialog() <> DialogResult.OK Then Return
            Hex.WriteValue(offset, MaxLength, Endian, ToBgr555(Editor.Color))
            ReadImage()
        End Sub
    End Class
End Namespace
