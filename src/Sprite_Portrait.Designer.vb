<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sprite_Portrait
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sprite_Portrait))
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
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.SuspendLayout()
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(517, 537)
        Me.BasicListBoxAssociate1.TabIndex = 18
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.Color = System.Drawing.Color.Black
        HexListBoxItem1.HexOffset = "&H04E600"
        HexListBoxItem1.Image = Nothing
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem1.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Kami Alternate/Guru Alternate"
        HexListBoxItem1.Value = "&H09E600"
        HexListBoxItem2.Color = System.Drawing.Color.Black
        HexListBoxItem2.HexOffset = "&H04E9FE"
        HexListBoxItem2.Image = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Transparent/Kaio Planet"
        HexListBoxItem2.Value = "&H09E9FE"
        HexListBoxItem3.Color = System.Drawing.Color.Black
        HexListBoxItem3.HexOffset = "&H04EBE4"
        HexListBoxItem3.Image = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Gravity Chamber/Dinosaur"
        HexListBoxItem3.Value = "&H09EBE4"
        HexListBoxItem4.Color = System.Drawing.Color.Black
        HexListBoxItem4.HexOffset = "&H0B0000"
        HexListBoxItem4.Image = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Goku/Gohan"
        HexListBoxItem4.Value = "&H168000"
        HexListBoxItem5.Color = System.Drawing.Color.Black
        HexListBoxItem5.HexOffset = "&H0B0367"
        HexListBoxItem5.Image = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Piccolo/Krillin"
        HexListBoxItem5.Value = "&H168367"
        HexListBoxItem6.Color = System.Drawing.Color.Black
        HexListBoxItem6.HexOffset = "&H0B072A"
        HexListBoxItem6.Image = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Tien/Yamcha"
        HexListBoxItem6.Value = "&H16872A"
        HexListBoxItem7.Color = System.Drawing.Color.Black
        HexListBoxItem7.HexOffset = "&H0B0A9B"
        HexListBoxItem7.Image = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Chiaotzu/Vegeta"
        HexListBoxItem7.Value = "&H168A9B"
        HexListBoxItem8.Color = System.Drawing.Color.Black
        HexListBoxItem8.HexOffset = "&H0B0E09"
        HexListBoxItem8.Image = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Nail/Tsumuri"
        HexListBoxItem8.Value = "&H168E09"
        HexListBoxItem9.Color = System.Drawing.Color.Black
        HexListBoxItem9.HexOffset = "&H0B11D4"
        HexListBoxItem9.Image = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Maima/Dende"
        HexListBoxItem9.Value = "&H1691D4"
        HexListBoxItem10.Color = System.Drawing.Color.Black
        HexListBoxItem10.HexOffset = "&H0B1590"
        HexListBoxItem10.Image = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "SS Goku/SS Gohan"
        HexListBoxItem10.Value = "&H169590"
        HexListBoxItem11.Color = System.Drawing.Color.Black
        HexListBoxItem11.HexOffset = "&H0B19C5"
        HexListBoxItem11.Image = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "SS Vegeta/Unused"
        HexListBoxItem11.Value = "&H1699C5"
        HexListBoxItem12.Color = System.Drawing.Color.Black
        HexListBoxItem12.HexOffset = "&H0B1C00"
        HexListBoxItem12.Image = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Raditz/Saibaman"
        HexListBoxItem12.Value = "&H169C00"
        HexListBoxItem13.Color = System.Drawing.Color.Black
        HexListBoxItem13.HexOffset = "&H0B1FA7"
        HexListBoxItem13.Image = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Nappa/Kui"
        HexListBoxItem13.Value = "&H169FA7"
        HexListBoxItem14.Color = System.Drawing.Color.Black
        HexListBoxItem14.HexOffset = "&H0B2354"
        HexListBoxItem14.Image = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Appule/Banan"
        HexListBoxItem14.Value = "&H16A354"
        HexListBoxItem15.Color = System.Drawing.Color.Black
        HexListBoxItem15.HexOffset = "&H0B2780"
        HexListBoxItem15.Image = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Dodoria/Zarbon"
        HexListBoxItem15.Value = "&H16A780"
        HexListBoxItem16.Color = System.Drawing.Color.Black
        HexListBoxItem16.HexOffset = "&H0B2BAB"
        HexListBoxItem16.Image = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Zarbon (Transformed)/Guldo"
        HexListBoxItem16.Value = "&H16ABAB"
        HexListBoxItem17.Color = System.Drawing.Color.Black
        HexListBoxItem17.HexOffset = "&H0B2F64"
        HexListBoxItem17.Image = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Recoome/Burter"
        HexListBoxItem17.Value = "&H16AF64"
        HexListBoxItem18.Color = System.Drawing.Color.Black
        HexListBoxItem18.HexOffset = "&H0B3350"
        HexListBoxItem18.Image = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Jeice/Captain Ginyu"
        HexListBoxItem18.Value = "&H16B350"
        HexListBoxItem19.Color = System.Drawing.Color.Black
        HexListBoxItem19.HexOffset = "&H0B3F06"
        HexListBoxItem19.Image = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "King Kai/Oozaru"
        HexListBoxItem19.Value = "&H16BF06"
        HexListBoxItem20.Color = System.Drawing.Color.Black
        HexListBoxItem20.HexOffset = "&H0B3727"
        HexListBoxItem20.Image = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Frieza (Form 1)/Frieza (Form 2)"
        HexListBoxItem20.Value = "&H16B727"
        HexListBoxItem21.Color = System.Drawing.Color.Black
        HexListBoxItem21.HexOffset = "&H0B3B4F"
        HexListBoxItem21.Image = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Frieza (Form 3)/Frieza (Form 4)"
        HexListBoxItem21.Value = "&H16BB4F"
        HexListBoxItem22.Color = System.Drawing.Color.Black
        HexListBoxItem22.HexOffset = "&H0B4281"
        HexListBoxItem22.Image = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Armored Oozaru/Kid Gohan"
        HexListBoxItem22.Value = "&H16C281"
        HexListBoxItem23.Color = System.Drawing.Color.Black
        HexListBoxItem23.HexOffset = "&H0B460A"
        HexListBoxItem23.Image = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Kami/Roshi"
        HexListBoxItem23.Value = "&H16C60A"
        HexListBoxItem24.Color = System.Drawing.Color.Black
        HexListBoxItem24.HexOffset = "&H0B4A44"
        HexListBoxItem24.Image = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "Bulma/Mr. Popo"
        HexListBoxItem24.Value = "&H16CA44"
        HexListBoxItem25.Color = System.Drawing.Color.Black
        HexListBoxItem25.HexOffset = "&H0B4DEF"
        HexListBoxItem25.Image = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Puar/Guru"
        HexListBoxItem25.Value = "&H16CDEF"
        HexListBoxItem26.Color = System.Drawing.Color.Black
        HexListBoxItem26.HexOffset = "&H0B5205"
        HexListBoxItem26.Image = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Korin/Shenron"
        HexListBoxItem26.Value = "&H16D205"
        HexListBoxItem27.Color = System.Drawing.Color.Black
        HexListBoxItem27.HexOffset = "&H0B55D9"
        HexListBoxItem27.Image = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Oolong/King Yemma"
        HexListBoxItem27.Value = "&H16D5D9"
        HexListBoxItem28.Color = System.Drawing.Color.Black
        HexListBoxItem28.HexOffset = "&H0B5941"
        HexListBoxItem28.Image = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Uranai Baba/Chi Chi"
        HexListBoxItem28.Value = "&H16D941"
        HexListBoxItem29.Color = System.Drawing.Color.Black
        HexListBoxItem29.HexOffset = "&H0B5CAD"
        HexListBoxItem29.Image = Nothing
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem29.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Grandpa Gohan/Yajirobe"
        HexListBoxItem29.Value = "&H16DCAD"
        HexListBoxItem30.Color = System.Drawing.Color.Black
        HexListBoxItem30.HexOffset = "&H0B6090"
        HexListBoxItem30.Image = Nothing
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem30.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Bubbles/Escape"
        HexListBoxItem30.Value = "&H16E090"
        HexListBoxItem31.Color = System.Drawing.Color.Black
        HexListBoxItem31.HexOffset = "&H0B63EA"
        HexListBoxItem31.Image = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Scouter A/Scouter B"
        HexListBoxItem31.Value = "&H16E3EA"
        HexListBoxItem32.Color = System.Drawing.Color.Black
        HexListBoxItem32.HexOffset = "&H0B667C"
        HexListBoxItem32.Image = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Launch (Brunette)/Launch (Blonde)"
        HexListBoxItem32.Value = "&H16E67C"
        HexListBoxItem33.Color = System.Drawing.Color.Black
        HexListBoxItem33.HexOffset = "&H0B6A80"
        HexListBoxItem33.Image = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Moon & Tail/Porunga"
        HexListBoxItem33.Value = "&H16EA80"
        HexListBoxItem34.Color = System.Drawing.Color.Black
        HexListBoxItem34.HexOffset = "&H0B6E4E"
        HexListBoxItem34.Image = Nothing
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem34.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "Namekian Frog/DragonBall Radar"
        HexListBoxItem34.Value = "&H16EE4E"
        HexListBoxItem35.Color = System.Drawing.Color.Black
        HexListBoxItem35.HexOffset = "&H0B71E8"
        HexListBoxItem35.Image = Nothing
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem35.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "Kame Turtle/Upset Kid Gohan"
        HexListBoxItem35.Value = "&H16F1E8"
        HexListBoxItem36.Color = System.Drawing.Color.Black
        HexListBoxItem36.HexOffset = "&H0B7578"
        HexListBoxItem36.Image = Nothing
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem36.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "DragonBall 1/DragonBall 2"
        HexListBoxItem36.Value = "&H16F578"
        HexListBoxItem37.Color = System.Drawing.Color.Black
        HexListBoxItem37.HexOffset = "&H0B776A"
        HexListBoxItem37.Image = Nothing
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem37.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "DragonBall 3/DragonBall 4"
        HexListBoxItem37.Value = "&H16F76A"
        HexListBoxItem38.Color = System.Drawing.Color.Black
        HexListBoxItem38.HexOffset = "&H0B7981"
        HexListBoxItem38.Image = Nothing
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem38.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "DragonBall 5/DragonBall 6"
        HexListBoxItem38.Value = "&H16F981"
        HexListBoxItem39.Color = System.Drawing.Color.Black
        HexListBoxItem39.HexOffset = "&H0B7B8D"
        HexListBoxItem39.Image = Nothing
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem39.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "DragonBall 7/Elder Namekian"
        HexListBoxItem39.Value = "&H16FB8D"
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
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = Nothing
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'Sprite_Portrait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Sprite_Portrait"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
End Class
