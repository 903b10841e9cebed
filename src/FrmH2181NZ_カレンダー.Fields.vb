' Declares the state of the calendar report form and holds no logic. Public fields hold the title
' and settings that code outside the class can set. Private fields hold a start and end date, a
' day difference and two position values. Constants give function-key numbers and three parameter
' values.
Option Explicit On

Imports cls共通
Imports cls画面
Imports cntHaedPanel
Imports cntFkeyPanel
Imports cntHaedPanel86
Imports cntFkeyPanel86

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    '**　処理名　：カレンダー帳票FrmH2181NZ()
    '**　処理內容：カレンダー帳票フォーム
    '******************************************************************************

    'フォームタイトル名称
    Public gstrTitleName As String
    Public gintIni週開始曜日 As Integer

    ''' <summary>
    ''' Public like the title field, so the code that creates the form can set these before showing
    ''' it.
    ''' </summary>
    Public mint期首 As Integer
    Public mint締日 As Integer
    Public mintPType As Integer

    'フォームクローズイベント
    '日付管理
    Private mdtmS_Date As Date
    ''' <summary>
    ''' Private, so only code in this class can change the date range.
    ''' </summary>
    Private mdtmE_Date As Date

    '日付の差分
    Private mintS_E_DateSa As Integer

    Private mint開始場所 As Integer
    Private mint終了場所 As Integer

    '2015/12/22 大阪対応 画面のF1～Fnバー変更します
    Private Const C_F終了 As Integer = 1
    Private Const C_F中止 As Integer = 3
    Private Const C_F印刷 As Integer = 5
    Private Const C_F即印刷 As Integer = 6
    Private Const C_FＰＤＦ As Integer = 7
    Private Const C_F実行 As Integer = 12

    '2015/12/28 大阪特注対応 PARAM追加 -------------------->>>>>
    '部門ＣＤ・商品ＣＤ・メーカーＣＤ
    Private Const C_P部門売上 As Integer = 1    '2015/12/28
    Private Const C_P商品売上 As Integer = 1    '2015/12/28
    Private Const C_Pメーカー売上 As Integer = 1 '2015/12/28
    '2015/12/28 大阪特注対応 PARAM追加 --------------------<<<<<

End Class
