' Stand-in for the maker's cntHaedPanel library (not available): the screen's header bar.
' mcntHP_Disp shows mcntHP_NAME(0) as the title, (1) the program ID and (2) the version.
Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(2) As String
        Private ReadOnly lblName(2) As Label

        Public Sub New()
            BackColor = Color.Navy
            For intI As Integer = 0 To 2
                lblName(intI) = New Label With {.ForeColor = Color.White, .Font = New Font(Font.FontFamily, 10, FontStyle.Bold),
                    .Size = New Size(140, 20), .Location = New Point(Width - 155, 5 + (intI - 1) * 22),
                    .Anchor = AnchorStyles.Top Or AnchorStyles.Right, .TextAlign = ContentAlignment.MiddleRight}
            Next
            lblName(0).Font = New Font(Font.FontFamily, 18, FontStyle.Bold)
            lblName(0).Dock = DockStyle.Fill
            lblName(0).TextAlign = ContentAlignment.MiddleCenter
            Controls.AddRange({lblName(1), lblName(2), lblName(0)})
        End Sub

        Public Sub mcntHP_Init()
            ReDim mcntHP_NAME(2)
        End Sub

        Public Sub mcntHP_Disp()
            For intI As Integer = 0 To 2
                lblName(intI).Text = mcntHP_NAME(intI)
            Next
        End Sub
    End Class
End Namespace
