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
        End With
        Return frmCalendar
    End Function
End Module
