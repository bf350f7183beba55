''' <summary>
''' Declares a public class that holds no members, fields or behavior.
''' </summary>
Public Class Text_Battlers
End Class
