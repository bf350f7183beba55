<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Palette_Portrait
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Palette_Portrait))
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
        Dim HexListBoxItem106 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem107 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem108 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem109 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem110 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem111 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem112 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem113 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem114 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem115 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem116 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem117 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem118 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem119 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem120 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem121 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem122 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem123 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem124 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem125 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem126 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem127 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem128 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem129 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem130 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem131 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem132 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem133 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem134 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem135 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem136 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem137 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem138 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem139 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem140 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem141 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem142 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem143 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem144 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem145 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem146 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem147 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem148 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem149 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem150 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem151 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem152 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem153 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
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
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.Palette.SuspendLayout()
        Me.SuspendLayout()
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.Palette)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(517, 537)
        Me.BasicListBoxAssociate1.TabIndex = 18
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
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
        Me.HexColorSwatch16.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch15.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch14.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch13.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch12.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch11.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch10.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch9.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch8.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch7.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch6.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch5.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch4.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch3.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch2.Endian = HexTools.Enumerations.EndianType.Little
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
        Me.HexColorSwatch1.Endian = HexTools.Enumerations.EndianType.Little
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
        HexListBoxItem1.Color = System.Drawing.Color.Black
        HexListBoxItem1.HexOffset = "&H00D200"
        HexListBoxItem1.Image = Nothing
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem1.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Saiyan/Human"
        HexListBoxItem1.Value = "&HD200"
        HexListBoxItem2.Color = System.Drawing.Color.Black
        HexListBoxItem2.HexOffset = "&H00D220"
        HexListBoxItem2.Image = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Namekian"
        HexListBoxItem2.Value = "&HD220"
        HexListBoxItem3.Color = System.Drawing.Color.Black
        HexListBoxItem3.HexOffset = "&H00D240"
        HexListBoxItem3.Image = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Unused"
        HexListBoxItem3.Value = "&HD240"
        HexListBoxItem4.Color = System.Drawing.Color.Black
        HexListBoxItem4.HexOffset = "&H00D260"
        HexListBoxItem4.Image = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Unused"
        HexListBoxItem4.Value = "&HD260"
        HexListBoxItem5.Color = System.Drawing.Color.Black
        HexListBoxItem5.HexOffset = "&H00D280"
        HexListBoxItem5.Image = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Unused"
        HexListBoxItem5.Value = "&HD280"
        HexListBoxItem6.Color = System.Drawing.Color.Black
        HexListBoxItem6.HexOffset = "&H00D2A0"
        HexListBoxItem6.Image = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Unused"
        HexListBoxItem6.Value = "&HD2A0"
        HexListBoxItem7.Color = System.Drawing.Color.Black
        HexListBoxItem7.HexOffset = "&H00D2C0"
        HexListBoxItem7.Image = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Unused"
        HexListBoxItem7.Value = "&HD2C0"
        HexListBoxItem8.Color = System.Drawing.Color.Black
        HexListBoxItem8.HexOffset = "&H00D2E0"
        HexListBoxItem8.Image = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Unused"
        HexListBoxItem8.Value = "&HD2E0"
        HexListBoxItem9.Color = System.Drawing.Color.Black
        HexListBoxItem9.HexOffset = "&H00D300"
        HexListBoxItem9.Image = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Frieza"
        HexListBoxItem9.Value = "&HD300"
        HexListBoxItem10.Color = System.Drawing.Color.Black
        HexListBoxItem10.HexOffset = "&H00D320"
        HexListBoxItem10.Image = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "Unused"
        HexListBoxItem10.Value = "&HD320"
        HexListBoxItem11.Color = System.Drawing.Color.Black
        HexListBoxItem11.HexOffset = "&H00D340"
        HexListBoxItem11.Image = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "Unused"
        HexListBoxItem11.Value = "&HD340"
        HexListBoxItem12.Color = System.Drawing.Color.Black
        HexListBoxItem12.HexOffset = "&H00D360"
        HexListBoxItem12.Image = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Unused"
        HexListBoxItem12.Value = "&HD360"
        HexListBoxItem13.Color = System.Drawing.Color.Black
        HexListBoxItem13.HexOffset = "&H00D380"
        HexListBoxItem13.Image = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Unused"
        HexListBoxItem13.Value = "&HD380"
        HexListBoxItem14.Color = System.Drawing.Color.Black
        HexListBoxItem14.HexOffset = "&H00D3A0"
        HexListBoxItem14.Image = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Unused"
        HexListBoxItem14.Value = "&HD3A0"
        HexListBoxItem15.Color = System.Drawing.Color.Black
        HexListBoxItem15.HexOffset = "&H00D3C0"
        HexListBoxItem15.Image = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Unused"
        HexListBoxItem15.Value = "&HD3C0"
        HexListBoxItem16.Color = System.Drawing.Color.Black
        HexListBoxItem16.HexOffset = "&H00D3E0"
        HexListBoxItem16.Image = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Unused"
        HexListBoxItem16.Value = "&HD3E0"
        HexListBoxItem17.Color = System.Drawing.Color.Black
        HexListBoxItem17.HexOffset = "&H00D400"
        HexListBoxItem17.Image = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Unused"
        HexListBoxItem17.Value = "&HD400"
        HexListBoxItem18.Color = System.Drawing.Color.Black
        HexListBoxItem18.HexOffset = "&H00D420"
        HexListBoxItem18.Image = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Unused"
        HexListBoxItem18.Value = "&HD420"
        HexListBoxItem19.Color = System.Drawing.Color.Black
        HexListBoxItem19.HexOffset = "&H00D440"
        HexListBoxItem19.Image = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Unused"
        HexListBoxItem19.Value = "&HD440"
        HexListBoxItem20.Color = System.Drawing.Color.Black
        HexListBoxItem20.HexOffset = "&H00D460"
        HexListBoxItem20.Image = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Unused"
        HexListBoxItem20.Value = "&HD460"
        HexListBoxItem21.Color = System.Drawing.Color.Black
        HexListBoxItem21.HexOffset = "&H00D480"
        HexListBoxItem21.Image = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "King Kai"
        HexListBoxItem21.Value = "&HD480"
        HexListBoxItem22.Color = System.Drawing.Color.Black
        HexListBoxItem22.HexOffset = "&H00D4A0"
        HexListBoxItem22.Image = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Kami"
        HexListBoxItem22.Value = "&HD4A0"
        HexListBoxItem23.Color = System.Drawing.Color.Black
        HexListBoxItem23.HexOffset = "&H00D4C0"
        HexListBoxItem23.Image = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Roshi"
        HexListBoxItem23.Value = "&HD4C0"
        HexListBoxItem24.Color = System.Drawing.Color.Black
        HexListBoxItem24.HexOffset = "&H00D4E0"
        HexListBoxItem24.Image = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "Bulma"
        HexListBoxItem24.Value = "&HD4E0"
        HexListBoxItem25.Color = System.Drawing.Color.Black
        HexListBoxItem25.HexOffset = "&H00D500"
        HexListBoxItem25.Image = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Uranai Baba"
        HexListBoxItem25.Value = "&HD500"
        HexListBoxItem26.Color = System.Drawing.Color.Black
        HexListBoxItem26.HexOffset = "&H00D520"
        HexListBoxItem26.Image = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Yajirobe"
        HexListBoxItem26.Value = "&HD520"
        HexListBoxItem27.Color = System.Drawing.Color.Black
        HexListBoxItem27.HexOffset = "&H00D540"
        HexListBoxItem27.Image = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Oolong"
        HexListBoxItem27.Value = "&HD540"
        HexListBoxItem28.Color = System.Drawing.Color.Black
        HexListBoxItem28.HexOffset = "&H00D560"
        HexListBoxItem28.Image = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Mr. Popo"
        HexListBoxItem28.Value = "&HD560"
        HexListBoxItem29.Color = System.Drawing.Color.Black
        HexListBoxItem29.HexOffset = "&H00D580"
        HexListBoxItem29.Image = Nothing
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem29.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Puar"
        HexListBoxItem29.Value = "&HD580"
        HexListBoxItem30.Color = System.Drawing.Color.Black
        HexListBoxItem30.HexOffset = "&H00D5A0"
        HexListBoxItem30.Image = Nothing
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem30.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Grandpa Gohan"
        HexListBoxItem30.Value = "&HD5A0"
        HexListBoxItem31.Color = System.Drawing.Color.Black
        HexListBoxItem31.HexOffset = "&H00D5C0"
        HexListBoxItem31.Image = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Korin"
        HexListBoxItem31.Value = "&HD5C0"
        HexListBoxItem32.Color = System.Drawing.Color.Black
        HexListBoxItem32.HexOffset = "&H00D5E0"
        HexListBoxItem32.Image = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "King Yemma"
        HexListBoxItem32.Value = "&HD5E0"
        HexListBoxItem33.Color = System.Drawing.Color.Black
        HexListBoxItem33.HexOffset = "&H00D600"
        HexListBoxItem33.Image = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Oozaru"
        HexListBoxItem33.Value = "&HD600"
        HexListBoxItem34.Color = System.Drawing.Color.Black
        HexListBoxItem34.HexOffset = "&H00D620"
        HexListBoxItem34.Image = Nothing
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem34.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "Oozaru Armored"
        HexListBoxItem34.Value = "&HD620"
        HexListBoxItem35.Color = System.Drawing.Color.Black
        HexListBoxItem35.HexOffset = "&H00D640"
        HexListBoxItem35.Image = Nothing
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem35.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "Shenron"
        HexListBoxItem35.Value = "&HD640"
        HexListBoxItem36.Color = System.Drawing.Color.Black
        HexListBoxItem36.HexOffset = "&H00D660"
        HexListBoxItem36.Image = Nothing
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem36.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "Porunga"
        HexListBoxItem36.Value = "&HD660"
        HexListBoxItem37.Color = System.Drawing.Color.Black
        HexListBoxItem37.HexOffset = "&H00D680"
        HexListBoxItem37.Image = Nothing
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem37.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "Bubbles"
        HexListBoxItem37.Value = "&HD680"
        HexListBoxItem38.Color = System.Drawing.Color.Black
        HexListBoxItem38.HexOffset = "&H00D6A0"
        HexListBoxItem38.Image = Nothing
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem38.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "Chi Chi"
        HexListBoxItem38.Value = "&HD6A0"
        HexListBoxItem39.Color = System.Drawing.Color.Black
        HexListBoxItem39.HexOffset = "&H00D6C0"
        HexListBoxItem39.Image = Nothing
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem39.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "Launch"
        HexListBoxItem39.Value = "&HD6C0"
        HexListBoxItem40.Color = System.Drawing.Color.Black
        HexListBoxItem40.HexOffset = "&H00D6E0"
        HexListBoxItem40.Image = Nothing
        HexListBoxItem40.Strings = CType(resources.GetObject("HexListBoxItem40.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem40.Text = "DragonBall Radar"
        HexListBoxItem40.Value = "&HD6E0"
        HexListBoxItem41.Color = System.Drawing.Color.Black
        HexListBoxItem41.HexOffset = "&H00D700"
        HexListBoxItem41.Image = Nothing
        HexListBoxItem41.Strings = CType(resources.GetObject("HexListBoxItem41.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem41.Text = "Guru"
        HexListBoxItem41.Value = "&HD700"
        HexListBoxItem42.Color = System.Drawing.Color.Black
        HexListBoxItem42.HexOffset = "&H00D720"
        HexListBoxItem42.Image = Nothing
        HexListBoxItem42.Strings = CType(resources.GetObject("HexListBoxItem42.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem42.Text = "Unused"
        HexListBoxItem42.Value = "&HD720"
        HexListBoxItem43.Color = System.Drawing.Color.Black
        HexListBoxItem43.HexOffset = "&H00D740"
        HexListBoxItem43.Image = Nothing
        HexListBoxItem43.Strings = CType(resources.GetObject("HexListBoxItem43.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem43.Text = "Unused"
        HexListBoxItem43.Value = "&HD740"
        HexListBoxItem44.Color = System.Drawing.Color.Black
        HexListBoxItem44.HexOffset = "&H00D760"
        HexListBoxItem44.Image = Nothing
        HexListBoxItem44.Strings = CType(resources.GetObject("HexListBoxItem44.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem44.Text = "Unused"
        HexListBoxItem44.Value = "&HD760"
        HexListBoxItem45.Color = System.Drawing.Color.Black
        HexListBoxItem45.HexOffset = "&H00D780"
        HexListBoxItem45.Image = Nothing
        HexListBoxItem45.Strings = CType(resources.GetObject("HexListBoxItem45.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem45.Text = "Scouter B"
        HexListBoxItem45.Value = "&HD780"
        HexListBoxItem46.Color = System.Drawing.Color.Black
        HexListBoxItem46.HexOffset = "&H00D7A0"
        HexListBoxItem46.Image = Nothing
        HexListBoxItem46.Strings = CType(resources.GetObject("HexListBoxItem46.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem46.Text = "Scouter A"
        HexListBoxItem46.Value = "&HD7A0"
        HexListBoxItem47.Color = System.Drawing.Color.Black
        HexListBoxItem47.HexOffset = "&H00D7C0"
        HexListBoxItem47.Image = Nothing
        HexListBoxItem47.Strings = CType(resources.GetObject("HexListBoxItem47.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem47.Text = "DragonBall"
        HexListBoxItem47.Value = "&HD7C0"
        HexListBoxItem48.Color = System.Drawing.Color.Black
        HexListBoxItem48.HexOffset = "&H00D7E0"
        HexListBoxItem48.Image = Nothing
        HexListBoxItem48.Strings = CType(resources.GetObject("HexListBoxItem48.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem48.Text = "Gravity/Kaio Planet"
        HexListBoxItem48.Value = "&HD7E0"
        HexListBoxItem49.Color = System.Drawing.Color.Black
        HexListBoxItem49.HexOffset = "&H00D800"
        HexListBoxItem49.Image = Nothing
        HexListBoxItem49.Strings = CType(resources.GetObject("HexListBoxItem49.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem49.Text = "Unused"
        HexListBoxItem49.Value = "&HD800"
        HexListBoxItem50.Color = System.Drawing.Color.Black
        HexListBoxItem50.HexOffset = "&H00D820"
        HexListBoxItem50.Image = Nothing
        HexListBoxItem50.Strings = CType(resources.GetObject("HexListBoxItem50.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem50.Text = "Moon & Tail"
        HexListBoxItem50.Value = "&HD820"
        HexListBoxItem51.Color = System.Drawing.Color.Black
        HexListBoxItem51.HexOffset = "&H00D840"
        HexListBoxItem51.Image = Nothing
        HexListBoxItem51.Strings = CType(resources.GetObject("HexListBoxItem51.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem51.Text = "Escape"
        HexListBoxItem51.Value = "&HD840"
        HexListBoxItem52.Color = System.Drawing.Color.Black
        HexListBoxItem52.HexOffset = "&H00D860"
        HexListBoxItem52.Image = Nothing
        HexListBoxItem52.Strings = CType(resources.GetObject("HexListBoxItem52.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem52.Text = "Kame Turtle"
        HexListBoxItem52.Value = "&HD860"
        HexListBoxItem53.Color = System.Drawing.Color.Black
        HexListBoxItem53.HexOffset = "&H00D880"
        HexListBoxItem53.Image = Nothing
        HexListBoxItem53.Strings = CType(resources.GetObject("HexListBoxItem53.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem53.Text = "Namekian Frog"
        HexListBoxItem53.Value = "&HD880"
        HexListBoxItem54.Color = System.Drawing.Color.Black
        HexListBoxItem54.HexOffset = "&H00D8A0"
        HexListBoxItem54.Image = Nothing
        HexListBoxItem54.Strings = CType(resources.GetObject("HexListBoxItem54.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem54.Text = "Dinosaur"
        HexListBoxItem54.Value = "&HD8A0"
        HexListBoxItem55.Color = System.Drawing.Color.Black
        HexListBoxItem55.HexOffset = "&H00D8C0"
        HexListBoxItem55.Image = Nothing
        HexListBoxItem55.Strings = CType(resources.GetObject("HexListBoxItem55.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem55.Text = "Raditz"
        HexListBoxItem55.Value = "&HD8C0"
        HexListBoxItem56.Color = System.Drawing.Color.Black
        HexListBoxItem56.HexOffset = "&H00D8E0"
        HexListBoxItem56.Image = Nothing
        HexListBoxItem56.Strings = CType(resources.GetObject("HexListBoxItem56.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem56.Text = "Nappa"
        HexListBoxItem56.Value = "&HD8E0"
        HexListBoxItem57.Color = System.Drawing.Color.Black
        HexListBoxItem57.HexOffset = "&H00D900"
        HexListBoxItem57.Image = Nothing
        HexListBoxItem57.Strings = CType(resources.GetObject("HexListBoxItem57.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem57.Text = "Saibaman"
        HexListBoxItem57.Value = "&HD900"
        HexListBoxItem58.Color = System.Drawing.Color.Black
        HexListBoxItem58.HexOffset = "&H00D920"
        HexListBoxItem58.Image = Nothing
        HexListBoxItem58.Strings = CType(resources.GetObject("HexListBoxItem58.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem58.Text = "Baimen"
        HexListBoxItem58.Value = "&HD920"
        HexListBoxItem59.Color = System.Drawing.Color.Black
        HexListBoxItem59.HexOffset = "&H00D940"
        HexListBoxItem59.Image = Nothing
        HexListBoxItem59.Strings = CType(resources.GetObject("HexListBoxItem59.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem59.Text = "Grimen"
        HexListBoxItem59.Value = "&HD940"
        HexListBoxItem60.Color = System.Drawing.Color.Black
        HexListBoxItem60.HexOffset = "&H00D960"
        HexListBoxItem60.Image = Nothing
        HexListBoxItem60.Strings = CType(resources.GetObject("HexListBoxItem60.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem60.Text = "Saibai"
        HexListBoxItem60.Value = "&HD960"
        HexListBoxItem61.Color = System.Drawing.Color.Black
        HexListBoxItem61.HexOffset = "&H00D980"
        HexListBoxItem61.Image = Nothing
        HexListBoxItem61.Strings = CType(resources.GetObject("HexListBoxItem61.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem61.Text = "J. Sai"
        HexListBoxItem61.Value = "&HD980"
        HexListBoxItem62.Color = System.Drawing.Color.Black
        HexListBoxItem62.HexOffset = "&H00D9A0"
        HexListBoxItem62.Image = Nothing
        HexListBoxItem62.Strings = CType(resources.GetObject("HexListBoxItem62.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem62.Text = "Imite"
        HexListBoxItem62.Value = "&HD9A0"
        HexListBoxItem63.Color = System.Drawing.Color.Black
        HexListBoxItem63.HexOffset = "&H00D9C0"
        HexListBoxItem63.Image = Nothing
        HexListBoxItem63.Strings = CType(resources.GetObject("HexListBoxItem63.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem63.Text = "Unused"
        HexListBoxItem63.Value = "&HD9C0"
        HexListBoxItem64.Color = System.Drawing.Color.Black
        HexListBoxItem64.HexOffset = "&H00D9E0"
        HexListBoxItem64.Image = Nothing
        HexListBoxItem64.Strings = CType(resources.GetObject("HexListBoxItem64.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem64.Text = "Unused"
        HexListBoxItem64.Value = "&HD9E0"
        HexListBoxItem65.Color = System.Drawing.Color.Black
        HexListBoxItem65.HexOffset = "&H00DA00"
        HexListBoxItem65.Image = Nothing
        HexListBoxItem65.Strings = CType(resources.GetObject("HexListBoxItem65.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem65.Text = "Kui"
        HexListBoxItem65.Value = "&HDA00"
        HexListBoxItem66.Color = System.Drawing.Color.Black
        HexListBoxItem66.HexOffset = "&H00DA20"
        HexListBoxItem66.Image = Nothing
        HexListBoxItem66.Strings = CType(resources.GetObject("HexListBoxItem66.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem66.Text = "Cid"
        HexListBoxItem66.Value = "&HDA20"
        HexListBoxItem67.Color = System.Drawing.Color.Black
        HexListBoxItem67.HexOffset = "&H00DA40"
        HexListBoxItem67.Image = Nothing
        HexListBoxItem67.Strings = CType(resources.GetObject("HexListBoxItem67.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem67.Text = "Zoak"
        HexListBoxItem67.Value = "&HDA40"
        HexListBoxItem68.Color = System.Drawing.Color.Black
        HexListBoxItem68.HexOffset = "&H00DA60"
        HexListBoxItem68.Image = Nothing
        HexListBoxItem68.Strings = CType(resources.GetObject("HexListBoxItem68.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem68.Text = "Unused"
        HexListBoxItem68.Value = "&HDA60"
        HexListBoxItem69.Color = System.Drawing.Color.Black
        HexListBoxItem69.HexOffset = "&H00DA80"
        HexListBoxItem69.Image = Nothing
        HexListBoxItem69.Strings = CType(resources.GetObject("HexListBoxItem69.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem69.Text = "Unused"
        HexListBoxItem69.Value = "&HDA80"
        HexListBoxItem70.Color = System.Drawing.Color.Black
        HexListBoxItem70.HexOffset = "&H00DAA0"
        HexListBoxItem70.Image = Nothing
        HexListBoxItem70.Strings = CType(resources.GetObject("HexListBoxItem70.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem70.Text = "Unused"
        HexListBoxItem70.Value = "&HDAA0"
        HexListBoxItem71.Color = System.Drawing.Color.Black
        HexListBoxItem71.HexOffset = "&H00DAC0"
        HexListBoxItem71.Image = Nothing
        HexListBoxItem71.Strings = CType(resources.GetObject("HexListBoxItem71.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem71.Text = "Unused"
        HexListBoxItem71.Value = "&HDAC0"
        HexListBoxItem72.Color = System.Drawing.Color.Black
        HexListBoxItem72.HexOffset = "&H00DAE0"
        HexListBoxItem72.Image = Nothing
        HexListBoxItem72.Strings = CType(resources.GetObject("HexListBoxItem72.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem72.Text = "Unused"
        HexListBoxItem72.Value = "&HDAE0"
        HexListBoxItem73.Color = System.Drawing.Color.Black
        HexListBoxItem73.HexOffset = "&H00DB00"
        HexListBoxItem73.Image = Nothing
        HexListBoxItem73.Strings = CType(resources.GetObject("HexListBoxItem73.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem73.Text = "Slug"
        HexListBoxItem73.Value = "&HDB00"
        HexListBoxItem74.Color = System.Drawing.Color.Black
        HexListBoxItem74.HexOffset = "&H00DB20"
        HexListBoxItem74.Image = Nothing
        HexListBoxItem74.Strings = CType(resources.GetObject("HexListBoxItem74.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem74.Text = "Bug"
        HexListBoxItem74.Value = "&HDB20"
        HexListBoxItem75.Color = System.Drawing.Color.Black
        HexListBoxItem75.HexOffset = "&H00DB40"
        HexListBoxItem75.Image = Nothing
        HexListBoxItem75.Strings = CType(resources.GetObject("HexListBoxItem75.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem75.Text = "Bugy"
        HexListBoxItem75.Value = "&HDB40"
        HexListBoxItem76.Color = System.Drawing.Color.Black
        HexListBoxItem76.HexOffset = "&H00DB60"
        HexListBoxItem76.Image = Nothing
        HexListBoxItem76.Strings = CType(resources.GetObject("HexListBoxItem76.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem76.Text = "Unused"
        HexListBoxItem76.Value = "&HDB60"
        HexListBoxItem77.Color = System.Drawing.Color.Black
        HexListBoxItem77.HexOffset = "&H00DB80"
        HexListBoxItem77.Image = Nothing
        HexListBoxItem77.Strings = CType(resources.GetObject("HexListBoxItem77.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem77.Text = "Unused"
        HexListBoxItem77.Value = "&HDB80"
        HexListBoxItem78.Color = System.Drawing.Color.Black
        HexListBoxItem78.HexOffset = "&H00DBA0"
        HexListBoxItem78.Image = Nothing
        HexListBoxItem78.Strings = CType(resources.GetObject("HexListBoxItem78.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem78.Text = "Unused"
        HexListBoxItem78.Value = "&HDBA0"
        HexListBoxItem79.Color = System.Drawing.Color.Black
        HexListBoxItem79.HexOffset = "&H00DBC0"
        HexListBoxItem79.Image = Nothing
        HexListBoxItem79.Strings = CType(resources.GetObject("HexListBoxItem79.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem79.Text = "Unused"
        HexListBoxItem79.Value = "&HDBC0"
        HexListBoxItem80.Color = System.Drawing.Color.Black
        HexListBoxItem80.HexOffset = "&H00DBE0"
        HexListBoxItem80.Image = Nothing
        HexListBoxItem80.Strings = CType(resources.GetObject("HexListBoxItem80.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem80.Text = "Unused"
        HexListBoxItem80.Value = "&HDBE0"
        HexListBoxItem81.Color = System.Drawing.Color.Black
        HexListBoxItem81.HexOffset = "&H00DC00"
        HexListBoxItem81.Image = Nothing
        HexListBoxItem81.Strings = CType(resources.GetObject("HexListBoxItem81.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem81.Text = "Bun"
        HexListBoxItem81.Value = "&HDC00"
        HexListBoxItem82.Color = System.Drawing.Color.Black
        HexListBoxItem82.HexOffset = "&H00DC20"
        HexListBoxItem82.Image = Nothing
        HexListBoxItem82.Strings = CType(resources.GetObject("HexListBoxItem82.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem82.Text = "Bund"
        HexListBoxItem82.Value = "&HDC20"
        HexListBoxItem83.Color = System.Drawing.Color.Black
        HexListBoxItem83.HexOffset = "&H00DC40"
        HexListBoxItem83.Image = Nothing
        HexListBoxItem83.Strings = CType(resources.GetObject("HexListBoxItem83.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem83.Text = "Bud"
        HexListBoxItem83.Value = "&HDC40"
        HexListBoxItem84.Color = System.Drawing.Color.Black
        HexListBoxItem84.HexOffset = "&H00DC60"
        HexListBoxItem84.Image = Nothing
        HexListBoxItem84.Strings = CType(resources.GetObject("HexListBoxItem84.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem84.Text = "Unused"
        HexListBoxItem84.Value = "&HDC60"
        HexListBoxItem85.Color = System.Drawing.Color.Black
        HexListBoxItem85.HexOffset = "&H00DC80"
        HexListBoxItem85.Image = Nothing
        HexListBoxItem85.Strings = CType(resources.GetObject("HexListBoxItem85.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem85.Text = "Unused"
        HexListBoxItem85.Value = "&HDC80"
        HexListBoxItem86.Color = System.Drawing.Color.Black
        HexListBoxItem86.HexOffset = "&H00DCA0"
        HexListBoxItem86.Image = Nothing
        HexListBoxItem86.Strings = CType(resources.GetObject("HexListBoxItem86.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem86.Text = "Unused"
        HexListBoxItem86.Value = "&HDCA0"
        HexListBoxItem87.Color = System.Drawing.Color.Black
        HexListBoxItem87.HexOffset = "&H00DCC0"
        HexListBoxItem87.Image = Nothing
        HexListBoxItem87.Strings = CType(resources.GetObject("HexListBoxItem87.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem87.Text = "Unused"
        HexListBoxItem87.Value = "&HDCC0"
        HexListBoxItem88.Color = System.Drawing.Color.Black
        HexListBoxItem88.HexOffset = "&H00DCE0"
        HexListBoxItem88.Image = Nothing
        HexListBoxItem88.Strings = CType(resources.GetObject("HexListBoxItem88.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem88.Text = "Unused"
        HexListBoxItem88.Value = "&HDCE0"
        HexListBoxItem89.Color = System.Drawing.Color.Black
        HexListBoxItem89.HexOffset = "&H00DD00"
        HexListBoxItem89.Image = Nothing
        HexListBoxItem89.Strings = CType(resources.GetObject("HexListBoxItem89.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem89.Text = "Dodoria"
        HexListBoxItem89.Value = "&HDD00"
        HexListBoxItem90.Color = System.Drawing.Color.Black
        HexListBoxItem90.HexOffset = "&H00DD20"
        HexListBoxItem90.Image = Nothing
        HexListBoxItem90.Strings = CType(resources.GetObject("HexListBoxItem90.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem90.Text = "Dren"
        HexListBoxItem90.Value = "&HDD20"
        HexListBoxItem91.Color = System.Drawing.Color.Black
        HexListBoxItem91.HexOffset = "&H00DD40"
        HexListBoxItem91.Image = Nothing
        HexListBoxItem91.Strings = CType(resources.GetObject("HexListBoxItem91.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem91.Text = "Bobo"
        HexListBoxItem91.Value = "&HDD40"
        HexListBoxItem92.Color = System.Drawing.Color.Black
        HexListBoxItem92.HexOffset = "&H00DD60"
        HexListBoxItem92.Image = Nothing
        HexListBoxItem92.Strings = CType(resources.GetObject("HexListBoxItem92.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem92.Text = "Unused"
        HexListBoxItem92.Value = "&HDD60"
        HexListBoxItem93.Color = System.Drawing.Color.Black
        HexListBoxItem93.HexOffset = "&H00DD80"
        HexListBoxItem93.Image = Nothing
        HexListBoxItem93.Strings = CType(resources.GetObject("HexListBoxItem93.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem93.Text = "Unused"
        HexListBoxItem93.Value = "&HDD80"
        HexListBoxItem94.Color = System.Drawing.Color.Black
        HexListBoxItem94.HexOffset = "&H00DDA0"
        HexListBoxItem94.Image = Nothing
        HexListBoxItem94.Strings = CType(resources.GetObject("HexListBoxItem94.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem94.Text = "Unused"
        HexListBoxItem94.Value = "&HDDA0"
        HexListBoxItem95.Color = System.Drawing.Color.Black
        HexListBoxItem95.HexOffset = "&H00DDC0"
        HexListBoxItem95.Image = Nothing
        HexListBoxItem95.Strings = CType(resources.GetObject("HexListBoxItem95.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem95.Text = "Unused"
        HexListBoxItem95.Value = "&HDDC0"
        HexListBoxItem96.Color = System.Drawing.Color.Black
        HexListBoxItem96.HexOffset = "&H00DDE0"
        HexListBoxItem96.Image = Nothing
        HexListBoxItem96.Strings = CType(resources.GetObject("HexListBoxItem96.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem96.Text = "Unused"
        HexListBoxItem96.Value = "&HDDE0"
        HexListBoxItem97.Color = System.Drawing.Color.Black
        HexListBoxItem97.HexOffset = "&H00DE00"
        HexListBoxItem97.Image = Nothing
        HexListBoxItem97.Strings = CType(resources.GetObject("HexListBoxItem97.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem97.Text = "Zarbon"
        HexListBoxItem97.Value = "&HDE00"
        HexListBoxItem98.Color = System.Drawing.Color.Black
        HexListBoxItem98.HexOffset = "&H00DE20"
        HexListBoxItem98.Image = Nothing
        HexListBoxItem98.Strings = CType(resources.GetObject("HexListBoxItem98.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem98.Text = "Red"
        HexListBoxItem98.Value = "&HDE20"
        HexListBoxItem99.Color = System.Drawing.Color.Black
        HexListBoxItem99.HexOffset = "&H00DE40"
        HexListBoxItem99.Image = Nothing
        HexListBoxItem99.Strings = CType(resources.GetObject("HexListBoxItem99.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem99.Text = "G.bly"
        HexListBoxItem99.Value = "&HDE40"
        HexListBoxItem100.Color = System.Drawing.Color.Black
        HexListBoxItem100.HexOffset = "&H00DE60"
        HexListBoxItem100.Image = Nothing
        HexListBoxItem100.Strings = CType(resources.GetObject("HexListBoxItem100.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem100.Text = "Unused"
        HexListBoxItem100.Value = "&HDE60"
        HexListBoxItem101.Color = System.Drawing.Color.Black
        HexListBoxItem101.HexOffset = "&H00DE80"
        HexListBoxItem101.Image = Nothing
        HexListBoxItem101.Strings = CType(resources.GetObject("HexListBoxItem101.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem101.Text = "Unused"
        HexListBoxItem101.Value = "&HDE80"
        HexListBoxItem102.Color = System.Drawing.Color.Black
        HexListBoxItem102.HexOffset = "&H00DEA0"
        HexListBoxItem102.Image = Nothing
        HexListBoxItem102.Strings = CType(resources.GetObject("HexListBoxItem102.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem102.Text = "Unused"
        HexListBoxItem102.Value = "&HDEA0"
        HexListBoxItem103.Color = System.Drawing.Color.Black
        HexListBoxItem103.HexOffset = "&H00DEC0"
        HexListBoxItem103.Image = Nothing
        HexListBoxItem103.Strings = CType(resources.GetObject("HexListBoxItem103.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem103.Text = "Unused"
        HexListBoxItem103.Value = "&HDEC0"
        HexListBoxItem104.Color = System.Drawing.Color.Black
        HexListBoxItem104.HexOffset = "&H00DEE0"
        HexListBoxItem104.Image = Nothing
        HexListBoxItem104.Strings = CType(resources.GetObject("HexListBoxItem104.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem104.Text = "Unused"
        HexListBoxItem104.Value = "&HDEE0"
        HexListBoxItem105.Color = System.Drawing.Color.Black
        HexListBoxItem105.HexOffset = "&H00DF00"
        HexListBoxItem105.Image = Nothing
        HexListBoxItem105.Strings = CType(resources.GetObject("HexListBoxItem105.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem105.Text = "Guldo"
        HexListBoxItem105.Value = "&HDF00"
        HexListBoxItem106.Color = System.Drawing.Color.Black
        HexListBoxItem106.HexOffset = "&H00DF20"
        HexListBoxItem106.Image = Nothing
        HexListBoxItem106.Strings = CType(resources.GetObject("HexListBoxItem106.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem106.Text = "Lu"
        HexListBoxItem106.Value = "&HDF20"
        HexListBoxItem107.Color = System.Drawing.Color.Black
        HexListBoxItem107.HexOffset = "&H00DF40"
        HexListBoxItem107.Image = Nothing
        HexListBoxItem107.Strings = CType(resources.GetObject("HexListBoxItem107.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem107.Text = "Lu2"
        HexListBoxItem107.Value = "&HDF40"
        HexListBoxItem108.Color = System.Drawing.Color.Black
        HexListBoxItem108.HexOffset = "&H00DF60"
        HexListBoxItem108.Image = Nothing
        HexListBoxItem108.Strings = CType(resources.GetObject("HexListBoxItem108.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem108.Text = "Unused"
        HexListBoxItem108.Value = "&HDF60"
        HexListBoxItem109.Color = System.Drawing.Color.Black
        HexListBoxItem109.HexOffset = "&H00DF80"
        HexListBoxItem109.Image = Nothing
        HexListBoxItem109.Strings = CType(resources.GetObject("HexListBoxItem109.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem109.Text = "Unused"
        HexListBoxItem109.Value = "&HDF80"
        HexListBoxItem110.Color = System.Drawing.Color.Black
        HexListBoxItem110.HexOffset = "&H00DFA0"
        HexListBoxItem110.Image = Nothing
        HexListBoxItem110.Strings = CType(resources.GetObject("HexListBoxItem110.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem110.Text = "Unused"
        HexListBoxItem110.Value = "&HDFA0"
        HexListBoxItem111.Color = System.Drawing.Color.Black
        HexListBoxItem111.HexOffset = "&H00DFC0"
        HexListBoxItem111.Image = Nothing
        HexListBoxItem111.Strings = CType(resources.GetObject("HexListBoxItem111.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem111.Text = "Unused"
        HexListBoxItem111.Value = "&HDFC0"
        HexListBoxItem112.Color = System.Drawing.Color.Black
        HexListBoxItem112.HexOffset = "&H00DFE0"
        HexListBoxItem112.Image = Nothing
        HexListBoxItem112.Strings = CType(resources.GetObject("HexListBoxItem112.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem112.Text = "Unused"
        HexListBoxItem112.Value = "&HDFE0"
        HexListBoxItem113.Color = System.Drawing.Color.Black
        HexListBoxItem113.HexOffset = "&H00E000"
        HexListBoxItem113.Image = Nothing
        HexListBoxItem113.Strings = CType(resources.GetObject("HexListBoxItem113.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem113.Text = "Recoome"
        HexListBoxItem113.Value = "&HE000"
        HexListBoxItem114.Color = System.Drawing.Color.Black
        HexListBoxItem114.HexOffset = "&H00E020"
        HexListBoxItem114.Image = Nothing
        HexListBoxItem114.Strings = CType(resources.GetObject("HexListBoxItem114.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem114.Text = "Jissu"
        HexListBoxItem114.Value = "&HE020"
        HexListBoxItem115.Color = System.Drawing.Color.Black
        HexListBoxItem115.HexOffset = "&H00E040"
        HexListBoxItem115.Image = Nothing
        HexListBoxItem115.Strings = CType(resources.GetObject("HexListBoxItem115.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem115.Text = "Jissu2"
        HexListBoxItem115.Value = "&HE040"
        HexListBoxItem116.Color = System.Drawing.Color.Black
        HexListBoxItem116.HexOffset = "&H00E060"
        HexListBoxItem116.Image = Nothing
        HexListBoxItem116.Strings = CType(resources.GetObject("HexListBoxItem116.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem116.Text = "Unused"
        HexListBoxItem116.Value = "&HE060"
        HexListBoxItem117.Color = System.Drawing.Color.Black
        HexListBoxItem117.HexOffset = "&H00E080"
        HexListBoxItem117.Image = Nothing
        HexListBoxItem117.Strings = CType(resources.GetObject("HexListBoxItem117.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem117.Text = "Unused"
        HexListBoxItem117.Value = "&HE080"
        HexListBoxItem118.Color = System.Drawing.Color.Black
        HexListBoxItem118.HexOffset = "&H00E0A0"
        HexListBoxItem118.Image = Nothing
        HexListBoxItem118.Strings = CType(resources.GetObject("HexListBoxItem118.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem118.Text = "Unused"
        HexListBoxItem118.Value = "&HE0A0"
        HexListBoxItem119.Color = System.Drawing.Color.Black
        HexListBoxItem119.HexOffset = "&H00E0C0"
        HexListBoxItem119.Image = Nothing
        HexListBoxItem119.Strings = CType(resources.GetObject("HexListBoxItem119.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem119.Text = "Unused"
        HexListBoxItem119.Value = "&HE0C0"
        HexListBoxItem120.Color = System.Drawing.Color.Black
        HexListBoxItem120.HexOffset = "&H00E0E0"
        HexListBoxItem120.Image = Nothing
        HexListBoxItem120.Strings = CType(resources.GetObject("HexListBoxItem120.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem120.Text = "Unused"
        HexListBoxItem120.Value = "&HE0E0"
        HexListBoxItem121.Color = System.Drawing.Color.Black
        HexListBoxItem121.HexOffset = "&H00E100"
        HexListBoxItem121.Image = Nothing
        HexListBoxItem121.Strings = CType(resources.GetObject("HexListBoxItem121.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem121.Text = "Burter"
        HexListBoxItem121.Value = "&HE100"
        HexListBoxItem122.Color = System.Drawing.Color.Black
        HexListBoxItem122.HexOffset = "&H00E120"
        HexListBoxItem122.Image = Nothing
        HexListBoxItem122.Strings = CType(resources.GetObject("HexListBoxItem122.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem122.Text = "F.ver"
        HexListBoxItem122.Value = "&HE120"
        HexListBoxItem123.Color = System.Drawing.Color.Black
        HexListBoxItem123.HexOffset = "&H00E140"
        HexListBoxItem123.Image = Nothing
        HexListBoxItem123.Strings = CType(resources.GetObject("HexListBoxItem123.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem123.Text = "F.ver2"
        HexListBoxItem123.Value = "&HE140"
        HexListBoxItem124.Color = System.Drawing.Color.Black
        HexListBoxItem124.HexOffset = "&H00E160"
        HexListBoxItem124.Image = Nothing
        HexListBoxItem124.Strings = CType(resources.GetObject("HexListBoxItem124.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem124.Text = "Unused"
        HexListBoxItem124.Value = "&HE160"
        HexListBoxItem125.Color = System.Drawing.Color.Black
        HexListBoxItem125.HexOffset = "&H00E180"
        HexListBoxItem125.Image = Nothing
        HexListBoxItem125.Strings = CType(resources.GetObject("HexListBoxItem125.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem125.Text = "Unused"
        HexListBoxItem125.Value = "&HE180"
        HexListBoxItem126.Color = System.Drawing.Color.Black
        HexListBoxItem126.HexOffset = "&H00E1A0"
        HexListBoxItem126.Image = Nothing
        HexListBoxItem126.Strings = CType(resources.GetObject("HexListBoxItem126.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem126.Text = "Unused"
        HexListBoxItem126.Value = "&HE1A0"
        HexListBoxItem127.Color = System.Drawing.Color.Black
        HexListBoxItem127.HexOffset = "&H00E1C0"
        HexListBoxItem127.Image = Nothing
        HexListBoxItem127.Strings = CType(resources.GetObject("HexListBoxItem127.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem127.Text = "Unused"
        HexListBoxItem127.Value = "&HE1C0"
        HexListBoxItem128.Color = System.Drawing.Color.Black
        HexListBoxItem128.HexOffset = "&H00E1E0"
        HexListBoxItem128.Image = Nothing
        HexListBoxItem128.Strings = CType(resources.GetObject("HexListBoxItem128.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem128.Text = "Unused"
        HexListBoxItem128.Value = "&HE1E0"
        HexListBoxItem129.Color = System.Drawing.Color.Black
        HexListBoxItem129.HexOffset = "&H00E200"
        HexListBoxItem129.Image = Nothing
        HexListBoxItem129.Strings = CType(resources.GetObject("HexListBoxItem129.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem129.Text = "Jeice"
        HexListBoxItem129.Value = "&HE200"
        HexListBoxItem130.Color = System.Drawing.Color.Black
        HexListBoxItem130.HexOffset = "&H00E220"
        HexListBoxItem130.Image = Nothing
        HexListBoxItem130.Strings = CType(resources.GetObject("HexListBoxItem130.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem130.Text = "Jeice3"
        HexListBoxItem130.Value = "&HE220"
        HexListBoxItem131.Color = System.Drawing.Color.Black
        HexListBoxItem131.HexOffset = "&H00E240"
        HexListBoxItem131.Image = Nothing
        HexListBoxItem131.Strings = CType(resources.GetObject("HexListBoxItem131.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem131.Text = "Jeice2"
        HexListBoxItem131.Value = "&HE240"
        HexListBoxItem132.Color = System.Drawing.Color.Black
        HexListBoxItem132.HexOffset = "&H00E260"
        HexListBoxItem132.Image = Nothing
        HexListBoxItem132.Strings = CType(resources.GetObject("HexListBoxItem132.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem132.Text = "Unused"
        HexListBoxItem132.Value = "&HE260"
        HexListBoxItem133.Color = System.Drawing.Color.Black
        HexListBoxItem133.HexOffset = "&H00E280"
        HexListBoxItem133.Image = Nothing
        HexListBoxItem133.Strings = CType(resources.GetObject("HexListBoxItem133.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem133.Text = "Unused"
        HexListBoxItem133.Value = "&HE280"
        HexListBoxItem134.Color = System.Drawing.Color.Black
        HexListBoxItem134.HexOffset = "&H00E2A0"
        HexListBoxItem134.Image = Nothing
        HexListBoxItem134.Strings = CType(resources.GetObject("HexListBoxItem134.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem134.Text = "Unused"
        HexListBoxItem134.Value = "&HE2A0"
        HexListBoxItem135.Color = System.Drawing.Color.Black
        HexListBoxItem135.HexOffset = "&H00E2C0"
        HexListBoxItem135.Image = Nothing
        HexListBoxItem135.Strings = CType(resources.GetObject("HexListBoxItem135.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem135.Text = "Unused"
        HexListBoxItem135.Value = "&HE2C0"
        HexListBoxItem136.Color = System.Drawing.Color.Black
        HexListBoxItem136.HexOffset = "&H00E2E0"
        HexListBoxItem136.Image = Nothing
        HexListBoxItem136.Strings = CType(resources.GetObject("HexListBoxItem136.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem136.Text = "Unused"
        HexListBoxItem136.Value = "&HE2E0"
        HexListBoxItem137.Color = System.Drawing.Color.Black
        HexListBoxItem137.HexOffset = "&H00E300"
        HexListBoxItem137.Image = Nothing
        HexListBoxItem137.Strings = CType(resources.GetObject("HexListBoxItem137.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem137.Text = "Captain Ginyu"
        HexListBoxItem137.Value = "&HE300"
        HexListBoxItem138.Color = System.Drawing.Color.Black
        HexListBoxItem138.HexOffset = "&H00E320"
        HexListBoxItem138.Image = Nothing
        HexListBoxItem138.Strings = CType(resources.GetObject("HexListBoxItem138.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem138.Text = "Gur"
        HexListBoxItem138.Value = "&HE320"
        HexListBoxItem139.Color = System.Drawing.Color.Black
        HexListBoxItem139.HexOffset = "&H00E340"
        HexListBoxItem139.Image = Nothing
        HexListBoxItem139.Strings = CType(resources.GetObject("HexListBoxItem139.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem139.Text = "Gur2"
        HexListBoxItem139.Value = "&HE340"
        HexListBoxItem140.Color = System.Drawing.Color.Black
        HexListBoxItem140.HexOffset = "&H00E360"
        HexListBoxItem140.Image = Nothing
        HexListBoxItem140.Strings = CType(resources.GetObject("HexListBoxItem140.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem140.Text = "Unused"
        HexListBoxItem140.Value = "&HE360"
        HexListBoxItem141.Color = System.Drawing.Color.Black
        HexListBoxItem141.HexOffset = "&H00E380"
        HexListBoxItem141.Image = Nothing
        HexListBoxItem141.Strings = CType(resources.GetObject("HexListBoxItem141.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem141.Text = "Unused"
        HexListBoxItem141.Value = "&HE380"
        HexListBoxItem142.Color = System.Drawing.Color.Black
        HexListBoxItem142.HexOffset = "&H00E3A0"
        HexListBoxItem142.Image = Nothing
        HexListBoxItem142.Strings = CType(resources.GetObject("HexListBoxItem142.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem142.Text = "Unused"
        HexListBoxItem142.Value = "&HE3A0"
        HexListBoxItem143.Color = System.Drawing.Color.Black
        HexListBoxItem143.HexOffset = "&H00E3C0"
        HexListBoxItem143.Image = Nothing
        HexListBoxItem143.Strings = CType(resources.GetObject("HexListBoxItem143.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem143.Text = "Unused"
        HexListBoxItem143.Value = "&HE3C0"
        HexListBoxItem144.Color = System.Drawing.Color.Black
        HexListBoxItem144.HexOffset = "&H00E3E0"
        HexListBoxItem144.Image = Nothing
        HexListBoxItem144.Strings = CType(resources.GetObject("HexListBoxItem144.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem144.Text = "Unused"
        HexListBoxItem144.Value = "&HE3E0"
        HexListBoxItem145.Color = System.Drawing.Color.Black
        HexListBoxItem145.HexOffset = "&H00E400"
        HexListBoxItem145.Image = Nothing
        HexListBoxItem145.Strings = CType(resources.GetObject("HexListBoxItem145.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem145.Text = "Golden Oozaru"
        HexListBoxItem145.Value = "&HE400"
        HexListBoxItem146.Color = System.Drawing.Color.Black
        HexListBoxItem146.HexOffset = "&H00E420"
        HexListBoxItem146.Image = Nothing
        HexListBoxItem146.Strings = CType(resources.GetObject("HexListBoxItem146.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem146.Text = "Golden Armored Oozaru"
        HexListBoxItem146.Value = "&HE420"
        HexListBoxItem147.Color = System.Drawing.Color.Black
        HexListBoxItem147.HexOffset = "&H00E440"
        HexListBoxItem147.Image = Nothing
        HexListBoxItem147.Strings = CType(resources.GetObject("HexListBoxItem147.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem147.Text = "Unused"
        HexListBoxItem147.Value = "&HE440"
        HexListBoxItem148.Color = System.Drawing.Color.Black
        HexListBoxItem148.HexOffset = "&H00E460"
        HexListBoxItem148.Image = Nothing
        HexListBoxItem148.Strings = CType(resources.GetObject("HexListBoxItem148.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem148.Text = "Unused"
        HexListBoxItem148.Value = "&HE460"
        HexListBoxItem149.Color = System.Drawing.Color.Black
        HexListBoxItem149.HexOffset = "&H00E480"
        HexListBoxItem149.Image = Nothing
        HexListBoxItem149.Strings = CType(resources.GetObject("HexListBoxItem149.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem149.Text = "Unused"
        HexListBoxItem149.Value = "&HE480"
        HexListBoxItem150.Color = System.Drawing.Color.Black
        HexListBoxItem150.HexOffset = "&H00E4A0"
        HexListBoxItem150.Image = Nothing
        HexListBoxItem150.Strings = CType(resources.GetObject("HexListBoxItem150.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem150.Text = "Unused"
        HexListBoxItem150.Value = "&HE4A0"
        HexListBoxItem151.Color = System.Drawing.Color.Black
        HexListBoxItem151.HexOffset = "&H00E4C0"
        HexListBoxItem151.Image = Nothing
        HexListBoxItem151.Strings = CType(resources.GetObject("HexListBoxItem151.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem151.Text = "Unused"
        HexListBoxItem151.Value = "&HE4C0"
        HexListBoxItem152.Color = System.Drawing.Color.Black
        HexListBoxItem152.HexOffset = "&H00E4E0"
        HexListBoxItem152.Image = Nothing
        HexListBoxItem152.Strings = CType(resources.GetObject("HexListBoxItem152.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem152.Text = "Unused"
        HexListBoxItem152.Value = "&HE4E0"
        HexListBoxItem153.Color = System.Drawing.Color.Black
        HexListBoxItem153.HexOffset = "&H00E500"
        HexListBoxItem153.Image = Nothing
        HexListBoxItem153.Strings = CType(resources.GetObject("HexListBoxItem153.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem153.Text = "Kid Gohan"
        HexListBoxItem153.Value = "&HE500"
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
        Me.HexListBox1.Items.Add(HexListBoxItem106)
        Me.HexListBox1.Items.Add(HexListBoxItem107)
        Me.HexListBox1.Items.Add(HexListBoxItem108)
        Me.HexListBox1.Items.Add(HexListBoxItem109)
        Me.HexListBox1.Items.Add(HexListBoxItem110)
        Me.HexListBox1.Items.Add(HexListBoxItem111)
        Me.HexListBox1.Items.Add(HexListBoxItem112)
        Me.HexListBox1.Items.Add(HexListBoxItem113)
        Me.HexListBox1.Items.Add(HexListBoxItem114)
        Me.HexListBox1.Items.Add(HexListBoxItem115)
        Me.HexListBox1.Items.Add(HexListBoxItem116)
        Me.HexListBox1.Items.Add(HexListBoxItem117)
        Me.HexListBox1.Items.Add(HexListBoxItem118)
        Me.HexListBox1.Items.Add(HexListBoxItem119)
        Me.HexListBox1.Items.Add(HexListBoxItem120)
        Me.HexListBox1.Items.Add(HexListBoxItem121)
        Me.HexListBox1.Items.Add(HexListBoxItem122)
        Me.HexListBox1.Items.Add(HexListBoxItem123)
        Me.HexListBox1.Items.Add(HexListBoxItem124)
        Me.HexListBox1.Items.Add(HexListBoxItem125)
        Me.HexListBox1.Items.Add(HexListBoxItem126)
        Me.HexListBox1.Items.Add(HexListBoxItem127)
        Me.HexListBox1.Items.Add(HexListBoxItem128)
        Me.HexListBox1.Items.Add(HexListBoxItem129)
        Me.HexListBox1.Items.Add(HexListBoxItem130)
        Me.HexListBox1.Items.Add(HexListBoxItem131)
        Me.HexListBox1.Items.Add(HexListBoxItem132)
        Me.HexListBox1.Items.Add(HexListBoxItem133)
        Me.HexListBox1.Items.Add(HexListBoxItem134)
        Me.HexListBox1.Items.Add(HexListBoxItem135)
        Me.HexListBox1.Items.Add(HexListBoxItem136)
        Me.HexListBox1.Items.Add(HexListBoxItem137)
        Me.HexListBox1.Items.Add(HexListBoxItem138)
        Me.HexListBox1.Items.Add(HexListBoxItem139)
        Me.HexListBox1.Items.Add(HexListBoxItem140)
        Me.HexListBox1.Items.Add(HexListBoxItem141)
        Me.HexListBox1.Items.Add(HexListBoxItem142)
        Me.HexListBox1.Items.Add(HexListBoxItem143)
        Me.HexListBox1.Items.Add(HexListBoxItem144)
        Me.HexListBox1.Items.Add(HexListBoxItem145)
        Me.HexListBox1.Items.Add(HexListBoxItem146)
        Me.HexListBox1.Items.Add(HexListBoxItem147)
        Me.HexListBox1.Items.Add(HexListBoxItem148)
        Me.HexListBox1.Items.Add(HexListBoxItem149)
        Me.HexListBox1.Items.Add(HexListBoxItem150)
        Me.HexListBox1.Items.Add(HexListBoxItem151)
        Me.HexListBox1.Items.Add(HexListBoxItem152)
        Me.HexListBox1.Items.Add(HexListBoxItem153)
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'Palette_Portrait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Palette_Portrait"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.Palette.ResumeLayout(False)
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
