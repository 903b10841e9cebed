' Stand-in for the maker's shared library cls共通 (not available): the 月度 date range, rounding,
' and the 営業 object's weather lookup, which reads 天気.csv beside the exe in place of the database.
Namespace cls共通
    Public Class mCls日付管理
        Public mint期首 As Integer
        ' 1 to 30, or 31 for the month's end.
        Public mint締日 As Integer
        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer
        Public mintEnd月日付 As Integer

        ''' <summary>
        ''' A 月度 yyyymm ends on its month's 締日, or on the month's last day when that comes first,
        ''' and starts the day after the previous 月度 ends.
        ''' </summary>
        Public Sub Fnc年月範囲取得()
            Dim dtmStart As Date = Fnc締日付(mintStart年月度, -1).AddDays(1)
            mintStart月日付 = CInt(Format(dtmStart, "yyyyMMdd"))
            mintEnd月日付 = CInt(Format(Fnc締日付(mintEnd年月度, 0), "yyyyMMdd"))
        End Sub

        Private Function Fnc締日付(ByVal int年月度 As Integer, ByVal intMonths As Integer) As Date
            Dim dtmMonth As Date = New Date(int年月度 \ 100, int年月度 Mod 100, 1).AddMonths(intMonths)
            Return dtmMonth.AddDays(Math.Min(mint締日, Date.DaysInMonth(dtmMonth.Year, dtmMonth.Month)) - 1)
        End Function
    End Class

    Public Class mcls4Out5in
        ' 1: 四捨五入
        Public mintInType As Integer
        Public mintInKETA As Integer
        Public mdecInData As Decimal
        Public mdecOutData As Decimal

        Public Sub sub4Out5In()
            mdecOutData = Math.Round(mdecInData, mintInKETA, MidpointRounding.AwayFromZero)
        End Sub
    End Class

    Public Class cls営業
        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        ' yyyymmdd
        Public mintYMD As Integer

        ''' <summary>
        ''' The weather name of mintYMD for the company and shop, "" where 天気.csv has none.
        ''' 天気.csv: a header line, then 会社,店舗,日付,天気名称 with 日付 as yyyy/MM/dd.
        ''' </summary>
        Public Function Fnc日付から天気名称を取得() As String
            For Each strLine As String In File.ReadLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "天気.csv")).Skip(1)
                Dim strItem() As String = strLine.Split(","c)
                If CInt(strItem(0)) = mintKAISYA AndAlso CInt(strItem(1)) = mintTENPO AndAlso CInt(Replace(strItem(2), "/", "")) = mintYMD Then
                    Return strItem(3)
                End If
            Next
            Return ""
        End Function
    End Class
End Namespace
