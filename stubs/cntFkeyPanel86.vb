' Stand-in for the outside control library cntFkeyPanel86, which cannot be had here: the same
' function-key panel as cntFkeyPanel under its own name.
Namespace cntFkeyPanel86

    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class

End Namespace
