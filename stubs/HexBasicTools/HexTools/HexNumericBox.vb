' Stand-in for HexTools' number box, check box and bit flags, which cannot be had.
Imports HexTools.Enumerations

Namespace HexTools
    ''' <summary>A number of MaxLength bytes; a value past Maximum shows as Maximum.</summary>
    Public Class HexNumericBox
        Inherits NumericUpDown
        Implements IHexControl

        Private Reading As Boolean
        Public Property HexOffset As String
        Public Property MaxLength As Integer = 1
        Public Property Endian As EndianType = EndianType.Little
        Public Property ExcludeRanged As Integer()

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Reading = True
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If offset < 0 Then
                Text = ""
            Else
                Value = Math.Max(Minimum, Math.Min(Maximum, Hex.ReadValue(offset, MaxLength, Endian)))
                UpdateEditText()
            End If
            Reading = False
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            Dim offset = Hex.ControlOffset(Me, HexOffset)
            If Not Reading AndAlso offset >= 0 Then Hex.WriteValue(offset, MaxLength, Endian, CLng(Value))
        End Sub
    End Class

    Public Class HexOffset
        Public Property HexOffset As String
        Public Property HexValueTrue As String
    End Class

    Public Class PreWriteArgs
        Inherits EventArgs

        ''' <summary>The byte about to be written; a handler may change it.</summary>
        Public Property NewValue As Long
    End Class

    ''' <summary>Checked when each byte of HexOffsets equals its HexValueTrue.</summary>
    Public Class HexCheckBox
        Inherits CheckBox
        Implements IHexControl

        Private Reading As Boolean
        Public Property HexOffsets As HexOffset() = {}
        Public Property Endian As EndianType = EndianType.Little

        ''' <summary>Raised on a user's change, after the CheckedChanged handlers, before the write.</summary>
        Public Event PreWrite(sender As Object, e As PreWriteArgs)

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Reading = True
            Dim start = Hex.BaseOffset(Me)
            Checked = start >= 0 AndAlso HexOffsets.All(Function(o) Hex.Data(start + Hex.ParseOffset(o.HexOffset)) = Hex.ParseOffset(o.HexValueTrue))
            Reading = False
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            Dim start = Hex.BaseOffset(Me)
            If Reading OrElse start < 0 Then Return
            For Each o In HexOffsets
                Dim args As New PreWriteArgs With {.NewValue = If(Checked, Hex.ParseOffset(o.HexValueTrue), 0)}
                RaiseEvent PreWrite(Me, args)
                Hex.Data(start + Hex.ParseOffset(o.HexOffset)) = CByte(args.NewValue)
            Next
        End Sub
    End Class

    ''' <summary>A labelled check box for one bit: bit Order of its HexBitFlags' byte, or the bit rule of its HexPanel.</summary>
    Public Class HexBitFlag
        Inherits UserControl
        Implements IHexControl

        Private ReadOnly Box As New CheckBox With {.AutoSize = True}
        Private Reading As Boolean
        Public Property Order As Integer
        Public Property Endian As EndianType = EndianType.Little

        Public Sub New()
            Controls.Add(Box)
            AddHandler Box.CheckedChanged, AddressOf Write
        End Sub

        Public Property Label As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
            End Set
        End Property

        Private Function Locate(ByRef bit As Integer) As Integer
            bit = Order
            Dim flags = TryCast(Parent, HexBitFlags)
            Dim start = Hex.BaseOffset(Me, bit)
            Return If(start < 0, -1, start + Hex.ParseOffset(flags?.HexOffset))
        End Function

        Public Sub ReadImage() Implements IHexControl.ReadImage
            Reading = True
            Dim bit As Integer
            Dim offset = Locate(bit)
            Box.Checked = offset >= 0 AndAlso (Hex.Data(offset) >> bit And 1) = 1
            Reading = False
        End Sub

        Private Sub Write(sender As Object, e As EventArgs)
            Dim bit As Integer
            Dim offset = Locate(bit)
            If Reading OrElse offset < 0 Then Return
            Hex.Data(offset) = CByte(If(Box.Checked, Hex.Data(offset) Or (1 << bit), Hex.Data(offset) And Not (1 << bit)))
        End Sub
    End Class

    ''' <summary>Bits 0 to 7 of one byte, BitsPerRow flags a row.</summary>
    Public Class HexBitFlags
        Inherits UserControl

        Public Property HexOffset As String
        Public Property Endian As EndianType = EndianType.Little
        Public Property BitsPerRow As Integer = 2
        Public ReadOnly Property Flag1 As New HexBitFlag With {.Order = 0}
        Public ReadOnly Property Flag2 As New HexBitFlag With {.Order = 1}
        Public ReadOnly Property Flag3 As New HexBitFlag With {.Order = 2}
        Public ReadOnly Property Flag4 As New HexBitFlag With {.Order = 3}
        Public ReadOnly Property Flag5 As New HexBitFlag With {.Order = 4}
        Public ReadOnly Property Flag6 As New HexBitFlag With {.Order = 5}
        Public ReadOnly Property Flag7 As New HexBitFlag With {.Order = 6}
        Public ReadOnly Property Flag8 As New HexBitFlag With {.Order = 7}

        Public Sub New()
            Controls.AddRange({Flag1, Flag2, Flag3, Flag4, Flag5, Flag6, Flag7, Flag8})
        End Sub
    End Class
End Namespace
