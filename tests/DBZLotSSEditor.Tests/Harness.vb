Imports HexTools

''' <summary>The main window as the program starts it, on an image file that a test builds in Image.</summary>
Friend NotInheritable Class Harness
    Implements IDisposable

    Public ReadOnly Window As New MainWindow()
    Public ReadOnly Image(&HFFFFF) As Byte
    Public ReadOnly ImagePath As String = Path.GetTempFileName()

    Public Sub New()
        Window.Show()
        Application.DoEvents()
    End Sub

    Public Sub Open()
        File.WriteAllBytes(ImagePath, Image)
        Window.OpenImage(ImagePath)
    End Sub

    Public Function Page(Of T As Control)() As T
        Return Window.Tabs.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Controls(0)).OfType(Of T)().Single()
    End Function

    ''' <summary>File > Save, then the bytes on disk.</summary>
    Public Function Saved() As Byte()
        Window.SaveItem.PerformClick()
        Return File.ReadAllBytes(ImagePath)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Hex.Data = Nothing
        File.Delete(ImagePath)
    End Sub
End Class
