''' <summary>
''' Declares a public class with no members, state or behavior of its own.
''' </summary>
Public Class Data_Skills
End Class
