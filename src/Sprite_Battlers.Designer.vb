<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sprite_Battlers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sprite_Battlers))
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
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.Sprite = New System.Windows.Forms.PictureBox()
        Me.BasicListBoxAssociate1.SuspendLayout()
        CType(Me.Sprite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.Color = System.Drawing.Color.Black
        HexListBoxItem1.HexOffset = Nothing
        HexListBoxItem1.Image = Nothing
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem1.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Goku"
        HexListBoxItem1.Value = ""
        HexListBoxItem2.Color = System.Drawing.Color.Black
        HexListBoxItem2.HexOffset = Nothing
        HexListBoxItem2.Image = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Piccolo"
        HexListBoxItem2.Value = ""
        HexListBoxItem3.Color = System.Drawing.Color.Black
        HexListBoxItem3.HexOffset = Nothing
        HexListBoxItem3.Image = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Raditz"
        HexListBoxItem3.Value = ""
        HexListBoxItem4.Color = System.Drawing.Color.Black
        HexListBoxItem4.HexOffset = Nothing
        HexListBoxItem4.Image = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Saibaman"
        HexListBoxItem4.Value = ""
        HexListBoxItem5.Color = System.Drawing.Color.Black
        HexListBoxItem5.HexOffset = Nothing
        HexListBoxItem5.Image = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Gohan"
        HexListBoxItem5.Value = ""
        HexListBoxItem6.Color = System.Drawing.Color.Black
        HexListBoxItem6.HexOffset = Nothing
        HexListBoxItem6.Image = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Krillin"
        HexListBoxItem6.Value = ""
        HexListBoxItem7.Color = System.Drawing.Color.Black
        HexListBoxItem7.HexOffset = Nothing
        HexListBoxItem7.Image = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Tien"
        HexListBoxItem7.Value = ""
        HexListBoxItem8.Color = System.Drawing.Color.Black
        HexListBoxItem8.HexOffset = Nothing
        HexListBoxItem8.Image = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Yamcha"
        HexListBoxItem8.Value = ""
        HexListBoxItem9.Color = System.Drawing.Color.Black
        HexListBoxItem9.HexOffset = Nothing
        HexListBoxItem9.Image = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Chiaotzu"
        HexListBoxItem9.Value = ""
        HexListBoxItem10.Color = System.Drawing.Color.Black
        HexListBoxItem10.HexOffset = Nothing
        HexListBoxItem10.Image = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "Nappa"
        HexListBoxItem10.Value = ""
        HexListBoxItem11.Color = System.Drawing.Color.Black
        HexListBoxItem11.HexOffset = Nothing
        HexListBoxItem11.Image = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "Vegeta"
        HexListBoxItem11.Value = ""
        HexListBoxItem12.Color = System.Drawing.Color.Black
        HexListBoxItem12.HexOffset = Nothing
        HexListBoxItem12.Image = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Appule"
        HexListBoxItem12.Value = ""
        HexListBoxItem13.Color = System.Drawing.Color.Black
        HexListBoxItem13.HexOffset = Nothing
        HexListBoxItem13.Image = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Banan"
        HexListBoxItem13.Value = ""
        HexListBoxItem14.Color = System.Drawing.Color.Black
        HexListBoxItem14.HexOffset = Nothing
        HexListBoxItem14.Image = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Kui"
        HexListBoxItem14.Value = ""
        HexListBoxItem15.Color = System.Drawing.Color.Black
        HexListBoxItem15.HexOffset = Nothing
        HexListBoxItem15.Image = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Dodoria"
        HexListBoxItem15.Value = ""
        HexListBoxItem16.Color = System.Drawing.Color.Black
        HexListBoxItem16.HexOffset = Nothing
        HexListBoxItem16.Image = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Zarbon"
        HexListBoxItem16.Value = ""
        HexListBoxItem17.Color = System.Drawing.Color.Black
        HexListBoxItem17.HexOffset = Nothing
        HexListBoxItem17.Image = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Zarbon (Transformed)"
        HexListBoxItem17.Value = ""
        HexListBoxItem18.Color = System.Drawing.Color.Black
        HexListBoxItem18.HexOffset = Nothing
        HexListBoxItem18.Image = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Nail"
        HexListBoxItem18.Value = ""
        HexListBoxItem19.Color = System.Drawing.Color.Black
        HexListBoxItem19.HexOffset = Nothing
        HexListBoxItem19.Image = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Guldo"
        HexListBoxItem19.Value = ""
        HexListBoxItem20.Color = System.Drawing.Color.Black
        HexListBoxItem20.HexOffset = Nothing
        HexListBoxItem20.Image = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Recoome"
        HexListBoxItem20.Value = ""
        HexListBoxItem21.Color = System.Drawing.Color.Black
        HexListBoxItem21.HexOffset = Nothing
        HexListBoxItem21.Image = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Burter"
        HexListBoxItem21.Value = ""
        HexListBoxItem22.Color = System.Drawing.Color.Black
        HexListBoxItem22.HexOffset = Nothing
        HexListBoxItem22.Image = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Jeice"
        HexListBoxItem22.Value = ""
        HexListBoxItem23.Color = System.Drawing.Color.Black
        HexListBoxItem23.HexOffset = Nothing
        HexListBoxItem23.Image = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Ginyu"
        HexListBoxItem23.Value = ""
        HexListBoxItem24.Color = System.Drawing.Color.Black
        HexListBoxItem24.HexOffset = Nothing
        HexListBoxItem24.Image = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "King Kai"
        HexListBoxItem24.Value = ""
        HexListBoxItem25.Color = System.Drawing.Color.Black
        HexListBoxItem25.HexOffset = Nothing
        HexListBoxItem25.Image = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Frieza (Form 1)"
        HexListBoxItem25.Value = ""
        HexListBoxItem26.Color = System.Drawing.Color.Black
        HexListBoxItem26.HexOffset = Nothing
        HexListBoxItem26.Image = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Frieza (Form 2)"
        HexListBoxItem26.Value = ""
        HexListBoxItem27.Color = System.Drawing.Color.Black
        HexListBoxItem27.HexOffset = Nothing
        HexListBoxItem27.Image = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Frieza (Form 3)"
        HexListBoxItem27.Value = ""
        HexListBoxItem28.Color = System.Drawing.Color.Black
        HexListBoxItem28.HexOffset = Nothing
        HexListBoxItem28.Image = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Frieza (Form 4)"
        HexListBoxItem28.Value = ""
        HexListBoxItem29.Color = System.Drawing.Color.Black
        HexListBoxItem29.HexOffset = Nothing
        HexListBoxItem29.Image = Nothing
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem29.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Unused"
        HexListBoxItem29.Value = ""
        HexListBoxItem30.Color = System.Drawing.Color.Black
        HexListBoxItem30.HexOffset = Nothing
        HexListBoxItem30.Image = Nothing
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem30.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Yajirobe"
        HexListBoxItem30.Value = ""
        HexListBoxItem31.Color = System.Drawing.Color.Black
        HexListBoxItem31.HexOffset = Nothing
        HexListBoxItem31.Image = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Dende"
        HexListBoxItem31.Value = ""
        HexListBoxItem32.Color = System.Drawing.Color.Black
        HexListBoxItem32.HexOffset = Nothing
        HexListBoxItem32.Image = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Oozaru"
        HexListBoxItem32.Value = ""
        HexListBoxItem33.Color = System.Drawing.Color.Black
        HexListBoxItem33.HexOffset = Nothing
        HexListBoxItem33.Image = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Oozaru Armored"
        HexListBoxItem33.Value = ""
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
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.Sprite)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(257, 30)
        Me.BasicListBoxAssociate1.Margin = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Padding = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(512, 549)
        Me.BasicListBoxAssociate1.TabIndex = 15
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'Sprite
        '
        Me.Sprite.Location = New System.Drawing.Point(8, 23)
        Me.Sprite.Margin = New System.Windows.Forms.Padding(4)
        Me.Sprite.Name = "Sprite"
        Me.Sprite.Size = New System.Drawing.Size(263, 518)
        Me.Sprite.TabIndex = 0
        Me.Sprite.TabStop = False
        '
        'Sprite_Battlers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Sprite_Battlers"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        CType(Me.Sprite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents Sprite As PictureBox
End Class
