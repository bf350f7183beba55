<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Text_Battlers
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
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me._Text = New HexTools.HexTextBox()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel1)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(518, 537)
        Me.BasicListBoxAssociate1.TabIndex = 19
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel1
        '
        Me.HexPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HexPanel1.Controls.Add(Me._Text)
        Me.HexPanel1.IndexOffset = "&H000002"
        Me.HexPanel1.Location = New System.Drawing.Point(8, 23)
        Me.HexPanel1.Margin = New System.Windows.Forms.Padding(5)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.HexPanel1.Pointer = "&H012EE8"
        Me.HexPanel1.PointerBank = 2
        Me.HexPanel1.PointerIgnoreHeader = True
        Me.HexPanel1.PointerLength = 2
        Me.HexPanel1.Size = New System.Drawing.Size(240, 41)
        Me.HexPanel1.TabIndex = 37
        '
        '_Text
        '
        Me._Text.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Text.DynamicLength = 1
        Me._Text.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me._Text.FontTableUsesGlobal = True
        Me._Text.Location = New System.Drawing.Point(5, 5)
        Me._Text.Margin = New System.Windows.Forms.Padding(5)
        Me._Text.MaxLengthLabel = True
        Me._Text.Name = "_Text"
        Me._Text.Size = New System.Drawing.Size(230, 31)
        Me._Text.TabIndex = 18
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.Text = "Index00"
        HexListBoxItem2.Text = "Index01"
        HexListBoxItem3.Text = "Index02"
        HexListBoxItem4.Text = "Index03"
        HexListBoxItem5.Text = "Index04"
        HexListBoxItem6.Text = "Index05"
        HexListBoxItem7.Text = "Index06"
        HexListBoxItem8.Text = "Index07"
        HexListBoxItem9.Text = "Index08"
        HexListBoxItem10.Text = "Index09"
        HexListBoxItem11.Text = "Index10"
        HexListBoxItem12.Text = "Index11"
        HexListBoxItem13.Text = "Index12"
        HexListBoxItem14.Text = "Index13"
        HexListBoxItem15.Text = "Index14"
        HexListBoxItem16.Text = "Index15"
        HexListBoxItem17.Text = "Index16"
        HexListBoxItem18.Text = "Index17"
        HexListBoxItem19.Text = "Index18"
        HexListBoxItem20.Text = "Index19"
        HexListBoxItem21.Text = "Index20"
        HexListBoxItem22.Text = "Index21"
        HexListBoxItem23.Text = "Index22"
        HexListBoxItem24.Text = "Index23"
        HexListBoxItem25.Text = "Index24"
        HexListBoxItem26.Text = "Index25"
        HexListBoxItem27.Text = "Index26"
        HexListBoxItem28.Text = "Index27"
        HexListBoxItem29.Text = "Index28"
        HexListBoxItem30.Text = "Index29"
        HexListBoxItem31.Text = "Index30"
        HexListBoxItem32.Text = "Index31"
        HexListBoxItem33.Text = "Index32"
        HexListBoxItem34.Text = "Index33"
        HexListBoxItem35.Text = "Index34"
        HexListBoxItem36.Text = "Index35"
        HexListBoxItem37.Text = "Index36"
        HexListBoxItem38.Text = "Index37"
        HexListBoxItem39.Text = "Index38"
        HexListBoxItem40.Text = "Index39"
        HexListBoxItem41.Text = "Index40"
        HexListBoxItem42.Text = "Index41"
        HexListBoxItem43.Text = "Index42"
        HexListBoxItem44.Text = "Index43"
        HexListBoxItem45.Text = "Index44"
        HexListBoxItem46.Text = "Index45"
        HexListBoxItem47.Text = "Index46"
        HexListBoxItem48.Text = "Index47"
        HexListBoxItem49.Text = "Index48"
        HexListBoxItem50.Text = "Index49"
        HexListBoxItem51.Text = "Index50"
        HexListBoxItem52.Text = "Index51"
        HexListBoxItem53.Text = "Index52"
        HexListBoxItem54.Text = "Index53"
        HexListBoxItem55.Text = "Index54"
        HexListBoxItem56.Text = "Index55"
        HexListBoxItem57.Text = "Index56"
        HexListBoxItem58.Text = "Index57"
        HexListBoxItem59.Text = "Index58"
        HexListBoxItem60.Text = "Index59"
        HexListBoxItem61.Text = "Index60"
        HexListBoxItem62.Text = "Index61"
        HexListBoxItem63.Text = "Index62"
        HexListBoxItem64.Text = "Index63"
        HexListBoxItem65.Text = "Index64"
        HexListBoxItem66.Text = "Index65"
        HexListBoxItem67.Text = "Index66"
        HexListBoxItem68.Text = "Index67"
        HexListBoxItem69.Text = "Index68"
        HexListBoxItem70.Text = "Index69"
        HexListBoxItem71.Text = "Index70"
        HexListBoxItem72.Text = "Index71"
        HexListBoxItem73.Text = "Index72"
        HexListBoxItem74.Text = "Index73"
        HexListBoxItem75.Text = "Index74"
        HexListBoxItem76.Text = "Index75"
        HexListBoxItem77.Text = "Index76"
        HexListBoxItem78.Text = "Index77"
        HexListBoxItem79.Text = "Index78"
        HexListBoxItem80.Text = "Index79"
        HexListBoxItem81.Text = "Index80"
        HexListBoxItem82.Text = "Index81"
        HexListBoxItem83.Text = "Index82"
        HexListBoxItem84.Text = "Index83"
        HexListBoxItem85.Text = "Index84"
        HexListBoxItem86.Text = "Index85"
        HexListBoxItem87.Text = "Index86"
        HexListBoxItem88.Text = "Index87"
        HexListBoxItem89.Text = "Index88"
        HexListBoxItem90.Text = "Index89"
        HexListBoxItem91.Text = "Index90"
        HexListBoxItem92.Text = "Index91"
        HexListBoxItem93.Text = "Index92"
        HexListBoxItem94.Text = "Index93"
        HexListBoxItem95.Text = "Index94"
        HexListBoxItem96.Text = "Index95"
        HexListBoxItem97.Text = "Index96"
        HexListBoxItem98.Text = "Index97"
        HexListBoxItem99.Text = "Index98"
        HexListBoxItem100.Text = "Index99"
        HexListBoxItem101.Text = "Index100"
        HexListBoxItem102.Text = "Index101"
        HexListBoxItem103.Text = "Index102"
        HexListBoxItem104.Text = "Index103"
        HexListBoxItem105.Text = "Index104"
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
        Me.HexListBox1.TabIndex = 18
        '
        'Text_Battlers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Text_Battlers"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel1.ResumeLayout(False)
        Me.HexPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents _Text As HexTools.HexTextBox
    Friend WithEvents HexListBox1 As HexTools.HexListBox

End Class
