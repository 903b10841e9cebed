Imports System.Threading
Imports H2181NZ
Imports PdfSharp.Pdf.IO

''' <summary>
''' The F5, F6 and F7 keys of the calendar each reach subプリント範囲_Out.
''' </summary>
Public Class 出力Test
    <Fact>
    Public Sub F7でPDFを書く()
        ' The file name is H2181NZ_ plus 年月 without the slash, in the current folder. Deleting it
        ' first makes the check read this run's file.
        File.Delete("H2181NZ_202611.pdf")
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        sub操作(frm, "FrmH2181NZ_カレンダー key F7")
        frm.Close()
        ' subプリント範囲_Out adds exactly one page to the document.
        Assert.Equal(1, PdfReader.Open("H2181NZ_202611.pdf", PdfDocumentOpenMode.Import).PageCount)
    End Sub

    <Fact>
    Public Sub F6で既定のプリンタに印字する()
        ' The CUPS-PDF queue writes each job into ~/PDF.
        Dim strQueue As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' The new job is spotted by the file count rising by one. Printing ends outside the test,
        ' so the loop polls every 200 ms for up to 30 s.
        Dim intBefore As Integer = If(Directory.Exists(strQueue), Directory.GetFiles(strQueue).Length, 0)
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        sub操作(frm, "FrmH2181NZ_カレンダー key F6")
        frm.Close()
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While (Not Directory.Exists(strQueue) OrElse Directory.GetFiles(strQueue).Length = intBefore) AndAlso sw.ElapsedMilliseconds < 30000
            Thread.Sleep(200)
        End While
        Assert.Equal(intBefore + 1, Directory.GetFiles(strQueue).Length)
    End Sub

    <Fact>
    Public Sub F5でプレビューを開く()
        Dim frm As FrmH2181NZ_カレンダー = Fncカレンダー(1, 31, "2026/11", "1", "1", "10", "20")
        ' The preview opens modally over the calendar, and closing it must leave the calendar
        ' shown.
        sub操作(frm, "FrmH2181NZ_カレンダー key F5", "PrintPreviewDialog key alt+F4")
        Assert.True(frm.Visible)
        frm.Close()
    End Sub
End Class
