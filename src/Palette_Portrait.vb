''' <summary>
''' Sixteen two-byte swatches span &amp;H20 bytes, the step between list offsets.
''' </summary>
Partial Public Class Palette_Portrait

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
