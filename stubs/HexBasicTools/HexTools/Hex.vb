' Stand-in for the HexTools library, which cannot be had: the image in memory, its offsets, values
' and the text table that the pages read and write through.
Imports System.IO
Imports BasicTools.BasicControls
Imports HexTools.Enumerations

Namespace HexTools.Enumerations
    Public Enum EndianType
        BigEndian = 0
        LittleEndian = 1
        Little = 1
        LittleNibble = 1
    End Enum

    Public Enum DisplayType
        Items
        [Partial]
        [Decimal]
    End Enum

    Public Enum InputType
        Text
        Hex
    End Enum

    Public Enum OffsetType
        [Or]
    End Enum
End Namespace

Namespace HexTools
    ''' <summary>One bit per entry when set: the bit number is the control's Order plus the index.</summary>
    Public Enum BitOffset
        None = 0
        One = 1
        Bit1 = 1
    End Enum

    ''' <summary>The one image in memory, with open, save and save-as.</summary>
    Public Module Hex
        ''' <summary>The image's bytes; Nothing until one is opened, and then nothing reads or writes.</summary>
        Public Property Data As Byte()
        Public Property FilePath As String
        Private ReadOnly Table As New Dictionary(Of Byte, String)

        Public Sub Open(path As String)
            Data = File.ReadAllBytes(path)
            FilePath = path
            HexUserControl.ReadAll()
        End Sub

        Public Sub Save()
            File.WriteAllBytes(FilePath, Data)
        End Sub

        Public Sub SaveAs(path As String)
            FilePath = path
            Save()
        End Sub

        ''' <summary>"&amp;H0132D9" to &amp;H0132D9; an empty string or Nothing is 0.</summary>
        Public Function ParseOffset(text As String) As Integer
            If String.IsNullOrEmpty(text) Then Return 0
            Return Convert.ToInt32(text.Replace("&H", ""), 16)
        End Function

        Public Function ReadValue(offset As Integer, length As Integer, endian As EndianType) As Long
            Dim value As Long = 0
            For k = 0 To length - 1
                value = (value << 8) Or Data(If(endian = EndianType.BigEndian, offset + k, offset + length - 1 - k))
            Next
            Return value
        End Function

        Public Sub WriteValue(offset As Integer, length As Integer, endian As EndianType, value As Long)
            For k = 0 To length - 1
                Data(If(endian = EndianType.BigEndian, offset + length - 1 - k, offset + k)) = CByte((value >> (8 * k)) And &HFF)
            Next
        End Sub

        Public Function ReadBytes(offset As Integer, count As Integer) As Byte()
            Dim bytes(count - 1) As Byte
            Array.Copy(Data, offset, bytes, 0, count)
            Return bytes
        End Function

        ''' <summary>
        ''' The offset that a control's own HexOffset is added to, or -1 when no image is loaded or
        ''' nothing is selected in the list of the enclosing BasicListBoxAssociate. In a panel with
        ''' IndexBitOffset, bit comes in as the control's Order and goes out as the bit in that byte.
        ''' </summary>
        Public Function BaseOffset(c As Control, Optional ByRef bit As Integer = 0) As Integer
            Dim panel As HexPanel = Nothing
            Dim parent = c.Parent
            Do Until parent Is Nothing OrElse TypeOf parent Is BasicListBoxAssociate
                If panel Is Nothing Then panel = TryCast(parent, HexPanel)
                parent = parent.Parent
            Loop
            Dim list = TryCast(parent, BasicListBoxAssociate)?.ListBox
            If Data Is Nothing OrElse list Is Nothing OrElse list.SelectedIndex < 0 Then Return -1
            Dim index = list.SelectedIndex
            If panel Is Nothing Then Return ParseOffset(TryCast(list.SelectedItem, HexListBoxItem)?.HexOffset)
            Dim start = ParseOffset(panel.HexOffset)
            If panel.IndexBitOffset <> BitOffset.None Then
                bit += index
                Dim offset = start + bit \ 8
                bit = bit Mod 8
                Return offset
            End If
            Dim entry = index * ParseOffset(panel.IndexOffset)
            If String.IsNullOrEmpty(panel.Pointer) Then Return start + entry
            ' The image is taken as headerless; a 3-byte pointer is a LoROM address.
            Dim pointer = ReadValue(ParseOffset(panel.Pointer) + entry, panel.PointerLength, EndianType.Little)
            Dim bank = If(panel.PointerLength = 3, pointer >> 16, panel.PointerBank)
            Return CInt(start + bank * &H8000 + (pointer And &H7FFF))
        End Function

        ''' <summary>A control's offset: its own HexOffset plus its base, or -1 (see BaseOffset).</summary>
        Public Function ControlOffset(c As Control, hexOffset As String) As Integer
            Dim start = BaseOffset(c)
            Return If(start < 0, -1, start + ParseOffset(hexOffset))
        End Function

        ''' <summary>Loads a .tbl text of lines "XX=c".</summary>
        Public Sub LoadTable(tbl As String)
            Table.Clear()
            For Each line In tbl.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                If line.Length > 3 AndAlso line(2) = "="c Then Table(Convert.ToByte(line.Substring(0, 2), 16)) = line.Substring(3)
            Next
        End Sub

        ''' <summary>Text through the table; a byte with no entry shows as [XX].</summary>
        Public Function Decode(bytes As IEnumerable(Of Byte)) As String
            Return String.Concat(bytes.Select(Function(b) If(Table.ContainsKey(b), Table(b), "[" & b.ToString("X2") & "]")))
        End Function

        ''' <summary>Bytes through the table, longest entry first; [XX] is that byte.</summary>
        Public Function Encode(text As String) As List(Of Byte)
            Dim bytes As New List(Of Byte)
            Dim pos = 0
            Do While pos < text.Length
                Dim escape = System.Text.RegularExpressions.Regex.Match(text.Substring(pos), "^\[([0-9A-Fa-f]{2})\]")
                If escape.Success Then
                    bytes.Add(Convert.ToByte(escape.Groups(1).Value, 16))
                    pos += 4
                    Continue Do
                End If
                Dim match = Table.Where(Function(t) t.Value.Length > 0 AndAlso String.CompareOrdinal(text, pos, t.Value, 0, t.Value.Length) = 0).
                    OrderByDescending(Function(t) t.Value.Length).FirstOrDefault()
                If match.Value IsNot Nothing Then bytes.Add(match.Key)
                pos += If(match.Value Is Nothing, 1, match.Value.Length)
            Loop
            Return bytes
        End Function
    End Module

    ''' <summary>A control that shows bytes of the image.</summary>
    Public Interface IHexControl
        ''' <summary>Shows the control's bytes, or nothing; never writes.</summary>
        Sub ReadImage()
    End Interface

    ''' <summary>Base of every page; keeps the created pages so that "Page.ListName" finds a list.</summary>
    Public Class HexUserControl
        Inherits UserControl

        Private Shared ReadOnly Pages As New List(Of HexUserControl)

        Public Sub New()
            Pages.Add(Me)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Pages.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The list named "Page.ListName", or Nothing where no such page was created.</summary>
        Public Shared Function FindList(path As String) As HexListBox
            Dim parts = If(path, "").Split("."c)
            Dim page = Pages.LastOrDefault(Function(p) p.Name = parts(0))
            If page Is Nothing OrElse parts.Length < 2 Then Return Nothing
            Return TryCast(page.Controls.Find(parts(1), True).FirstOrDefault(), HexListBox)
        End Function

        Public Shared Sub ReadAll()
            For Each page In Pages.ToList()
                ReadControls(page)
            Next
        End Sub

        Public Shared Sub ReadControls(parent As Control)
            For Each c As Control In parent.Controls
                TryCast(c, IHexControl)?.ReadImage()
                ReadControls(c)
            Next
        End Sub
    End Class
End Namespace
