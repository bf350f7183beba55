<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Data_Items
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
        Dim HexOffset28 As HexTools.HexOffset = New HexTools.HexOffset()
        Dim HexListBoxItem1 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Data_Items))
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
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel7 = New HexTools.HexPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PortraitSpriteIndex = New HexTools.HexBitFlag()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HexPanel4 = New HexTools.HexPanel()
        Me.ExperimentUseScript = New BasicTools.BasicExperimentalControl()
        Me.UseScript = New HexTools.HexTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HexPanel3 = New HexTools.HexPanel()
        Me.PortraitPalette = New HexTools.HexComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HexPanel2 = New HexTools.HexPanel()
        Me.PortraitSprite = New HexTools.HexComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me.Effects = New HexTools.HexBitFlags()
        Me.Priceless = New HexTools.HexCheckBox()
        Me.Zenie = New HexTools.HexNumericBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HexPanel4.SuspendLayout()
        Me.HexPanel3.SuspendLayout()
        Me.HexPanel2.SuspendLayout()
        Me.HexPanel1.SuspendLayout()
        CType(Me.Zenie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel7)
        Me.BasicListBoxAssociate1.Controls.Add(Me.DataGridView1)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel4)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel3)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel2)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel1)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(271, 30)
        Me.BasicListBoxAssociate1.Margin = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Padding = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(487, 549)
        Me.BasicListBoxAssociate1.TabIndex = 15
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel7
        '
        Me.HexPanel7.Controls.Add(Me.Label13)
        Me.HexPanel7.Controls.Add(Me.PortraitSpriteIndex)
        Me.HexPanel7.HexOffset = "&H012589"
        Me.HexPanel7.IndexBitOffset = HexTools.BitOffset.One
        Me.HexPanel7.Location = New System.Drawing.Point(378, 182)
        Me.HexPanel7.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel7.Name = "HexPanel7"
        Me.HexPanel7.Size = New System.Drawing.Size(101, 65)
        Me.HexPanel7.TabIndex = 51
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 17)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 17)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Index"
        '
        'PortraitSpriteIndex
        '
        Me.PortraitSpriteIndex.AutoSize = True
        Me.PortraitSpriteIndex.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PortraitSpriteIndex.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.PortraitSpriteIndex.Label = "Alternate"
        Me.PortraitSpriteIndex.Location = New System.Drawing.Point(7, 34)
        Me.PortraitSpriteIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.PortraitSpriteIndex.Name = "PortraitSpriteIndex"
        Me.PortraitSpriteIndex.Order = 1
        Me.PortraitSpriteIndex.Size = New System.Drawing.Size(93, 27)
        Me.PortraitSpriteIndex.TabIndex = 21
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.Location = New System.Drawing.Point(60, 414)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(332, 95)
        Me.DataGridView1.TabIndex = 38
        Me.DataGridView1.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Index"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Skill"
        Me.Column2.Items.AddRange(New Object() {"00", "01", "02"})
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'HexPanel4
        '
        Me.HexPanel4.Controls.Add(Me.ExperimentUseScript)
        Me.HexPanel4.Controls.Add(Me.Label5)
        Me.HexPanel4.Controls.Add(Me.UseScript)
        Me.HexPanel4.IndexOffset = "&H00000A"
        Me.HexPanel4.Location = New System.Drawing.Point(8, 329)
        Me.HexPanel4.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel4.Name = "HexPanel4"
        Me.HexPanel4.Padding = New System.Windows.Forms.Padding(4)
        Me.HexPanel4.Pointer = "&H00DC1E"
        Me.HexPanel4.PointerBank = 1
        Me.HexPanel4.PointerLength = 2
        Me.HexPanel4.Size = New System.Drawing.Size(471, 63)
        Me.HexPanel4.TabIndex = 37
        '
        'ExperimentUseScript
        '
        Me.ExperimentUseScript.Control = Me.UseScript
        Me.ExperimentUseScript.Location = New System.Drawing.Point(15, 20)
        Me.ExperimentUseScript.Name = "ExperimentUseScript"
        Me.ExperimentUseScript.ShowConfirmation = False
        Me.ExperimentUseScript.Size = New System.Drawing.Size(155, 33)
        Me.ExperimentUseScript.TabIndex = 20
        '
        'UseScript
        '
        Me.UseScript.Display = HexTools.Enumerations.DisplayType.[Decimal]
        Me.UseScript.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.UseScript.Input = HexTools.Enumerations.InputType.Hex
        Me.UseScript.Location = New System.Drawing.Point(173, 25)
        Me.UseScript.Margin = New System.Windows.Forms.Padding(4)
        Me.UseScript.MaxLength = 10
        Me.UseScript.Name = "UseScript"
        Me.UseScript.OvertypeMode = True
        Me.UseScript.Size = New System.Drawing.Size(265, 22)
        Me.UseScript.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(148, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 17)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Use Script"
        '
        'HexPanel3
        '
        Me.HexPanel3.Controls.Add(Me.PortraitPalette)
        Me.HexPanel3.Controls.Add(Me.Label4)
        Me.HexPanel3.HexOffset = "&H012356"
        Me.HexPanel3.IndexOffset = "&H000002"
        Me.HexPanel3.Location = New System.Drawing.Point(8, 255)
        Me.HexPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel3.Name = "HexPanel3"
        Me.HexPanel3.Size = New System.Drawing.Size(471, 66)
        Me.HexPanel3.TabIndex = 36
        '
        'PortraitPalette
        '
        Me.PortraitPalette.Display = HexTools.Enumerations.DisplayType.[Decimal]
        Me.PortraitPalette.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PortraitPalette.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PortraitPalette.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.PortraitPalette.FormatString = "X4"
        Me.PortraitPalette.FormattingEnabled = True
        Me.PortraitPalette.IntegralHeight = False
        Me.PortraitPalette.ItemCollection = "Palette_Portrait.HexListBox1"
        Me.PortraitPalette.Location = New System.Drawing.Point(20, 30)
        Me.PortraitPalette.Margin = New System.Windows.Forms.Padding(4)
        Me.PortraitPalette.MaxDropDownItems = 15
        Me.PortraitPalette.MaxLength = 2
        Me.PortraitPalette.Name = "PortraitPalette"
        Me.PortraitPalette.Size = New System.Drawing.Size(319, 23)
        Me.PortraitPalette.TabIndex = 47
        Me.PortraitPalette.ValueDisplay = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(148, 9)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Palette"
        '
        'HexPanel2
        '
        Me.HexPanel2.Controls.Add(Me.PortraitSprite)
        Me.HexPanel2.Controls.Add(Me.Label3)
        Me.HexPanel2.HexOffset = "&H0124EF"
        Me.HexPanel2.IndexOffset = "&H000003"
        Me.HexPanel2.Location = New System.Drawing.Point(8, 183)
        Me.HexPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel2.Name = "HexPanel2"
        Me.HexPanel2.Size = New System.Drawing.Size(362, 64)
        Me.HexPanel2.TabIndex = 35
        '
        'PortraitSprite
        '
        Me.PortraitSprite.Display = HexTools.Enumerations.DisplayType.[Decimal]
        Me.PortraitSprite.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PortraitSprite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PortraitSprite.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.PortraitSprite.FormatString = "X6"
        Me.PortraitSprite.FormattingEnabled = True
        Me.PortraitSprite.IntegralHeight = False
        Me.PortraitSprite.ItemCollection = "Sprite_Portrait.HexListBox1"
        Me.PortraitSprite.Location = New System.Drawing.Point(20, 33)
        Me.PortraitSprite.Margin = New System.Windows.Forms.Padding(4)
        Me.PortraitSprite.MaxDropDownItems = 15
        Me.PortraitSprite.MaxLength = 3
        Me.PortraitSprite.Name = "PortraitSprite"
        Me.PortraitSprite.Size = New System.Drawing.Size(319, 23)
        Me.PortraitSprite.TabIndex = 48
        Me.PortraitSprite.ValueDisplay = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Portrait"
        '
        'HexPanel1
        '
        Me.HexPanel1.Controls.Add(Me.Effects)
        Me.HexPanel1.Controls.Add(Me.Priceless)
        Me.HexPanel1.Controls.Add(Me.Zenie)
        Me.HexPanel1.Controls.Add(Me.Label2)
        Me.HexPanel1.Controls.Add(Me.Label1)
        Me.HexPanel1.IndexOffset = "&H000001"
        Me.HexPanel1.Location = New System.Drawing.Point(8, 23)
        Me.HexPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Size = New System.Drawing.Size(471, 154)
        Me.HexPanel1.TabIndex = 34
        '
        'Effects
        '
        Me.Effects.AutoSize = True
        Me.Effects.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.BitsPerRow = 2
        Me.Effects.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.Effects.Flag1.AutoSize = True
        Me.Effects.Flag1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag1.Label = "Usable in Battle"
        Me.Effects.Flag1.Location = New System.Drawing.Point(0, 0)
        Me.Effects.Flag1.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag1.Name = "BasicBitFlag1"
        Me.Effects.Flag1.Size = New System.Drawing.Size(135, 27)
        Me.Effects.Flag1.TabIndex = 0
        Me.Effects.Flag2.AutoSize = True
        Me.Effects.Flag2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag2.Label = "Usable on Field"
        Me.Effects.Flag2.Location = New System.Drawing.Point(172, 0)
        Me.Effects.Flag2.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag2.Name = "BasicBitFlag2"
        Me.Effects.Flag2.Size = New System.Drawing.Size(134, 27)
        Me.Effects.Flag2.TabIndex = 1
        Me.Effects.Flag3.AutoSize = True
        Me.Effects.Flag3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag3.Label = "Usable by Event"
        Me.Effects.Flag3.Location = New System.Drawing.Point(0, 27)
        Me.Effects.Flag3.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag3.Name = "BasicBitFlag3"
        Me.Effects.Flag3.Size = New System.Drawing.Size(139, 27)
        Me.Effects.Flag3.TabIndex = 2
        Me.Effects.Flag4.AutoSize = True
        Me.Effects.Flag4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag4.Label = "Display Cards Window"
        Me.Effects.Flag4.Location = New System.Drawing.Point(172, 27)
        Me.Effects.Flag4.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag4.Name = "BasicBitFlag4"
        Me.Effects.Flag4.Size = New System.Drawing.Size(176, 27)
        Me.Effects.Flag4.TabIndex = 3
        Me.Effects.Flag5.AutoSize = True
        Me.Effects.Flag5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag5.Label = "Display Allies Window"
        Me.Effects.Flag5.Location = New System.Drawing.Point(0, 54)
        Me.Effects.Flag5.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag5.Name = "BasicBitFlag5"
        Me.Effects.Flag5.Size = New System.Drawing.Size(172, 27)
        Me.Effects.Flag5.TabIndex = 4
        Me.Effects.Flag6.AutoSize = True
        Me.Effects.Flag6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag6.Label = "Unknown"
        Me.Effects.Flag6.Location = New System.Drawing.Point(172, 54)
        Me.Effects.Flag6.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag6.Name = "BasicBitFlag6"
        Me.Effects.Flag6.Size = New System.Drawing.Size(94, 27)
        Me.Effects.Flag6.TabIndex = 5
        Me.Effects.Flag7.AutoSize = True
        Me.Effects.Flag7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag7.Label = "Check HP/KI Isn't Max"
        Me.Effects.Flag7.Location = New System.Drawing.Point(0, 81)
        Me.Effects.Flag7.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag7.Name = "BasicBitFlag7"
        Me.Effects.Flag7.Size = New System.Drawing.Size(172, 27)
        Me.Effects.Flag7.TabIndex = 6
        Me.Effects.Flag8.AutoSize = True
        Me.Effects.Flag8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Effects.Flag8.Label = "Never Usable"
        Me.Effects.Flag8.Location = New System.Drawing.Point(172, 81)
        Me.Effects.Flag8.Margin = New System.Windows.Forms.Padding(0)
        Me.Effects.Flag8.Name = "BasicBitFlag8"
        Me.Effects.Flag8.Size = New System.Drawing.Size(122, 27)
        Me.Effects.Flag8.TabIndex = 7
        Me.Effects.HexOffset = "&H00C584"
        Me.Effects.Location = New System.Drawing.Point(55, 40)
        Me.Effects.Margin = New System.Windows.Forms.Padding(4)
        Me.Effects.Name = "Effects"
        Me.Effects.Size = New System.Drawing.Size(348, 108)
        Me.Effects.TabIndex = 38
        '
        'Priceless
        '
        Me.Priceless.AutoSize = True
        Me.Priceless.Endian = HexTools.Enumerations.EndianType.LittleNibble
        HexOffset28.HexOffset = "&H00CB8B"
        HexOffset28.HexValueTrue = "&H0000FF"
        Me.Priceless.HexOffsets = New HexTools.HexOffset() {HexOffset28}
        Me.Priceless.Location = New System.Drawing.Point(122, 10)
        Me.Priceless.Name = "Priceless"
        Me.Priceless.Size = New System.Drawing.Size(95, 21)
        Me.Priceless.TabIndex = 19
        Me.Priceless.Text = "Priceless?"
        Me.Priceless.UseVisualStyleBackColor = True
        '
        'Zenie
        '
        Me.Zenie.Endian = HexTools.Enumerations.EndianType.LittleNibble
        Me.Zenie.ExcludeRanged = New Integer(-1) {}
        Me.Zenie.HexOffset = "&H00CB8B"
        Me.Zenie.Location = New System.Drawing.Point(56, 8)
        Me.Zenie.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.Zenie.MaxLength = 1
        Me.Zenie.Name = "Zenie"
        Me.Zenie.Size = New System.Drawing.Size(60, 22)
        Me.Zenie.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Effects"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Zenie"
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.HexOffset = Nothing
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem1.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Kami"
        HexListBoxItem2.HexOffset = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Roshi"
        HexListBoxItem3.HexOffset = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Bulma"
        HexListBoxItem4.HexOffset = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Mr. Popo"
        HexListBoxItem5.HexOffset = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Puar"
        HexListBoxItem6.HexOffset = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Kaio"
        HexListBoxItem7.HexOffset = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Guru"
        HexListBoxItem8.HexOffset = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Grandpa Gohan"
        HexListBoxItem9.HexOffset = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Korin"
        HexListBoxItem10.HexOffset = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "Launch (Brunette)"
        HexListBoxItem11.HexOffset = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "King Yemma"
        HexListBoxItem12.HexOffset = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Uranai Baba"
        HexListBoxItem13.HexOffset = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Chi Chi"
        HexListBoxItem14.HexOffset = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Oolong"
        HexListBoxItem15.HexOffset = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Shenron"
        HexListBoxItem16.HexOffset = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Porunga"
        HexListBoxItem17.HexOffset = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Scouter A"
        HexListBoxItem18.HexOffset = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Scouter B"
        HexListBoxItem19.HexOffset = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Yajirobe"
        HexListBoxItem20.HexOffset = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Vegeta"
        HexListBoxItem21.HexOffset = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Moon & Tail"
        HexListBoxItem22.HexOffset = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Bubbles"
        HexListBoxItem23.HexOffset = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Escape"
        HexListBoxItem24.HexOffset = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "DragonBall Radar"
        HexListBoxItem25.HexOffset = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Namekian Frog A"
        HexListBoxItem26.HexOffset = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Kame Turtle"
        HexListBoxItem27.HexOffset = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Gohan"
        HexListBoxItem28.HexOffset = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Launch (Blonde)"
        HexListBoxItem29.HexOffset = Nothing
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem29.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Goku"
        HexListBoxItem30.HexOffset = Nothing
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem30.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Piccolo"
        HexListBoxItem31.HexOffset = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Saibaman (Unused)"
        HexListBoxItem32.HexOffset = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Kid Gohan"
        HexListBoxItem33.HexOffset = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Namekian Frog B"
        HexListBoxItem34.HexOffset = Nothing
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem34.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "DragonBall 1"
        HexListBoxItem35.HexOffset = Nothing
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem35.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "DragonBall 2"
        HexListBoxItem36.HexOffset = Nothing
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem36.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "DragonBall 3"
        HexListBoxItem37.HexOffset = Nothing
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem37.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "DragonBall 4"
        HexListBoxItem38.HexOffset = Nothing
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem38.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "DragonBall 5"
        HexListBoxItem39.HexOffset = Nothing
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem39.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "DragonBall 6"
        HexListBoxItem40.HexOffset = Nothing
        HexListBoxItem40.Strings = CType(resources.GetObject("HexListBoxItem40.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem40.Text = "DragonBall 7"
        HexListBoxItem41.HexOffset = Nothing
        HexListBoxItem41.Strings = CType(resources.GetObject("HexListBoxItem41.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem41.Text = "Namekian Elder A (Unused)"
        HexListBoxItem42.HexOffset = Nothing
        HexListBoxItem42.Strings = CType(resources.GetObject("HexListBoxItem42.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem42.Text = "Namekian Elder B (Unused)"
        HexListBoxItem43.HexOffset = Nothing
        HexListBoxItem43.Strings = CType(resources.GetObject("HexListBoxItem43.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem43.Text = "Namekian Elder C (Unused)"
        HexListBoxItem44.HexOffset = Nothing
        HexListBoxItem44.Strings = CType(resources.GetObject("HexListBoxItem44.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem44.Text = "Kame (Unused)"
        HexListBoxItem45.HexOffset = Nothing
        HexListBoxItem45.Strings = CType(resources.GetObject("HexListBoxItem45.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem45.Text = "Kaio Planet (Unused)"
        HexListBoxItem46.HexOffset = Nothing
        HexListBoxItem46.Strings = CType(resources.GetObject("HexListBoxItem46.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem46.Text = "Gravity Chamber (Unused)"
        HexListBoxItem47.HexOffset = Nothing
        HexListBoxItem47.Strings = CType(resources.GetObject("HexListBoxItem47.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem47.Text = "Dinosaur (Unused)"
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
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = Nothing
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'Data_Items
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Data_Items"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel7.ResumeLayout(False)
        Me.HexPanel7.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HexPanel4.ResumeLayout(False)
        Me.HexPanel4.PerformLayout()
        Me.HexPanel3.ResumeLayout(False)
        Me.HexPanel3.PerformLayout()
        Me.HexPanel2.ResumeLayout(False)
        Me.HexPanel2.PerformLayout()
        Me.HexPanel1.ResumeLayout(False)
        Me.HexPanel1.PerformLayout()
        CType(Me.Zenie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel4 As HexTools.HexPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents UseScript As HexTools.HexTextBox
    Friend WithEvents HexPanel3 As HexTools.HexPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents HexPanel2 As HexTools.HexPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PortraitPalette As HexTools.HexComboBox
    Friend WithEvents Zenie As HexTools.HexNumericBox
    Friend WithEvents Priceless As HexTools.HexCheckBox
    Friend WithEvents Effects As HexTools.HexBitFlags
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewComboBoxColumn
    Friend WithEvents HexPanel7 As HexTools.HexPanel
    Friend WithEvents Label13 As Label
    Friend WithEvents PortraitSpriteIndex As HexTools.HexBitFlag
    Friend WithEvents PortraitSprite As HexTools.HexComboBox
    Friend WithEvents ExperimentUseScript As BasicTools.BasicExperimentalControl
End Class
