<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Data_Battlers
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
        Dim HexListBoxItem62 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem63 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem64 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem65 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem66 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem67 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem68 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem69 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem70 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem71 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem72 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem73 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem74 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem75 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem76 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem77 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem78 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem79 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem80 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem81 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem82 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem83 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem84 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem85 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem86 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem87 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem88 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem89 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem90 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem91 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem92 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem93 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem94 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem95 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem96 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem97 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem98 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem99 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem100 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem101 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem102 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem103 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem104 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem105 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Me.EditableListViewItem2 = New BasicTools.BasicControls.EditableListViewItem()
        Me.EditableListViewItemControl_12 = New HexTools.HexComboBoxItemControl()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel5 = New HexTools.HexPanel()
        Me.RageSpritePalette = New HexTools.HexComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HexPanel7 = New HexTools.HexPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PortraitSpriteIndex = New HexTools.HexBitFlag()
        Me.HexPanel6 = New HexTools.HexPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PortraitPalette = New HexTools.HexComboBox()
        Me.HexPanel4 = New HexTools.HexPanel()
        Me.BattlersSprite = New HexTools.HexComboBox()
        Me.BattlersPalette = New HexTools.HexComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HexPanel3 = New HexTools.HexPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PortraitSprite = New HexTools.HexComboBox()
        Me.HexPanel2 = New HexTools.HexPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FavoriteCard = New HexTools.HexNumericBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Level = New HexTools.HexNumericBox()
        Me.Rage = New HexTools.HexNumericBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Health = New HexTools.HexNumericBox()
        Me.Defense = New HexTools.HexNumericBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BattlePower = New HexTools.HexNumericBox()
        Me.Experience = New HexTools.HexNumericBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Ki = New HexTools.HexNumericBox()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me.Skills = New HexTools.HexTableView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel5.SuspendLayout()
        Me.HexPanel7.SuspendLayout()
        Me.HexPanel6.SuspendLayout()
        Me.HexPanel4.SuspendLayout()
        Me.HexPanel3.SuspendLayout()
        Me.HexPanel2.SuspendLayout()
        CType(Me.FavoriteCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Health, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Defense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BattlePower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Experience, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HexPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EditableListViewItem2
        '
        Me.EditableListViewItem2.Name = "Index"
        '
        'EditableListViewItemControl_12
        '
        Me.EditableListViewItemControl_12.Control.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.EditableListViewItemControl_12.Control.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EditableListViewItemControl_12.Control.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EditableListViewItemControl_12.Control.Endian = HexTools.Enumerations.EndianType.Little
        Me.EditableListViewItemControl_12.Control.FormatString = "X2"
        Me.EditableListViewItemControl_12.Control.FormattingEnabled = True
        Me.EditableListViewItemControl_12.Control.HexOffset = "&H000001"
        Me.EditableListViewItemControl_12.Control.ItemCollection = "Data_Skills.HexListBox1"
        Me.EditableListViewItemControl_12.Control.Location = New System.Drawing.Point(0, 0)
        Me.EditableListViewItemControl_12.Control.MaxDropDownItems = 15
        Me.EditableListViewItemControl_12.Control.MaxLength = 1
        Me.EditableListViewItemControl_12.Control.Name = "Skill"
        Me.EditableListViewItemControl_12.Control.NullValue = "&HFF"
        Me.EditableListViewItemControl_12.Control.Size = New System.Drawing.Size(121, 25)
        Me.EditableListViewItemControl_12.Control.TabIndex = 0
        Me.EditableListViewItemControl_12.Control.ValueDisplay = True
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel5)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel7)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel6)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel4)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel3)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel2)
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel1)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(271, 30)
        Me.BasicListBoxAssociate1.Margin = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Padding = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(492, 549)
        Me.BasicListBoxAssociate1.TabIndex = 17
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel5
        '
        Me.HexPanel5.Controls.Add(Me.RageSpritePalette)
        Me.HexPanel5.Controls.Add(Me.Label14)
        Me.HexPanel5.HexOffset = "&H0E8C67"
        Me.HexPanel5.IndexOffset = "&H000001"
        Me.HexPanel5.Location = New System.Drawing.Point(12, 509)
        Me.HexPanel5.Name = "HexPanel5"
        Me.HexPanel5.Size = New System.Drawing.Size(470, 25)
        Me.HexPanel5.TabIndex = 51
        '
        'RageSpritePalette
        '
        Me.RageSpritePalette.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.RageSpritePalette.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RageSpritePalette.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RageSpritePalette.Endian = HexTools.Enumerations.EndianType.Little
        Me.RageSpritePalette.FormatString = "X2"
        Me.RageSpritePalette.FormattingEnabled = True
        Me.RageSpritePalette.IntegralHeight = False
        Me.RageSpritePalette.ItemCollection = "Palette_Rage.HexListBox1"
        Me.RageSpritePalette.Location = New System.Drawing.Point(160, 1)
        Me.RageSpritePalette.Margin = New System.Windows.Forms.Padding(4)
        Me.RageSpritePalette.MaxDropDownItems = 15
        Me.RageSpritePalette.MaxLength = 1
        Me.RageSpritePalette.Name = "RageSpritePalette"
        Me.RageSpritePalette.NullValue = "&HFF"
        Me.RageSpritePalette.Size = New System.Drawing.Size(301, 23)
        Me.RageSpritePalette.TabIndex = 45
        Me.RageSpritePalette.ValueDisplay = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Rage Sprite && Palette"
        '
        'HexPanel7
        '
        Me.HexPanel7.Controls.Add(Me.Label13)
        Me.HexPanel7.Controls.Add(Me.PortraitSpriteIndex)
        Me.HexPanel7.HexOffset = "&H01257C"
        Me.HexPanel7.IndexBitOffset = HexTools.BitOffset.Bit1
        Me.HexPanel7.Location = New System.Drawing.Point(396, 337)
        Me.HexPanel7.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel7.Name = "HexPanel7"
        Me.HexPanel7.Size = New System.Drawing.Size(87, 49)
        Me.HexPanel7.TabIndex = 50
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 6)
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
        Me.PortraitSpriteIndex.Endian = HexTools.Enumerations.EndianType.Little
        Me.PortraitSpriteIndex.Label = "Alternate"
        Me.PortraitSpriteIndex.Location = New System.Drawing.Point(0, 22)
        Me.PortraitSpriteIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.PortraitSpriteIndex.Name = "PortraitSpriteIndex"
        Me.PortraitSpriteIndex.Size = New System.Drawing.Size(93, 27)
        Me.PortraitSpriteIndex.TabIndex = 21
        '
        'HexPanel6
        '
        Me.HexPanel6.Controls.Add(Me.Label9)
        Me.HexPanel6.Controls.Add(Me.PortraitPalette)
        Me.HexPanel6.HexOffset = "&H012284"
        Me.HexPanel6.IndexOffset = "&H000002"
        Me.HexPanel6.Location = New System.Drawing.Point(13, 386)
        Me.HexPanel6.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel6.Name = "HexPanel6"
        Me.HexPanel6.Size = New System.Drawing.Size(373, 46)
        Me.HexPanel6.TabIndex = 50
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(147, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 17)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Palette"
        '
        'PortraitPalette
        '
        Me.PortraitPalette.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.PortraitPalette.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PortraitPalette.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PortraitPalette.Endian = HexTools.Enumerations.EndianType.Little
        Me.PortraitPalette.FormatString = "X4"
        Me.PortraitPalette.FormattingEnabled = True
        Me.PortraitPalette.IntegralHeight = False
        Me.PortraitPalette.ItemCollection = "Palette_Portrait.HexListBox1"
        Me.PortraitPalette.Location = New System.Drawing.Point(13, 20)
        Me.PortraitPalette.Margin = New System.Windows.Forms.Padding(4)
        Me.PortraitPalette.MaxDropDownItems = 15
        Me.PortraitPalette.MaxLength = 2
        Me.PortraitPalette.Name = "PortraitPalette"
        Me.PortraitPalette.Size = New System.Drawing.Size(345, 23)
        Me.PortraitPalette.TabIndex = 44
        Me.PortraitPalette.ValueDisplay = True
        '
        'HexPanel4
        '
        Me.HexPanel4.Controls.Add(Me.BattlersSprite)
        Me.HexPanel4.Controls.Add(Me.BattlersPalette)
        Me.HexPanel4.Controls.Add(Me.Label12)
        Me.HexPanel4.Controls.Add(Me.Label11)
        Me.HexPanel4.HexOffset = "&H0F4B06"
        Me.HexPanel4.IndexOffset = "&H000004"
        Me.HexPanel4.Location = New System.Drawing.Point(13, 441)
        Me.HexPanel4.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel4.Name = "HexPanel4"
        Me.HexPanel4.Size = New System.Drawing.Size(469, 61)
        Me.HexPanel4.TabIndex = 49
        '
        'BattlersSprite
        '
        Me.BattlersSprite.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.BattlersSprite.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BattlersSprite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BattlersSprite.Endian = HexTools.Enumerations.EndianType.Little
        Me.BattlersSprite.FormatString = "X2"
        Me.BattlersSprite.FormattingEnabled = True
        Me.BattlersSprite.HexOffset = "&H000003"
        Me.BattlersSprite.IntegralHeight = False
        Me.BattlersSprite.ItemCollection = "Sprite_Battlers.HexListBox1"
        Me.BattlersSprite.Location = New System.Drawing.Point(69, 6)
        Me.BattlersSprite.Margin = New System.Windows.Forms.Padding(4)
        Me.BattlersSprite.MaxDropDownItems = 15
        Me.BattlersSprite.MaxLength = 1
        Me.BattlersSprite.Name = "BattlersSprite"
        Me.BattlersSprite.Size = New System.Drawing.Size(299, 23)
        Me.BattlersSprite.TabIndex = 46
        Me.BattlersSprite.ValueDisplay = True
        '
        'BattlersPalette
        '
        Me.BattlersPalette.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.BattlersPalette.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BattlersPalette.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BattlersPalette.Endian = HexTools.Enumerations.EndianType.Little
        Me.BattlersPalette.FormatString = "X6"
        Me.BattlersPalette.FormattingEnabled = True
        Me.BattlersPalette.IntegralHeight = False
        Me.BattlersPalette.ItemCollection = "Palette_Battlers.HexListBox1"
        Me.BattlersPalette.Location = New System.Drawing.Point(69, 33)
        Me.BattlersPalette.Margin = New System.Windows.Forms.Padding(5)
        Me.BattlersPalette.MaxDropDownItems = 15
        Me.BattlersPalette.MaxLength = 3
        Me.BattlersPalette.Name = "BattlersPalette"
        Me.BattlersPalette.NullValue = "&H000000"
        Me.BattlersPalette.Size = New System.Drawing.Size(299, 23)
        Me.BattlersPalette.TabIndex = 44
        Me.BattlersPalette.ValueDisplay = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 37)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 17)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Palette"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 10)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 17)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Sprite"
        '
        'HexPanel3
        '
        Me.HexPanel3.Controls.Add(Me.Label10)
        Me.HexPanel3.Controls.Add(Me.PortraitSprite)
        Me.HexPanel3.HexOffset = "&H0123B4"
        Me.HexPanel3.IndexOffset = "&H000003"
        Me.HexPanel3.Location = New System.Drawing.Point(13, 334)
        Me.HexPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel3.Name = "HexPanel3"
        Me.HexPanel3.Size = New System.Drawing.Size(373, 52)
        Me.HexPanel3.TabIndex = 48
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(147, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 17)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Portrait"
        '
        'PortraitSprite
        '
        Me.PortraitSprite.Display = HexTools.Enumerations.DisplayType.[Partial]
        Me.PortraitSprite.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PortraitSprite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PortraitSprite.Endian = HexTools.Enumerations.EndianType.Little
        Me.PortraitSprite.FormatString = "X6"
        Me.PortraitSprite.FormattingEnabled = True
        Me.PortraitSprite.IntegralHeight = False
        Me.PortraitSprite.ItemCollection = "Sprite_Portrait.HexListBox1"
        Me.PortraitSprite.Location = New System.Drawing.Point(13, 23)
        Me.PortraitSprite.Margin = New System.Windows.Forms.Padding(5)
        Me.PortraitSprite.MaxDropDownItems = 15
        Me.PortraitSprite.MaxLength = 3
        Me.PortraitSprite.Name = "PortraitSprite"
        Me.PortraitSprite.Size = New System.Drawing.Size(345, 23)
        Me.PortraitSprite.TabIndex = 21
        Me.PortraitSprite.ValueDisplay = True
        '
        'HexPanel2
        '
        Me.HexPanel2.Controls.Add(Me.Label5)
        Me.HexPanel2.Controls.Add(Me.Label1)
        Me.HexPanel2.Controls.Add(Me.FavoriteCard)
        Me.HexPanel2.Controls.Add(Me.Label7)
        Me.HexPanel2.Controls.Add(Me.Level)
        Me.HexPanel2.Controls.Add(Me.Rage)
        Me.HexPanel2.Controls.Add(Me.Label2)
        Me.HexPanel2.Controls.Add(Me.Label8)
        Me.HexPanel2.Controls.Add(Me.Health)
        Me.HexPanel2.Controls.Add(Me.Defense)
        Me.HexPanel2.Controls.Add(Me.Label3)
        Me.HexPanel2.Controls.Add(Me.Label6)
        Me.HexPanel2.Controls.Add(Me.BattlePower)
        Me.HexPanel2.Controls.Add(Me.Experience)
        Me.HexPanel2.Controls.Add(Me.Label4)
        Me.HexPanel2.Controls.Add(Me.Ki)
        Me.HexPanel2.IndexOffset = "&H00000E"
        Me.HexPanel2.Location = New System.Drawing.Point(13, 23)
        Me.HexPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel2.Name = "HexPanel2"
        Me.HexPanel2.Size = New System.Drawing.Size(467, 127)
        Me.HexPanel2.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(212, 38)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Battle Power"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Favorite Card"
        '
        'FavoriteCard
        '
        Me.FavoriteCard.Endian = HexTools.Enumerations.EndianType.Little
        Me.FavoriteCard.ExcludeRanged = New Integer(-1) {}
        Me.FavoriteCard.HexOffset = "&H013214"
        Me.FavoriteCard.Location = New System.Drawing.Point(107, 5)
        Me.FavoriteCard.Margin = New System.Windows.Forms.Padding(4)
        Me.FavoriteCard.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FavoriteCard.MaxLength = 1
        Me.FavoriteCard.Name = "FavoriteCard"
        Me.FavoriteCard.Size = New System.Drawing.Size(53, 22)
        Me.FavoriteCard.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(257, 97)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 17)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Rage"
        '
        'Level
        '
        Me.Level.Endian = HexTools.Enumerations.EndianType.Little
        Me.Level.ExcludeRanged = New Integer(-1) {}
        Me.Level.HexOffset = "&H013215"
        Me.Level.Location = New System.Drawing.Point(307, 6)
        Me.Level.Margin = New System.Windows.Forms.Padding(4)
        Me.Level.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Level.MaxLength = 1
        Me.Level.Name = "Level"
        Me.Level.Size = New System.Drawing.Size(53, 22)
        Me.Level.TabIndex = 16
        '
        'Rage
        '
        Me.Rage.Endian = HexTools.Enumerations.EndianType.Little
        Me.Rage.ExcludeRanged = New Integer(-1) {}
        Me.Rage.HexOffset = "&H01321E"
        Me.Rage.Location = New System.Drawing.Point(307, 95)
        Me.Rage.Margin = New System.Windows.Forms.Padding(4)
        Me.Rage.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Rage.MaxLength = 1
        Me.Rage.Name = "Rage"
        Me.Rage.Size = New System.Drawing.Size(53, 22)
        Me.Rage.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(256, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Level"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(39, 97)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 17)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Defense"
        '
        'Health
        '
        Me.Health.Endian = HexTools.Enumerations.EndianType.Little
        Me.Health.ExcludeRanged = New Integer(-1) {}
        Me.Health.HexOffset = "&H013216"
        Me.Health.Location = New System.Drawing.Point(107, 36)
        Me.Health.Margin = New System.Windows.Forms.Padding(4)
        Me.Health.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.Health.MaxLength = 2
        Me.Health.Name = "Health"
        Me.Health.Size = New System.Drawing.Size(80, 22)
        Me.Health.TabIndex = 20
        Me.Health.ThousandsSeparator = True
        '
        'Defense
        '
        Me.Defense.Endian = HexTools.Enumerations.EndianType.Little
        Me.Defense.ExcludeRanged = New Integer(-1) {}
        Me.Defense.HexOffset = "&H01321D"
        Me.Defense.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Defense.Location = New System.Drawing.Point(107, 95)
        Me.Defense.Margin = New System.Windows.Forms.Padding(4)
        Me.Defense.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Defense.MaxLength = 1
        Me.Defense.Name = "Defense"
        Me.Defense.Size = New System.Drawing.Size(53, 22)
        Me.Defense.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 38)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 17)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Health"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(221, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Experience"
        '
        'BattlePower
        '
        Me.BattlePower.Endian = HexTools.Enumerations.EndianType.Little
        Me.BattlePower.ExcludeRanged = New Integer(-1) {}
        Me.BattlePower.HexOffset = "&H013218"
        Me.BattlePower.Location = New System.Drawing.Point(307, 36)
        Me.BattlePower.Margin = New System.Windows.Forms.Padding(4)
        Me.BattlePower.Maximum = New Decimal(New Integer() {16000000, 0, 0, 0})
        Me.BattlePower.MaxLength = 3
        Me.BattlePower.Name = "BattlePower"
        Me.BattlePower.Size = New System.Drawing.Size(107, 22)
        Me.BattlePower.TabIndex = 22
        Me.BattlePower.ThousandsSeparator = True
        '
        'Experience
        '
        Me.Experience.Endian = HexTools.Enumerations.EndianType.Little
        Me.Experience.ExcludeRanged = New Integer(-1) {}
        Me.Experience.HexOffset = "&H01321F"
        Me.Experience.Location = New System.Drawing.Point(307, 65)
        Me.Experience.Margin = New System.Windows.Forms.Padding(4)
        Me.Experience.Maximum = New Decimal(New Integer() {16000000, 0, 0, 0})
        Me.Experience.MaxLength = 3
        Me.Experience.Name = "Experience"
        Me.Experience.Size = New System.Drawing.Size(107, 22)
        Me.Experience.TabIndex = 26
        Me.Experience.ThousandsSeparator = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(77, 68)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Ki"
        '
        'Ki
        '
        Me.Ki.Endian = HexTools.Enumerations.EndianType.Little
        Me.Ki.ExcludeRanged = New Integer(-1) {}
        Me.Ki.HexOffset = "&H01321B"
        Me.Ki.Location = New System.Drawing.Point(107, 65)
        Me.Ki.Margin = New System.Windows.Forms.Padding(4)
        Me.Ki.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.Ki.MaxLength = 2
        Me.Ki.Name = "Ki"
        Me.Ki.Size = New System.Drawing.Size(80, 22)
        Me.Ki.TabIndex = 24
        Me.Ki.ThousandsSeparator = True
        '
        'HexPanel1
        '
        Me.HexPanel1.Controls.Add(Me.Skills)
        Me.HexPanel1.HexOffset = "&H010000"
        Me.HexPanel1.IndexOffset = "&H000002"
        Me.HexPanel1.Location = New System.Drawing.Point(13, 156)
        Me.HexPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.HexPanel1.Pointer = "&H0137D2"
        Me.HexPanel1.PointerLength = 2
        Me.HexPanel1.Size = New System.Drawing.Size(467, 172)
        Me.HexPanel1.TabIndex = 46
        '
        'Skills
        '
        Me.Skills.ColumnActivity = BasicTools.BasicControls.BasicTableView.TableViewColumnActivity.Scaled
        Me.Skills.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.Skills.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Skills.DoubleClickActivation = True
        Me.Skills.Editors.AddRange(New BasicTools.BasicControls.EditableListViewItem() {Me.EditableListViewItem2, Me.EditableListViewItemControl_12})
        Me.Skills.Enabled = False
        Me.Skills.FullRowSelect = True
        Me.Skills.HexOffsetCountPointer = 1
        Me.Skills.HexOffsetCountType = HexTools.Enumerations.OffsetType.[Or]
        Me.Skills.HexOffsetLength = "&H000001"
        Me.Skills.HideSelection = False
        Me.Skills.Location = New System.Drawing.Point(4, 4)
        Me.Skills.Margin = New System.Windows.Forms.Padding(4)
        Me.Skills.Name = "Skills"
        Me.Skills.OwnerDraw = True
        Me.Skills.Size = New System.Drawing.Size(459, 164)
        Me.Skills.Style = BasicTools.BasicControls.BasicTableView.TableViewStyles.Alternate
        Me.Skills.TabIndex = 52
        Me.Skills.TempTableType = HexTools.HexTableView.TableType.Pointer
        Me.Skills.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Index"
        Me.ColumnHeader1.Width = 49
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Skill"
        Me.ColumnHeader2.Width = 280
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.HexOffset = Nothing
        HexListBoxItem1.Text = "Goku"
        HexListBoxItem2.HexOffset = Nothing
        HexListBoxItem2.Text = "Piccolo"
        HexListBoxItem3.HexOffset = Nothing
        HexListBoxItem3.Text = "Raditz"
        HexListBoxItem4.HexOffset = Nothing
        HexListBoxItem4.Text = "J. Sai"
        HexListBoxItem5.HexOffset = Nothing
        HexListBoxItem5.Text = "Saibai"
        HexListBoxItem6.HexOffset = Nothing
        HexListBoxItem6.Text = "Imite"
        HexListBoxItem7.HexOffset = Nothing
        HexListBoxItem7.Text = "Saibaman"
        HexListBoxItem8.HexOffset = Nothing
        HexListBoxItem8.Text = "Baimen"
        HexListBoxItem9.HexOffset = Nothing
        HexListBoxItem9.Text = "Grimen"
        HexListBoxItem10.HexOffset = Nothing
        HexListBoxItem10.Text = "Gohan"
        HexListBoxItem11.HexOffset = Nothing
        HexListBoxItem11.Text = "Krillin"
        HexListBoxItem12.HexOffset = Nothing
        HexListBoxItem12.Text = "Tien"
        HexListBoxItem13.HexOffset = Nothing
        HexListBoxItem13.Text = "Yamcha"
        HexListBoxItem14.HexOffset = Nothing
        HexListBoxItem14.Text = "Chiaotzu"
        HexListBoxItem15.HexOffset = Nothing
        HexListBoxItem15.Text = "Nappa"
        HexListBoxItem16.HexOffset = Nothing
        HexListBoxItem16.Text = "Vegeta"
        HexListBoxItem17.HexOffset = Nothing
        HexListBoxItem17.Text = "Gohan (Oozaru)"
        HexListBoxItem18.HexOffset = Nothing
        HexListBoxItem18.Text = "Vegeta (Oozaru)"
        HexListBoxItem19.HexOffset = Nothing
        HexListBoxItem19.Text = "Slug"
        HexListBoxItem20.HexOffset = Nothing
        HexListBoxItem20.Text = "Bug"
        HexListBoxItem21.HexOffset = Nothing
        HexListBoxItem21.Text = "Bugy"
        HexListBoxItem22.HexOffset = Nothing
        HexListBoxItem22.Text = "Bun"
        HexListBoxItem23.HexOffset = Nothing
        HexListBoxItem23.Text = "Bund"
        HexListBoxItem24.HexOffset = Nothing
        HexListBoxItem24.Text = "Bud"
        HexListBoxItem25.HexOffset = Nothing
        HexListBoxItem25.Text = "Kui"
        HexListBoxItem26.HexOffset = Nothing
        HexListBoxItem26.Text = "Cid"
        HexListBoxItem27.HexOffset = Nothing
        HexListBoxItem27.Text = "Zoak"
        HexListBoxItem28.HexOffset = Nothing
        HexListBoxItem28.Text = "Dodoria"
        HexListBoxItem29.HexOffset = Nothing
        HexListBoxItem29.Text = "Dren"
        HexListBoxItem30.HexOffset = Nothing
        HexListBoxItem30.Text = "Bobo"
        HexListBoxItem31.HexOffset = Nothing
        HexListBoxItem31.Text = "Zarbon"
        HexListBoxItem32.HexOffset = Nothing
        HexListBoxItem32.Text = "Zarbon (Transformed)"
        HexListBoxItem33.HexOffset = Nothing
        HexListBoxItem33.Text = "Red"
        HexListBoxItem34.HexOffset = Nothing
        HexListBoxItem34.Text = "G.bly"
        HexListBoxItem35.HexOffset = Nothing
        HexListBoxItem35.Text = "Nail"
        HexListBoxItem36.HexOffset = Nothing
        HexListBoxItem36.Text = "Tsumuri"
        HexListBoxItem37.HexOffset = Nothing
        HexListBoxItem37.Text = "Mai-ma"
        HexListBoxItem38.HexOffset = Nothing
        HexListBoxItem38.Text = "Guldo"
        HexListBoxItem39.HexOffset = Nothing
        HexListBoxItem39.Text = "Lu"
        HexListBoxItem40.HexOffset = Nothing
        HexListBoxItem40.Text = "Lu2"
        HexListBoxItem41.HexOffset = Nothing
        HexListBoxItem41.Text = "Recoome"
        HexListBoxItem42.HexOffset = Nothing
        HexListBoxItem42.Text = "Jissu"
        HexListBoxItem43.HexOffset = Nothing
        HexListBoxItem43.Text = "Jissu2"
        HexListBoxItem44.HexOffset = Nothing
        HexListBoxItem44.Text = "Burter"
        HexListBoxItem45.HexOffset = Nothing
        HexListBoxItem45.Text = "F.ver"
        HexListBoxItem46.HexOffset = Nothing
        HexListBoxItem46.Text = "F.ver2"
        HexListBoxItem47.HexOffset = Nothing
        HexListBoxItem47.Text = "Jeice"
        HexListBoxItem48.HexOffset = Nothing
        HexListBoxItem48.Text = "Jeice3"
        HexListBoxItem49.HexOffset = Nothing
        HexListBoxItem49.Text = "Jeice2"
        HexListBoxItem50.HexOffset = Nothing
        HexListBoxItem50.Text = "Captain Ginyu"
        HexListBoxItem51.HexOffset = Nothing
        HexListBoxItem51.Text = "Gur"
        HexListBoxItem52.HexOffset = Nothing
        HexListBoxItem52.Text = "Gur2"
        HexListBoxItem53.HexOffset = Nothing
        HexListBoxItem53.Text = "King Kai"
        HexListBoxItem54.HexOffset = Nothing
        HexListBoxItem54.Text = "Frieza (Form 1)"
        HexListBoxItem55.HexOffset = Nothing
        HexListBoxItem55.Text = "Frieza (Form 2)"
        HexListBoxItem56.HexOffset = Nothing
        HexListBoxItem56.Text = "Frieza (Form 3)"
        HexListBoxItem57.HexOffset = Nothing
        HexListBoxItem57.Text = "Frieza (Form 4)"
        HexListBoxItem58.HexOffset = Nothing
        HexListBoxItem58.Text = "Goku (Training)"
        HexListBoxItem59.HexOffset = Nothing
        HexListBoxItem59.Text = "Goku (Namek)"
        HexListBoxItem60.HexOffset = Nothing
        HexListBoxItem60.Text = "SS Goku"
        HexListBoxItem61.HexOffset = Nothing
        HexListBoxItem61.Text = "SS Goku (Unused)"
        HexListBoxItem62.HexOffset = Nothing
        HexListBoxItem62.Text = "Piccolo (Unused)"
        HexListBoxItem63.HexOffset = Nothing
        HexListBoxItem63.Text = "Piccolo (Special)"
        HexListBoxItem64.HexOffset = Nothing
        HexListBoxItem64.Text = "SS Gohan"
        HexListBoxItem65.HexOffset = Nothing
        HexListBoxItem65.Text = "Krillin (Glitched)"
        HexListBoxItem66.HexOffset = Nothing
        HexListBoxItem66.Text = "Krillin (Unused)"
        HexListBoxItem67.HexOffset = Nothing
        HexListBoxItem67.Text = "Gohan (Glitched)"
        HexListBoxItem68.HexOffset = Nothing
        HexListBoxItem68.Text = "Krillin (Special)"
        HexListBoxItem69.HexOffset = Nothing
        HexListBoxItem69.Text = "Tien (Special)"
        HexListBoxItem70.HexOffset = Nothing
        HexListBoxItem70.Text = "Yamcha (Special)"
        HexListBoxItem71.HexOffset = Nothing
        HexListBoxItem71.Text = "Chiaotzu (Special)"
        HexListBoxItem72.HexOffset = Nothing
        HexListBoxItem72.Text = "Tien (Unused)"
        HexListBoxItem73.HexOffset = Nothing
        HexListBoxItem73.Text = "Yamcha (Unused)"
        HexListBoxItem74.HexOffset = Nothing
        HexListBoxItem74.Text = "Chiaotzu (Unused)"
        HexListBoxItem75.HexOffset = Nothing
        HexListBoxItem75.Text = "Vegeta (Card)"
        HexListBoxItem76.HexOffset = Nothing
        HexListBoxItem76.Text = "SS Vegeta"
        HexListBoxItem77.HexOffset = Nothing
        HexListBoxItem77.Text = "Golden Oozaru"
        HexListBoxItem78.HexOffset = Nothing
        HexListBoxItem78.Text = "Gohan (Oozaru)"
        HexListBoxItem79.HexOffset = Nothing
        HexListBoxItem79.Text = "Frieza (Against Nail)"
        HexListBoxItem80.HexOffset = Nothing
        HexListBoxItem80.Text = "Vegeta (Oozaru)"
        HexListBoxItem81.HexOffset = Nothing
        HexListBoxItem81.Text = "Vegeta (Namek)"
        HexListBoxItem82.HexOffset = Nothing
        HexListBoxItem82.Text = "Raditz (Dead)"
        HexListBoxItem83.HexOffset = Nothing
        HexListBoxItem83.Text = "Raditz (Unused)"
        HexListBoxItem84.HexOffset = Nothing
        HexListBoxItem84.Text = "Yajirobe (Card)"
        HexListBoxItem85.HexOffset = Nothing
        HexListBoxItem85.Text = "Emi"
        HexListBoxItem86.HexOffset = Nothing
        HexListBoxItem86.Text = "Planet Gravity"
        HexListBoxItem87.HexOffset = Nothing
        HexListBoxItem87.Text = "Gravity Machine x10"
        HexListBoxItem88.HexOffset = Nothing
        HexListBoxItem88.Text = "Gravity Machine x20"
        HexListBoxItem89.HexOffset = Nothing
        HexListBoxItem89.Text = "Gravity Machine x30"
        HexListBoxItem90.HexOffset = Nothing
        HexListBoxItem90.Text = "Gravity Machine x40"
        HexListBoxItem91.HexOffset = Nothing
        HexListBoxItem91.Text = "Gravity Machine x50"
        HexListBoxItem92.HexOffset = Nothing
        HexListBoxItem92.Text = "Gravity Machine x60"
        HexListBoxItem93.HexOffset = Nothing
        HexListBoxItem93.Text = "Gravity Machine x70"
        HexListBoxItem94.HexOffset = Nothing
        HexListBoxItem94.Text = "Gravity Machine x80"
        HexListBoxItem95.HexOffset = Nothing
        HexListBoxItem95.Text = "Gravity Machine x90"
        HexListBoxItem96.HexOffset = Nothing
        HexListBoxItem96.Text = "Gravity Machine x100"
        HexListBoxItem97.HexOffset = Nothing
        HexListBoxItem97.Text = "Raditz (Fake)"
        HexListBoxItem98.HexOffset = Nothing
        HexListBoxItem98.Text = "Dende"
        HexListBoxItem99.HexOffset = Nothing
        HexListBoxItem99.Text = "Ginyu (As Goku)"
        HexListBoxItem100.HexOffset = Nothing
        HexListBoxItem100.Text = "Frieza (Form 1 Fake)"
        HexListBoxItem101.HexOffset = Nothing
        HexListBoxItem101.Text = "Frieza (Form 3 Runner)"
        HexListBoxItem102.HexOffset = Nothing
        HexListBoxItem102.Text = "Piccolo (Glitched)"
        HexListBoxItem103.HexOffset = Nothing
        HexListBoxItem103.Text = "SSJ Gohan (Unused)"
        HexListBoxItem104.HexOffset = Nothing
        HexListBoxItem104.Text = "Nail (Clone)"
        HexListBoxItem105.HexOffset = Nothing
        HexListBoxItem105.Text = "Frieza (Form 4 60%)"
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
        Me.HexListBox1.Items.Add(HexListBoxItem62)
        Me.HexListBox1.Items.Add(HexListBoxItem63)
        Me.HexListBox1.Items.Add(HexListBoxItem64)
        Me.HexListBox1.Items.Add(HexListBoxItem65)
        Me.HexListBox1.Items.Add(HexListBoxItem66)
        Me.HexListBox1.Items.Add(HexListBoxItem67)
        Me.HexListBox1.Items.Add(HexListBoxItem68)
        Me.HexListBox1.Items.Add(HexListBoxItem69)
        Me.HexListBox1.Items.Add(HexListBoxItem70)
        Me.HexListBox1.Items.Add(HexListBoxItem71)
        Me.HexListBox1.Items.Add(HexListBoxItem72)
        Me.HexListBox1.Items.Add(HexListBoxItem73)
        Me.HexListBox1.Items.Add(HexListBoxItem74)
        Me.HexListBox1.Items.Add(HexListBoxItem75)
        Me.HexListBox1.Items.Add(HexListBoxItem76)
        Me.HexListBox1.Items.Add(HexListBoxItem77)
        Me.HexListBox1.Items.Add(HexListBoxItem78)
        Me.HexListBox1.Items.Add(HexListBoxItem79)
        Me.HexListBox1.Items.Add(HexListBoxItem80)
        Me.HexListBox1.Items.Add(HexListBoxItem81)
        Me.HexListBox1.Items.Add(HexListBoxItem82)
        Me.HexListBox1.Items.Add(HexListBoxItem83)
        Me.HexListBox1.Items.Add(HexListBoxItem84)
        Me.HexListBox1.Items.Add(HexListBoxItem85)
        Me.HexListBox1.Items.Add(HexListBoxItem86)
        Me.HexListBox1.Items.Add(HexListBoxItem87)
        Me.HexListBox1.Items.Add(HexListBoxItem88)
        Me.HexListBox1.Items.Add(HexListBoxItem89)
        Me.HexListBox1.Items.Add(HexListBoxItem90)
        Me.HexListBox1.Items.Add(HexListBoxItem91)
        Me.HexListBox1.Items.Add(HexListBoxItem92)
        Me.HexListBox1.Items.Add(HexListBoxItem93)
        Me.HexListBox1.Items.Add(HexListBoxItem94)
        Me.HexListBox1.Items.Add(HexListBoxItem95)
        Me.HexListBox1.Items.Add(HexListBoxItem96)
        Me.HexListBox1.Items.Add(HexListBoxItem97)
        Me.HexListBox1.Items.Add(HexListBoxItem98)
        Me.HexListBox1.Items.Add(HexListBoxItem99)
        Me.HexListBox1.Items.Add(HexListBoxItem100)
        Me.HexListBox1.Items.Add(HexListBoxItem101)
        Me.HexListBox1.Items.Add(HexListBoxItem102)
        Me.HexListBox1.Items.Add(HexListBoxItem103)
        Me.HexListBox1.Items.Add(HexListBoxItem104)
        Me.HexListBox1.Items.Add(HexListBoxItem105)
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 16
        '
        'Data_Battlers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Data_Battlers"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel5.ResumeLayout(False)
        Me.HexPanel5.PerformLayout()
        Me.HexPanel7.ResumeLayout(False)
        Me.HexPanel7.PerformLayout()
        Me.HexPanel6.ResumeLayout(False)
        Me.HexPanel6.PerformLayout()
        Me.HexPanel4.ResumeLayout(False)
        Me.HexPanel4.PerformLayout()
        Me.HexPanel3.ResumeLayout(False)
        Me.HexPanel3.PerformLayout()
        Me.HexPanel2.ResumeLayout(False)
        Me.HexPanel2.PerformLayout()
        CType(Me.FavoriteCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Health, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Defense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BattlePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Experience, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HexPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel6 As HexTools.HexPanel
    Friend WithEvents PortraitPalette As HexTools.HexComboBox
    Friend WithEvents HexPanel4 As HexTools.HexPanel
    Friend WithEvents BattlersSprite As HexTools.HexComboBox
    Friend WithEvents BattlersPalette As HexTools.HexComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents HexPanel3 As HexTools.HexPanel
    Friend WithEvents Label10 As Label
    Friend WithEvents PortraitSprite As HexTools.HexComboBox
    Friend WithEvents PortraitSpriteIndex As HexTools.HexBitFlag
    Friend WithEvents HexPanel2 As HexTools.HexPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents FavoriteCard As HexTools.HexNumericBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Level As HexTools.HexNumericBox
    Friend WithEvents Rage As HexTools.HexNumericBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Health As HexTools.HexNumericBox
    Friend WithEvents Defense As HexTools.HexNumericBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents BattlePower As HexTools.HexNumericBox
    Friend WithEvents Experience As HexTools.HexNumericBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Ki As HexTools.HexNumericBox
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents Skills As HexTools.HexTableView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents HexPanel7 As HexTools.HexPanel
    Friend WithEvents EditableListViewItem2 As BasicTools.BasicControls.EditableListViewItem
    Friend WithEvents EditableListViewItemControl_12 As HexTools.HexComboBoxItemControl
    Friend WithEvents Label5 As Label
    Friend WithEvents HexPanel5 As HexTools.HexPanel
    Friend WithEvents RageSpritePalette As HexTools.HexComboBox
    Friend WithEvents Label14 As Label
End Class
