' Partial form class that declares day and month data arrays, arrays of labels and panels for
' weekday, day-cell and monthly-total display, and shared helper objects; the constructor builds
' the designer layout, and Dispose releases designer components before the base form.
Imports System.Windows.Forms
Imports cls共通
Imports Microsoft.VisualBasic
Imports GrapeCity.ActiveReports

Partial Public Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Visual Basic bounds give upper indexes, so this holds 34 entries (0 to 33) and udtMonth_Data
    ''' holds 13.
    ''' </summary>
    Public udtDay_Data(33) As Ddata
    Public udtMonth_Data(12) As Mdata

    Private Fkey(24) As Boolean

    Private lblYoubi(7) As Label
    Private intYoubi(7) As Integer

    ''' <summary>
    ''' These seven arrays share bounds 0 to 37, so a single index can address each.
    ''' </summary>
    Private lblDay(37) As Label
    Private pnlBox(37) As Panel
    Private lblKyaku(37) As Label
    Private lblKosu(37) As Label
    Private lblURKEI(37) As Label
    Private lblSori(37) As Label
    Private lblTenki(37) As Label

    Private lblMYyyyMm(13) As Label
    Private lblMUrkei(13) As Label
    Private lblMKosu(13) As Label
    Private lblMKyaku(13) As Label

    Private mobj共通日付 As New cls共通.mCls日付管理
    Private mobj4OUT5IN As New cls共通.mcls4Out5in

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components stay Nothing when the designer adds none, so the check avoids a null call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
