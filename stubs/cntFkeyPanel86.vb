' Stand-in for the maker's cntFkeyPanel86 library (not available): the function-key bar of the
' smaller screens, the same as cntFkeyPanel.cntFkeyPanel.
Namespace cntFkeyPanel86
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace
