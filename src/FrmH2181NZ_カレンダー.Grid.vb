' Lays out one period of figures as a 37-cell month calendar on FrmH2181NZ_カレンダー. The array-setup
' subs bind the numbered designer controls into 1-based arrays, where index i of lblDay, pnlBox,
' lblKyaku, lblKosu, lblURKEI, lblSori and lblTenki is the same cell, so they must run before
' anything indexes those arrays. sub日付の設定 gets the period's first and last day from mobj共通日付 and
' resets every cell and total colour. It then writes day numbers starting in the column whose
' weekday Tag matches the first day, and hides the cells left without a day. subZero_Minus_処理
' reads the cell and total texts back as numbers and recolours them.
Imports System.Data.OleDb
Imports cls画面.cls画面
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports cls共通
Imports Oracle.DataAccess.Client
Partial Public Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mdata and Ddata keep counts as Integer and lngUrkei and lngSori as Long, matching the CInt
    ''' and CLng conversions subZero_Minus_処理 applies to the corresponding labels.
    ''' </summary>
    Public Structure Mdata
        Dim intYyyymm As Integer
        Dim intKosu As Integer
        Dim lngUrkei As Long
        Dim intKyaku As Integer
    End Structure
    Public Structure Ddata
        Dim intKyaku As Integer
        Dim intKosu As Integer
        Dim lngUrkei As Long
        Dim lngSori As Long
    End Structure
    ''' <summary>
    ''' Handlers of this delegate receive a single Integer argument.
    ''' </summary>
    Public Delegate Sub Frmプリント範囲_OutEventHandler(ByVal e As Integer)

    ''' <summary>
    ''' The steps run in a fixed order: resolve the period, reset all labels, find the starting
    ''' column, fill day numbers, then hide unfilled cells.
    ''' </summary>
    Private Sub sub日付の設定()

        Dim dtmKijyunDay As Date

        Dim intYyyymm As Integer

        ''日付の設定
        intYyyymm = Replace(txt年月From.Text, "/", "")
        ' Start and end year-month are given the same value, so Fnc年月範囲取得 resolves a single
        ' period, whose bounds come back as 8-digit numbers in mintStart月日付 and mintEnd月日付.
        With mobj共通日付
            .mint期首 = mint期首
            .mint締日 = mint締日
            .mintStart年月度 = intYyyymm
            .mintEnd年月度 = intYyyymm
            .Fnc年月範囲取得()
            ' The "0000/00/00" mask splits the 8 digits 4-2-2 with slashes, and the resulting
            ' string is converted implicitly to Date.
            mdtmS_Date = Format(.mintStart月日付, "0000/00/00")
            mdtmE_Date = Format(.mintEnd月日付, "0000/00/00")
            ' Inclusive day count: an end day 30 days after the start gives 30 + 1 = 31.
            mintS_E_DateSa = mdtmE_Date.Subtract(mdtmS_Date).Days + 1

            'テキストボックスに年月From,Toを入れる
            lbl年月From.Text = Format(.mintStart月日付, "0000/00/00")
            lbl年月To.Text = Format(.mintEnd月日付, "0000/00/00")
        End With

        Dim intI As Integer

        ' Every cell is reset first so a shorter period does not keep figures from a longer one;
        ' day text "0" is the marker the final loop uses to find unused cells.
        For intI = 1 To 37
            lblDay(intI).Text = "0"
            lblKyaku(intI).Text = "0"
            lblKosu(intI).Text = "0"
            lblURKEI(intI).Text = "0"
            lblSori(intI).Text = "0"
            lblTenki(intI).Text = ""
            ' subZero_Minus_処理 only ever sets Gray or Red and never restores Black, so the colours
            ' must be reset here or highlights from the previous period would remain.
            lblKyaku(intI).ForeColor = Color.Black
            lblKosu(intI).ForeColor = Color.Black
            lblURKEI(intI).ForeColor = Color.Black
            lblSori(intI).ForeColor = Color.Black
            lblTenki(intI).ForeColor = Color.DarkOrange
            lblDay(intI).Visible = True
            lblKyaku(intI).Visible = True
            lblKosu(intI).Visible = True
            lblURKEI(intI).Visible = True
            lblSori(intI).Visible = True
            lblTenki(intI).Visible = True
            pnlBox(intI).Visible = True
        Next

        ' Only the year-month, count and amount rows of the 13 monthly slots are reset here.
        For intI = 1 To 13
            lblMYyyyMm(intI).Text = ""
            lblMKosu(intI).Text = "0"
            lblMUrkei(intI).Text = "0"
        Next

        lblKyaku_H.ForeColor = Color.Black
        lblKosu_H.ForeColor = Color.Black
        lblUrkei_H.ForeColor = Color.Black
        lblSori_H.ForeColor = Color.Black
        ' The _M totals are turned red by subZero_Minus_processing; resetting them to black here
        ' lets a new period start uncoloured.
        lblKyaku_M.ForeColor = Color.Black
        lblKosu_M.ForeColor = Color.Black
        lblUrkei_M.ForeColor = Color.Black
        lblSori_M.ForeColor = Color.Black
        lblKyaku_MZ.ForeColor = Color.Black
        lblKosu_MZ.ForeColor = Color.Black
        lblUrkei_MZ.ForeColor = Color.Black
        lblSori_MZ.ForeColor = Color.Black

        Dim intYoubi As Integer

        ' Weekday with vbSunday returns 1 for Sunday through 7 for Saturday; the column whose Tag
        ' equals that number becomes mint開始場所, and if no Tag matches, mint開始場所 keeps whatever
        ' value it already had.
        intYoubi = Weekday(mdtmS_Date, vbSunday)
        For intI = 1 To 7
            If CInt(lblYoubi(intI).Tag) = intYoubi Then
                mint開始場所 = intI
                Exit For
            End If
        Next
        Dim int経過日数 As Integer
        'データをセットする

        int経過日数 = -1
        ' Example: if the column found has index 4, a 31-day period fills cells 4 to 34. With 37
        ' cells, a 31-day period fits even when it starts in column 7, ending in cell 37.
        For intI = mint開始場所 To 37
            int経過日数 += 1
            dtmKijyunDay = mdtmS_Date.AddDays(int経過日数)
            ' The loop stops at the first day past mdtmE_Date, leaving mint終了場所 on the last filled
            ' cell; any days beyond cell 37 are dropped without error.
            If dtmKijyunDay > mdtmE_Date Then
                Exit For
            Else
                lblDay(intI).Text = Format(dtmKijyunDay.Day, "#0")
                ' The text from Fnc天気名称の取得 is shown only when txt店舗From and txt店舗To hold the same
                ' number, because that function looks up txt店舗From alone. Mid keeps at most the
                ' first four characters.
                If CInt(txt店舗From.Text) = CInt(txt店舗To.Text) Then
                    lblTenki(intI).Text = Mid(Fnc天気名称の取得(dtmKijyunDay), 1, 4)
                End If
                mint終了場所 = intI
            End If
        Next

        ' Cells still showing "0" received no day, so the whole cell, including its panel, is
        ' hidden.
        For intI = 1 To 37
            If CInt(lblDay(intI).Text) = 0 Then
                lblDay(intI).Visible = False
                pnlBox(intI).Visible = False
                lblKyaku(intI).Visible = False
                lblKosu(intI).Visible = False
                lblURKEI(intI).Visible = False
                lblSori(intI).Visible = False
                lblTenki(intI).Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes company, store and day into the shared gobjEigyo object before calling its lookup, so
    ''' those fields keep these values after the call; the returned text is passed through
    ''' unchanged.
    ''' </summary>
    Private Function Fnc天気名称の取得(ByVal dtmDate As Date) As String
        Fnc天気名称の取得 = ""
        With gobjEigyo
            .mintKAISYA = gintIni会社
            .mintTENPO = CInt(txt店舗From.Text)
            ' The day is passed as its yyyyMMdd digit string.
            .mintYMD = Format(dtmDate, "yyyyMMdd")
            Fnc天気名称の取得 = .Fnc日付から天気名称を取得
        End With
    End Function

    ''' <summary>
    ''' Must run after the cells hold their figures, since it parses every visible cell and the _H,
    ''' _M and _MZ labels as numbers; any non-numeric text raises InvalidCastException.
    ''' </summary>
    Private Sub subZero_Minus_処理()
        Dim intI As Integer
        For intI = 1 To 37
            ' Cells with day 0 are the hidden, unused ones and are skipped.
            If CInt(lblDay(intI).Text) <> 0 Then
                ' In each visible cell a zero figure turns gray and a figure below the matching _H
                ' label turns red; otherwise the black set by sub日付の設定 stays. Example: with
                ' lblKyaku_H at 120, a cell value of 95 turns red and 150 stays black.
                If CInt(lblKyaku(intI).Text) = 0 Then
                    lblKyaku(intI).ForeColor = Color.Gray
                Else
                    If CInt(lblKyaku_H.Text) > CInt(lblKyaku(intI).Text) Then
                        lblKyaku(intI).ForeColor = Color.Red
                    End If
                End If
                If CInt(lblKosu(intI).Text) = 0 Then
                    lblKosu(intI).ForeColor = Color.Gray
                Else
                    If CInt(lblKosu_H.Text) > CInt(lblKosu(intI).Text) Then
                        lblKosu(intI).ForeColor = Color.Red
                    End If
                End If
                ' Amount columns are compared as Long, while the count columns above use Integer.
                If CLng(lblURKEI(intI).Text) = 0 Then
                    lblURKEI(intI).ForeColor = Color.Gray
                Else
                    If CLng(lblUrkei_H.Text) > CLng(lblURKEI(intI).Text) Then
                        lblURKEI(intI).ForeColor = Color.Red
                    End If
                End If
                If CLng(lblSori(intI).Text) = 0 Then
                    lblSori(intI).ForeColor = Color.Gray
                Else
                    If CLng(lblSori_H.Text) > CLng(lblSori(intI).Text) Then
                        lblSori(intI).ForeColor = Color.Red
                    End If
                End If
            End If
        Next

        ' Monthly totals turn red when they are below the matching _MZ value.
        If CLng(lblKyaku_M.Text) < CLng(lblKyaku_MZ.Text) Then
            lblKyaku_M.ForeColor = Color.Red
        End If
        If CLng(lblKosu_M.Text) < CLng(lblKosu_MZ.Text) Then
            lblKosu_M.ForeColor = Color.Red
        End If
        If CLng(lblUrkei_M.Text) < CLng(lblUrkei_MZ.Text) Then
            lblUrkei_M.ForeColor = Color.Red
        End If
        If CLng(lblSori_M.Text) < CLng(lblSori_MZ.Text) Then
            lblSori_M.ForeColor = Color.Red
        End If


    End Sub

    ''' <summary>
    ''' The seven weekday labels go into slots 1 to 7; sub日付の設定 compares their Tag values against
    ''' Weekday.
    ''' </summary>
    Private Sub sub曜日配列設定()
        lblYoubi(1) = lblYoubi1
        lblYoubi(2) = lblYoubi2
        lblYoubi(3) = lblYoubi3
        lblYoubi(4) = lblYoubi4
        lblYoubi(5) = lblYoubi5
        lblYoubi(6) = lblYoubi6
        lblYoubi(7) = lblYoubi7
    End Sub
    ''' <summary>
    ''' Slot i of lblDay holds the day number for calendar cell i; its text "0" marks the cell as
    ''' unused.
    ''' </summary>
    Private Sub sub日付配列設定()
        lblDay(1) = lblDay1
        lblDay(2) = lblDay2
        lblDay(3) = lblDay3
        lblDay(4) = lblDay4
        lblDay(5) = lblDay5
        lblDay(6) = lblDay6
        lblDay(7) = lblDay7
        lblDay(8) = lblDay8
        lblDay(9) = lblDay9
        lblDay(10) = lblDay10
        lblDay(11) = lblDay11
        lblDay(12) = lblDay12
        lblDay(13) = lblDay13
        lblDay(14) = lblDay14
        lblDay(15) = lblDay15
        lblDay(16) = lblDay16
        lblDay(17) = lblDay17
        lblDay(18) = lblDay18
        lblDay(19) = lblDay19
        lblDay(20) = lblDay20
        lblDay(21) = lblDay21
        lblDay(22) = lblDay22
        lblDay(23) = lblDay23
        lblDay(24) = lblDay24
        lblDay(25) = lblDay25
        lblDay(26) = lblDay26
        lblDay(27) = lblDay27
        lblDay(28) = lblDay28
        lblDay(29) = lblDay29
        lblDay(30) = lblDay30
        lblDay(31) = lblDay31
        lblDay(32) = lblDay32
        lblDay(33) = lblDay33
        lblDay(34) = lblDay34
        lblDay(35) = lblDay35
        lblDay(36) = lblDay36
        lblDay(37) = lblDay37
    End Sub
    ''' <summary>
    ''' pnlBox(i) is the panel behind cell i and is shown or hidden together with that cell's
    ''' labels.
    ''' </summary>
    Private Sub subＢＯＸ配列設定()
        pnlBox(1) = pnlBox1
        pnlBox(2) = pnlBox2
        pnlBox(3) = pnlBox3
        pnlBox(4) = pnlBox4
        pnlBox(5) = pnlBox5
        pnlBox(6) = pnlBox6
        pnlBox(7) = pnlBox7
        pnlBox(8) = pnlBox8
        pnlBox(9) = pnlBox9
        pnlBox(10) = pnlBox10
        pnlBox(11) = pnlBox11
        pnlBox(12) = pnlBox12
        pnlBox(13) = pnlBox13
        pnlBox(14) = pnlBox14
        pnlBox(15) = pnlBox15
        pnlBox(16) = pnlBox16
        pnlBox(17) = pnlBox17
        pnlBox(18) = pnlBox18
        pnlBox(19) = pnlBox19
        pnlBox(20) = pnlBox20
        pnlBox(21) = pnlBox21
        pnlBox(22) = pnlBox22
        pnlBox(23) = pnlBox23
        pnlBox(24) = pnlBox24
        pnlBox(25) = pnlBox25
        pnlBox(26) = pnlBox26
        pnlBox(27) = pnlBox27
        pnlBox(28) = pnlBox28
        pnlBox(29) = pnlBox29
        pnlBox(30) = pnlBox30
        pnlBox(31) = pnlBox31
        pnlBox(32) = pnlBox32
        pnlBox(33) = pnlBox33
        pnlBox(34) = pnlBox34
        pnlBox(35) = pnlBox35
        pnlBox(36) = pnlBox36
        pnlBox(37) = pnlBox37
    End Sub
    ''' <summary>
    ''' Index i of lblKyaku must point to the label inside the same cell as lblDay(i), because the
    ''' coloring and hiding loops index all cell arrays with one counter.
    ''' </summary>
    Private Sub sub客数配列設定()
        lblKyaku(1) = lblKyaku1
        lblKyaku(2) = lblKyaku2
        lblKyaku(3) = lblKyaku3
        lblKyaku(4) = lblKyaku4
        lblKyaku(5) = lblKyaku5
        lblKyaku(6) = lblKyaku6
        lblKyaku(7) = lblKyaku7
        lblKyaku(8) = lblKyaku8
        lblKyaku(9) = lblKyaku9
        lblKyaku(10) = lblKyaku10
        lblKyaku(11) = lblKyaku11
        lblKyaku(12) = lblKyaku12
        lblKyaku(13) = lblKyaku13
        lblKyaku(14) = lblKyaku14
        lblKyaku(15) = lblKyaku15
        lblKyaku(16) = lblKyaku16
        lblKyaku(17) = lblKyaku17
        lblKyaku(18) = lblKyaku18
        lblKyaku(19) = lblKyaku19
        lblKyaku(20) = lblKyaku20
        lblKyaku(21) = lblKyaku21
        lblKyaku(22) = lblKyaku22
        lblKyaku(23) = lblKyaku23
        lblKyaku(24) = lblKyaku24
        lblKyaku(25) = lblKyaku25
        lblKyaku(26) = lblKyaku26
        lblKyaku(27) = lblKyaku27
        lblKyaku(28) = lblKyaku28
        lblKyaku(29) = lblKyaku29
        lblKyaku(30) = lblKyaku30
        lblKyaku(31) = lblKyaku31
        lblKyaku(32) = lblKyaku32
        lblKyaku(33) = lblKyaku33
        lblKyaku(34) = lblKyaku34
        lblKyaku(35) = lblKyaku35
        lblKyaku(36) = lblKyaku36
        lblKyaku(37) = lblKyaku37
    End Sub
    ''' <summary>
    ''' Binds lblKosu1 to lblKosu37 into slots 1 to 37, in the same cell order as lblDay.
    ''' </summary>
    Private Sub sub個数配列設定()
        lblKosu(1) = lblKosu1
        lblKosu(2) = lblKosu2
        lblKosu(3) = lblKosu3
        lblKosu(4) = lblKosu4
        lblKosu(5) = lblKosu5
        lblKosu(6) = lblKosu6
        lblKosu(7) = lblKosu7
        lblKosu(8) = lblKosu8
        lblKosu(9) = lblKosu9
        lblKosu(10) = lblKosu10
        lblKosu(11) = lblKosu11
        lblKosu(12) = lblKosu12
        lblKosu(13) = lblKosu13
        lblKosu(14) = lblKosu14
        lblKosu(15) = lblKosu15
        lblKosu(16) = lblKosu16
        lblKosu(17) = lblKosu17
        lblKosu(18) = lblKosu18
        lblKosu(19) = lblKosu19
        lblKosu(20) = lblKosu20
        lblKosu(21) = lblKosu21
        lblKosu(22) = lblKosu22
        lblKosu(23) = lblKosu23
        lblKosu(24) = lblKosu24
        lblKosu(25) = lblKosu25
        lblKosu(26) = lblKosu26
        lblKosu(27) = lblKosu27
        lblKosu(28) = lblKosu28
        lblKosu(29) = lblKosu29
        lblKosu(30) = lblKosu30
        lblKosu(31) = lblKosu31
        lblKosu(32) = lblKosu32
        lblKosu(33) = lblKosu33
        lblKosu(34) = lblKosu34
        lblKosu(35) = lblKosu35
        lblKosu(36) = lblKosu36
        lblKosu(37) = lblKosu37
    End Sub
    ''' <summary>
    ''' The array is named lblURKEI while the controls are named lblUrkeiN; VB names are
    ''' case-insensitive, but the two sets stay distinct through the numeric suffix.
    ''' </summary>
    Private Sub sub売上配列設定()
        lblURKEI(1) = lblUrkei1
        lblURKEI(2) = lblUrkei2
        lblURKEI(3) = lblUrkei3
        lblURKEI(4) = lblUrkei4
        lblURKEI(5) = lblUrkei5
        lblURKEI(6) = lblUrkei6
        lblURKEI(7) = lblUrkei7
        lblURKEI(8) = lblUrkei8
        lblURKEI(9) = lblUrkei9
        lblURKEI(10) = lblUrkei10
        lblURKEI(11) = lblUrkei11
        lblURKEI(12) = lblUrkei12
        lblURKEI(13) = lblUrkei13
        lblURKEI(14) = lblUrkei14
        lblURKEI(15) = lblUrkei15
        lblURKEI(16) = lblUrkei16
        lblURKEI(17) = lblUrkei17
        lblURKEI(18) = lblUrkei18
        lblURKEI(19) = lblUrkei19
        lblURKEI(20) = lblUrkei20
        lblURKEI(21) = lblUrkei21
        lblURKEI(22) = lblUrkei22
        lblURKEI(23) = lblUrkei23
        lblURKEI(24) = lblUrkei24
        lblURKEI(25) = lblUrkei25
        lblURKEI(26) = lblUrkei26
        lblURKEI(27) = lblUrkei27
        lblURKEI(28) = lblUrkei28
        lblURKEI(29) = lblUrkei29
        lblURKEI(30) = lblUrkei30
        lblURKEI(31) = lblUrkei31
        lblURKEI(32) = lblUrkei32
        lblURKEI(33) = lblUrkei33
        lblURKEI(34) = lblUrkei34
        lblURKEI(35) = lblUrkei35
        lblURKEI(36) = lblUrkei36
        lblURKEI(37) = lblUrkei37
    End Sub
    ''' <summary>
    ''' Binds lblSori1 to lblSori37 into slots 1 to 37, in the same cell order as lblDay.
    ''' </summary>
    Private Sub sub粗利配列設定()
        lblSori(1) = lblSori1
        lblSori(2) = lblSori2
        lblSori(3) = lblSori3
        lblSori(4) = lblSori4
        lblSori(5) = lblSori5
        lblSori(6) = lblSori6
        lblSori(7) = lblSori7
        lblSori(8) = lblSori8
        lblSori(9) = lblSori9
        lblSori(10) = lblSori10
        lblSori(11) = lblSori11
        lblSori(12) = lblSori12
        lblSori(13) = lblSori13
        lblSori(14) = lblSori14
        lblSori(15) = lblSori15
        lblSori(16) = lblSori16
        lblSori(17) = lblSori17
        lblSori(18) = lblSori18
        lblSori(19) = lblSori19
        lblSori(20) = lblSori20
        lblSori(21) = lblSori21
        lblSori(22) = lblSori22
        lblSori(23) = lblSori23
        lblSori(24) = lblSori24
        lblSori(25) = lblSori25
        lblSori(26) = lblSori26
        lblSori(27) = lblSori27
        lblSori(28) = lblSori28
        lblSori(29) = lblSori29
        lblSori(30) = lblSori30
        lblSori(31) = lblSori31
        lblSori(32) = lblSori32
        lblSori(33) = lblSori33
        lblSori(34) = lblSori34
        lblSori(35) = lblSori35
        lblSori(36) = lblSori36
        lblSori(37) = lblSori37
    End Sub
    ''' <summary>
    ''' Binds lblTenki1 to lblTenki37 in cell order; sub日付の設定 fills these slots from Fnc天気名称の取得.
    ''' </summary>
    Private Sub sub天候配列設定()
        lblTenki(1) = lblTenki1
        lblTenki(2) = lblTenki2
        lblTenki(3) = lblTenki3
        lblTenki(4) = lblTenki4
        lblTenki(5) = lblTenki5
        lblTenki(6) = lblTenki6
        lblTenki(7) = lblTenki7
        lblTenki(8) = lblTenki8
        lblTenki(9) = lblTenki9
        lblTenki(10) = lblTenki10
        lblTenki(11) = lblTenki11
        lblTenki(12) = lblTenki12
        lblTenki(13) = lblTenki13
        lblTenki(14) = lblTenki14
        lblTenki(15) = lblTenki15
        lblTenki(16) = lblTenki16
        lblTenki(17) = lblTenki17
        lblTenki(18) = lblTenki18
        lblTenki(19) = lblTenki19
        lblTenki(20) = lblTenki20
        lblTenki(21) = lblTenki21
        lblTenki(22) = lblTenki22
        lblTenki(23) = lblTenki23
        lblTenki(24) = lblTenki24
        lblTenki(25) = lblTenki25
        lblTenki(26) = lblTenki26
        lblTenki(27) = lblTenki27
        lblTenki(28) = lblTenki28
        lblTenki(29) = lblTenki29
        lblTenki(30) = lblTenki30
        lblTenki(31) = lblTenki31
        lblTenki(32) = lblTenki32
        lblTenki(33) = lblTenki33
        lblTenki(34) = lblTenki34
        lblTenki(35) = lblTenki35
        lblTenki(36) = lblTenki36
        lblTenki(37) = lblTenki37
    End Sub
    ''' <summary>
    ''' Fills four parallel arrays of 13 slots, where index i of lblMYyyyMm, lblMUrkei, lblMKosu and
    ''' lblMKyaku belong to the same monthly row.
    ''' </summary>
    Private Sub sub月間売上配列設定()
        lblMYyyyMm(1) = lblMYyyyMm1
        lblMYyyyMm(2) = lblMYyyyMm2
        lblMYyyyMm(3) = lblMYyyyMm3
        lblMYyyyMm(4) = lblMYyyyMm4
        lblMYyyyMm(5) = lblMYyyyMm5
        lblMYyyyMm(6) = lblMYyyyMm6
        lblMYyyyMm(7) = lblMYyyyMm7
        lblMYyyyMm(8) = lblMYyyyMm8
        lblMYyyyMm(9) = lblMYyyyMm9
        lblMYyyyMm(10) = lblMYyyyMm10
        lblMYyyyMm(11) = lblMYyyyMm11
        lblMYyyyMm(12) = lblMYyyyMm12
        lblMYyyyMm(13) = lblMYyyyMm13
        lblMUrkei(1) = lblMUrkei1
        lblMUrkei(2) = lblMUrkei2
        lblMUrkei(3) = lblMUrkei3
        lblMUrkei(4) = lblMUrkei4
        lblMUrkei(5) = lblMUrkei5
        lblMUrkei(6) = lblMUrkei6
        lblMUrkei(7) = lblMUrkei7
        lblMUrkei(8) = lblMUrkei8
        lblMUrkei(9) = lblMUrkei9
        lblMUrkei(10) = lblMUrkei10
        lblMUrkei(11) = lblMUrkei11
        lblMUrkei(12) = lblMUrkei12
        lblMUrkei(13) = lblMUrkei13
        lblMKosu(1) = lblMKosu1
        lblMKosu(2) = lblMKosu2
        lblMKosu(3) = lblMKosu3
        lblMKosu(4) = lblMKosu4
        lblMKosu(5) = lblMKosu5
        lblMKosu(6) = lblMKosu6
        lblMKosu(7) = lblMKosu7
        lblMKosu(8) = lblMKosu8
        lblMKosu(9) = lblMKosu9
        lblMKosu(10) = lblMKosu10
        lblMKosu(11) = lblMKosu11
        lblMKosu(12) = lblMKosu12
        lblMKosu(13) = lblMKosu13
        lblMKyaku(1) = lblMKyaku1
        lblMKyaku(2) = lblMKyaku2
        lblMKyaku(3) = lblMKyaku3
        lblMKyaku(4) = lblMKyaku4
        lblMKyaku(5) = lblMKyaku5
        lblMKyaku(6) = lblMKyaku6
        lblMKyaku(7) = lblMKyaku7
        lblMKyaku(8) = lblMKyaku8
        lblMKyaku(9) = lblMKyaku9
        lblMKyaku(10) = lblMKyaku10
        lblMKyaku(11) = lblMKyaku11
        lblMKyaku(12) = lblMKyaku12
        lblMKyaku(13) = lblMKyaku13
    End Sub
End Class
