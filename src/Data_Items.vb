Public Class Data_Items

    Private Sub RefreshZenie()
        Zenie.Enabled = Not Priceless.Checked
    End Sub

    Private Sub Priceless_CheckedChanged(sender As Object, e As EventArgs) Handles Priceless.CheckedChanged
        RefreshZenie()
    End Sub

    Private Sub Priceless_EnabledChanged(sender As Object, e As EventArgs) Handles Priceless.EnabledChanged
        RefreshZenie()
    End Sub

    Private Sub Priceless_PreWrite(sender As Object, e As HexTools.PreWriteArgs) Handles Priceless.PreWrite
        If Zenie.Enabled Then
            ' Priceless shares Zenie's byte, where FF marks priceless; when unchecked, the price
            ' is written instead, capped at Zenie's maximum, 254.
            e.NewValue = Math.Min(Zenie.Value, Zenie.Maximum)
        End If
    End Sub
End Class
