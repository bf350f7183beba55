<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Palette_Battlers
    Inherits HexTools.HexUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim HexListBoxItem1 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Palette_Battlers))
        Dim HexListBoxItem2 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem3 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem4 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem5 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem6 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem7 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem8 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem9 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem10 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem11 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem12 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem13 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem14 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem15 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem16 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem17 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem18 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem19 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem20 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem21 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem22 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem23 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem24 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem25 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem26 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem27 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem28 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem29 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem30 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem31 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem32 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem33 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem34 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem35 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem36 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem37 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem38 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem39 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem40 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem41 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem42 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem43 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem44 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem45 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem46 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem47 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem48 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem49 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem50 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem51 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem52 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem53 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem54 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem55 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem56 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem57 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem58 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem59 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem60 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem61 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Me.Palette = New System.Windows.Forms.GroupBox()
        Me.HexColorSwatch16 = New HexTools.HexColorSwatch()
        Me.BasicColorSelector1 = New BasicTools.BasicControls.BasicColorSelector()
        Me.HexColorSwatch15 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch14 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch13 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch12 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch11 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch10 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch9 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch8 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch7 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch6 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch5 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch4 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch3 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch2 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch1 = New HexTools.HexColorSwatch()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.Palette.SuspendLayout()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Palette
        '
        Me.Palette.Controls.Add(Me.HexColorSwatch16)
        Me.Palette.Controls.Add(Me.HexColorSwatch15)
        Me.Palette.Controls.Add(Me.HexColorSwatch14)
        Me.Palette.Controls.Add(Me.HexColorSwatch13)
        Me.Palette.Controls.Add(Me.HexColorSwatch12)
        Me.Palette.Controls.Add(Me.HexColorSwatch11)
        Me.Palette.Controls.Add(Me.HexColorSwatch10)
        Me.Palette.Controls.Add(Me.HexColorSwatch9)
        Me.Palette.Controls.Add(Me.HexColorSwatch8)
        Me.Palette.Controls.Add(Me.HexColorSwatch7)
        Me.Palette.Controls.Add(Me.HexColorSwatch6)
        Me.Palette.Controls.Add(Me.HexColorSwatch5)
        Me.Palette.Controls.Add(Me.HexColorSwatch4)
        Me.Palette.Controls.Add(Me.HexColorSwatch3)
        Me.Palette.Controls.Add(Me.HexColorSwatch2)
        Me.Palette.Controls.Add(Me.HexColorSwatch1)
        Me.Palette.Location = New System.Drawing.Point(7, 22)
        Me.Palette.Margin = New System.Windows.Forms.Padding(4)
        Me.Palette.Name = "Palette"
        Me.Palette.Padding = New System.Windows.Forms.Padding(4)
        Me.Palette.Size = New System.Drawing.Size(339, 103)
        Me.Palette.TabIndex = 17
        Me.Palette.TabStop = False
        Me.Palette.Text = "Palette"
        '
        'HexColorSwatch16
        '
        Me.HexColorSwatch16.AutoScroll = Nothing
        Me.HexColorSwatch16.AutoScrollMargin = Nothing
        Me.HexColorSwatch16.AutoScrollMinSize = Nothing
        Me.HexColorSwatch16.AutoSize = Nothing
        Me.HexColorSwatch16.AutoSizeMode = Nothing
        Me.HexColorSwatch16.BackgroundImage = Nothing
        Me.HexColorSwatch16.BackgroundImageLayout = Nothing
        Me.HexColorSwatch16.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch16.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch16.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch16.HexOffset = "&H00001E"
        Me.HexColorSwatch16.Location = New System.Drawing.Point(293, 62)
        Me.HexColorSwatch16.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch16.MaxLength = 2
        Me.HexColorSwatch16.Name = "HexColorSwatch16"
        Me.HexColorSwatch16.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch16.TabIndex = 38
        '
        'BasicColorSelector1
        '
        Me.BasicColorSelector1.ShortcutKeys = True
        '
        'HexColorSwatch15
        '
        Me.HexColorSwatch15.AutoScroll = Nothing
        Me.HexColorSwatch15.AutoScrollMargin = Nothing
        Me.HexColorSwatch15.AutoScrollMinSize = Nothing
        Me.HexColorSwatch15.AutoSize = Nothing
        Me.HexColorSwatch15.AutoSizeMode = Nothing
        Me.HexColorSwatch15.BackgroundImage = Nothing
        Me.HexColorSwatch15.BackgroundImageLayout = Nothing
        Me.HexColorSwatch15.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch15.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch15.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch15.HexOffset = "&H00001C"
        Me.HexColorSwatch15.Location = New System.Drawing.Point(253, 62)
        Me.HexColorSwatch15.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch15.MaxLength = 2
        Me.HexColorSwatch15.Name = "HexColorSwatch15"
        Me.HexColorSwatch15.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch15.TabIndex = 37
        '
        'HexColorSwatch14
        '
        Me.HexColorSwatch14.AutoScroll = Nothing
        Me.HexColorSwatch14.AutoScrollMargin = Nothing
        Me.HexColorSwatch14.AutoScrollMinSize = Nothing
        Me.HexColorSwatch14.AutoSize = Nothing
        Me.HexColorSwatch14.AutoSizeMode = Nothing
        Me.HexColorSwatch14.BackgroundImage = Nothing
        Me.HexColorSwatch14.BackgroundImageLayout = Nothing
        Me.HexColorSwatch14.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch14.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch14.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch14.HexOffset = "&H00001A"
        Me.HexColorSwatch14.Location = New System.Drawing.Point(213, 62)
        Me.HexColorSwatch14.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch14.MaxLength = 2
        Me.HexColorSwatch14.Name = "HexColorSwatch14"
        Me.HexColorSwatch14.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch14.TabIndex = 36
        '
        'HexColorSwatch13
        '
        Me.HexColorSwatch13.AutoScroll = Nothing
        Me.HexColorSwatch13.AutoScrollMargin = Nothing
        Me.HexColorSwatch13.AutoScrollMinSize = Nothing
        Me.HexColorSwatch13.AutoSize = Nothing
        Me.HexColorSwatch13.AutoSizeMode = Nothing
        Me.HexColorSwatch13.BackgroundImage = Nothing
        Me.HexColorSwatch13.BackgroundImageLayout = Nothing
        Me.HexColorSwatch13.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch13.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch13.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch13.HexOffset = "&H000018"
        Me.HexColorSwatch13.Location = New System.Drawing.Point(173, 62)
        Me.HexColorSwatch13.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch13.MaxLength = 2
        Me.HexColorSwatch13.Name = "HexColorSwatch13"
        Me.HexColorSwatch13.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch13.TabIndex = 35
        '
        'HexColorSwatch12
        '
        Me.HexColorSwatch12.AutoScroll = Nothing
        Me.HexColorSwatch12.AutoScrollMargin = Nothing
        Me.HexColorSwatch12.AutoScrollMinSize = Nothing
        Me.HexColorSwatch12.AutoSize = Nothing
        Me.HexColorSwatch12.AutoSizeMode = Nothing
        Me.HexColorSwatch12.BackgroundImage = Nothing
        Me.HexColorSwatch12.BackgroundImageLayout = Nothing
        Me.HexColorSwatch12.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch12.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch12.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch12.HexOffset = "&H000016"
        Me.HexColorSwatch12.Location = New System.Drawing.Point(133, 62)
        Me.HexColorSwatch12.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch12.MaxLength = 2
        Me.HexColorSwatch12.Name = "HexColorSwatch12"
        Me.HexColorSwatch12.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch12.TabIndex = 34
        '
        'HexColorSwatch11
        '
        Me.HexColorSwatch11.AutoScroll = Nothing
        Me.HexColorSwatch11.AutoScrollMargin = Nothing
        Me.HexColorSwatch11.AutoScrollMinSize = Nothing
        Me.HexColorSwatch11.AutoSize = Nothing
        Me.HexColorSwatch11.AutoSizeMode = Nothing
        Me.HexColorSwatch11.BackgroundImage = Nothing
        Me.HexColorSwatch11.BackgroundImageLayout = Nothing
        Me.HexColorSwatch11.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch11.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch11.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch11.HexOffset = "&H000014"
        Me.HexColorSwatch11.Location = New System.Drawing.Point(93, 62)
        Me.HexColorSwatch11.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch11.MaxLength = 2
        Me.HexColorSwatch11.Name = "HexColorSwatch11"
        Me.HexColorSwatch11.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch11.TabIndex = 33
        '
        'HexColorSwatch10
        '
        Me.HexColorSwatch10.AutoScroll = Nothing
        Me.HexColorSwatch10.AutoScrollMargin = Nothing
        Me.HexColorSwatch10.AutoScrollMinSize = Nothing
        Me.HexColorSwatch10.AutoSize = Nothing
        Me.HexColorSwatch10.AutoSizeMode = Nothing
        Me.HexColorSwatch10.BackgroundImage = Nothing
        Me.HexColorSwatch10.BackgroundImageLayout = Nothing
        Me.HexColorSwatch10.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch10.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch10.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch10.HexOffset = "&H000012"
        Me.HexColorSwatch10.Location = New System.Drawing.Point(53, 62)
        Me.HexColorSwatch10.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch10.MaxLength = 2
        Me.HexColorSwatch10.Name = "HexColorSwatch10"
        Me.HexColorSwatch10.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch10.TabIndex = 32
        '
        'HexColorSwatch9
        '
        Me.HexColorSwatch9.AutoScroll = Nothing
        Me.HexColorSwatch9.AutoScrollMargin = Nothing
        Me.HexColorSwatch9.AutoScrollMinSize = Nothing
        Me.HexColorSwatch9.AutoSize = Nothing
        Me.HexColorSwatch9.AutoSizeMode = Nothing
        Me.HexColorSwatch9.BackgroundImage = Nothing
        Me.HexColorSwatch9.BackgroundImageLayout = Nothing
        Me.HexColorSwatch9.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch9.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch9.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch9.HexOffset = "&H000010"
        Me.HexColorSwatch9.Location = New System.Drawing.Point(13, 62)
        Me.HexColorSwatch9.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch9.MaxLength = 2
        Me.HexColorSwatch9.Name = "HexColorSwatch9"
        Me.HexColorSwatch9.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch9.TabIndex = 31
        '
        'HexColorSwatch8
        '
        Me.HexColorSwatch8.AutoScroll = Nothing
        Me.HexColorSwatch8.AutoScrollMargin = Nothing
        Me.HexColorSwatch8.AutoScrollMinSize = Nothing
        Me.HexColorSwatch8.AutoSize = Nothing
        Me.HexColorSwatch8.AutoSizeMode = Nothing
        Me.HexColorSwatch8.BackgroundImage = Nothing
        Me.HexColorSwatch8.BackgroundImageLayout = Nothing
        Me.HexColorSwatch8.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch8.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch8.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch8.HexOffset = "&H00000E"
        Me.HexColorSwatch8.Location = New System.Drawing.Point(293, 25)
        Me.HexColorSwatch8.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch8.MaxLength = 2
        Me.HexColorSwatch8.Name = "HexColorSwatch8"
        Me.HexColorSwatch8.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch8.TabIndex = 23
        '
        'HexColorSwatch7
        '
        Me.HexColorSwatch7.AutoScroll = Nothing
        Me.HexColorSwatch7.AutoScrollMargin = Nothing
        Me.HexColorSwatch7.AutoScrollMinSize = Nothing
        Me.HexColorSwatch7.AutoSize = Nothing
        Me.HexColorSwatch7.AutoSizeMode = Nothing
        Me.HexColorSwatch7.BackgroundImage = Nothing
        Me.HexColorSwatch7.BackgroundImageLayout = Nothing
        Me.HexColorSwatch7.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch7.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch7.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch7.HexOffset = "&H00000C"
        Me.HexColorSwatch7.Location = New System.Drawing.Point(253, 25)
        Me.HexColorSwatch7.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch7.MaxLength = 2
        Me.HexColorSwatch7.Name = "HexColorSwatch7"
        Me.HexColorSwatch7.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch7.TabIndex = 22
        '
        'HexColorSwatch6
        '
        Me.HexColorSwatch6.AutoScroll = Nothing
        Me.HexColorSwatch6.AutoScrollMargin = Nothing
        Me.HexColorSwatch6.AutoScrollMinSize = Nothing
        Me.HexColorSwatch6.AutoSize = Nothing
        Me.HexColorSwatch6.AutoSizeMode = Nothing
        Me.HexColorSwatch6.BackgroundImage = Nothing
        Me.HexColorSwatch6.BackgroundImageLayout = Nothing
        Me.HexColorSwatch6.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch6.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch6.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch6.HexOffset = "&H00000A"
        Me.HexColorSwatch6.Location = New System.Drawing.Point(213, 25)
        Me.HexColorSwatch6.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch6.MaxLength = 2
        Me.HexColorSwatch6.Name = "HexColorSwatch6"
        Me.HexColorSwatch6.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch6.TabIndex = 21
        '
        'HexColorSwatch5
        '
        Me.HexColorSwatch5.AutoScroll = Nothing
        Me.HexColorSwatch5.AutoScrollMargin = Nothing
        Me.HexColorSwatch5.AutoScrollMinSize = Nothing
        Me.HexColorSwatch5.AutoSize = Nothing
        Me.HexColorSwatch5.AutoSizeMode = Nothing
        Me.HexColorSwatch5.BackgroundImage = Nothing
        Me.HexColorSwatch5.BackgroundImageLayout = Nothing
        Me.HexColorSwatch5.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch5.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch5.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch5.HexOffset = "&H000008"
        Me.HexColorSwatch5.Location = New System.Drawing.Point(173, 25)
        Me.HexColorSwatch5.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch5.MaxLength = 2
        Me.HexColorSwatch5.Name = "HexColorSwatch5"
        Me.HexColorSwatch5.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch5.TabIndex = 20
        '
        'HexColorSwatch4
        '
        Me.HexColorSwatch4.AutoScroll = Nothing
        Me.HexColorSwatch4.AutoScrollMargin = Nothing
        Me.HexColorSwatch4.AutoScrollMinSize = Nothing
        Me.HexColorSwatch4.AutoSize = Nothing
        Me.HexColorSwatch4.AutoSizeMode = Nothing
        Me.HexColorSwatch4.BackgroundImage = Nothing
        Me.HexColorSwatch4.BackgroundImageLayout = Nothing
        Me.HexColorSwatch4.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch4.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch4.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch4.HexOffset = "&H000006"
        Me.HexColorSwatch4.Location = New System.Drawing.Point(133, 25)
        Me.HexColorSwatch4.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch4.MaxLength = 2
        Me.HexColorSwatch4.Name = "HexColorSwatch4"
        Me.HexColorSwatch4.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch4.TabIndex = 18
        '
        'HexColorSwatch3
        '
        Me.HexColorSwatch3.AutoScroll = Nothing
        Me.HexColorSwatch3.AutoScrollMargin = Nothing
        Me.HexColorSwatch3.AutoScrollMinSize = Nothing
        Me.HexColorSwatch3.AutoSize = Nothing
        Me.HexColorSwatch3.AutoSizeMode = Nothing
        Me.HexColorSwatch3.BackgroundImage = Nothing
        Me.HexColorSwatch3.BackgroundImageLayout = Nothing
        Me.HexColorSwatch3.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch3.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch3.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch3.HexOffset = "&H000004"
        Me.HexColorSwatch3.Location = New System.Drawing.Point(93, 25)
        Me.HexColorSwatch3.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch3.MaxLength = 2
        Me.HexColorSwatch3.Name = "HexColorSwatch3"
        Me.HexColorSwatch3.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch3.TabIndex = 19
        '
        'HexColorSwatch2
        '
        Me.HexColorSwatch2.AutoScroll = Nothing
        Me.HexColorSwatch2.AutoScrollMargin = Nothing
        Me.HexColorSwatch2.AutoScrollMinSize = Nothing
        Me.HexColorSwatch2.AutoSize = Nothing
        Me.HexColorSwatch2.AutoSizeMode = Nothing
        Me.HexColorSwatch2.BackgroundImage = Nothing
        Me.HexColorSwatch2.BackgroundImageLayout = Nothing
        Me.HexColorSwatch2.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch2.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch2.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch2.HexOffset = "&H000002"
        Me.HexColorSwatch2.Location = New System.Drawing.Point(53, 25)
        Me.HexColorSwatch2.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch2.MaxLength = 2
        Me.HexColorSwatch2.Name = "HexColorSwatch2"
        Me.HexColorSwatch2.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch2.TabIndex = 18
        '
        'HexColorSwatch1
        '
        Me.HexColorSwatch1.AutoScroll = Nothing
        Me.HexColorSwatch1.AutoScrollMargin = Nothing
        Me.HexColorSwatch1.AutoScrollMinSize = Nothing
        Me.HexColorSwatch1.AutoSize = Nothing
        Me.HexColorSwatch1.AutoSizeMode = Nothing
        Me.HexColorSwatch1.BackgroundImage = Nothing
        Me.HexColorSwatch1.BackgroundImageLayout = Nothing
        Me.HexColorSwatch1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch1.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch1.Endian = HexTools.Enumerations.EndianType.LittleEndian
        Me.HexColorSwatch1.Location = New System.Drawing.Point(13, 25)
        Me.HexColorSwatch1.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch1.MaxLength = 2
        Me.HexColorSwatch1.Name = "HexColorSwatch1"
        Me.HexColorSwatch1.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch1.TabIndex = 17
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.HexOffset = "&H068000"
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem62.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Cid"
        HexListBoxItem1.Value = "&H0D8000"
        HexListBoxItem2.HexOffset = "&H068020"
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem63.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Zoak"
        HexListBoxItem2.Value = "&H0D8020"
        HexListBoxItem3.HexOffset = "&H068040"
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem64.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Dodoria"
        HexListBoxItem3.Value = "&H0D8040"
        HexListBoxItem4.HexOffset = "&H068060"
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem65.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Dren"
        HexListBoxItem4.Value = "&H0D8060"
        HexListBoxItem5.HexOffset = "&H068080"
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem66.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Bobo"
        HexListBoxItem5.Value = "&H0D8080"
        HexListBoxItem6.HexOffset = "&H0680A0"
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem67.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Zarbon"
        HexListBoxItem6.Value = "&H0D80A0"
        HexListBoxItem7.HexOffset = "&H0680C0"
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem68.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Red"
        HexListBoxItem7.Value = "&H0D80C0"
        HexListBoxItem8.HexOffset = "&H0680E0"
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem69.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "G.bly"
        HexListBoxItem8.Value = "&H0D80E0"
        HexListBoxItem9.HexOffset = "&H068100"
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem70.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "King Kai"
        HexListBoxItem9.Value = "&H0D8100"
        HexListBoxItem10.HexOffset = "&H068120"
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem71.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "F.ver2"
        HexListBoxItem10.Value = "&H0D8120"
        HexListBoxItem11.HexOffset = "&H068140"
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem72.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "F.ver"
        HexListBoxItem11.Value = "&H0D8140"
        HexListBoxItem12.HexOffset = "&H068160"
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem73.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Jeice"
        HexListBoxItem12.Value = "&H0D8160"
        HexListBoxItem13.HexOffset = "&H068180"
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem74.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Jeice3"
        HexListBoxItem13.Value = "&H0D8180"
        HexListBoxItem14.HexOffset = "&H0681A0"
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem75.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Unused"
        HexListBoxItem14.Value = "&H0D81A0"
        HexListBoxItem15.HexOffset = "&H0681C0"
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem76.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Yajirobe"
        HexListBoxItem15.Value = "&H0D81C0"
        HexListBoxItem16.HexOffset = "&H0681E0"
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem77.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Dende"
        HexListBoxItem16.Value = "&H0D81E0"
        HexListBoxItem17.HexOffset = "&H0A0000"
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem78.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Krillin"
        HexListBoxItem17.Value = "&H148000"
        HexListBoxItem18.HexOffset = "&H0A0020"
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem79.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Tien"
        HexListBoxItem18.Value = "&H148020"
        HexListBoxItem19.HexOffset = "&H0A0040"
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem80.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Yamcha"
        HexListBoxItem19.Value = "&H148040"
        HexListBoxItem20.HexOffset = "&H0A0060"
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem81.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Chiaotzu"
        HexListBoxItem20.Value = "&H148060"
        HexListBoxItem21.HexOffset = "&H0A0080"
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem82.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Jeice2"
        HexListBoxItem21.Value = "&H148080"
        HexListBoxItem22.HexOffset = "&H0A00A0"
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem83.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Nail"
        HexListBoxItem22.Value = "&H1480A0"
        HexListBoxItem23.HexOffset = "&H0A00C0"
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem84.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Frieza (Form 4)"
        HexListBoxItem23.Value = "&H1480C0"
        HexListBoxItem24.HexOffset = "&H0A00E0"
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem85.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "Kui"
        HexListBoxItem24.Value = "&H1480E0"
        HexListBoxItem25.HexOffset = "&H0A0100"
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem86.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Bud"
        HexListBoxItem25.Value = "&H148100"
        HexListBoxItem26.HexOffset = "&H0A8000"
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem87.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Bugy"
        HexListBoxItem26.Value = "&H158000"
        HexListBoxItem27.HexOffset = "&H0A8020"
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem88.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Bun"
        HexListBoxItem27.Value = "&H158020"
        HexListBoxItem28.HexOffset = "&H0A8040"
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem89.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Bund"
        HexListBoxItem28.Value = "&H158040"
        HexListBoxItem29.HexOffset = "&H0D881C"
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem90.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Captain Ginyu"
        HexListBoxItem29.Value = "&H1B881C"
        HexListBoxItem30.HexOffset = "&H0D883C"
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem91.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Gur"
        HexListBoxItem30.Value = "&H1B883C"
        HexListBoxItem31.HexOffset = "&H0D885C"
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem92.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Gur2"
        HexListBoxItem31.Value = "&H1B885C"
        HexListBoxItem32.HexOffset = "&H0D887C"
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem93.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Frieza (Form 1)"
        HexListBoxItem32.Value = "&H1B887C"
        HexListBoxItem33.HexOffset = "&H0D889C"
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem94.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Frieza (Form 2)"
        HexListBoxItem33.Value = "&H1B889C"
        HexListBoxItem34.HexOffset = "&H0D88BC"
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem95.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "Frieza (Form 3)"
        HexListBoxItem34.Value = "&H1B88BC"
        HexListBoxItem35.HexOffset = "&H0E0191"
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem96.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "Maima"
        HexListBoxItem35.Value = "&H1C8191"
        HexListBoxItem36.HexOffset = "&H0E01B1"
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem97.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "Guldo"
        HexListBoxItem36.Value = "&H1C81B1"
        HexListBoxItem37.HexOffset = "&H0E95ED"
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem98.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "Nappa"
        HexListBoxItem37.Value = "&H1D95ED"
        HexListBoxItem38.HexOffset = "&H0E960D"
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem99.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "Vegeta/Oozaru Armored"
        HexListBoxItem38.Value = "&H1D960D"
        HexListBoxItem39.HexOffset = "&H0E962D"
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem100.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "SS Vegeta"
        HexListBoxItem39.Value = "&H1D962D"
        HexListBoxItem40.HexOffset = "&H0E964D"
        HexListBoxItem40.Strings = CType(resources.GetObject("HexListBoxItem101.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem40.Text = "Bug"
        HexListBoxItem40.Value = "&H1D964D"
        HexListBoxItem41.HexOffset = "&H0E966D"
        HexListBoxItem41.Strings = CType(resources.GetObject("HexListBoxItem102.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem41.Text = "Slug"
        HexListBoxItem41.Value = "&H1D966D"
        HexListBoxItem42.HexOffset = "&H0F4CAE"
        HexListBoxItem42.Strings = CType(resources.GetObject("HexListBoxItem103.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem42.Text = "Goku"
        HexListBoxItem42.Value = "&H1ECCAE"
        HexListBoxItem43.HexOffset = "&H0F4CCE"
        HexListBoxItem43.Strings = CType(resources.GetObject("HexListBoxItem104.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem43.Text = "SS Goku"
        HexListBoxItem43.Value = "&H1ECCCE"
        HexListBoxItem44.HexOffset = "&H0F4CEE"
        HexListBoxItem44.Strings = CType(resources.GetObject("HexListBoxItem105.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem44.Text = "Piccolo"
        HexListBoxItem44.Value = "&H1ECCEE"
        HexListBoxItem45.HexOffset = "&H0F4D0E"
        HexListBoxItem45.Strings = CType(resources.GetObject("HexListBoxItem106.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem45.Text = "Tsumuri"
        HexListBoxItem45.Value = "&H1ECD0E"
        HexListBoxItem46.HexOffset = "&H0F4D2E"
        HexListBoxItem46.Strings = CType(resources.GetObject("HexListBoxItem107.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem46.Text = "Raditz"
        HexListBoxItem46.Value = "&H1ECD2E"
        HexListBoxItem47.HexOffset = "&H0F4D4E"
        HexListBoxItem47.Strings = CType(resources.GetObject("HexListBoxItem108.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem47.Text = "Saibaman"
        HexListBoxItem47.Value = "&H1ECD4E"
        HexListBoxItem48.HexOffset = "&H0F4D6E"
        HexListBoxItem48.Strings = CType(resources.GetObject("HexListBoxItem109.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem48.Text = "Unused"
        HexListBoxItem48.Value = "&H1ECD6E"
        HexListBoxItem49.HexOffset = "&H0F4D8E"
        HexListBoxItem49.Strings = CType(resources.GetObject("HexListBoxItem110.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem49.Text = "Baiman"
        HexListBoxItem49.Value = "&H1ECD8E"
        HexListBoxItem50.HexOffset = "&H0F4DAE"
        HexListBoxItem50.Strings = CType(resources.GetObject("HexListBoxItem111.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem50.Text = "Grimen"
        HexListBoxItem50.Value = "&H1ECDAE"
        HexListBoxItem51.HexOffset = "&H0F4DCE"
        HexListBoxItem51.Strings = CType(resources.GetObject("HexListBoxItem112.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem51.Text = "Saibai"
        HexListBoxItem51.Value = "&H1ECDCE"
        HexListBoxItem52.HexOffset = "&H0F4DEE"
        HexListBoxItem52.Strings = CType(resources.GetObject("HexListBoxItem113.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem52.Text = "J. Sai"
        HexListBoxItem52.Value = "&H1ECDEE"
        HexListBoxItem53.HexOffset = "&H0F4E0E"
        HexListBoxItem53.Strings = CType(resources.GetObject("HexListBoxItem114.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem53.Text = "Imite"
        HexListBoxItem53.Value = "&H1ECE0E"
        HexListBoxItem54.HexOffset = "&H0F4E2E"
        HexListBoxItem54.Strings = CType(resources.GetObject("HexListBoxItem115.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem54.Text = "Gohan/Oozaru"
        HexListBoxItem54.Value = "&H1ECE2E"
        HexListBoxItem55.HexOffset = "&H0F4E4E"
        HexListBoxItem55.Strings = CType(resources.GetObject("HexListBoxItem116.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem55.Text = "SS Gohan"
        HexListBoxItem55.Value = "&H1ECE4E"
        HexListBoxItem56.HexOffset = "&H0F8000"
        HexListBoxItem56.Strings = CType(resources.GetObject("HexListBoxItem117.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem56.Text = "Lu2"
        HexListBoxItem56.Value = "&H1F8000"
        HexListBoxItem57.HexOffset = "&H0F8020"
        HexListBoxItem57.Strings = CType(resources.GetObject("HexListBoxItem118.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem57.Text = "Lu"
        HexListBoxItem57.Value = "&H1F8020"
        HexListBoxItem58.HexOffset = "&H0F8040"
        HexListBoxItem58.Strings = CType(resources.GetObject("HexListBoxItem119.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem58.Text = "Recoome"
        HexListBoxItem58.Value = "&H1F8040"
        HexListBoxItem59.HexOffset = "&H0F8060"
        HexListBoxItem59.Strings = CType(resources.GetObject("HexListBoxItem120.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem59.Text = "Jissu"
        HexListBoxItem59.Value = "&H1F8060"
        HexListBoxItem60.HexOffset = "&H0F8080"
        HexListBoxItem60.Strings = CType(resources.GetObject("HexListBoxItem121.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem60.Text = "Jissu2"
        HexListBoxItem60.Value = "&H1F8080"
        HexListBoxItem61.HexOffset = "&H0F80A0"
        HexListBoxItem61.Strings = CType(resources.GetObject("HexListBoxItem122.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem61.Text = "Burter"
        HexListBoxItem61.Value = "&H1F80A0"
        Me.HexListBox1.Items.Add(HexListBoxItem1)
        Me.HexListBox1.Items.Add(HexListBoxItem2)
        Me.HexListBox1.Items.Add(HexListBoxItem3)
        Me.HexListBox1.Items.Add(HexListBoxItem4)
        Me.HexListBox1.Items.Add(HexListBoxItem5)
        Me.HexListBox1.Items.Add(HexListBoxItem6)
        Me.HexListBox1.Items.Add(HexListBoxItem7)
        Me.HexListBox1.Items.Add(HexListBoxItem8)
        Me.HexListBox1.Items.Add(HexListBoxItem9)
        Me.HexListBox1.Items.Add(HexListBoxItem10)
        Me.HexListBox1.Items.Add(HexListBoxItem11)
        Me.HexListBox1.Items.Add(HexListBoxItem12)
        Me.HexListBox1.Items.Add(HexListBoxItem13)
        Me.HexListBox1.Items.Add(HexListBoxItem14)
        Me.HexListBox1.Items.Add(HexListBoxItem15)
        Me.HexListBox1.Items.Add(HexListBoxItem16)
        Me.HexListBox1.Items.Add(HexListBoxItem17)
        Me.HexListBox1.Items.Add(HexListBoxItem18)
        Me.HexListBox1.Items.Add(HexListBoxItem19)
        Me.HexListBox1.Items.Add(HexListBoxItem20)
        Me.HexListBox1.Items.Add(HexListBoxItem21)
        Me.HexListBox1.Items.Add(HexListBoxItem22)
        Me.HexListBox1.Items.Add(HexListBoxItem23)
        Me.HexListBox1.Items.Add(HexListBoxItem24)
        Me.HexListBox1.Items.Add(HexListBoxItem25)
        Me.HexListBox1.Items.Add(HexListBoxItem26)
        Me.HexListBox1.Items.Add(HexListBoxItem27)
        Me.HexListBox1.Items.Add(HexListBoxItem28)
        Me.HexListBox1.Items.Add(HexListBoxItem29)
        Me.HexListBox1.Items.Add(HexListBoxItem30)
        Me.HexListBox1.Items.Add(HexListBoxItem31)
        Me.HexListBox1.Items.Add(HexListBoxItem32)
        Me.HexListBox1.Items.Add(HexListBoxItem33)
        Me.HexListBox1.Items.Add(HexListBoxItem34)
        Me.HexListBox1.Items.Add(HexListBoxItem35)
        Me.HexListBox1.Items.Add(HexListBoxItem36)
        Me.HexListBox1.Items.Add(HexListBoxItem37)
        Me.HexListBox1.Items.Add(HexListBoxItem38)
        Me.HexListBox1.Items.Add(HexListBoxItem39)
        Me.HexListBox1.Items.Add(HexListBoxItem40)
        Me.HexListBox1.Items.Add(HexListBoxItem41)
        Me.HexListBox1.Items.Add(HexListBoxItem42)
        Me.HexListBox1.Items.Add(HexListBoxItem43)
        Me.HexListBox1.Items.Add(HexListBoxItem44)
        Me.HexListBox1.Items.Add(HexListBoxItem45)
        Me.HexListBox1.Items.Add(HexListBoxItem46)
        Me.HexListBox1.Items.Add(HexListBoxItem47)
        Me.HexListBox1.Items.Add(HexListBoxItem48)
        Me.HexListBox1.Items.Add(HexListBoxItem49)
        Me.HexListBox1.Items.Add(HexListBoxItem50)
        Me.HexListBox1.Items.Add(HexListBoxItem51)
        Me.HexListBox1.Items.Add(HexListBoxItem52)
        Me.HexListBox1.Items.Add(HexListBoxItem53)
        Me.HexListBox1.Items.Add(HexListBoxItem54)
        Me.HexListBox1.Items.Add(HexListBoxItem55)
        Me.HexListBox1.Items.Add(HexListBoxItem56)
        Me.HexListBox1.Items.Add(HexListBoxItem57)
        Me.HexListBox1.Items.Add(HexListBoxItem58)
        Me.HexListBox1.Items.Add(HexListBoxItem59)
        Me.HexListBox1.Items.Add(HexListBoxItem60)
        Me.HexListBox1.Items.Add(HexListBoxItem61)
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.Palette)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(518, 537)
        Me.BasicListBoxAssociate1.TabIndex = 18
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'Palette_Battlers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Palette_Battlers"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.Palette.ResumeLayout(False)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicColorSelector1 As BasicTools.BasicControls.BasicColorSelector
    Friend WithEvents HexColorSwatch1 As HexTools.HexColorSwatch
    Friend WithEvents Palette As System.Windows.Forms.GroupBox
    Friend WithEvents HexColorSwatch16 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch15 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch14 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch13 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch12 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch11 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch10 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch9 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch8 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch7 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch6 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch5 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch4 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch3 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch2 As HexTools.HexColorSwatch
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
End Class
