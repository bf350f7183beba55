' Stand-in for HexTools' text box and the game's message window, which cannot be had.
Imports HexTools.Enumerations

Namespace HexTools
    ''' <summary>
    ''' With FontTableUsesGlobal, text through the global table (DynamicLength = 1: a length byte
    ''' first); a new text may not be longer than the room it was read with. Without a table, its
    ''' MaxLength bytes as hex pairs.
    ''' </summary>
    Public Class HexTextBox
        Inherits TextBox
        Implements IHexControl

        Private ReadOnly LengthLabel As New Label With {.AutoSize = True, .Dock = DockStyle.Right}
        Private Reading As Boolean
        Private Room As Integer
        Public Property HexOffset As String
        Public Shadows Property MaxLength As Integer
        Public Property Endian As EndianType = EndianType.Little
        Public Property DynamicLength As Integer
        Public Property FontTableUsesGlobal As Boolean
        Public Property MaxLengthLabel As Boolean
        Public Property Display As DisplayType
        Public Property Input As InputType
        Public Property OvertypeMode As Boolean

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Reading = True
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If offset < 0 Then
                Room = 0
                Text = ""
            ElseIf FontTableUsesGlobal Then
                Room = If(DynamicLength = 1, Hex.Data(offset), MaxLength)
                Text = Hex.Decode(Hex.ReadBytes(offset + DynamicLength, Room))
            Else
                Text = String.Join(" ", Hex.ReadBytes(offset, MaxLength).Select(Function(b) b.ToString("X2")))
            End If
            Reading = False
            ShowLength(If(FontTableUsesGlobal, Room, 0))
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Input = InputType.Hex AndAlso Not (Uri.IsHexDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = " "c) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If Reading OrElse offset < 0 Then Return
            If FontTableUsesGlobal Then
                Dim bytes = Hex.Encode(Text)
                If bytes.Count > Room Then
                    ' Cut to the room it was read with, so that the next entry is never overwritten.
                    bytes.RemoveRange(Room, bytes.Count - Room)
                    Reading = True
                    Text = Hex.Decode(bytes)
                    SelectionStart = Text.Length
                    Reading = False
                End If
                If DynamicLength = 1 Then Hex.Data(offset) = CByte(bytes.Count)
                bytes.CopyTo(Hex.Data, offset + DynamicLength)
                ShowLength(bytes.Count)
            Else
                Dim digits = String.Concat(Text.Where(AddressOf Uri.IsHexDigit))
                For k = 0 To Math.Min(digits.Length \ 2, MaxLength) - 1
                    Hex.Data(offset + k) = Convert.ToByte(digits.Substring(2 * k, 2), 16)
                Next
            End If
        End Sub

        Private Sub ShowLength(length As Integer)
            If MaxLengthLabel AndAlso LengthLabel.Parent Is Nothing Then Parent.Controls.Add(LengthLabel)
            LengthLabel.Text = length & "/" & Room
        End Sub
    End Class

    ''' <summary>
    ''' Stand-in for the game's message window renderer: a plain framed text area. The code gives it
    ''' no offset and no text, so it reads nothing.
    ''' </summary>
    Public Class HexMessageBox
        Inherits TextBox

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            BorderStyle = BorderStyle.FixedSingle
        End Sub
    End Class
End Namespace
