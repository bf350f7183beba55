' Stand-in for the BasicTools control library, which cannot be had.
Namespace BasicTools.BasicControls
    ''' <summary>A group box for the controls of a list's selected entry; its caption shows that entry.</summary>
    Public Class BasicListBoxAssociate
        Inherits GroupBox

        Private _listBox As ListBox

        Public Property ListBox As ListBox
            Get
                Return _listBox
            End Get
            Set(value As ListBox)
                If _listBox IsNot Nothing Then RemoveHandler _listBox.SelectedIndexChanged, AddressOf ShowSelected
                _listBox = value
                If _listBox IsNot Nothing Then AddHandler _listBox.SelectedIndexChanged, AddressOf ShowSelected
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _listBox?.SelectedIndex >= 0 Then ShowSelected(Me, EventArgs.Empty)
        End Sub

        Private Sub ShowSelected(sender As Object, e As EventArgs)
            Text = If(_listBox.SelectedItem?.ToString(), "")
        End Sub
    End Class

    ''' <summary>The colour editor: Windows Forms' ColorDialog.</summary>
    Public Class BasicColorSelector
        Inherits Component

        Public Property ShortcutKeys As Boolean
        Public Property Color As Color

        Public Overridable Function ShowDialog() As DialogResult
            Using dialog As New ColorDialog With {.Color = Color, .FullOpen = True}
                ShowDialog = dialog.ShowDialog()
                Color = dialog.Color
            End Using
        End Function
    End Class

    Public Class EditableListViewItem
        Inherits Component

        Public Property Name As String
    End Class

    ''' <summary>A table (a ListView in details view) that draws its own rows.</summary>
    Public Class BasicTableView
        Inherits ListView

        Public Enum TableViewColumnActivity
            Scaled
        End Enum

        Public Enum TableViewStyles
            Plain
            Alternate
        End Enum

        Public ReadOnly Property Editors As New List(Of EditableListViewItem)
        Public Property ColumnActivity As TableViewColumnActivity
        Public Property DoubleClickActivation As Boolean
        Public Property Style As TableViewStyles

        Public Sub New()
            View = View.Details
        End Sub

        Protected Overrides Sub OnDrawColumnHeader(e As DrawListViewColumnHeaderEventArgs)
            e.DrawDefault = True
            MyBase.OnDrawColumnHeader(e)
        End Sub

        Protected Overrides Sub OnDrawSubItem(e As DrawListViewSubItemEventArgs)
            If Style = TableViewStyles.Alternate AndAlso e.ItemIndex Mod 2 = 1 Then e.Graphics.FillRectangle(SystemBrushes.ControlLight, e.Bounds)
            e.DrawText(TextFormatFlags.VerticalCenter)
            MyBase.OnDrawSubItem(e)
        End Sub
    End Class
End Namespace

Namespace BasicTools
    ''' <summary>A check box "Experimental" that enables its Control, which stays disabled until ticked.</summary>
    Public Class BasicExperimentalControl
        Inherits CheckBox

        Private _control As Windows.Forms.Control
        Public Property ShowConfirmation As Boolean = True

        Public Sub New()
            Text = "Experimental"
        End Sub

        Public Property Control As Windows.Forms.Control
            Get
                Return _control
            End Get
            Set(value As Windows.Forms.Control)
                _control = value
                If value IsNot Nothing Then value.Enabled = Checked
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso ShowConfirmation AndAlso
                MessageBox.Show("Edit this experimental field?", Text, MessageBoxButtons.YesNo) <> DialogResult.Yes Then
                Checked = False
                Return
            End If
            If _control IsNot Nothing Then _control.Enabled = Checked
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class
End Namespace
