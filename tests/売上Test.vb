Imports H2181NZ

Public Class 売上Test
    <Fact>
    Public Sub 売上を日と月度と前年と月別に集計する()
        ' From the shipped 売上.csv.
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        sub操作(frm)
        Assert.Equal("150", frm.lblKyaku2.Text)
        Assert.Equal("510,000", frm.lblUrkei2.Text)
        Assert.Equal("0", frm.lblKyaku1.Text)
        Assert.Equal(Color.Gray, frm.lblKyaku1.ForeColor)
        ' 5 customers on the 20th, under the average of 19.
        Assert.Equal("19", frm.lblKyaku_H.Text)
        Assert.Equal(Color.Red, frm.lblKyaku20.ForeColor)
        ' The 30th leaves out shop 2 and department 30.
        Assert.Equal("110", frm.lblKyaku30.Text)
        ' lblKyaku_MZ and lblMKyaku13 both show 900, because udtDay_Data(33) and udtMonth_Data(12)
        ' cover the same 月度 a year before.
        Assert.Equal("570", frm.lblKyaku_M.Text)
        Assert.Equal("900", frm.lblKyaku_MZ.Text)
        Assert.Equal(Color.Red, frm.lblKyaku_M.ForeColor)
        Assert.Equal("2026/10", frm.lblMYyyyMm2.Text)
        Assert.Equal("100", frm.lblMKyaku2.Text)
        ' Label n shows udtMonth_Data(n-1), so label 13 holds the 月度 12 months back.
        Assert.Equal("2025/11", frm.lblMYyyyMm13.Text)
        Assert.Equal("900", frm.lblMKyaku13.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 店舗と部門の範囲外を除く()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "2", "10", "20")
        ' sub売上集計 replaces the figures with these rows. The ranges are inclusive, so only shop 1
        ' dept 10 and shop 2 dept 20 count, giving 1+2 = 3 customers and 3 of 粗利.
        H2181NZ_Main.sub売上集計(frm, {"日付,店舗,部門,客数,数量,売上金額,粗利額",
            "2026/11/05,1,10,1,1,1,1", "2026/11/05,2,20,2,2,2,2",
            "2026/11/05,0,10,10,10,10,10", "2026/11/05,3,10,100,100,100,100",
            "2026/11/05,1,9,1000,1000,1000,1000", "2026/11/05,1,21,10000,10000,10000,10000"})
        sub操作(frm)
        Assert.Equal("3", frm.lblKyaku5.Text)
        Assert.Equal("3", frm.lblSori_M.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 締日20では21日が翌月度に入る()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 20, "2026/11", "1", "1", "10", "20")
        ' The 10/20 row falls in the October 月度, the 10/21 and 11/20 rows make up this 月度's 2+4 =
        ' 6, and the 11/21 row belongs to December.
        H2181NZ_Main.sub売上集計(frm, {"日付,店舗,部門,客数,数量,売上金額,粗利額",
            "2026/10/20,1,10,1,1,1,1", "2026/10/21,1,10,2,2,2,2",
            "2026/11/20,1,10,4,4,4,4", "2026/11/21,1,10,8,8,8,8"})
        sub操作(frm)
        ' 2026/10/21, a Wednesday, is the first day of the 月度.
        Assert.Equal("2", frm.lblKyaku4.Text)
        Assert.Equal("6", frm.lblKyaku_M.Text)
        Assert.Equal("1", frm.lblMKyaku2.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 売上金額と粗利額はIntegerを超えても色分けする()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        ' 2,500,000,000 is more than Integer holds, and Fnc売上合計 sums 売上金額 and 粗利額 with CLng.
        H2181NZ_Main.sub売上集計(frm, {"日付,店舗,部門,客数,数量,売上金額,粗利額",
            "2026/11/05,1,10,1,1,2500000000,2200000000", "2026/11/06,1,10,1,1,1,1"})
        sub操作(frm)
        Assert.Equal("2,500,000,000", frm.lblUrkei5.Text)
        ' Day 5 lies above this 月度's daily average and day 6 below it, so only day 6 turns red.
        Assert.Equal(Color.Black, frm.lblUrkei5.ForeColor)
        Assert.Equal(Color.Red, frm.lblSori6.ForeColor)
        frm.Close()
    End Sub
End Class
