' Stand-in for the maker's cntHaedPanel86 library (not available): the header bar of the smaller
' screens, the same as cntHaedPanel.cntHeadPanel.
Namespace cntHaedPanel86
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace
