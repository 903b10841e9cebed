Imports H2181NZ

Public Class 設定Test
    ' The right password with more typed after it: a letter, or digits past an Integer.
    <Theory>
    <InlineData("q")>
    <InlineData("0000000")>
    Public Sub パスワード違いで閉じる(ByVal strAfter As String)
        H2181NZ_Main.sub設定読込()
        Dim frm As New FrmH2181NZ_設定
        ' The password plus strAfter makes a wrong entry, and the last step dismisses the message
        ' box that follows, so the form is disposed.
        sub操作(frm, "FrmPassWord type " & H2181NZ_Main.gintIniSuperPassWord & strAfter, "FrmPassWord key Return", "MessageBoxForm key Return")
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub 正しいパスワードで開きF1で閉じる()
        H2181NZ_Main.sub設定読込()
        Dim frm As New FrmH2181NZ_設定
        ' With the exact password, only the Return step is played and no message box step is
        ' needed.
        sub操作(frm, "FrmPassWord type " & H2181NZ_Main.gintIniSuperPassWord, "FrmPassWord key Return")
        Assert.True(frm.Visible)
        Assert.Equal("月間売上ｶﾚﾝﾀﾞｰ表 設定", frm.CntHP.mcntHP_NAME(0))
        ' F1 on the open form must close it.
        sub操作(frm, "FrmH2181NZ_設定 key F1")
        Assert.True(frm.IsDisposed)
    End Sub
End Class
