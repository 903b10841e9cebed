' Builds a calendar-style monthly sales screen from data already loaded into udtDay_Data and
' udtMonth_Data. On Shown it configures the header and four function keys, sets up the control
' arrays, colours the weekday columns, and fills each day cell, the month totals, the daily
' averages and a thirteen-row monthly list. Function keys go through CntFP: KeyDown passes the key
' number to CntFP, and the cntFkey_Down handler either closes the form or raises Frmプリント範囲_Out for
' the subscriber to display, print or export.
Option Strict Off
Option Explicit On

Partial Public Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' pnlBox1 to pnlBox37 are the 37 day cells of the grid, which is why the weekday colouring
    ''' stops at slot 37.
    ''' </summary>
    Friend WithEvents pnlBox1 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox2 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox7 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox6 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox5 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox3 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox4 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox37 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox14 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox13 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox12 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox11 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox10 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox9 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox8 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox21 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox20 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox19 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox18 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox17 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox16 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox15 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox28 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox27 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox26 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox25 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox24 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox23 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox22 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox32 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox31 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox30 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox29 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox36 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox35 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox34 As System.Windows.Forms.Panel
    Friend WithEvents pnlBox33 As System.Windows.Forms.Panel
    ''' <summary>
    ''' lblMKyaku1 to lblMKyaku13 make up the thirteen rows of the monthly list filled by index 1 to
    ''' 13 in sub処理開始.
    ''' </summary>
    Friend WithEvents lblMKyaku13 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku12 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku11 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku10 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku9 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku8 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku7 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku6 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku5 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku4 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku3 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku2 As System.Windows.Forms.Label
    Friend WithEvents lblMKyaku1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Raised with the function-key constant (display, immediate print or PDF), so the listener
    ''' decides which output to produce.
    ''' </summary>
    Public Event Frmプリント範囲_Out As Frmプリント範囲_OutEventHandler

    Private Sub FrmH2181NZ_カレンダー_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim i As Integer
        '------------------------------------------------------------------------------------
        '   Shown処理
        '------------------------------------------------------------------------------------
        Me.Text = " "

        ''ヘッダ情報初期
        CntHP.mcntHP_Init()

        'Fキー初期
        CntFP.mcntFP_Init()

        'システム名の設定
        CntHP.mcntHP_NAME(0) = gstrTitleName
        'プログラムIDの設定
        CntHP.mcntHP_NAME(1) = gstrPGMID
        'プログラムバージョン
        CntHP.mcntHP_NAME(2) = gstrVER
        'ヘッダへ出力
        CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True

        '戻る
        CntFP.mcntFPintF_FUNC(C_F終了) = True
        ' F1 is the only key here that acts inside the form: it closes it. F5, F6 and F7 below
        ' only raise Frmプリント範囲_Out.
        CntFP.mcntFPstrL_NAME(C_F終了) = "F1"
        CntFP.mcntFPstrB_NAME(C_F終了) = "戻る"
        CntFP.mcntFPcolBColor(C_F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_F終了) = Color.Black

        '表　示
        CntFP.mcntFPintF_FUNC(C_F印刷) = True
        CntFP.mcntFPstrL_NAME(C_F印刷) = "F5"
        CntFP.mcntFPstrB_NAME(C_F印刷) = "表示"
        CntFP.mcntFPcolBColor(C_F印刷) = gcolB表示
        CntFP.mcntFPcolFColor(C_F印刷) = gcolF表示

        '即印字
        CntFP.mcntFPintF_FUNC(C_F即印刷) = True
        CntFP.mcntFPstrL_NAME(C_F即印刷) = "F6"
        CntFP.mcntFPstrB_NAME(C_F即印刷) = "即印字"
        CntFP.mcntFPcolBColor(C_F即印刷) = gcolB即印字
        CntFP.mcntFPcolFColor(C_F即印刷) = gcolF即印字

        'ＰＤＦ
        CntFP.mcntFPintF_FUNC(C_FＰＤＦ) = True
        CntFP.mcntFPstrL_NAME(C_FＰＤＦ) = "F7"
        CntFP.mcntFPstrB_NAME(C_FＰＤＦ) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(C_FＰＤＦ) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(C_FＰＤＦ) = gcolFＰＤＦ

        ' Copies the enabled flags of all 24 function-key slots into Fkey, so it must run after
        ' the four keys above are switched on.
        For i = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next i

        ' Runs only after every key's label, caption and colours are set above.
        Call CntFP.cntsubFP_Disp(1)

        ''曜日配列設定
        Call sub曜日配列設定()

        ''日付配列設定()
        Call sub日付配列設定()

        ''ボックス配列設定()
        Call subＢＯＸ配列設定()

        ''客数配列設定()
        Call sub客数配列設定()

        ''個数配列設定()
        Call sub個数配列設定()

        ''売上配列設定()
        Call sub売上配列設定()

        ''粗利配列設定()
        Call sub粗利配列設定()

        ''天候配列設定()
        Call sub天候配列設定()
        ''月間売上配列設定()
        Call sub月間売上配列設定()

        '曜日の設定()
        Call sub曜日の設定()

        ''年月日の設定()
        Call sub日付の設定()
        ' Runs last, after the control arrays are set up and the weekday colours applied, because
        ' it writes into lblKyaku, lblKosu, lblURKEI, lblSori and the monthly-list arrays by
        ' index.
        Call sub処理開始()
        Call subZero_Minus_処理()

    End Sub

    '******************************************************************************
    '機能      : F1～F12キーの押下処理
    '
    '引数      : 
    '
    '返り値    : 
    '
    '機能説明  : 
    '           
    '備考      : 
    '******************************************************************************
    Private Sub FrmH2181NZ_カレンダー_KeyDown(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.KeyEventArgs) _
                                           Handles Me.KeyDown
        ' Maps F1 to F12 onto 1 to 12. For example, F5 gives Keys.F5 - Keys.F1 + 1 = 5. Other keys
        ' are ignored.
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            Call CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    '******************************************************************************
    '機能      : Fキー押下時処理
    '
    '引数      : e(I ) FキーNo
    '
    '返り値    : 
    '
    '機能説明  : Fキーの押下処理
    '           
    '備考      : 
    '******************************************************************************
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' Any key number not listed here does nothing.
        Select Case e
            Case C_F終了 '戻る
                '-----------------------------------------------------------------------
                Me.Close()
            Case C_F即印刷 '即印
                RaiseEvent Frmプリント範囲_Out(C_F即印刷)
            Case C_F印刷 '表示
                RaiseEvent Frmプリント範囲_Out(C_F印刷)
            Case C_FＰＤＦ 'PDF出力
                RaiseEvent Frmプリント範囲_Out(C_FＰＤＦ)
        End Select
    End Sub
    ''' <summary>
    ''' Fills the day cells, the month totals, the thirteen-row monthly list and the daily averages
    ''' from udtDay_Data and udtMonth_Data. Days are entries 1 to 31, and entries 32 and 33 hold the
    ''' two total rows.
    ''' </summary>
    Private Sub sub処理開始()
        Dim i As Integer
        Dim j As Integer
        Dim intSlot As Integer
        j = 0
        ' j restarts at 1 on the first used slot, so day 1 lands on mint開始場所. For example, if
        ' mint開始場所 is 4, slot 4 shows entry 1 and slot 5 shows entry 2. Slots before the start or
        ' after mint終了場所 are not touched.
        For intSlot = mint開始場所 To mint終了場所
            j = j + 1
            ' With the "##,###,###,##0" pattern, a zero still shows as "0" rather than a blank,
            ' and larger values get thousands separators.
            lblKyaku(intSlot).Text = Format(udtDay_Data(j).intKyaku, "##,###,###,##0")
            lblKosu(intSlot).Text = Format(udtDay_Data(j).intKosu, "##,###,###,##0")
            lblURKEI(intSlot).Text = Format(udtDay_Data(j).lngUrkei, "##,###,###,##0")
            lblSori(intSlot).Text = Format(udtDay_Data(j).lngSori, "##,###,###,##0")
        Next

        ' Entry 32 supplies the _M labels. These are also the totals that the averages below are
        ' divided from.
        lblKyaku_M.Text = Format(udtDay_Data(32).intKyaku, "##,###,###,##0")
        lblKosu_M.Text = Format(udtDay_Data(32).intKosu, "##,###,###,##0")
        lblUrkei_M.Text = Format(udtDay_Data(32).lngUrkei, "##,###,###,##0")
        lblSori_M.Text = Format(udtDay_Data(32).lngSori, "##,###,###,##0")

        lblKyaku_MZ.Text = Format(udtDay_Data(33).intKyaku, "##,###,###,##0")
        lblKosu_MZ.Text = Format(udtDay_Data(33).intKosu, "##,###,###,##0")
        lblUrkei_MZ.Text = Format(udtDay_Data(33).lngUrkei, "##,###,###,##0")
        lblSori_MZ.Text = Format(udtDay_Data(33).lngSori, "##,###,###,##0")

        ' Row 1 of the monthly list shows the entry-32 totals under the text typed in txt年月From.
        ' Rows 2 to 13 take udtMonth_Data entries 1 to 12 in order.
        lblMYyyyMm(1).Text = txt年月From.Text
        lblMKosu(1).Text = Format(udtDay_Data(32).intKosu, "###,###,##0")
        lblMUrkei(1).Text = Format(udtDay_Data(32).lngUrkei, "##,###,###,##0")
        lblMKyaku(1).Text = Format(udtDay_Data(32).intKyaku, "##,###,###,##0")

        j = 0
        For i = 2 To 13
            j = j + 1
            ' The "0000/00" pattern puts a slash before the last two digits of the six-digit
            ' year-month value.
            lblMYyyyMm(i).Text = Format(udtMonth_Data(j).intYyyymm, "0000/00")
            lblMKosu(i).Text = Format(udtMonth_Data(j).intKosu, "###,###,##0")
            lblMUrkei(i).Text = Format(udtMonth_Data(j).lngUrkei, "##,###,###,##0")
            lblMKyaku(i).Text = Format(udtMonth_Data(j).intKyaku, "###,###,##0")
        Next

        ' Each average re-reads the already formatted _M label text with CDec, divides it by
        ' mintS_E_DateSa, and rounds it through mobj4OUT5IN. Per the settings it is rounded half
        ' up to zero decimals, so a total of 1,001 over 2 days gives 500.5, shown as 501.
        With mobj4OUT5IN         'Ｏｂｊｅｃｔ**************************************
            .mintInType = 1      '処理区分　１：四捨五入・小数部あり
            .mintInKETA = 0      '小数点以下桁数
            .mdecInData = CDec(lblKyaku_M.Text) / mintS_E_DateSa  ' (入力データ)  入力データ:(丸たい　客数ML)/(期間01日～日)
            Call .sub4Out5In()    '処理コール
            lblKyaku_H.Text = Format(.mdecOutData, "###,###,##0") '表示
            .mdecInData = CDec(lblKosu_M.Text) / mintS_E_DateSa  ' (入力データ)  入力データ:(丸たい　個数　　)/(期間01日～日)
            Call .sub4Out5In()    '処理コール
            lblKosu_H.Text = Format(.mdecOutData, "###,###,##0") '表示
            .mdecInData = CDec(lblUrkei_M.Text) / mintS_E_DateSa  ' (入力データ)  入力データ:(丸たい　上得計　)/(期間01日～日)
            Call .sub4Out5In()    '処理コール
            lblUrkei_H.Text = Format(.mdecOutData, "###,###,##0") '表示
            .mdecInData = CDec(lblSori_M.Text) / mintS_E_DateSa  ' (入力データ)  入力データ:(丸たい　粗利額　)/(期間01日～日)
            Call .sub4Out5In()    '処理コール
            lblSori_H.Text = Format(.mdecOutData, "###,###,##0") '表示
        End With
    End Sub
    ''' <summary>
    ''' Assigns a weekday code to each of the seven columns, starting from gintIni週開始曜日 and wrapping
    ''' after 7 back to 1. For example, a start of 2 gives the columns codes 2,3,4,5,6,7,1, so
    ''' Sunday falls in column 7.
    ''' </summary>
    Private Sub sub曜日の設定()
        Dim hyouji_Y As Integer
        Dim y As Integer
        hyouji_Y = gintIni週開始曜日
        For y = 1 To 7
            Call sub曜日設定_Sub(y, hyouji_Y)
            hyouji_Y = hyouji_Y + 1
            If hyouji_Y > 7 Then hyouji_Y = 1
        Next
    End Sub
    ''' <summary>
    ''' Labels one weekday column header and stores the weekday code in its Tag. Only Sunday (1) and
    ''' Saturday (7) also recolour the day cells below the header.
    ''' </summary>
    Private Sub sub曜日設定_Sub(ByVal intPos As Integer, ByVal intYoubi As Integer)
        Dim intSlot As Integer
        Dim intWeek As Integer
        ' コントロール色
        lblYoubi(intPos).ForeColor = Color.White
        ' Every header first gets the default white-on-grey colours, and only the Sunday and
        ' Saturday cases then override the background.
        lblYoubi(intPos).BackColor = Color.DimGray

        Select Case intYoubi
            Case 1
                lblYoubi(intPos).Text = "  日 Sun"
                ' 色指定
                lblYoubi(intPos).BackColor = Color.Red
                lblYoubi(intPos).Tag = 1
                ' A column's cells lie seven slots apart: slot = (week - 1) * 7 + column. For
                ' example, column 3 uses slots 3, 10, 17, 24, 31 and 38.
                For intWeek = 1 To 6
                    intSlot = (intWeek - 1) * 7 + intPos
                    ' The sixth week has only two real cells (slots 36 and 37), so slots above 37
                    ' such as 38 are skipped to stay inside the 37-cell arrays.
                    If intSlot <= 37 Then
                        ' 日文字色
                        lblDay(intSlot).ForeColor = Color.Red
                        ' 色指定
                        pnlBox(intSlot).BackColor = Color.BlanchedAlmond
                        lblDay(intSlot).BackColor = Color.BlanchedAlmond
                        lblKyaku(intSlot).BackColor = Color.BlanchedAlmond
                        lblKosu(intSlot).BackColor = Color.BlanchedAlmond
                        lblURKEI(intSlot).BackColor = Color.BlanchedAlmond
                        lblSori(intSlot).BackColor = Color.BlanchedAlmond
                        lblTenki(intSlot).BackColor = Color.BlanchedAlmond
                    End If
                Next
            Case 2
                lblYoubi(intPos).Text = "  月 Mon"
                lblYoubi(intPos).Tag = 2
            Case 3
                lblYoubi(intPos).Text = "  火 Tue"
                lblYoubi(intPos).Tag = 3
            Case 4
                lblYoubi(intPos).Text = "  水 Wed"
                lblYoubi(intPos).Tag = 4
            Case 5
                lblYoubi(intPos).Text = "  木 Thu"
                lblYoubi(intPos).Tag = 5
            Case 6
                lblYoubi(intPos).Text = "  金 Fri"
                lblYoubi(intPos).Tag = 6
            Case 7                              '土曜日
                lblYoubi(intPos).Text = "  土 Sat"
                ' 色指定
                lblYoubi(intPos).BackColor = Color.DodgerBlue
                lblYoubi(intPos).Tag = 7
                ' Same cell walk and 37-slot bound as the Sunday case, using the blue colour
                ' scheme.
                For intWeek = 1 To 6
                    intSlot = (intWeek - 1) * 7 + intPos
                    If intSlot <= 37 Then
                        ' 日文字色
                        lblDay(intSlot).ForeColor = Color.DodgerBlue
                        ' 色指定
                        pnlBox(intSlot).BackColor = Color.LightBlue
                        lblDay(intSlot).BackColor = Color.LightBlue
                        lblKyaku(intSlot).BackColor = Color.LightBlue
                        lblKosu(intSlot).BackColor = Color.LightBlue
                        lblURKEI(intSlot).BackColor = Color.LightBlue
                        lblSori(intSlot).BackColor = Color.LightBlue
                        lblTenki(intSlot).BackColor = Color.LightBlue
                    End If
                Next
        End Select
    End Sub
End Class
