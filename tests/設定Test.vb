Imports H2181NZ

Public Class 設定Test
    <Fact>
    Public Sub パスワード違いで閉じる()
        H2181NZ_Main.sub設定読込()
        Dim frm As New FrmH2181NZ_設定
        sub操作(frm, "FrmPassWord type 1", "FrmPassWord key Return", "MessageBoxForm key Return")
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub 正しいパスワードで開きF1で閉じる()
        H2181NZ_Main.sub設定読込()
        Dim frm As New FrmH2181NZ_設定
        sub操作(frm, "FrmPassWord type " & H2181NZ_Main.gintIniSuperPassWord, "FrmPassWord key Return")
        Assert.True(frm.Visible)
        Assert.Equal("月間売上ｶﾚﾝﾀﾞｰ表 設定", frm.CntHP.mcntHP_NAME(0))
        sub操作(frm, "FrmH2181NZ_設定 key F1")
        Assert.True(frm.IsDisposed)
    End Sub
End Class
