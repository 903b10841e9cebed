' Stand-in for the maker's shared library cls画面 (not available): the screens' key colours and
' the password dialog.
Namespace cls画面
    Public Module cls画面
        Public gcolB表示 As Color = Color.LightSkyBlue
        Public gcolF表示 As Color = Color.Black
        Public gcolB即印字 As Color = Color.LightGreen
        Public gcolF即印字 As Color = Color.Black
        Public gcolBＰＤＦ As Color = Color.Khaki
        Public gcolFＰＤＦ As Color = Color.Black
    End Module

    ''' <summary>
    ''' Asks for the password, a number; OK or Enter closes it. mintPassWord holds the number, 0 when
    ''' the box is empty or holds no whole number.
    ''' </summary>
    Public Class FrmPassWord
        Inherits Form

        Public mintPassWord As Integer
        Private ReadOnly txtPassWord As New TextBox With {.PasswordChar = "*"c, .Location = New Point(20, 40), .Width = 200}

        Public Sub New()
            Dim btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(145, 75)}
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(240, 115)
            AcceptButton = btnOK
            Controls.AddRange({New Label With {.Text = "パスワードを入力してください。", .Location = New Point(20, 15), .AutoSize = True}, txtPassWord, btnOK})
        End Sub

        ' Each showing starts with an empty box that has the cursor.
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            If Visible Then
                txtPassWord.Clear()
                ActiveControl = txtPassWord
            End If
            MyBase.OnVisibleChanged(e)
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            Integer.TryParse(txtPassWord.Text, mintPassWord)
            MyBase.OnFormClosed(e)
        End Sub
    End Class
End Namespace
