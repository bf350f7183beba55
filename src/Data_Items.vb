Public Class Data_Items

    Private Sub RefreshZenie()
        Zenie.Enabled = Not Priceless.Checked
    End Sub

    Private Sub HexCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles Priceless.CheckedChanged
        RefreshZenie()
    End Sub

    Private Sub HexCheckBox1_EnabledChanged(sender As Object, e As EventArgs) Handles Priceless.EnabledChanged
        RefreshZenie()
    End Sub

    Private Sub HexCheckBox1_PreWrite(sender As Object, e As HexTools.PreWriteArgs) Handles Priceless.PreWrite
        If Zenie.Enabled Then
            ' Priceless shares Zenie's byte, where FF marks priceless; when unchecked, the price
            ' is written instead, capped at 254.
            e.NewValue = Math.Min(Zenie.Value, 254)
        End If
    End Sub
End Class
