Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

''' <summary>
''' The program's start: reads H2181NZ.ini beside the exe and opens the settings screen
''' (H2181NZ.exe 設定) or the calendar (H2181NZ.exe 年月 店舗From 店舗To 部門From 部門To).
''' </summary>
Public Module H2181NZ_Main
    Public Const gstrPGMID As String = "H2181NZ"
    Public Const gstrVER As String = "1.0.0"

    Public gintIni会社 As Integer
    Public gintIniSuperPassWord As Integer
    Public gintIni週開始曜日 As Integer
    Public gintIni期首 As Integer
    Public gintIni締日 As Integer

    Public gobjEigyo As New cls共通.cls営業
    Public gobjPassWord As New cls画面.FrmPassWord

    Public Sub Main(ByVal strArgs() As String)
        Call sub設定読込()
        If strArgs.Length = 1 AndAlso strArgs(0) = "設定" Then
            Application.Run(New FrmH2181NZ_設定)
        ElseIf strArgs.Length = 5 Then
            Application.Run(Fncカレンダー作成(strArgs))
        Else
            MsgBox("使い方: H2181NZ.exe 年月 店舗From 店舗To 部門From 部門To" & vbCrLf & "　　　　H2181NZ.exe 設定", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' H2181NZ.ini: one 名前=値 a line, with 会社, SuperPassWord, 週開始曜日, 期首 and 締日.
    ''' </summary>
    Public Sub sub設定読込()
        Dim dicIni As New Dictionary(Of String, String)
        For Each strLine As String In File.ReadLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "H2181NZ.ini"))
            Dim strItem() As String = strLine.Split("="c)
            If strItem.Length = 2 Then dicIni(strItem(0).Trim()) = strItem(1).Trim()
        Next
        gintIni会社 = CInt(dicIni("会社"))
        gintIniSuperPassWord = CInt(dicIni("SuperPassWord"))
        gintIni週開始曜日 = CInt(dicIni("週開始曜日"))
        gintIni期首 = CInt(dicIni("期首"))
        gintIni締日 = CInt(dicIni("締日"))
    End Sub

    ''' <summary>
    ''' The calendar for 年月 (yyyy/MM) and the shop and department ranges, as its caller sets it up.
    ''' The name labels and txtCond have no source and stay empty.
    ''' </summary>
    Public Function Fncカレンダー作成(ByVal strArgs() As String) As FrmH2181NZ_カレンダー
        Dim frmCalendar As New FrmH2181NZ_カレンダー
        With frmCalendar
            .gstrTitleName = "月間売上ｶﾚﾝﾀﾞｰ表"
            .gintIni週開始曜日 = gintIni週開始曜日
            .mint期首 = gintIni期首
            .mint締日 = gintIni締日
            .txt年月From.Text = strArgs(0)
            .txt店舗From.Text = strArgs(1)
            .txt店舗To.Text = strArgs(2)
            .txt部門From.Text = strArgs(3)
            .txt部門To.Text = strArgs(4)
            .lbl店舗NmFrom.Text = ""
            .lbl店舗NmTo.Text = ""
            .lbl部門NmFrom.Text = ""
            .lbl部門NmTo.Text = ""
            .lblCondNm.Text = ""
            .txtCond.Text = ""
        End With
        Call sub売上集計(frmCalendar, File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "売上.csv")))
        AddHandler frmCalendar.Frmプリント範囲_Out, Sub(e) subプリント範囲_Out(frmCalendar, e)
        Return frmCalendar
    End Function

    ''' <summary>
    ''' Fills the calendar's figures from the sales rows (a header line, then
    ''' 日付,店舗,部門,客数,数量,売上金額,粗利額) whose shop and department lie in its ranges:
    ''' udtDay_Data(k) the k-th day of the 月度, (32) the 月度, (33) the same 月度 a year before, and
    ''' udtMonth_Data(j) the 月度 j months before.
    ''' </summary>
    Public Sub sub売上集計(ByVal frm As FrmH2181NZ_カレンダー, ByVal strLines() As String)
        Dim strRows As New List(Of (dtm日付 As Date, strItem As String()))
        For Each strLine As String In strLines.Skip(1)
            Dim strItem() As String = strLine.Split(","c)
            If CInt(strItem(1)) >= CInt(frm.txt店舗From.Text) AndAlso CInt(strItem(1)) <= CInt(frm.txt店舗To.Text) AndAlso
               CInt(strItem(2)) >= CInt(frm.txt部門From.Text) AndAlso CInt(strItem(2)) <= CInt(frm.txt部門To.Text) Then
                strRows.Add((CDate(strItem(0)), strItem))
            End If
        Next

        Dim int年月度 As Integer = CInt(Replace(frm.txt年月From.Text, "/", ""))
        Dim dtmS As Date
        Dim dtmE As Date
        Call sub月度期間(frm, int年月度, dtmS, dtmE)
        For intK As Integer = 1 To dtmE.Subtract(dtmS).Days + 1
            frm.udtDay_Data(intK) = Fnc売上合計(strRows, dtmS.AddDays(intK - 1), dtmS.AddDays(intK - 1))
        Next
        frm.udtDay_Data(32) = Fnc売上合計(strRows, dtmS, dtmE)
        Call sub月度期間(frm, int年月度 - 100, dtmS, dtmE)
        frm.udtDay_Data(33) = Fnc売上合計(strRows, dtmS, dtmE)

        For intJ As Integer = 1 To 12
            Dim intYyyymm As Integer = CInt(Format(DateSerial(int年月度 \ 100, int年月度 Mod 100 - intJ, 1), "yyyyMM"))
            Call sub月度期間(frm, intYyyymm, dtmS, dtmE)
            Dim udtSum As FrmH2181NZ_カレンダー.Ddata = Fnc売上合計(strRows, dtmS, dtmE)
            frm.udtMonth_Data(intJ).intYyyymm = intYyyymm
            frm.udtMonth_Data(intJ).intKyaku = udtSum.intKyaku
            frm.udtMonth_Data(intJ).intKosu = udtSum.intKosu
            frm.udtMonth_Data(intJ).lngUrkei = udtSum.lngUrkei
        Next
    End Sub

    ' The first and last day of the 月度 for the calendar's 期首 and 締日.
    Private Sub sub月度期間(ByVal frm As FrmH2181NZ_カレンダー, ByVal int年月度 As Integer, ByRef dtmS As Date, ByRef dtmE As Date)
        Dim obj日付 As New cls共通.mCls日付管理 With {.mint期首 = frm.mint期首, .mint締日 = frm.mint締日, .mintStart年月度 = int年月度, .mintEnd年月度 = int年月度}
        obj日付.Fnc年月範囲取得()
        dtmS = CDate(Format(obj日付.mintStart月日付, "0000/00/00"))
        dtmE = CDate(Format(obj日付.mintEnd月日付, "0000/00/00"))
    End Sub

    Private Function Fnc売上合計(ByVal strRows As List(Of (dtm日付 As Date, strItem As String())), ByVal dtmFrom As Date, ByVal dtmTo As Date) As FrmH2181NZ_カレンダー.Ddata
        Dim udtSum As New FrmH2181NZ_カレンダー.Ddata
        For Each row In strRows
            If row.dtm日付 >= dtmFrom AndAlso row.dtm日付 <= dtmTo Then
                udtSum.intKyaku += CInt(row.strItem(3))
                udtSum.intKosu += CInt(row.strItem(4))
                udtSum.lngUrkei += CLng(row.strItem(5))
                udtSum.lngSori += CLng(row.strItem(6))
            End If
        Next
        Return udtSum
    End Function

    ''' <summary>
    ''' Handles the calendar's Frmプリント範囲_Out. The page is the calendar as it stands on the
    ''' screen, fitted to a landscape page: 5 表示 previews it, 6 即印字 prints it on the default
    ''' printer, 7 ＰＤＦ writes it to H2181NZ_yyyymm.pdf in the current folder.
    ''' </summary>
    Private Sub subプリント範囲_Out(ByVal frm As FrmH2181NZ_カレンダー, ByVal e As Integer)
        Using bmpPage As New Bitmap(frm.ClientSize.Width, frm.ClientSize.Height)
            Call sub画面描画(frm, bmpPage, Point.Empty)
            If e = 7 Then
                Using docPdf As New PdfDocument, stmPng As New MemoryStream
                    Dim pdfPage As PdfPage = docPdf.AddPage()
                    pdfPage.Orientation = PdfSharp.PageOrientation.Landscape
                    bmpPage.Save(stmPng, Imaging.ImageFormat.Png)
                    Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage), imgPage As XImage = XImage.FromStream(stmPng)
                        Dim rct As RectangleF = Fnc収める枠(bmpPage.Size, New RectangleF(36, 36, CSng(pdfPage.Width.Point) - 72, CSng(pdfPage.Height.Point) - 72))
                        gfx.DrawImage(imgPage, rct.X, rct.Y, rct.Width, rct.Height)
                    End Using
                    docPdf.Save("H2181NZ_" & Replace(frm.txt年月From.Text, "/", "") & ".pdf")
                End Using
            Else
                Using docPrint As New PrintDocument
                    docPrint.DefaultPageSettings.Landscape = True
                    AddHandler docPrint.PrintPage, Sub(sender, ev) ev.Graphics.DrawImage(bmpPage, Fnc収める枠(bmpPage.Size, ev.MarginBounds))
                    If e = 5 Then
                        Using dlgPreview As New PrintPreviewDialog With {.Document = docPrint}
                            dlgPreview.ShowDialog(frm)
                        End Using
                    Else
                        docPrint.Print()
                    End If
                End Using
            End If
        End Using
    End Sub

    ' Draws the control, then its visible children over it, the front one last.
    Private Sub sub画面描画(ByVal ctl As Control, ByVal bmpPage As Bitmap, ByVal ptAt As Point)
        ctl.DrawToBitmap(bmpPage, New Rectangle(ptAt, ctl.Size))
        For intI As Integer = ctl.Controls.Count - 1 To 0 Step -1
            Dim ctlChild As Control = ctl.Controls(intI)
            If ctlChild.Visible Then Call sub画面描画(ctlChild, bmpPage, ptAt + ctlChild.Location)
        Next
    End Sub

    ' The largest box of the image's shape within the bounds, at their top left.
    Private Function Fnc収める枠(ByVal szeImage As Size, ByVal rctBounds As RectangleF) As RectangleF
        Dim sngScale As Single = Math.Min(rctBounds.Width / szeImage.Width, rctBounds.Height / szeImage.Height)
        Return New RectangleF(rctBounds.X, rctBounds.Y, szeImage.Width * sngScale, szeImage.Height * sngScale)
    End Function
End Module
