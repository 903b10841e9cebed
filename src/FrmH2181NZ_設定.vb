' Shows the FrmH2181NZ_設定 screen behind a password check. On Shown it initialises the head and
' function-key panels, enables the F1, F3 and F12 buttons, copies the enabled flags into Fkey, and
' then asks for the password. A mismatch closes the form. F1 to F12 presses are forwarded to CntFP
' by number; of the handled buttons, only F1 does anything, by closing the form.
Imports cntFkeyPanel86.cntFkeyPanel86
Imports cntHaedPanel86.cntHeadPanel86
Imports cls画面.cls画面

Partial Public Class FrmH2181NZ_設定
    ''' <summary>
    ''' Holds indexes 0 to 24; the Shown handler fills indexes 1 to 24 with each button's enabled
    ''' flag.
    ''' </summary>
    Private Fkey(24) As Boolean

    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    Private Sub FrmH2181NZ_設定_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '初期処理

        Call CntHP.mcntHP_Init()
        Call CntFP.mcntFP_Init()

        'ヘッドパネル
        Me.CntHP.mcntHP_NAME(0) = "月間売上ｶﾚﾝﾀﾞｰ表 設定"
        Call CntHP.mcntHP_Disp()

        'フッタパネル
        Me.CntFP.mcntFPintF_FUNC(0) = True
        Me.CntFP.mcntFPintF_FUNC(F終了) = True            '終了の表示
        Me.CntFP.mcntFPstrL_NAME(F終了) = "F1"
        Me.CntFP.mcntFPstrB_NAME(F終了) = "終了"
        Me.CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        Me.CntFP.mcntFPcolFColor(F終了) = Color.Black

        Me.CntFP.mcntFPintF_FUNC(F中止) = True            '中止の表示
        Me.CntFP.mcntFPstrL_NAME(F中止) = "F3"
        Me.CntFP.mcntFPstrB_NAME(F中止) = "中止"
        Me.CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        Me.CntFP.mcntFPcolFColor(F中止) = Color.Red

        Me.CntFP.mcntFPintF_FUNC(F実行) = True           '実行の表示
        Me.CntFP.mcntFPstrL_NAME(F実行) = "F12"
        Me.CntFP.mcntFPstrB_NAME(F実行) = "実行"
        Me.CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        Me.CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        'フッタのF機能をすべて保存する
        Dim intI As Integer
        ' The flags are captured after all three buttons are configured and before the panel is
        ' drawn, so Fkey matches what is displayed.
        For intI = 1 To 24
            Fkey(intI) = CntFP.mcntFPintF_FUNC(intI)
        Next

        Call CntFP.cntsubFP_Disp(1)

        Call Me.sub処理開始()

    End Sub

    Private Sub FrmH2181NZ_設定_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'キー機能（F1～F12でファンクションキークリック動作実行）

        'F1～F12の時 キーコード112～123 の並び
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Keys.F1 to Keys.F12 give button numbers 1 to 12. For example, F12 becomes 12, which is
            ' F実行.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    ''' <summary>
    ''' e is the button number; F3 and F12 are matched but do nothing.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down
        'F該当ボタンクリック
        Select Case e
            Case F終了 '終了
                Call Me.Close()
            Case F中止

            Case F実行 '実行

        End Select
    End Sub
    Private Sub sub処理開始()
        ' ShowDialog blocks until the password dialog closes, so the comparison reads the value
        ' entered there.
        gobjPassWord.ShowDialog()
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。", MsgBoxStyle.OkOnly)
            Call Me.Close()
        End If

    End Sub

End Class
