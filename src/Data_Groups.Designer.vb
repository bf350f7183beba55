<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Data_Groups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Data_Groups))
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
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.HexPanel1 = New HexTools.HexPanel()
        Me.Battler5 = New HexTools.HexComboBox()
        Me.Battler4 = New HexTools.HexComboBox()
        Me.Battler3 = New HexTools.HexComboBox()
        Me.Battler2 = New HexTools.HexComboBox()
        Me.Battler1 = New HexTools.HexComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.HexPanel1.SuspendLayout()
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
        HexListBoxItem1.Text = "Earth 1 Easy A"
        HexListBoxItem1.Value = ""
        HexListBoxItem2.Color = System.Drawing.Color.Black
        HexListBoxItem2.HexOffset = Nothing
        HexListBoxItem2.Image = Nothing
        HexListBoxItem2.Strings = CType(resources.GetObject("HexListBoxItem2.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem2.Text = "Earth 1 Medium A"
        HexListBoxItem2.Value = ""
        HexListBoxItem3.Color = System.Drawing.Color.Black
        HexListBoxItem3.HexOffset = Nothing
        HexListBoxItem3.Image = Nothing
        HexListBoxItem3.Strings = CType(resources.GetObject("HexListBoxItem3.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem3.Text = "Earth 1 Hard A"
        HexListBoxItem3.Value = ""
        HexListBoxItem4.Color = System.Drawing.Color.Black
        HexListBoxItem4.HexOffset = Nothing
        HexListBoxItem4.Image = Nothing
        HexListBoxItem4.Strings = CType(resources.GetObject("HexListBoxItem4.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem4.Text = "Earth 1 Medium B"
        HexListBoxItem4.Value = ""
        HexListBoxItem5.Color = System.Drawing.Color.Black
        HexListBoxItem5.HexOffset = Nothing
        HexListBoxItem5.Image = Nothing
        HexListBoxItem5.Strings = CType(resources.GetObject("HexListBoxItem5.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem5.Text = "Earth 1 Hard B"
        HexListBoxItem5.Value = ""
        HexListBoxItem6.Color = System.Drawing.Color.Black
        HexListBoxItem6.HexOffset = Nothing
        HexListBoxItem6.Image = Nothing
        HexListBoxItem6.Strings = CType(resources.GetObject("HexListBoxItem6.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem6.Text = "Earth 1 Boss A"
        HexListBoxItem6.Value = ""
        HexListBoxItem7.Color = System.Drawing.Color.Black
        HexListBoxItem7.HexOffset = Nothing
        HexListBoxItem7.Image = Nothing
        HexListBoxItem7.Strings = CType(resources.GetObject("HexListBoxItem7.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem7.Text = "Otherworld Boss C"
        HexListBoxItem7.Value = ""
        HexListBoxItem8.Color = System.Drawing.Color.Black
        HexListBoxItem8.HexOffset = Nothing
        HexListBoxItem8.Image = Nothing
        HexListBoxItem8.Strings = CType(resources.GetObject("HexListBoxItem8.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem8.Text = "Earth 1 Boss B"
        HexListBoxItem8.Value = ""
        HexListBoxItem9.Color = System.Drawing.Color.Black
        HexListBoxItem9.HexOffset = Nothing
        HexListBoxItem9.Image = Nothing
        HexListBoxItem9.Strings = CType(resources.GetObject("HexListBoxItem9.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem9.Text = "Index08"
        HexListBoxItem9.Value = ""
        HexListBoxItem10.Color = System.Drawing.Color.Black
        HexListBoxItem10.HexOffset = Nothing
        HexListBoxItem10.Image = Nothing
        HexListBoxItem10.Strings = CType(resources.GetObject("HexListBoxItem10.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem10.Text = "Index09"
        HexListBoxItem10.Value = ""
        HexListBoxItem11.Color = System.Drawing.Color.Black
        HexListBoxItem11.HexOffset = Nothing
        HexListBoxItem11.Image = Nothing
        HexListBoxItem11.Strings = CType(resources.GetObject("HexListBoxItem11.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem11.Text = "Index10"
        HexListBoxItem11.Value = ""
        HexListBoxItem12.Color = System.Drawing.Color.Black
        HexListBoxItem12.HexOffset = Nothing
        HexListBoxItem12.Image = Nothing
        HexListBoxItem12.Strings = CType(resources.GetObject("HexListBoxItem12.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem12.Text = "Index11"
        HexListBoxItem12.Value = ""
        HexListBoxItem13.Color = System.Drawing.Color.Black
        HexListBoxItem13.HexOffset = Nothing
        HexListBoxItem13.Image = Nothing
        HexListBoxItem13.Strings = CType(resources.GetObject("HexListBoxItem13.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem13.Text = "Index12"
        HexListBoxItem13.Value = ""
        HexListBoxItem14.Color = System.Drawing.Color.Black
        HexListBoxItem14.HexOffset = Nothing
        HexListBoxItem14.Image = Nothing
        HexListBoxItem14.Strings = CType(resources.GetObject("HexListBoxItem14.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem14.Text = "Index13"
        HexListBoxItem14.Value = ""
        HexListBoxItem15.Color = System.Drawing.Color.Black
        HexListBoxItem15.HexOffset = Nothing
        HexListBoxItem15.Image = Nothing
        HexListBoxItem15.Strings = CType(resources.GetObject("HexListBoxItem15.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem15.Text = "Index14"
        HexListBoxItem15.Value = ""
        HexListBoxItem16.Color = System.Drawing.Color.Black
        HexListBoxItem16.HexOffset = Nothing
        HexListBoxItem16.Image = Nothing
        HexListBoxItem16.Strings = CType(resources.GetObject("HexListBoxItem16.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem16.Text = "Index15"
        HexListBoxItem16.Value = ""
        HexListBoxItem17.Color = System.Drawing.Color.Black
        HexListBoxItem17.HexOffset = Nothing
        HexListBoxItem17.Image = Nothing
        HexListBoxItem17.Strings = CType(resources.GetObject("HexListBoxItem17.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem17.Text = "Index16"
        HexListBoxItem17.Value = ""
        HexListBoxItem18.Color = System.Drawing.Color.Black
        HexListBoxItem18.HexOffset = Nothing
        HexListBoxItem18.Image = Nothing
        HexListBoxItem18.Strings = CType(resources.GetObject("HexListBoxItem18.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem18.Text = "Index17"
        HexListBoxItem18.Value = ""
        HexListBoxItem19.Color = System.Drawing.Color.Black
        HexListBoxItem19.HexOffset = Nothing
        HexListBoxItem19.Image = Nothing
        HexListBoxItem19.Strings = CType(resources.GetObject("HexListBoxItem19.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem19.Text = "Earth 2 Boss A"
        HexListBoxItem19.Value = ""
        HexListBoxItem20.Color = System.Drawing.Color.Black
        HexListBoxItem20.HexOffset = Nothing
        HexListBoxItem20.Image = Nothing
        HexListBoxItem20.Strings = CType(resources.GetObject("HexListBoxItem20.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem20.Text = "Earth 2 Boss B"
        HexListBoxItem20.Value = ""
        HexListBoxItem21.Color = System.Drawing.Color.Black
        HexListBoxItem21.HexOffset = Nothing
        HexListBoxItem21.Image = Nothing
        HexListBoxItem21.Strings = CType(resources.GetObject("HexListBoxItem21.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem21.Text = "Earth 2 Boss C"
        HexListBoxItem21.Value = ""
        HexListBoxItem22.Color = System.Drawing.Color.Black
        HexListBoxItem22.HexOffset = Nothing
        HexListBoxItem22.Image = Nothing
        HexListBoxItem22.Strings = CType(resources.GetObject("HexListBoxItem22.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem22.Text = "Earth 2 Boss D"
        HexListBoxItem22.Value = ""
        HexListBoxItem23.Color = System.Drawing.Color.Black
        HexListBoxItem23.HexOffset = Nothing
        HexListBoxItem23.Image = Nothing
        HexListBoxItem23.Strings = CType(resources.GetObject("HexListBoxItem23.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem23.Text = "Index22"
        HexListBoxItem23.Value = ""
        HexListBoxItem24.Color = System.Drawing.Color.Black
        HexListBoxItem24.HexOffset = Nothing
        HexListBoxItem24.Image = Nothing
        HexListBoxItem24.Strings = CType(resources.GetObject("HexListBoxItem24.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem24.Text = "Index23"
        HexListBoxItem24.Value = ""
        HexListBoxItem25.Color = System.Drawing.Color.Black
        HexListBoxItem25.HexOffset = Nothing
        HexListBoxItem25.Image = Nothing
        HexListBoxItem25.Strings = CType(resources.GetObject("HexListBoxItem25.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem25.Text = "Index24"
        HexListBoxItem25.Value = ""
        HexListBoxItem26.Color = System.Drawing.Color.Black
        HexListBoxItem26.HexOffset = Nothing
        HexListBoxItem26.Image = Nothing
        HexListBoxItem26.Strings = CType(resources.GetObject("HexListBoxItem26.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem26.Text = "Index25"
        HexListBoxItem26.Value = ""
        HexListBoxItem27.Color = System.Drawing.Color.Black
        HexListBoxItem27.HexOffset = Nothing
        HexListBoxItem27.Image = Nothing
        HexListBoxItem27.Strings = CType(resources.GetObject("HexListBoxItem27.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem27.Text = "Otherworld Boss A"
        HexListBoxItem27.Value = ""
        HexListBoxItem28.Color = System.Drawing.Color.Black
        HexListBoxItem28.HexOffset = Nothing
        HexListBoxItem28.Image = Nothing
        HexListBoxItem28.Strings = CType(resources.GetObject("HexListBoxItem28.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem28.Text = "Otherworld Boss B"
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
        HexListBoxItem30.Text = "Earth 2 Training"
        HexListBoxItem30.Value = ""
        HexListBoxItem31.Color = System.Drawing.Color.Black
        HexListBoxItem31.HexOffset = Nothing
        HexListBoxItem31.Image = Nothing
        HexListBoxItem31.Strings = CType(resources.GetObject("HexListBoxItem31.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem31.Text = "Index30"
        HexListBoxItem31.Value = ""
        HexListBoxItem32.Color = System.Drawing.Color.Black
        HexListBoxItem32.HexOffset = Nothing
        HexListBoxItem32.Image = Nothing
        HexListBoxItem32.Strings = CType(resources.GetObject("HexListBoxItem32.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem32.Text = "Index31"
        HexListBoxItem32.Value = ""
        HexListBoxItem33.Color = System.Drawing.Color.Black
        HexListBoxItem33.HexOffset = Nothing
        HexListBoxItem33.Image = Nothing
        HexListBoxItem33.Strings = CType(resources.GetObject("HexListBoxItem33.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem33.Text = "Index32"
        HexListBoxItem33.Value = ""
        HexListBoxItem34.Color = System.Drawing.Color.Black
        HexListBoxItem34.HexOffset = Nothing
        HexListBoxItem34.Image = Nothing
        HexListBoxItem34.Strings = CType(resources.GetObject("HexListBoxItem34.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem34.Text = "Index33"
        HexListBoxItem34.Value = ""
        HexListBoxItem35.Color = System.Drawing.Color.Black
        HexListBoxItem35.HexOffset = Nothing
        HexListBoxItem35.Image = Nothing
        HexListBoxItem35.Strings = CType(resources.GetObject("HexListBoxItem35.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem35.Text = "Index34"
        HexListBoxItem35.Value = ""
        HexListBoxItem36.Color = System.Drawing.Color.Black
        HexListBoxItem36.HexOffset = Nothing
        HexListBoxItem36.Image = Nothing
        HexListBoxItem36.Strings = CType(resources.GetObject("HexListBoxItem36.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem36.Text = "Index35"
        HexListBoxItem36.Value = ""
        HexListBoxItem37.Color = System.Drawing.Color.Black
        HexListBoxItem37.HexOffset = Nothing
        HexListBoxItem37.Image = Nothing
        HexListBoxItem37.Strings = CType(resources.GetObject("HexListBoxItem37.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem37.Text = "Namek Boss A"
        HexListBoxItem37.Value = ""
        HexListBoxItem38.Color = System.Drawing.Color.Black
        HexListBoxItem38.HexOffset = Nothing
        HexListBoxItem38.Image = Nothing
        HexListBoxItem38.Strings = CType(resources.GetObject("HexListBoxItem38.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem38.Text = "Namek Boss B"
        HexListBoxItem38.Value = ""
        HexListBoxItem39.Color = System.Drawing.Color.Black
        HexListBoxItem39.HexOffset = Nothing
        HexListBoxItem39.Image = Nothing
        HexListBoxItem39.Strings = CType(resources.GetObject("HexListBoxItem39.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem39.Text = "Namek Training A"
        HexListBoxItem39.Value = ""
        HexListBoxItem40.Color = System.Drawing.Color.Black
        HexListBoxItem40.HexOffset = Nothing
        HexListBoxItem40.Image = Nothing
        HexListBoxItem40.Strings = CType(resources.GetObject("HexListBoxItem40.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem40.Text = "Index39"
        HexListBoxItem40.Value = ""
        HexListBoxItem41.Color = System.Drawing.Color.Black
        HexListBoxItem41.HexOffset = Nothing
        HexListBoxItem41.Image = Nothing
        HexListBoxItem41.Strings = CType(resources.GetObject("HexListBoxItem41.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem41.Text = "Index40"
        HexListBoxItem41.Value = ""
        HexListBoxItem42.Color = System.Drawing.Color.Black
        HexListBoxItem42.HexOffset = Nothing
        HexListBoxItem42.Image = Nothing
        HexListBoxItem42.Strings = CType(resources.GetObject("HexListBoxItem42.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem42.Text = "Index41"
        HexListBoxItem42.Value = ""
        HexListBoxItem43.Color = System.Drawing.Color.Black
        HexListBoxItem43.HexOffset = Nothing
        HexListBoxItem43.Image = Nothing
        HexListBoxItem43.Strings = CType(resources.GetObject("HexListBoxItem43.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem43.Text = "Index42"
        HexListBoxItem43.Value = ""
        HexListBoxItem44.Color = System.Drawing.Color.Black
        HexListBoxItem44.HexOffset = Nothing
        HexListBoxItem44.Image = Nothing
        HexListBoxItem44.Strings = CType(resources.GetObject("HexListBoxItem44.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem44.Text = "Index43"
        HexListBoxItem44.Value = ""
        HexListBoxItem45.Color = System.Drawing.Color.Black
        HexListBoxItem45.HexOffset = Nothing
        HexListBoxItem45.Image = Nothing
        HexListBoxItem45.Strings = CType(resources.GetObject("HexListBoxItem45.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem45.Text = "Index44"
        HexListBoxItem45.Value = ""
        HexListBoxItem46.Color = System.Drawing.Color.Black
        HexListBoxItem46.HexOffset = Nothing
        HexListBoxItem46.Image = Nothing
        HexListBoxItem46.Strings = CType(resources.GetObject("HexListBoxItem46.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem46.Text = "Index45"
        HexListBoxItem46.Value = ""
        HexListBoxItem47.Color = System.Drawing.Color.Black
        HexListBoxItem47.HexOffset = Nothing
        HexListBoxItem47.Image = Nothing
        HexListBoxItem47.Strings = CType(resources.GetObject("HexListBoxItem47.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem47.Text = "Index46"
        HexListBoxItem47.Value = ""
        HexListBoxItem48.Color = System.Drawing.Color.Black
        HexListBoxItem48.HexOffset = Nothing
        HexListBoxItem48.Image = Nothing
        HexListBoxItem48.Strings = CType(resources.GetObject("HexListBoxItem48.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem48.Text = "Index47"
        HexListBoxItem48.Value = ""
        HexListBoxItem49.Color = System.Drawing.Color.Black
        HexListBoxItem49.HexOffset = Nothing
        HexListBoxItem49.Image = Nothing
        HexListBoxItem49.Strings = CType(resources.GetObject("HexListBoxItem49.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem49.Text = "Index48"
        HexListBoxItem49.Value = ""
        HexListBoxItem50.Color = System.Drawing.Color.Black
        HexListBoxItem50.HexOffset = Nothing
        HexListBoxItem50.Image = Nothing
        HexListBoxItem50.Strings = CType(resources.GetObject("HexListBoxItem50.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem50.Text = "Index49"
        HexListBoxItem50.Value = ""
        HexListBoxItem51.Color = System.Drawing.Color.Black
        HexListBoxItem51.HexOffset = Nothing
        HexListBoxItem51.Image = Nothing
        HexListBoxItem51.Strings = CType(resources.GetObject("HexListBoxItem51.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem51.Text = "Index50"
        HexListBoxItem51.Value = ""
        HexListBoxItem52.Color = System.Drawing.Color.Black
        HexListBoxItem52.HexOffset = Nothing
        HexListBoxItem52.Image = Nothing
        HexListBoxItem52.Strings = CType(resources.GetObject("HexListBoxItem52.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem52.Text = "Index51"
        HexListBoxItem52.Value = ""
        HexListBoxItem53.Color = System.Drawing.Color.Black
        HexListBoxItem53.HexOffset = Nothing
        HexListBoxItem53.Image = Nothing
        HexListBoxItem53.Strings = CType(resources.GetObject("HexListBoxItem53.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem53.Text = "Index52"
        HexListBoxItem53.Value = ""
        HexListBoxItem54.Color = System.Drawing.Color.Black
        HexListBoxItem54.HexOffset = Nothing
        HexListBoxItem54.Image = Nothing
        HexListBoxItem54.Strings = CType(resources.GetObject("HexListBoxItem54.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem54.Text = "Index53"
        HexListBoxItem54.Value = ""
        HexListBoxItem55.Color = System.Drawing.Color.Black
        HexListBoxItem55.HexOffset = Nothing
        HexListBoxItem55.Image = Nothing
        HexListBoxItem55.Strings = CType(resources.GetObject("HexListBoxItem55.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem55.Text = "Index54"
        HexListBoxItem55.Value = ""
        HexListBoxItem56.Color = System.Drawing.Color.Black
        HexListBoxItem56.HexOffset = Nothing
        HexListBoxItem56.Image = Nothing
        HexListBoxItem56.Strings = CType(resources.GetObject("HexListBoxItem56.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem56.Text = "Index55"
        HexListBoxItem56.Value = ""
        HexListBoxItem57.Color = System.Drawing.Color.Black
        HexListBoxItem57.HexOffset = Nothing
        HexListBoxItem57.Image = Nothing
        HexListBoxItem57.Strings = CType(resources.GetObject("HexListBoxItem57.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem57.Text = "Namek Boss C"
        HexListBoxItem57.Value = ""
        HexListBoxItem58.Color = System.Drawing.Color.Black
        HexListBoxItem58.HexOffset = Nothing
        HexListBoxItem58.Image = Nothing
        HexListBoxItem58.Strings = CType(resources.GetObject("HexListBoxItem58.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem58.Text = "Namek Boss D"
        HexListBoxItem58.Value = ""
        HexListBoxItem59.Color = System.Drawing.Color.Black
        HexListBoxItem59.HexOffset = Nothing
        HexListBoxItem59.Image = Nothing
        HexListBoxItem59.Strings = CType(resources.GetObject("HexListBoxItem59.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem59.Text = "Index58"
        HexListBoxItem59.Value = ""
        HexListBoxItem60.Color = System.Drawing.Color.Black
        HexListBoxItem60.HexOffset = Nothing
        HexListBoxItem60.Image = Nothing
        HexListBoxItem60.Strings = CType(resources.GetObject("HexListBoxItem60.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem60.Text = "Index59"
        HexListBoxItem60.Value = ""
        HexListBoxItem61.Color = System.Drawing.Color.Black
        HexListBoxItem61.HexOffset = Nothing
        HexListBoxItem61.Image = Nothing
        HexListBoxItem61.Strings = CType(resources.GetObject("HexListBoxItem61.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem61.Text = "Index60"
        HexListBoxItem61.Value = ""
        HexListBoxItem62.Color = System.Drawing.Color.Black
        HexListBoxItem62.HexOffset = Nothing
        HexListBoxItem62.Image = Nothing
        HexListBoxItem62.Strings = CType(resources.GetObject("HexListBoxItem62.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem62.Text = "Index61"
        HexListBoxItem62.Value = ""
        HexListBoxItem63.Color = System.Drawing.Color.Black
        HexListBoxItem63.HexOffset = Nothing
        HexListBoxItem63.Image = Nothing
        HexListBoxItem63.Strings = CType(resources.GetObject("HexListBoxItem63.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem63.Text = "Index62"
        HexListBoxItem63.Value = ""
        HexListBoxItem64.Color = System.Drawing.Color.Black
        HexListBoxItem64.HexOffset = Nothing
        HexListBoxItem64.Image = Nothing
        HexListBoxItem64.Strings = CType(resources.GetObject("HexListBoxItem64.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem64.Text = "Index63"
        HexListBoxItem64.Value = ""
        HexListBoxItem65.Color = System.Drawing.Color.Black
        HexListBoxItem65.HexOffset = Nothing
        HexListBoxItem65.Image = Nothing
        HexListBoxItem65.Strings = CType(resources.GetObject("HexListBoxItem65.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem65.Text = "Index64"
        HexListBoxItem65.Value = ""
        HexListBoxItem66.Color = System.Drawing.Color.Black
        HexListBoxItem66.HexOffset = Nothing
        HexListBoxItem66.Image = Nothing
        HexListBoxItem66.Strings = CType(resources.GetObject("HexListBoxItem66.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem66.Text = "Index65"
        HexListBoxItem66.Value = ""
        HexListBoxItem67.Color = System.Drawing.Color.Black
        HexListBoxItem67.HexOffset = Nothing
        HexListBoxItem67.Image = Nothing
        HexListBoxItem67.Strings = CType(resources.GetObject("HexListBoxItem67.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem67.Text = "Index66"
        HexListBoxItem67.Value = ""
        HexListBoxItem68.Color = System.Drawing.Color.Black
        HexListBoxItem68.HexOffset = Nothing
        HexListBoxItem68.Image = Nothing
        HexListBoxItem68.Strings = CType(resources.GetObject("HexListBoxItem68.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem68.Text = "Index67"
        HexListBoxItem68.Value = ""
        HexListBoxItem69.Color = System.Drawing.Color.Black
        HexListBoxItem69.HexOffset = Nothing
        HexListBoxItem69.Image = Nothing
        HexListBoxItem69.Strings = CType(resources.GetObject("HexListBoxItem69.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem69.Text = "Index68"
        HexListBoxItem69.Value = ""
        HexListBoxItem70.Color = System.Drawing.Color.Black
        HexListBoxItem70.HexOffset = Nothing
        HexListBoxItem70.Image = Nothing
        HexListBoxItem70.Strings = CType(resources.GetObject("HexListBoxItem70.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem70.Text = "Index69"
        HexListBoxItem70.Value = ""
        HexListBoxItem71.Color = System.Drawing.Color.Black
        HexListBoxItem71.HexOffset = Nothing
        HexListBoxItem71.Image = Nothing
        HexListBoxItem71.Strings = CType(resources.GetObject("HexListBoxItem71.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem71.Text = "Index70"
        HexListBoxItem71.Value = ""
        HexListBoxItem72.Color = System.Drawing.Color.Black
        HexListBoxItem72.HexOffset = Nothing
        HexListBoxItem72.Image = Nothing
        HexListBoxItem72.Strings = CType(resources.GetObject("HexListBoxItem72.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem72.Text = "Index71"
        HexListBoxItem72.Value = ""
        HexListBoxItem73.Color = System.Drawing.Color.Black
        HexListBoxItem73.HexOffset = Nothing
        HexListBoxItem73.Image = Nothing
        HexListBoxItem73.Strings = CType(resources.GetObject("HexListBoxItem73.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem73.Text = "Index72"
        HexListBoxItem73.Value = ""
        HexListBoxItem74.Color = System.Drawing.Color.Black
        HexListBoxItem74.HexOffset = Nothing
        HexListBoxItem74.Image = Nothing
        HexListBoxItem74.Strings = CType(resources.GetObject("HexListBoxItem74.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem74.Text = "Index73"
        HexListBoxItem74.Value = ""
        HexListBoxItem75.Color = System.Drawing.Color.Black
        HexListBoxItem75.HexOffset = Nothing
        HexListBoxItem75.Image = Nothing
        HexListBoxItem75.Strings = CType(resources.GetObject("HexListBoxItem75.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem75.Text = "Index74"
        HexListBoxItem75.Value = ""
        HexListBoxItem76.Color = System.Drawing.Color.Black
        HexListBoxItem76.HexOffset = Nothing
        HexListBoxItem76.Image = Nothing
        HexListBoxItem76.Strings = CType(resources.GetObject("HexListBoxItem76.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem76.Text = "Index75"
        HexListBoxItem76.Value = ""
        HexListBoxItem77.Color = System.Drawing.Color.Black
        HexListBoxItem77.HexOffset = Nothing
        HexListBoxItem77.Image = Nothing
        HexListBoxItem77.Strings = CType(resources.GetObject("HexListBoxItem77.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem77.Text = "Index76"
        HexListBoxItem77.Value = ""
        HexListBoxItem78.Color = System.Drawing.Color.Black
        HexListBoxItem78.HexOffset = Nothing
        HexListBoxItem78.Image = Nothing
        HexListBoxItem78.Strings = CType(resources.GetObject("HexListBoxItem78.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem78.Text = "Namek Boss E"
        HexListBoxItem78.Value = ""
        HexListBoxItem79.Color = System.Drawing.Color.Black
        HexListBoxItem79.HexOffset = Nothing
        HexListBoxItem79.Image = Nothing
        HexListBoxItem79.Strings = CType(resources.GetObject("HexListBoxItem79.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem79.Text = "Namek Boss F"
        HexListBoxItem79.Value = ""
        HexListBoxItem80.Color = System.Drawing.Color.Black
        HexListBoxItem80.HexOffset = Nothing
        HexListBoxItem80.Image = Nothing
        HexListBoxItem80.Strings = CType(resources.GetObject("HexListBoxItem80.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem80.Text = "Namek Boss G1"
        HexListBoxItem80.Value = ""
        HexListBoxItem81.Color = System.Drawing.Color.Black
        HexListBoxItem81.HexOffset = Nothing
        HexListBoxItem81.Image = Nothing
        HexListBoxItem81.Strings = CType(resources.GetObject("HexListBoxItem81.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem81.Text = "Namek Boss G2"
        HexListBoxItem81.Value = ""
        HexListBoxItem82.Color = System.Drawing.Color.Black
        HexListBoxItem82.HexOffset = Nothing
        HexListBoxItem82.Image = Nothing
        HexListBoxItem82.Strings = CType(resources.GetObject("HexListBoxItem82.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem82.Text = "Namek Boss H"
        HexListBoxItem82.Value = ""
        HexListBoxItem83.Color = System.Drawing.Color.Black
        HexListBoxItem83.HexOffset = Nothing
        HexListBoxItem83.Image = Nothing
        HexListBoxItem83.Strings = CType(resources.GetObject("HexListBoxItem83.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem83.Text = "Otherworld Boss D"
        HexListBoxItem83.Value = ""
        HexListBoxItem84.Color = System.Drawing.Color.Black
        HexListBoxItem84.HexOffset = Nothing
        HexListBoxItem84.Image = Nothing
        HexListBoxItem84.Strings = CType(resources.GetObject("HexListBoxItem84.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem84.Text = "Namek Boss K"
        HexListBoxItem84.Value = ""
        HexListBoxItem85.Color = System.Drawing.Color.Black
        HexListBoxItem85.HexOffset = Nothing
        HexListBoxItem85.Image = Nothing
        HexListBoxItem85.Strings = CType(resources.GetObject("HexListBoxItem85.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem85.Text = "Namek Boss L"
        HexListBoxItem85.Value = ""
        HexListBoxItem86.Color = System.Drawing.Color.Black
        HexListBoxItem86.HexOffset = Nothing
        HexListBoxItem86.Image = Nothing
        HexListBoxItem86.Strings = CType(resources.GetObject("HexListBoxItem86.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem86.Text = "Namek Boss M2"
        HexListBoxItem86.Value = ""
        HexListBoxItem87.Color = System.Drawing.Color.Black
        HexListBoxItem87.HexOffset = Nothing
        HexListBoxItem87.Image = Nothing
        HexListBoxItem87.Strings = CType(resources.GetObject("HexListBoxItem87.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem87.Text = "Namek Final Boss B"
        HexListBoxItem87.Value = ""
        HexListBoxItem88.Color = System.Drawing.Color.Black
        HexListBoxItem88.HexOffset = Nothing
        HexListBoxItem88.Image = Nothing
        HexListBoxItem88.Strings = CType(resources.GetObject("HexListBoxItem88.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem88.Text = "Namek Boss I"
        HexListBoxItem88.Value = ""
        HexListBoxItem89.Color = System.Drawing.Color.Black
        HexListBoxItem89.HexOffset = Nothing
        HexListBoxItem89.Image = Nothing
        HexListBoxItem89.Strings = CType(resources.GetObject("HexListBoxItem89.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem89.Text = "Namek Boss J"
        HexListBoxItem89.Value = ""
        HexListBoxItem90.Color = System.Drawing.Color.Black
        HexListBoxItem90.HexOffset = Nothing
        HexListBoxItem90.Image = Nothing
        HexListBoxItem90.Strings = CType(resources.GetObject("HexListBoxItem90.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem90.Text = "Namek Boss M1"
        HexListBoxItem90.Value = ""
        HexListBoxItem91.Color = System.Drawing.Color.Black
        HexListBoxItem91.HexOffset = Nothing
        HexListBoxItem91.Image = Nothing
        HexListBoxItem91.Strings = CType(resources.GetObject("HexListBoxItem91.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem91.Text = "Index90"
        HexListBoxItem91.Value = ""
        HexListBoxItem92.Color = System.Drawing.Color.Black
        HexListBoxItem92.HexOffset = Nothing
        HexListBoxItem92.Image = Nothing
        HexListBoxItem92.Strings = CType(resources.GetObject("HexListBoxItem92.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem92.Text = "Ship Training A"
        HexListBoxItem92.Value = ""
        HexListBoxItem93.Color = System.Drawing.Color.Black
        HexListBoxItem93.HexOffset = Nothing
        HexListBoxItem93.Image = Nothing
        HexListBoxItem93.Strings = CType(resources.GetObject("HexListBoxItem93.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem93.Text = "Ship Training B"
        HexListBoxItem93.Value = ""
        HexListBoxItem94.Color = System.Drawing.Color.Black
        HexListBoxItem94.HexOffset = Nothing
        HexListBoxItem94.Image = Nothing
        HexListBoxItem94.Strings = CType(resources.GetObject("HexListBoxItem94.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem94.Text = "Ship Training C"
        HexListBoxItem94.Value = ""
        HexListBoxItem95.Color = System.Drawing.Color.Black
        HexListBoxItem95.HexOffset = Nothing
        HexListBoxItem95.Image = Nothing
        HexListBoxItem95.Strings = CType(resources.GetObject("HexListBoxItem95.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem95.Text = "Ship Training D"
        HexListBoxItem95.Value = ""
        HexListBoxItem96.Color = System.Drawing.Color.Black
        HexListBoxItem96.HexOffset = Nothing
        HexListBoxItem96.Image = Nothing
        HexListBoxItem96.Strings = CType(resources.GetObject("HexListBoxItem96.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem96.Text = "Ship Training E"
        HexListBoxItem96.Value = ""
        HexListBoxItem97.Color = System.Drawing.Color.Black
        HexListBoxItem97.HexOffset = Nothing
        HexListBoxItem97.Image = Nothing
        HexListBoxItem97.Strings = CType(resources.GetObject("HexListBoxItem97.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem97.Text = "Ship Training F"
        HexListBoxItem97.Value = ""
        HexListBoxItem98.Color = System.Drawing.Color.Black
        HexListBoxItem98.HexOffset = Nothing
        HexListBoxItem98.Image = Nothing
        HexListBoxItem98.Strings = CType(resources.GetObject("HexListBoxItem98.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem98.Text = "Ship Training G"
        HexListBoxItem98.Value = ""
        HexListBoxItem99.Color = System.Drawing.Color.Black
        HexListBoxItem99.HexOffset = Nothing
        HexListBoxItem99.Image = Nothing
        HexListBoxItem99.Strings = CType(resources.GetObject("HexListBoxItem99.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem99.Text = "Ship Training H"
        HexListBoxItem99.Value = ""
        HexListBoxItem100.Color = System.Drawing.Color.Black
        HexListBoxItem100.HexOffset = Nothing
        HexListBoxItem100.Image = Nothing
        HexListBoxItem100.Strings = CType(resources.GetObject("HexListBoxItem100.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem100.Text = "Ship Training I"
        HexListBoxItem100.Value = ""
        HexListBoxItem101.Color = System.Drawing.Color.Black
        HexListBoxItem101.HexOffset = Nothing
        HexListBoxItem101.Image = Nothing
        HexListBoxItem101.Strings = CType(resources.GetObject("HexListBoxItem101.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem101.Text = "Ship Training J"
        HexListBoxItem101.Value = ""
        HexListBoxItem102.Color = System.Drawing.Color.Black
        HexListBoxItem102.HexOffset = Nothing
        HexListBoxItem102.Image = Nothing
        HexListBoxItem102.Strings = CType(resources.GetObject("HexListBoxItem102.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem102.Text = "Index101"
        HexListBoxItem102.Value = ""
        HexListBoxItem103.Color = System.Drawing.Color.Black
        HexListBoxItem103.HexOffset = Nothing
        HexListBoxItem103.Image = Nothing
        HexListBoxItem103.Strings = CType(resources.GetObject("HexListBoxItem103.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem103.Text = "Index102"
        HexListBoxItem103.Value = ""
        HexListBoxItem104.Color = System.Drawing.Color.Black
        HexListBoxItem104.HexOffset = Nothing
        HexListBoxItem104.Image = Nothing
        HexListBoxItem104.Strings = CType(resources.GetObject("HexListBoxItem104.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem104.Text = "Index103"
        HexListBoxItem104.Value = ""
        HexListBoxItem105.Color = System.Drawing.Color.Black
        HexListBoxItem105.HexOffset = Nothing
        HexListBoxItem105.Image = Nothing
        HexListBoxItem105.Strings = CType(resources.GetObject("HexListBoxItem105.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem105.Text = "Namek Boss G3"
        HexListBoxItem105.Value = ""
        HexListBoxItem106.Color = System.Drawing.Color.Black
        HexListBoxItem106.HexOffset = Nothing
        HexListBoxItem106.Image = Nothing
        HexListBoxItem106.Strings = CType(resources.GetObject("HexListBoxItem106.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem106.Text = "Namek Boss G4"
        HexListBoxItem106.Value = ""
        HexListBoxItem107.Color = System.Drawing.Color.Black
        HexListBoxItem107.HexOffset = Nothing
        HexListBoxItem107.Image = Nothing
        HexListBoxItem107.Strings = CType(resources.GetObject("HexListBoxItem107.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem107.Text = "Index106"
        HexListBoxItem107.Value = ""
        HexListBoxItem108.Color = System.Drawing.Color.Black
        HexListBoxItem108.HexOffset = Nothing
        HexListBoxItem108.Image = Nothing
        HexListBoxItem108.Strings = CType(resources.GetObject("HexListBoxItem108.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem108.Text = "Index107"
        HexListBoxItem108.Value = ""
        HexListBoxItem109.Color = System.Drawing.Color.Black
        HexListBoxItem109.HexOffset = Nothing
        HexListBoxItem109.Image = Nothing
        HexListBoxItem109.Strings = CType(resources.GetObject("HexListBoxItem109.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem109.Text = "Index108"
        HexListBoxItem109.Value = ""
        HexListBoxItem110.Color = System.Drawing.Color.Black
        HexListBoxItem110.HexOffset = Nothing
        HexListBoxItem110.Image = Nothing
        HexListBoxItem110.Strings = CType(resources.GetObject("HexListBoxItem110.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem110.Text = "Namek Training B"
        HexListBoxItem110.Value = ""
        HexListBoxItem111.Color = System.Drawing.Color.Black
        HexListBoxItem111.HexOffset = Nothing
        HexListBoxItem111.Image = Nothing
        HexListBoxItem111.Strings = CType(resources.GetObject("HexListBoxItem111.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem111.Text = "Namek Final Boss A"
        HexListBoxItem111.Value = ""
        HexListBoxItem112.Color = System.Drawing.Color.Black
        HexListBoxItem112.HexOffset = Nothing
        HexListBoxItem112.Image = Nothing
        HexListBoxItem112.Strings = CType(resources.GetObject("HexListBoxItem112.Strings"), System.Collections.Specialized.StringCollection)
        HexListBoxItem112.Text = "Namek Secret Boss"
        HexListBoxItem112.Value = ""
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
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 14
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.HexPanel1)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(273, 30)
        Me.BasicListBoxAssociate1.Margin = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Padding = New System.Windows.Forms.Padding(4)
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(485, 549)
        Me.BasicListBoxAssociate1.TabIndex = 15
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'HexPanel1
        '
        Me.HexPanel1.Controls.Add(Me.Battler5)
        Me.HexPanel1.Controls.Add(Me.Battler4)
        Me.HexPanel1.Controls.Add(Me.Battler3)
        Me.HexPanel1.Controls.Add(Me.Battler2)
        Me.HexPanel1.Controls.Add(Me.Battler1)
        Me.HexPanel1.Controls.Add(Me.Label5)
        Me.HexPanel1.Controls.Add(Me.Label1)
        Me.HexPanel1.Controls.Add(Me.Label4)
        Me.HexPanel1.Controls.Add(Me.Label2)
        Me.HexPanel1.Controls.Add(Me.Label3)
        Me.HexPanel1.IndexOffset = "&H000005"
        Me.HexPanel1.Location = New System.Drawing.Point(8, 23)
        Me.HexPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexPanel1.Name = "HexPanel1"
        Me.HexPanel1.Size = New System.Drawing.Size(470, 180)
        Me.HexPanel1.TabIndex = 25
        '
        'Battler5
        '
        Me.Battler5.Display = HexTools.Enumerations.DisplayType.Items
        Me.Battler5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Battler5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Battler5.Endian = HexTools.Enumerations.EndianType.Little
        Me.Battler5.FormatString = "X2"
        Me.Battler5.FormattingEnabled = True
        Me.Battler5.HexOffset = "&H013F0F"
        Me.Battler5.ItemCollection = "Data_Battlers.HexListBox1"
        Me.Battler5.Location = New System.Drawing.Point(80, 145)
        Me.Battler5.Margin = New System.Windows.Forms.Padding(4)
        Me.Battler5.MaxDropDownItems = 15
        Me.Battler5.MaxLength = 1
        Me.Battler5.Name = "Battler5"
        Me.Battler5.NullValue = "&HFF"
        Me.Battler5.Size = New System.Drawing.Size(256, 23)
        Me.Battler5.TabIndex = 36
        Me.Battler5.ValueDisplay = True
        '
        'Battler4
        '
        Me.Battler4.Display = HexTools.Enumerations.DisplayType.Items
        Me.Battler4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Battler4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Battler4.Endian = HexTools.Enumerations.EndianType.Little
        Me.Battler4.FormatString = "X2"
        Me.Battler4.FormattingEnabled = True
        Me.Battler4.HexOffset = "&H013F0E"
        Me.Battler4.ItemCollection = "Data_Battlers.HexListBox1"
        Me.Battler4.Location = New System.Drawing.Point(80, 112)
        Me.Battler4.Margin = New System.Windows.Forms.Padding(4)
        Me.Battler4.MaxDropDownItems = 15
        Me.Battler4.MaxLength = 1
        Me.Battler4.Name = "Battler4"
        Me.Battler4.NullValue = "&HFF"
        Me.Battler4.Size = New System.Drawing.Size(256, 23)
        Me.Battler4.TabIndex = 35
        Me.Battler4.ValueDisplay = True
        '
        'Battler3
        '
        Me.Battler3.Display = HexTools.Enumerations.DisplayType.Items
        Me.Battler3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Battler3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Battler3.Endian = HexTools.Enumerations.EndianType.Little
        Me.Battler3.FormatString = "X2"
        Me.Battler3.FormattingEnabled = True
        Me.Battler3.HexOffset = "&H013F0B"
        Me.Battler3.ItemCollection = "Data_Battlers.HexListBox1"
        Me.Battler3.Location = New System.Drawing.Point(80, 79)
        Me.Battler3.Margin = New System.Windows.Forms.Padding(4)
        Me.Battler3.MaxDropDownItems = 15
        Me.Battler3.MaxLength = 1
        Me.Battler3.Name = "Battler3"
        Me.Battler3.NullValue = "&HFF"
        Me.Battler3.Size = New System.Drawing.Size(256, 23)
        Me.Battler3.TabIndex = 34
        Me.Battler3.ValueDisplay = True
        '
        'Battler2
        '
        Me.Battler2.Display = HexTools.Enumerations.DisplayType.Items
        Me.Battler2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Battler2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Battler2.Endian = HexTools.Enumerations.EndianType.Little
        Me.Battler2.FormatString = "X2"
        Me.Battler2.FormattingEnabled = True
        Me.Battler2.HexOffset = "&H013F0D"
        Me.Battler2.ItemCollection = "Data_Battlers.HexListBox1"
        Me.Battler2.Location = New System.Drawing.Point(80, 46)
        Me.Battler2.Margin = New System.Windows.Forms.Padding(4)
        Me.Battler2.MaxDropDownItems = 15
        Me.Battler2.MaxLength = 1
        Me.Battler2.Name = "Battler2"
        Me.Battler2.NullValue = "&HFF"
        Me.Battler2.Size = New System.Drawing.Size(256, 23)
        Me.Battler2.TabIndex = 33
        Me.Battler2.ValueDisplay = True
        '
        'Battler1
        '
        Me.Battler1.Display = HexTools.Enumerations.DisplayType.Items
        Me.Battler1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Battler1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Battler1.Endian = HexTools.Enumerations.EndianType.Little
        Me.Battler1.FormatString = "X2"
        Me.Battler1.FormattingEnabled = True
        Me.Battler1.HexOffset = "&H013F0C"
        Me.Battler1.ItemCollection = "Data_Battlers.HexListBox1"
        Me.Battler1.Location = New System.Drawing.Point(80, 12)
        Me.Battler1.Margin = New System.Windows.Forms.Padding(4)
        Me.Battler1.MaxDropDownItems = 15
        Me.Battler1.MaxLength = 1
        Me.Battler1.Name = "Battler1"
        Me.Battler1.NullValue = "&HFF"
        Me.Battler1.Size = New System.Drawing.Size(256, 23)
        Me.Battler1.TabIndex = 32
        Me.Battler1.ValueDisplay = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 149)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Battler #5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Battler #1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 116)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 17)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Battler #4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Battler #2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 17)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Battler #3"
        '
        'Data_Groups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Data_Groups"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.HexPanel1.ResumeLayout(False)
        Me.HexPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HexListBox1 As HexTools.HexListBox
    Friend WithEvents BasicListBoxAssociate1 As BasicTools.BasicControls.BasicListBoxAssociate
    Friend WithEvents HexPanel1 As HexTools.HexPanel
    Friend WithEvents Battler5 As HexTools.HexComboBox
    Friend WithEvents Battler4 As HexTools.HexComboBox
    Friend WithEvents Battler3 As HexTools.HexComboBox
    Friend WithEvents Battler2 As HexTools.HexComboBox
    Friend WithEvents Battler1 As HexTools.HexComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
