' Stand-in for the outside control library cntHaedPanel86, which cannot be had here: the same
' screen header as cntHaedPanel.cntHeadPanel under its own name.
Namespace cntHaedPanel86

    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class

End Namespace
