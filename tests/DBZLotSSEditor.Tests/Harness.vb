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

    Public Function Page(pageType As Type) As Control
        Return Window.Tabs.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Controls(0)).Single(Function(c) c.GetType() Is pageType)
    End Function

    Public Function Page(Of T As Control)() As T
        Return CType(Page(GetType(T)), T)
    End Function

    ''' <summary>Calls a control's protected On... method, as a user's key or click does.</summary>
    Public Shared Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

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
