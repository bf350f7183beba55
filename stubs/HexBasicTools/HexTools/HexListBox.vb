' Stand-in for HexTools' list of entries and the panel that places a page's controls, which cannot be had.
Namespace HexTools
    ''' <summary>An owner-drawn list of entries; a change of selection re-reads its page.</summary>
    Public Class HexListBox
        Inherits ListBox

        Public Property IndexDisplay As Boolean

        Public Shadows Property SelectedItem As HexListBoxItem
            Get
                Return TryCast(MyBase.SelectedItem, HexListBoxItem)
            End Get
            Set(value As HexListBoxItem)
                MyBase.SelectedItem = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Dim item = TryCast(Items(e.Index), HexListBoxItem)
                Dim color = If(item Is Nothing OrElse item.Color.IsEmpty OrElse (e.State And DrawItemState.Selected) <> 0, e.ForeColor, item.Color)
                Dim text = If(IndexDisplay, e.Index.ToString(FormatString) & " ", "") & Items(e.Index).ToString()
                TextRenderer.DrawText(e.Graphics, text, e.Font, e.Bounds, color, TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Parent IsNot Nothing Then HexUserControl.ReadControls(Parent)
        End Sub
    End Class

    Public Class HexListBoxItem
        Public Property Text As String
        ''' <summary>What a drop-down that lists this item stores; without one, the item's index.</summary>
        Public Property Value As String
        Public Property HexOffset As String
        Public Property Color As Color
        Public Property Image As Image
        Public Property Strings As Specialized.StringCollection

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Gives the controls inside it their base offset (see Hex.BaseOffset).</summary>
    Public Class HexPanel
        Inherits Panel

        Public Property HexOffset As String
        Public Property IndexOffset As String
        Public Property Pointer As String
        Public Property PointerBank As Integer
        Public Property PointerLength As Integer
        Public Property PointerIgnoreHeader As Boolean
        Public Property IndexBitOffset As BitOffset
    End Class
End Namespace
