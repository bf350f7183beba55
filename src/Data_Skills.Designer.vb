<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Data_Skills
    Inherits HexTools.HexUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Data_Skills))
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
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me.Ki = New HexTools.HexNumericBox()
        Me.LabelKi = New System.Windows.Forms.Label()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel1.SuspendLayout()
        CType(Me.Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.HexOffset = Nothing
        HexListBoxItem1.Strings = CType(resources.GetObject("HexListBoxItem1.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem1.Text = "Physical"
        HexListBoxItem2.HexOffset = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Syougekiha"
        HexListBoxItem3.HexOffset = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Energy Beam"
        HexListBoxItem4.HexOffset = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Energy Barrage"
        HexListBoxItem5.HexOffset = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Solar Flare"
        HexListBoxItem6.HexOffset = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Kamehameha"
        HexListBoxItem7.HexOffset = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Energy Beam"
        HexListBoxItem8.HexOffset = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Energy Barrage"
        HexListBoxItem9.HexOffset = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Makoho"
        HexListBoxItem10.HexOffset = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "Demon Wave"
        HexListBoxItem11.HexOffset = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "Makoho"
        HexListBoxItem12.HexOffset = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Transform"
        HexListBoxItem13.HexOffset = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Energy Beam"
        HexListBoxItem14.HexOffset = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Self-Destruct"
        HexListBoxItem15.HexOffset = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Energy Beam"
        HexListBoxItem16.HexOffset = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Energy Barrage"
        HexListBoxItem17.HexOffset = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Split Form (2)"
        HexListBoxItem18.HexOffset = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Masenko"
        HexListBoxItem19.HexOffset = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Kakusan Ha"
        HexListBoxItem20.HexOffset = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Kienzan"
        HexListBoxItem21.HexOffset = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Kikoho"
        HexListBoxItem22.HexOffset = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Split Kikoho (Beams)"
        HexListBoxItem23.HexOffset = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Split Kikoho (Explosion)"
        HexListBoxItem24.HexOffset = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "Sokidan (Small)"
        HexListBoxItem25.HexOffset = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Sokidan (Large)"
        HexListBoxItem26.HexOffset = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Energy Beam"
        HexListBoxItem27.HexOffset = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Paralysis"
        HexListBoxItem28.HexOffset = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Sayonara Ten-San"
        HexListBoxItem29.HexOffset = Nothing
        HexListBoxItem29.Strings = CType(resources.GetObject("HexListBoxItem29.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem29.Text = "Bakuhatsuha"
        HexListBoxItem30.HexOffset = Nothing
        HexListBoxItem30.Strings = CType(resources.GetObject("HexListBoxItem30.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem30.Text = "Galick Gun"
        HexListBoxItem31.HexOffset = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Ooazaru Vegeta (Form)"
        HexListBoxItem32.HexOffset = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Paralyze Beam"
        HexListBoxItem33.HexOffset = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Mouth Blast"
        HexListBoxItem34.HexOffset = Nothing
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem34.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "Angry Headbutt"
        HexListBoxItem35.HexOffset = Nothing
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem35.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "Time Freeze"
        HexListBoxItem36.HexOffset = Nothing
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem36.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "Single Bakuhatsuha"
        HexListBoxItem37.HexOffset = Nothing
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem37.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "Split Form (3)"
        HexListBoxItem38.HexOffset = Nothing
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem38.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "Power Up (KI)"
        HexListBoxItem39.HexOffset = Nothing
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem39.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "Eraser Cannon"
        HexListBoxItem40.HexOffset = Nothing
        HexListBoxItem40.Strings = CType(resources.GetObject("HexListBoxItem40.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem40.Text = "Bakuhatsuha"
        HexListBoxItem41.HexOffset = Nothing
        HexListBoxItem41.Strings = CType(resources.GetObject("HexListBoxItem41.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem41.Text = "Mach Attack"
        HexListBoxItem42.HexOffset = Nothing
        HexListBoxItem42.Strings = CType(resources.GetObject("HexListBoxItem42.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem42.Text = "Purple Comet Hurricane"
        HexListBoxItem43.HexOffset = Nothing
        HexListBoxItem43.Strings = CType(resources.GetObject("HexListBoxItem43.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem43.Text = "Surrounding Blasts"
        HexListBoxItem44.HexOffset = Nothing
        HexListBoxItem44.Strings = CType(resources.GetObject("HexListBoxItem44.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem44.Text = "Crusher Ball"
        HexListBoxItem45.HexOffset = Nothing
        HexListBoxItem45.Strings = CType(resources.GetObject("HexListBoxItem45.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem45.Text = "Power Up (BP)"
        HexListBoxItem46.HexOffset = Nothing
        HexListBoxItem46.Strings = CType(resources.GetObject("HexListBoxItem46.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem46.Text = "Drain (KI)"
        HexListBoxItem47.HexOffset = Nothing
        HexListBoxItem47.Strings = CType(resources.GetObject("HexListBoxItem47.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem47.Text = "Body Switch"
        HexListBoxItem48.HexOffset = Nothing
        HexListBoxItem48.Strings = CType(resources.GetObject("HexListBoxItem48.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem48.Text = "Drain (HP)"
        HexListBoxItem49.HexOffset = Nothing
        HexListBoxItem49.Strings = CType(resources.GetObject("HexListBoxItem49.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem49.Text = "Ground Slice"
        HexListBoxItem50.HexOffset = Nothing
        HexListBoxItem50.Strings = CType(resources.GetObject("HexListBoxItem50.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem50.Text = "Psycho Beam"
        HexListBoxItem51.HexOffset = Nothing
        HexListBoxItem51.Strings = CType(resources.GetObject("HexListBoxItem51.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem51.Text = "Double Kienzan"
        HexListBoxItem52.HexOffset = Nothing
        HexListBoxItem52.Strings = CType(resources.GetObject("HexListBoxItem52.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem52.Text = "Kaioken"
        HexListBoxItem53.HexOffset = Nothing
        HexListBoxItem53.Strings = CType(resources.GetObject("HexListBoxItem53.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem53.Text = "Kaioken Kamehameha"
        HexListBoxItem54.HexOffset = Nothing
        HexListBoxItem54.Strings = CType(resources.GetObject("HexListBoxItem54.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem54.Text = "Spirit Bomb (Charge)"
        HexListBoxItem55.HexOffset = Nothing
        HexListBoxItem55.Strings = CType(resources.GetObject("HexListBoxItem55.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem55.Text = "Spirit Bomb (Charged)"
        HexListBoxItem56.HexOffset = Nothing
        HexListBoxItem56.Strings = CType(resources.GetObject("HexListBoxItem56.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem56.Text = "Quad Kienzan"
        HexListBoxItem57.HexOffset = Nothing
        HexListBoxItem57.Strings = CType(resources.GetObject("HexListBoxItem57.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem57.Text = "Energy Barrage"
        HexListBoxItem58.HexOffset = Nothing
        HexListBoxItem58.Strings = CType(resources.GetObject("HexListBoxItem58.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem58.Text = "Kienzan (Quick)"
        HexListBoxItem59.HexOffset = Nothing
        HexListBoxItem59.Strings = CType(resources.GetObject("HexListBoxItem59.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem59.Text = "Light Grenade"
        HexListBoxItem60.HexOffset = Nothing
        HexListBoxItem60.Strings = CType(resources.GetObject("HexListBoxItem60.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem60.Text = "Enery Blast x4"
        HexListBoxItem61.HexOffset = Nothing
        HexListBoxItem61.Strings = CType(resources.GetObject("HexListBoxItem61.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem61.Text = "Split Form (4)"
        HexListBoxItem62.HexOffset = Nothing
        HexListBoxItem62.Strings = CType(resources.GetObject("HexListBoxItem62.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem62.Text = "Spirit Ball"
        HexListBoxItem63.HexOffset = Nothing
        HexListBoxItem63.Strings = CType(resources.GetObject("HexListBoxItem63.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem63.Text = "Multi-Blast"
        HexListBoxItem64.HexOffset = Nothing
        HexListBoxItem64.Strings = CType(resources.GetObject("HexListBoxItem64.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem64.Text = "Super Blast"
        HexListBoxItem65.HexOffset = Nothing
        HexListBoxItem65.Strings = CType(resources.GetObject("HexListBoxItem65.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem65.Text = "Copy"
        HexListBoxItem66.HexOffset = Nothing
        HexListBoxItem66.Strings = CType(resources.GetObject("HexListBoxItem66.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem66.Text = "Unused"
        HexListBoxItem67.HexOffset = Nothing
        HexListBoxItem67.Strings = CType(resources.GetObject("HexListBoxItem67.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem67.Text = "Unused"
        HexListBoxItem68.HexOffset = Nothing
        HexListBoxItem68.Strings = CType(resources.GetObject("HexListBoxItem68.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem68.Text = "Unused"
        HexListBoxItem69.HexOffset = Nothing
        HexListBoxItem69.Strings = CType(resources.GetObject("HexListBoxItem69.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem69.Text = "Heal"
        HexListBoxItem70.HexOffset = Nothing
        HexListBoxItem70.Strings = CType(resources.GetObject("HexListBoxItem70.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem70.Text = "Unused"
        HexListBoxItem71.HexOffset = Nothing
        HexListBoxItem71.Strings = CType(resources.GetObject("HexListBoxItem71.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem71.Text = "Unused"
        HexListBoxItem72.HexOffset = Nothing
        HexListBoxItem72.Strings = CType(resources.GetObject("HexListBoxItem72.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem72.Text = "Unused"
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
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(271, 30)
        Me.BasicListBoxAssociate1.Margin = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Padding = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(491, 549)
        Me.BasicListBoxAssociate1.TabIndex = 15
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel1
        '
        Me.HexPanel1.Controls.Add(Me.Ki)
        Me.HexPanel1.Controls.Add(Me.LabelKi)
        Me.HexPanel1.IndexOffset = "&H000001"
        Me.HexPanel1.Location = New System.Drawing.Point(8, 23)
        Me.HexPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Size = New System.Drawing.Size(475, 43)
        Me.HexPanel1.TabIndex = 17
        '
        'Ki
        '
        Me.Ki.Endian = CType(1, HexTools.Enumerations.EndianType)
        Me.Ki.ExcludeRanged = New Integer(-1) {}
        Me.Ki.HexOffset = "&H01884B"
        Me.Ki.Location = New System.Drawing.Point(31, 6)
        Me.Ki.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Ki.MaxLength = 1
        Me.Ki.Name = "Ki"
        Me.Ki.Size = New System.Drawing.Size(60, 22)
        Me.Ki.TabIndex = 13
        '
        'LabelKi
        '
        Me.LabelKi.AutoSize = True
        Me.LabelKi.Location = New System.Drawing.Point(4, 9)
        Me.LabelKi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelKi.Name = "LabelKi"
        Me.LabelKi.Size = New System.Drawing.Size(20, 17)
        Me.LabelKi.TabIndex = 15
        Me.LabelKi.Text = "Ki"
        '
        'Data_Skills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Data_Skills"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel1.ResumeLayout(False)
        Me.HexPanel1.PerformLayout()
        CType(Me.Ki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents LabelKi As Label
    Friend WithEvents Ki As HexTools.HexNumericBox
End Class
