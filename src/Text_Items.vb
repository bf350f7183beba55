' Declares a control type that derives from HexUserControl and adds no members of its own here.
Imports BasicTools.BasicControls
Imports HexTools

Public Class Text_Items
    Inherits HexTools.HexUserControl

End Class
