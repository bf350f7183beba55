<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Palette_Rage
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim HexListBoxItem1 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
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
        Me.BasicColorSelector1 = New BasicTools.BasicControls.BasicColorSelector()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HexColorSwatch17 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch18 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch19 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch20 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch21 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch22 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch23 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch24 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch25 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch26 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch27 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch28 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch29 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch30 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch31 = New HexTools.HexColorSwatch()
        Me.HexColorSwatch32 = New HexTools.HexColorSwatch()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BasicColorSelector1
        '
        Me.BasicColorSelector1.ShortcutKeys = True
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.Text = "Goku"
        HexListBoxItem2.Text = "SSJ Goku"
        HexListBoxItem3.Text = "Piccolo"
        HexListBoxItem4.Text = "Tsumuri"
        HexListBoxItem5.Text = "Raditz"
        HexListBoxItem6.Text = "Gohan"
        HexListBoxItem7.Text = "SSJ Gohan"
        HexListBoxItem8.Text = "Krillin"
        HexListBoxItem9.Text = "Tien"
        HexListBoxItem10.Text = "Yamcha"
        HexListBoxItem11.Text = "Chiaotzu"
        HexListBoxItem12.Text = "Nappa"
        HexListBoxItem13.Text = "Vegeta"
        HexListBoxItem14.Text = "SSJ Vegeta"
        HexListBoxItem15.Text = "Kui"
        HexListBoxItem16.Text = "Cid"
        HexListBoxItem17.Text = "Zoak"
        HexListBoxItem18.Text = "Dodoria"
        HexListBoxItem19.Text = "Dren"
        HexListBoxItem20.Text = "Bobo"
        HexListBoxItem21.Text = "Zarbon"
        HexListBoxItem22.Text = "Zarbon (Transformed)"
        HexListBoxItem23.Text = "Red"
        HexListBoxItem24.Text = "G.bly"
        HexListBoxItem25.Text = "Nail"
        HexListBoxItem26.Text = "Maima"
        HexListBoxItem27.Text = "Guldo"
        HexListBoxItem28.Text = "Lu"
        HexListBoxItem29.Text = "Lu2"
        HexListBoxItem30.Text = "Recoome"
        HexListBoxItem31.Text = "Jissu"
        HexListBoxItem32.Text = "Jissu2"
        HexListBoxItem33.Text = "Burter"
        HexListBoxItem34.Text = "F.ver"
        HexListBoxItem35.Text = "F.ver2"
        HexListBoxItem36.Text = "Jeice"
        HexListBoxItem37.Text = "Jeice3"
        HexListBoxItem38.Text = "Jeice2"
        HexListBoxItem39.Text = "Captain Ginyu"
        HexListBoxItem40.Text = "Gur"
        HexListBoxItem41.Text = "Gur2"
        HexListBoxItem42.Text = "Frieza (Form 1)"
        HexListBoxItem43.Text = "Frieza (Form 2)"
        HexListBoxItem44.Text = "Frieza (Form 3)"
        HexListBoxItem45.Text = "Frieza (Form 4)"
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
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = Nothing
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel1)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(518, 537)
        Me.BasicListBoxAssociate1.TabIndex = 18
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel1
        '
        Me.HexPanel1.Controls.Add(Me.GroupBox1)
        Me.HexPanel1.IndexOffset = "&H000003"
        Me.HexPanel1.Location = New System.Drawing.Point(6, 21)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Pointer = "&H02119F"
        Me.HexPanel1.PointerLength = 3
        Me.HexPanel1.Size = New System.Drawing.Size(349, 112)
        Me.HexPanel1.TabIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch17)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch18)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch19)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch20)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch21)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch22)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch23)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch24)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch25)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch26)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch27)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch28)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch29)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch30)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch31)
        Me.GroupBox1.Controls.Add(Me.HexColorSwatch32)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(339, 103)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Palette"
        '
        'HexColorSwatch17
        '
        Me.HexColorSwatch17.AutoScroll = Nothing
        Me.HexColorSwatch17.AutoScrollMargin = Nothing
        Me.HexColorSwatch17.AutoScrollMinSize = Nothing
        Me.HexColorSwatch17.AutoSize = Nothing
        Me.HexColorSwatch17.AutoSizeMode = Nothing
        Me.HexColorSwatch17.BackgroundImage = Nothing
        Me.HexColorSwatch17.BackgroundImageLayout = Nothing
        Me.HexColorSwatch17.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch17.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch17.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch17.HexOffset = "&H00001E"
        Me.HexColorSwatch17.Location = New System.Drawing.Point(293, 62)
        Me.HexColorSwatch17.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch17.MaxLength = 2
        Me.HexColorSwatch17.Name = "HexColorSwatch17"
        Me.HexColorSwatch17.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch17.TabIndex = 38
        '
        'HexColorSwatch18
        '
        Me.HexColorSwatch18.AutoScroll = Nothing
        Me.HexColorSwatch18.AutoScrollMargin = Nothing
        Me.HexColorSwatch18.AutoScrollMinSize = Nothing
        Me.HexColorSwatch18.AutoSize = Nothing
        Me.HexColorSwatch18.AutoSizeMode = Nothing
        Me.HexColorSwatch18.BackgroundImage = Nothing
        Me.HexColorSwatch18.BackgroundImageLayout = Nothing
        Me.HexColorSwatch18.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch18.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch18.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch18.HexOffset = "&H00001C"
        Me.HexColorSwatch18.Location = New System.Drawing.Point(253, 62)
        Me.HexColorSwatch18.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch18.MaxLength = 2
        Me.HexColorSwatch18.Name = "HexColorSwatch18"
        Me.HexColorSwatch18.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch18.TabIndex = 37
        '
        'HexColorSwatch19
        '
        Me.HexColorSwatch19.AutoScroll = Nothing
        Me.HexColorSwatch19.AutoScrollMargin = Nothing
        Me.HexColorSwatch19.AutoScrollMinSize = Nothing
        Me.HexColorSwatch19.AutoSize = Nothing
        Me.HexColorSwatch19.AutoSizeMode = Nothing
        Me.HexColorSwatch19.BackgroundImage = Nothing
        Me.HexColorSwatch19.BackgroundImageLayout = Nothing
        Me.HexColorSwatch19.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch19.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch19.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch19.HexOffset = "&H00001A"
        Me.HexColorSwatch19.Location = New System.Drawing.Point(213, 62)
        Me.HexColorSwatch19.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch19.MaxLength = 2
        Me.HexColorSwatch19.Name = "HexColorSwatch19"
        Me.HexColorSwatch19.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch19.TabIndex = 36
        '
        'HexColorSwatch20
        '
        Me.HexColorSwatch20.AutoScroll = Nothing
        Me.HexColorSwatch20.AutoScrollMargin = Nothing
        Me.HexColorSwatch20.AutoScrollMinSize = Nothing
        Me.HexColorSwatch20.AutoSize = Nothing
        Me.HexColorSwatch20.AutoSizeMode = Nothing
        Me.HexColorSwatch20.BackgroundImage = Nothing
        Me.HexColorSwatch20.BackgroundImageLayout = Nothing
        Me.HexColorSwatch20.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch20.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch20.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch20.HexOffset = "&H000018"
        Me.HexColorSwatch20.Location = New System.Drawing.Point(173, 62)
        Me.HexColorSwatch20.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch20.MaxLength = 2
        Me.HexColorSwatch20.Name = "HexColorSwatch20"
        Me.HexColorSwatch20.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch20.TabIndex = 35
        '
        'HexColorSwatch21
        '
        Me.HexColorSwatch21.AutoScroll = Nothing
        Me.HexColorSwatch21.AutoScrollMargin = Nothing
        Me.HexColorSwatch21.AutoScrollMinSize = Nothing
        Me.HexColorSwatch21.AutoSize = Nothing
        Me.HexColorSwatch21.AutoSizeMode = Nothing
        Me.HexColorSwatch21.BackgroundImage = Nothing
        Me.HexColorSwatch21.BackgroundImageLayout = Nothing
        Me.HexColorSwatch21.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch21.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch21.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch21.HexOffset = "&H000016"
        Me.HexColorSwatch21.Location = New System.Drawing.Point(133, 62)
        Me.HexColorSwatch21.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch21.MaxLength = 2
        Me.HexColorSwatch21.Name = "HexColorSwatch21"
        Me.HexColorSwatch21.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch21.TabIndex = 34
        '
        'HexColorSwatch22
        '
        Me.HexColorSwatch22.AutoScroll = Nothing
        Me.HexColorSwatch22.AutoScrollMargin = Nothing
        Me.HexColorSwatch22.AutoScrollMinSize = Nothing
        Me.HexColorSwatch22.AutoSize = Nothing
        Me.HexColorSwatch22.AutoSizeMode = Nothing
        Me.HexColorSwatch22.BackgroundImage = Nothing
        Me.HexColorSwatch22.BackgroundImageLayout = Nothing
        Me.HexColorSwatch22.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch22.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch22.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch22.HexOffset = "&H000014"
        Me.HexColorSwatch22.Location = New System.Drawing.Point(93, 62)
        Me.HexColorSwatch22.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch22.MaxLength = 2
        Me.HexColorSwatch22.Name = "HexColorSwatch22"
        Me.HexColorSwatch22.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch22.TabIndex = 33
        '
        'HexColorSwatch23
        '
        Me.HexColorSwatch23.AutoScroll = Nothing
        Me.HexColorSwatch23.AutoScrollMargin = Nothing
        Me.HexColorSwatch23.AutoScrollMinSize = Nothing
        Me.HexColorSwatch23.AutoSize = Nothing
        Me.HexColorSwatch23.AutoSizeMode = Nothing
        Me.HexColorSwatch23.BackgroundImage = Nothing
        Me.HexColorSwatch23.BackgroundImageLayout = Nothing
        Me.HexColorSwatch23.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch23.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch23.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch23.HexOffset = "&H000012"
        Me.HexColorSwatch23.Location = New System.Drawing.Point(53, 62)
        Me.HexColorSwatch23.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch23.MaxLength = 2
        Me.HexColorSwatch23.Name = "HexColorSwatch23"
        Me.HexColorSwatch23.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch23.TabIndex = 32
        '
        'HexColorSwatch24
        '
        Me.HexColorSwatch24.AutoScroll = Nothing
        Me.HexColorSwatch24.AutoScrollMargin = Nothing
        Me.HexColorSwatch24.AutoScrollMinSize = Nothing
        Me.HexColorSwatch24.AutoSize = Nothing
        Me.HexColorSwatch24.AutoSizeMode = Nothing
        Me.HexColorSwatch24.BackgroundImage = Nothing
        Me.HexColorSwatch24.BackgroundImageLayout = Nothing
        Me.HexColorSwatch24.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch24.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch24.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch24.HexOffset = "&H000010"
        Me.HexColorSwatch24.Location = New System.Drawing.Point(13, 62)
        Me.HexColorSwatch24.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch24.MaxLength = 2
        Me.HexColorSwatch24.Name = "HexColorSwatch24"
        Me.HexColorSwatch24.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch24.TabIndex = 31
        '
        'HexColorSwatch25
        '
        Me.HexColorSwatch25.AutoScroll = Nothing
        Me.HexColorSwatch25.AutoScrollMargin = Nothing
        Me.HexColorSwatch25.AutoScrollMinSize = Nothing
        Me.HexColorSwatch25.AutoSize = Nothing
        Me.HexColorSwatch25.AutoSizeMode = Nothing
        Me.HexColorSwatch25.BackgroundImage = Nothing
        Me.HexColorSwatch25.BackgroundImageLayout = Nothing
        Me.HexColorSwatch25.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch25.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch25.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch25.HexOffset = "&H00000E"
        Me.HexColorSwatch25.Location = New System.Drawing.Point(293, 25)
        Me.HexColorSwatch25.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch25.MaxLength = 2
        Me.HexColorSwatch25.Name = "HexColorSwatch25"
        Me.HexColorSwatch25.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch25.TabIndex = 23
        '
        'HexColorSwatch26
        '
        Me.HexColorSwatch26.AutoScroll = Nothing
        Me.HexColorSwatch26.AutoScrollMargin = Nothing
        Me.HexColorSwatch26.AutoScrollMinSize = Nothing
        Me.HexColorSwatch26.AutoSize = Nothing
        Me.HexColorSwatch26.AutoSizeMode = Nothing
        Me.HexColorSwatch26.BackgroundImage = Nothing
        Me.HexColorSwatch26.BackgroundImageLayout = Nothing
        Me.HexColorSwatch26.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch26.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch26.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch26.HexOffset = "&H00000C"
        Me.HexColorSwatch26.Location = New System.Drawing.Point(253, 25)
        Me.HexColorSwatch26.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch26.MaxLength = 2
        Me.HexColorSwatch26.Name = "HexColorSwatch26"
        Me.HexColorSwatch26.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch26.TabIndex = 22
        '
        'HexColorSwatch27
        '
        Me.HexColorSwatch27.AutoScroll = Nothing
        Me.HexColorSwatch27.AutoScrollMargin = Nothing
        Me.HexColorSwatch27.AutoScrollMinSize = Nothing
        Me.HexColorSwatch27.AutoSize = Nothing
        Me.HexColorSwatch27.AutoSizeMode = Nothing
        Me.HexColorSwatch27.BackgroundImage = Nothing
        Me.HexColorSwatch27.BackgroundImageLayout = Nothing
        Me.HexColorSwatch27.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch27.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch27.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch27.HexOffset = "&H00000A"
        Me.HexColorSwatch27.Location = New System.Drawing.Point(213, 25)
        Me.HexColorSwatch27.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch27.MaxLength = 2
        Me.HexColorSwatch27.Name = "HexColorSwatch27"
        Me.HexColorSwatch27.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch27.TabIndex = 21
        '
        'HexColorSwatch28
        '
        Me.HexColorSwatch28.AutoScroll = Nothing
        Me.HexColorSwatch28.AutoScrollMargin = Nothing
        Me.HexColorSwatch28.AutoScrollMinSize = Nothing
        Me.HexColorSwatch28.AutoSize = Nothing
        Me.HexColorSwatch28.AutoSizeMode = Nothing
        Me.HexColorSwatch28.BackgroundImage = Nothing
        Me.HexColorSwatch28.BackgroundImageLayout = Nothing
        Me.HexColorSwatch28.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch28.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch28.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch28.HexOffset = "&H000008"
        Me.HexColorSwatch28.Location = New System.Drawing.Point(173, 25)
        Me.HexColorSwatch28.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch28.MaxLength = 2
        Me.HexColorSwatch28.Name = "HexColorSwatch28"
        Me.HexColorSwatch28.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch28.TabIndex = 20
        '
        'HexColorSwatch29
        '
        Me.HexColorSwatch29.AutoScroll = Nothing
        Me.HexColorSwatch29.AutoScrollMargin = Nothing
        Me.HexColorSwatch29.AutoScrollMinSize = Nothing
        Me.HexColorSwatch29.AutoSize = Nothing
        Me.HexColorSwatch29.AutoSizeMode = Nothing
        Me.HexColorSwatch29.BackgroundImage = Nothing
        Me.HexColorSwatch29.BackgroundImageLayout = Nothing
        Me.HexColorSwatch29.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch29.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch29.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch29.HexOffset = "&H000006"
        Me.HexColorSwatch29.Location = New System.Drawing.Point(133, 25)
        Me.HexColorSwatch29.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch29.MaxLength = 2
        Me.HexColorSwatch29.Name = "HexColorSwatch29"
        Me.HexColorSwatch29.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch29.TabIndex = 18
        '
        'HexColorSwatch30
        '
        Me.HexColorSwatch30.AutoScroll = Nothing
        Me.HexColorSwatch30.AutoScrollMargin = Nothing
        Me.HexColorSwatch30.AutoScrollMinSize = Nothing
        Me.HexColorSwatch30.AutoSize = Nothing
        Me.HexColorSwatch30.AutoSizeMode = Nothing
        Me.HexColorSwatch30.BackgroundImage = Nothing
        Me.HexColorSwatch30.BackgroundImageLayout = Nothing
        Me.HexColorSwatch30.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch30.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch30.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch30.HexOffset = "&H000004"
        Me.HexColorSwatch30.Location = New System.Drawing.Point(93, 25)
        Me.HexColorSwatch30.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch30.MaxLength = 2
        Me.HexColorSwatch30.Name = "HexColorSwatch30"
        Me.HexColorSwatch30.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch30.TabIndex = 19
        '
        'HexColorSwatch31
        '
        Me.HexColorSwatch31.AutoScroll = Nothing
        Me.HexColorSwatch31.AutoScrollMargin = Nothing
        Me.HexColorSwatch31.AutoScrollMinSize = Nothing
        Me.HexColorSwatch31.AutoSize = Nothing
        Me.HexColorSwatch31.AutoSizeMode = Nothing
        Me.HexColorSwatch31.BackgroundImage = Nothing
        Me.HexColorSwatch31.BackgroundImageLayout = Nothing
        Me.HexColorSwatch31.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch31.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch31.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch31.HexOffset = "&H000002"
        Me.HexColorSwatch31.Location = New System.Drawing.Point(53, 25)
        Me.HexColorSwatch31.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch31.MaxLength = 2
        Me.HexColorSwatch31.Name = "HexColorSwatch31"
        Me.HexColorSwatch31.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch31.TabIndex = 18
        '
        'HexColorSwatch32
        '
        Me.HexColorSwatch32.AutoScroll = Nothing
        Me.HexColorSwatch32.AutoScrollMargin = Nothing
        Me.HexColorSwatch32.AutoScrollMinSize = Nothing
        Me.HexColorSwatch32.AutoSize = Nothing
        Me.HexColorSwatch32.AutoSizeMode = Nothing
        Me.HexColorSwatch32.BackgroundImage = Nothing
        Me.HexColorSwatch32.BackgroundImageLayout = Nothing
        Me.HexColorSwatch32.BorderColor = System.Drawing.SystemColors.ControlText
        Me.HexColorSwatch32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HexColorSwatch32.Editor = Me.BasicColorSelector1
        Me.HexColorSwatch32.Endian = HexTools.Enumerations.EndianType.BigEndian
        Me.HexColorSwatch32.Location = New System.Drawing.Point(13, 25)
        Me.HexColorSwatch32.Margin = New System.Windows.Forms.Padding(5)
        Me.HexColorSwatch32.MaxLength = 2
        Me.HexColorSwatch32.Name = "HexColorSwatch32"
        Me.HexColorSwatch32.Size = New System.Drawing.Size(32, 30)
        Me.HexColorSwatch32.TabIndex = 17
        '
        'Palette_Rage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Palette_Rage"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicColorSelector1 As BasicTools.BasicControls.BasicColorSelector
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HexColorSwatch17 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch18 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch19 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch20 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch21 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch22 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch23 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch24 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch25 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch26 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch27 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch28 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch29 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch30 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch31 As HexTools.HexColorSwatch
    Friend WithEvents HexColorSwatch32 As HexTools.HexColorSwatch

End Class
