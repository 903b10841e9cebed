' Stand-in for the maker's cntFkeyPanel library (not available): the bar of function keys.
' Keys 1 to 24 are set through the arrays; cntsubFP_Disp(page) draws the 12 keys of that page as
' buttons, usable only where mcntFPintF_FUNC is True. A click, or cntFkey_Down_Chk for an enabled
' key, raises cntFkey_Down with the key's number.
Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color

        Public Event cntFkey_Down(ByVal e As Integer)

        Private ReadOnly btnKey(12) As Button
        Private mintPage As Integer = 1

        Public Sub New()
            For intI As Integer = 1 To 12
                btnKey(intI) = New Button With {.TabStop = False, .Font = New Font(Font.FontFamily, 10, FontStyle.Bold)}
                AddHandler btnKey(intI).Click, Sub(sender, e) cntFkey_Down_Chk((mintPage - 1) * 12 + Array.IndexOf(btnKey, sender))
                Controls.Add(btnKey(intI))
            Next
        End Sub

        Public Sub mcntFP_Init()
            ReDim mcntFPintF_FUNC(24), mcntFPstrL_NAME(24), mcntFPstrB_NAME(24), mcntFPcolBColor(24), mcntFPcolFColor(24)
        End Sub

        Public Sub cntsubFP_Disp(ByVal intPage As Integer)
            mintPage = intPage
            Dim intW As Integer = (ClientSize.Width - 20) \ 12
            For intI As Integer = 1 To 12
                Dim intKey As Integer = (intPage - 1) * 12 + intI
                ' Keys are grouped by four, as on the keyboard.
                btnKey(intI).SetBounds(4 + (intI - 1) * intW + ((intI - 1) \ 4) * 4, 8, intW - 2, ClientSize.Height - 16)
                btnKey(intI).Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                btnKey(intI).BackColor = If(mcntFPintF_FUNC(intKey), mcntFPcolBColor(intKey), SystemColors.Control)
                btnKey(intI).ForeColor = mcntFPcolFColor(intKey)
                btnKey(intI).Enabled = mcntFPintF_FUNC(intKey)
            Next
        End Sub

        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub
    End Class
End Namespace
