Imports HexTools

''' <summary>
''' The main window: a File menu and a tab for each page, all created at start so that drop-downs
''' can find the lists of other pages.
''' </summary>
Public Class MainWindow
    Inherits Form

    Private Const ImageFilter = "SNES image (*.sfc;*.smc)|*.sfc;*.smc|All files (*.*)|*.*"
    Public ReadOnly Tabs As New TabControl With {.Dock = DockStyle.Fill}
    ''' <summary>
    ''' Disabled until OpenImage enables it, so neither the menu item nor Ctrl+S can run Save before
    ''' an image has been opened.
    ''' </summary>
    Public ReadOnly SaveItem As New ToolStripMenuItem("&Save", Nothing, Sub() Hex.Save()) With {.Enabled = False, .ShortcutKeys = Keys.Control Or Keys.S}
    Public ReadOnly SaveAsItem As New ToolStripMenuItem("Save &As...", Nothing, AddressOf SaveAsClicked) With {.Enabled = False}

    Public Sub New()
        Text = "DBZ LotSS Editor"
        ClientSize = New Size(800, 640)
        ' The built-in table resource is turned into text as ASCII before any page is created.
        Hex.LoadTable(System.Text.Encoding.ASCII.GetString(My.Resources.DefaultTable))
        For Each page As HexUserControl In {New Text_Items(), New Text_Skills(), New Text_Battlers(), New Text_Game(),
                New Data_Items(), New Data_Skills(), New Data_Battlers(), New Data_Groups(), New Palette_Battlers(),
                New Palette_Characters(), New Palette_Portrait(), New Palette_Rage(), New Sprite_Battlers(), New Sprite_Portrait()}
            page.Dock = DockStyle.Fill
            ' Underscores in the page's Name become spaces, so a Name of Data_Items gives the tab
            ' caption "Data Items"; tabs appear in the order of the array above.
            Dim tab As New TabPage(page.Name.Replace("_", " "))
            tab.Controls.Add(page)
            Tabs.TabPages.Add(tab)
        Next
        Dim fileMenu As New ToolStripMenuItem("&File")
        fileMenu.DropDownItems.AddRange({New ToolStripMenuItem("&Open...", Nothing, AddressOf OpenClicked) With {.ShortcutKeys = Keys.Control Or Keys.O},
            SaveItem, SaveAsItem, New ToolStripSeparator(), New ToolStripMenuItem("E&xit", Nothing, Sub() Close())})
        Dim menu As New MenuStrip()
        menu.Items.Add(fileMenu)
        ' Added before the menu because docked controls are laid out in reverse order of addition:
        ' the menu takes the top edge first and the tab control fills what is left below it.
        Controls.Add(Tabs)
        Controls.Add(menu)
        MainMenuStrip = menu
    End Sub

    ''' <summary>Reads a whole image file; every page then shows its bytes.</summary>
    Public Sub OpenImage(path As String)
        ' Hex.Open comes first, so if it throws, the Save items and the title stay as they were.
        Hex.Open(path)
        SaveItem.Enabled = True
        SaveAsItem.Enabled = True
        ShowFileName()
    End Sub

    Public Sub SaveImageAs(path As String)
        Hex.SaveAs(path)
        ShowFileName()
    End Sub

    Private Sub ShowFileName()
        ' Only the file name is shown, so a path of roms\game.sfc gives a title ending "-
        ' game.sfc".
        Text = "DBZ LotSS Editor - " & IO.Path.GetFileName(Hex.FilePath)
    End Sub

    Private Sub OpenClicked(sender As Object, e As EventArgs)
        Using dialog As New OpenFileDialog With {.Filter = ImageFilter}
            ' A cancelled dialog changes nothing, and Using disposes the dialog either way.
            If dialog.ShowDialog(Me) = DialogResult.OK Then OpenImage(dialog.FileName)
        End Using
    End Sub

    Private Sub SaveAsClicked(sender As Object, e As EventArgs)
        Using dialog As New SaveFileDialog With {.Filter = ImageFilter}
            If dialog.ShowDialog(Me) = DialogResult.OK Then SaveImageAs(dialog.FileName)
        End Using
    End Sub
End Class
