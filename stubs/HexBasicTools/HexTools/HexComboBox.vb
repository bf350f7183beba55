' Stand-in for HexTools' drop-down, its table editor and the skills table, which cannot be had.
Imports BasicTools.BasicControls
Imports HexTools.Enumerations

Namespace HexTools
    ''' <summary>
    ''' Lists the entries of another page's list (ItemCollection "Page.ListName") and selects the one
    ''' whose stored value (its Value, or without one its index) is in the image; NullValue selects none.
    ''' </summary>
    Public Class HexComboBox
        Inherits ComboBox
        Implements IHexControl

        Private Reading As Boolean
        Public Property HexOffset As String
        Public Shadows Property MaxLength As Integer = 1
        Public Property Endian As EndianType = EndianType.Little
        Public Property ItemCollection As String
        Public Property NullValue As String
        Public Property ValueDisplay As Boolean
        Public Property Display As DisplayType

        Public Function StoredValue(index As Integer) As Long
            Dim item = TryCast(Items(index), HexListBoxItem)
            Return If(String.IsNullOrEmpty(item?.Value), index, Hex.ParseOffset(item.Value))
        End Function

        Public Function ItemText(index As Integer) As String
            Return If(ValueDisplay, StoredValue(index).ToString(FormatString) & " ", "") & Items(index).ToString()
        End Function

        ''' <summary>The index of the item that stands for value, or -1.</summary>
        Public Function IndexOf(value As Long) As Integer
            LoadItems()
            If Not String.IsNullOrEmpty(NullValue) AndAlso value = Hex.ParseOffset(NullValue) Then Return -1
            For k = 0 To Items.Count - 1
                If StoredValue(k) = value Then Return k
            Next
            Return -1
        End Function

        Private Sub LoadItems()
            Dim list = HexUserControl.FindList(ItemCollection)
            If list Is Nothing OrElse list.Items.Count = Items.Count Then Return
            Items.Clear()
            For Each item In list.Items
                Items.Add(item)
            Next
        End Sub

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Reading = True
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            SelectedIndex = If(offset < 0, -1, IndexOf(Hex.ReadValue(offset, MaxLength, Endian)))
            Reading = False
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            Reading = True
            LoadItems()
            Reading = False
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If Not Reading AndAlso offset >= 0 AndAlso SelectedIndex >= 0 Then Hex.WriteValue(offset, MaxLength, Endian, StoredValue(SelectedIndex))
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, ItemText(e.Index), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
        End Sub
    End Class

    ''' <summary>A table editor whose Control is a HexComboBox it creates.</summary>
    Public Class HexComboBoxItemControl
        Inherits EditableListViewItem

        Public ReadOnly Property Control As New HexComboBox
    End Class

    ''' <summary>
    ''' A count byte at its base, then one row per HexOffsetLength bytes: the row's index, and the
    ''' name that its HexComboBoxItemControl's combo gives for the value at the row + Control.HexOffset.
    ''' </summary>
    Public Class HexTableView
        Inherits BasicTableView
        Implements IHexControl

        Public Enum TableType
            Pointer
        End Enum

        Public Property HexOffsetCountPointer As Integer = 1
        Public Property HexOffsetCountType As OffsetType
        Public Property HexOffsetLength As String
        Public Property TempTableType As TableType

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Items.Clear()
            Dim start = Hex.BaseOffset(Me)
            If start < 0 Then Return
            Dim combo = Editors.OfType(Of HexComboBoxItemControl)().First().Control
            For row = 0 To Hex.ReadValue(start, HexOffsetCountPointer, EndianType.Little) - 1
                Dim offset = start + row * Hex.ParseOffset(HexOffsetLength) + Hex.ParseOffset(combo.HexOffset)
                Dim index = combo.IndexOf(Hex.ReadValue(offset, combo.MaxLength, combo.Endian))
                Items.Add(New ListViewItem({row.ToString(), If(index < 0, "", combo.ItemText(index))}))
            Next
        End Sub
    End Class
End Namespace
