' Defines a user control derived from HexTools.HexUserControl that subscribes to HexListBox1's
' SelectedIndexChanged event.
Imports BasicTools.Functions
Imports HexTools.Enumerations
Imports HexTools.Functions

Public Class Data_Battlers
    Inherits HexTools.HexUserControl

    Private Sub HexListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HexListBox1.SelectedIndexChanged

    End Sub
End Class
