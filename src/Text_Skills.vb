Imports BasicTools.Basic
Imports BasicTools.BasicControls
Imports HexTools.Hex
Imports HexTools


Public Class Text_Skills


    ''' <summary>
    ''' InitializeComponent must run first; the list and text box exist only afterwards.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
