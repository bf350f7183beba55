<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Text_Skills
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
        Dim HexListBoxItem145 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem146 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem147 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem148 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem149 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem150 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem151 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem152 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem153 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem154 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem155 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem156 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem157 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem158 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem159 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem160 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem161 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem162 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem163 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem164 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem165 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem166 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem167 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem168 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem169 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem170 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem171 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem172 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem173 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem174 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem175 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem176 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem177 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem178 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem179 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem180 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem181 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem182 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem183 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem184 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem185 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem186 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem187 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem188 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem189 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem190 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem191 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem192 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem193 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem194 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem195 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem196 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem197 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem198 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem199 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem200 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem201 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem202 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem203 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem204 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem205 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem206 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem207 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem208 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem209 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem210 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem211 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem212 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem213 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem214 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem215 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem216 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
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
        Me.HexPanel1.Pointer = "&H0130A6"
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
        Me._Text.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        HexListBoxItem145.Text = "Index00"
        HexListBoxItem146.Text = "Index01"
        HexListBoxItem147.Text = "Index02"
        HexListBoxItem148.Text = "Index03"
        HexListBoxItem149.Text = "Index04"
        HexListBoxItem150.Text = "Index05"
        HexListBoxItem151.Text = "Index06"
        HexListBoxItem152.Text = "Index07"
        HexListBoxItem153.Text = "Index08"
        HexListBoxItem154.Text = "Index09"
        HexListBoxItem155.Text = "Index10"
        HexListBoxItem156.Text = "Index11"
        HexListBoxItem157.Text = "Index12"
        HexListBoxItem158.Text = "Index13"
        HexListBoxItem159.Text = "Index14"
        HexListBoxItem160.Text = "Index15"
        HexListBoxItem161.Text = "Index16"
        HexListBoxItem162.Text = "Index17"
        HexListBoxItem163.Text = "Index18"
        HexListBoxItem164.Text = "Index19"
        HexListBoxItem165.Text = "Index20"
        HexListBoxItem166.Text = "Index21"
        HexListBoxItem167.Text = "Index22"
        HexListBoxItem168.Text = "Index23"
        HexListBoxItem169.Text = "Index24"
        HexListBoxItem170.Text = "Index25"
        HexListBoxItem171.Text = "Index26"
        HexListBoxItem172.Text = "Index27"
        HexListBoxItem173.Text = "Index28"
        HexListBoxItem174.Text = "Index29"
        HexListBoxItem175.Text = "Index30"
        HexListBoxItem176.Text = "Index31"
        HexListBoxItem177.Text = "Index32"
        HexListBoxItem178.Text = "Index33"
        HexListBoxItem179.Text = "Index34"
        HexListBoxItem180.Text = "Index35"
        HexListBoxItem181.Text = "Index36"
        HexListBoxItem182.Text = "Index37"
        HexListBoxItem183.Text = "Index38"
        HexListBoxItem184.Text = "Index39"
        HexListBoxItem185.Text = "Index40"
        HexListBoxItem186.Text = "Index41"
        HexListBoxItem187.Text = "Index42"
        HexListBoxItem188.Text = "Index43"
        HexListBoxItem189.Text = "Index44"
        HexListBoxItem190.Text = "Index45"
        HexListBoxItem191.Text = "Index46"
        HexListBoxItem192.Text = "Index47"
        HexListBoxItem193.Text = "Index48"
        HexListBoxItem194.Text = "Index49"
        HexListBoxItem195.Text = "Index50"
        HexListBoxItem196.Text = "Index51"
        HexListBoxItem197.Text = "Index52"
        HexListBoxItem198.Text = "Index53"
        HexListBoxItem199.Text = "Index54"
        HexListBoxItem200.Text = "Index55"
        HexListBoxItem201.Text = "Index56"
        HexListBoxItem202.Text = "Index57"
        HexListBoxItem203.Text = "Index58"
        HexListBoxItem204.Text = "Index59"
        HexListBoxItem205.Text = "Index60"
        HexListBoxItem206.Text = "Index61"
        HexListBoxItem207.Text = "Index62"
        HexListBoxItem208.Text = "Index63"
        HexListBoxItem209.Text = "Index64"
        HexListBoxItem210.Text = "Index65"
        HexListBoxItem211.Text = "Index66"
        HexListBoxItem212.Text = "Index67"
        HexListBoxItem213.Text = "Index68"
        HexListBoxItem214.Text = "Index69"
        HexListBoxItem215.Text = "Index70"
        HexListBoxItem216.Text = "Index71"
        Me.HexListBox1.Items.Add(HexListBoxItem145)
        Me.HexListBox1.Items.Add(HexListBoxItem146)
        Me.HexListBox1.Items.Add(HexListBoxItem147)
        Me.HexListBox1.Items.Add(HexListBoxItem148)
        Me.HexListBox1.Items.Add(HexListBoxItem149)
        Me.HexListBox1.Items.Add(HexListBoxItem150)
        Me.HexListBox1.Items.Add(HexListBoxItem151)
        Me.HexListBox1.Items.Add(HexListBoxItem152)
        Me.HexListBox1.Items.Add(HexListBoxItem153)
        Me.HexListBox1.Items.Add(HexListBoxItem154)
        Me.HexListBox1.Items.Add(HexListBoxItem155)
        Me.HexListBox1.Items.Add(HexListBoxItem156)
        Me.HexListBox1.Items.Add(HexListBoxItem157)
        Me.HexListBox1.Items.Add(HexListBoxItem158)
        Me.HexListBox1.Items.Add(HexListBoxItem159)
        Me.HexListBox1.Items.Add(HexListBoxItem160)
        Me.HexListBox1.Items.Add(HexListBoxItem161)
        Me.HexListBox1.Items.Add(HexListBoxItem162)
        Me.HexListBox1.Items.Add(HexListBoxItem163)
        Me.HexListBox1.Items.Add(HexListBoxItem164)
        Me.HexListBox1.Items.Add(HexListBoxItem165)
        Me.HexListBox1.Items.Add(HexListBoxItem166)
        Me.HexListBox1.Items.Add(HexListBoxItem167)
        Me.HexListBox1.Items.Add(HexListBoxItem168)
        Me.HexListBox1.Items.Add(HexListBoxItem169)
        Me.HexListBox1.Items.Add(HexListBoxItem170)
        Me.HexListBox1.Items.Add(HexListBoxItem171)
        Me.HexListBox1.Items.Add(HexListBoxItem172)
        Me.HexListBox1.Items.Add(HexListBoxItem173)
        Me.HexListBox1.Items.Add(HexListBoxItem174)
        Me.HexListBox1.Items.Add(HexListBoxItem175)
        Me.HexListBox1.Items.Add(HexListBoxItem176)
        Me.HexListBox1.Items.Add(HexListBoxItem177)
        Me.HexListBox1.Items.Add(HexListBoxItem178)
        Me.HexListBox1.Items.Add(HexListBoxItem179)
        Me.HexListBox1.Items.Add(HexListBoxItem180)
        Me.HexListBox1.Items.Add(HexListBoxItem181)
        Me.HexListBox1.Items.Add(HexListBoxItem182)
        Me.HexListBox1.Items.Add(HexListBoxItem183)
        Me.HexListBox1.Items.Add(HexListBoxItem184)
        Me.HexListBox1.Items.Add(HexListBoxItem185)
        Me.HexListBox1.Items.Add(HexListBoxItem186)
        Me.HexListBox1.Items.Add(HexListBoxItem187)
        Me.HexListBox1.Items.Add(HexListBoxItem188)
        Me.HexListBox1.Items.Add(HexListBoxItem189)
        Me.HexListBox1.Items.Add(HexListBoxItem190)
        Me.HexListBox1.Items.Add(HexListBoxItem191)
        Me.HexListBox1.Items.Add(HexListBoxItem192)
        Me.HexListBox1.Items.Add(HexListBoxItem193)
        Me.HexListBox1.Items.Add(HexListBoxItem194)
        Me.HexListBox1.Items.Add(HexListBoxItem195)
        Me.HexListBox1.Items.Add(HexListBoxItem196)
        Me.HexListBox1.Items.Add(HexListBoxItem197)
        Me.HexListBox1.Items.Add(HexListBoxItem198)
        Me.HexListBox1.Items.Add(HexListBoxItem199)
        Me.HexListBox1.Items.Add(HexListBoxItem200)
        Me.HexListBox1.Items.Add(HexListBoxItem201)
        Me.HexListBox1.Items.Add(HexListBoxItem202)
        Me.HexListBox1.Items.Add(HexListBoxItem203)
        Me.HexListBox1.Items.Add(HexListBoxItem204)
        Me.HexListBox1.Items.Add(HexListBoxItem205)
        Me.HexListBox1.Items.Add(HexListBoxItem206)
        Me.HexListBox1.Items.Add(HexListBoxItem207)
        Me.HexListBox1.Items.Add(HexListBoxItem208)
        Me.HexListBox1.Items.Add(HexListBoxItem209)
        Me.HexListBox1.Items.Add(HexListBoxItem210)
        Me.HexListBox1.Items.Add(HexListBoxItem211)
        Me.HexListBox1.Items.Add(HexListBoxItem212)
        Me.HexListBox1.Items.Add(HexListBoxItem213)
        Me.HexListBox1.Items.Add(HexListBoxItem214)
        Me.HexListBox1.Items.Add(HexListBoxItem215)
        Me.HexListBox1.Items.Add(HexListBoxItem216)
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem145
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 18
        '
        'Text_Skills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Text_Skills"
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
