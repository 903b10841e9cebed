Imports H2181NZ

''' <summary>
''' Each test builds a calendar with Fncカレンダー, runs it through sub操作, then reads the labels, panels
''' and colours it shows.
''' </summary>
Public Class カレンダーTest
    <Fact>
    Public Sub 週開始曜日の列に日付と天気を並べる()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(2, 31, "2026/11", "1", "1", "10", "20")
        sub操作(frm)
        ' The title comes first, then gstrPGMID and gstrVER from H2181NZ_Main.
        Assert.Equal({"月間売上ｶﾚﾝﾀﾞｰ表", "H2181NZ", "1.0.0"}, frm.CntHP.mcntHP_NAME)
        ' Controls(0) is the first button the function-key panel adds, which is key 1 of the shown
        ' page.
        Assert.Equal("F1" & vbCrLf & "戻る", frm.CntFP.Controls(0).Text)
        Assert.Equal("  月 Mon", frm.lblYoubi1.Text)
        Assert.Equal("  日 Sun", frm.lblYoubi7.Text)
        Assert.Equal("2026/11/01", frm.lbl年月From.Text)
        Assert.Equal("2026/11/30", frm.lbl年月To.Text)
        Assert.Equal({"", ""}, {frm.lbl店舗NmFrom.Text, frm.txtCond.Text})
        ' 2026/11/01 is a Sunday, in the seventh column; the 30th lies 29 cells on.
        Assert.False(frm.pnlBox6.Visible)
        Assert.Equal("1", frm.lblDay7.Text)
        Assert.Equal("晴れ", frm.lblTenki7.Text)
        Assert.Equal("30", frm.lblDay36.Text)
        Assert.False(frm.pnlBox37.Visible)
        frm.Close()

        ' The same 月度 with the shop range widened to 1–2 is expected to show no weather for the
        ' 1st.
        frm = Fncカレンダー(2, 31, "2026/11", "1", "2", "10", "20")
        sub操作(frm)
        Assert.Equal("", frm.lblTenki7.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 締日の翌日から締日までを表示する()
        ' With 締日 20, the 11 月度 runs from the day after the October 締日 to 11/20. That is 31 days
        ' from a Wednesday, so they fill cells 4 to 34 and cell 35 stays hidden.
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 20, "2026/11", "1", "1", "10", "20")
        sub操作(frm)
        Assert.Equal("2026/10/21", frm.lbl年月From.Text)
        Assert.Equal("2026/11/20", frm.lbl年月To.Text)
        ' 2026/10/21 is a Wednesday.
        Assert.False(frm.pnlBox3.Visible)
        Assert.Equal("21", frm.lblDay4.Text)
        Assert.Equal("20", frm.lblDay34.Text)
        Assert.False(frm.pnlBox35.Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F1で閉じる()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        ' A form that was shown and is then closed is disposed, so IsDisposed shows that F1 closed
        ' the calendar.
        sub操作(frm, "FrmH2181NZ_カレンダー key F1")
        Assert.True(frm.IsDisposed)
    End Sub

    ''' <summary>
    ''' Fnc締日付 caps 締日 at the month's length. February 2027 ends on the 28th under 締日 31, and under
    ''' 締日 30 February's 月度 also ends on the 28th, so March starts on 03/01.
    ''' </summary>
    <Theory>
    <InlineData("2027/02", 31, "2027/02/01", "2027/02/28")>
    <InlineData("2027/01", 20, "2026/12/21", "2027/01/20")>
    <InlineData("2027/03", 30, "2027/03/01", "2027/03/30")>
    Public Sub 月度の範囲(ByVal str年月 As String, ByVal int締日 As Integer, ByVal strFrom As String, ByVal strTo As String)
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, int締日, str年月, "1", "1", "10", "20")
        sub操作(frm)
        Assert.Equal(strFrom, frm.lbl年月From.Text)
        Assert.Equal(strTo, frm.lbl年月To.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 平均は四捨五入する()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        ' 75 over 30 days is 2.5.
        frm.udtDay_Data(32).intKyaku = 75
        ' A plain Math.Round would give 2 for 2.5, so "3" shows that the half rounds away from
        ' zero.
        sub操作(frm)
        Assert.Equal("3", frm.lblKyaku_H.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 最後のセルも日曜の色になる()
        ' Saturday first: 2027/01/01, a Friday, is in cell 7, and Sunday the 31st in cell 37.
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(7, 31, "2027/01", "1", "1", "10", "20")
        sub操作(frm)
        Assert.Equal("31", frm.lblDay37.Text)
        ' Cell 37 is the last cell of the grid, and its Sunday still takes the red day and the
        ' BlanchedAlmond box.
        Assert.Equal(Color.Red, frm.lblDay37.ForeColor)
        Assert.Equal(Color.BlanchedAlmond, frm.pnlBox37.BackColor)
        frm.Close()
    End Sub
End Class
