' Stand-in for the outside library clsSYOHN_KC (the product master access class), which cannot
' be had here: only the flag array that H1280KC sets.
Namespace clsSYOHN_KC

    Public Class clsSYOHN_KC
        ''' <summary>
        ''' 項目ごとの有効フラグ（0 から 162）
        ''' </summary>
        Public mbln有効(162) As Boolean
    End Class

End Namespace
