Imports System.Threading
Imports H2181NZ

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module 画面操作
    ''' <summary>
    ''' Shows the screen and plays the steps on a timer, which also runs while a dialog of the screen
    ''' waits. A step, "class keys", waits until a window of that class is active, then types the keys
    ''' on the X display with xdotool, as a user would.
    ''' </summary>
    Friend Sub sub操作(ByVal frm As Form, ByVal ParamArray strSteps() As String)
        Dim intNext As Integer = 0
        Dim intReady As Integer = 0
        Using tmr As New System.Windows.Forms.Timer With {.Interval = 300}
            AddHandler tmr.Tick, Sub()
                                     If intNext < strSteps.Length Then
                                         Dim strStep() As String = strSteps(intNext).Split({" "c}, 2)
                                         If Form.ActiveForm Is Nothing OrElse Form.ActiveForm.GetType().Name <> strStep(0) Then intReady = 0 : Return
                                         intReady += 1
                                         If intReady < 2 Then Return
                                         intReady = 0
                                         Process.Start("xdotool", strStep(1)).WaitForExit()
                                     End If
                                     intNext += 1
                                 End Sub
            tmr.Start()
            frm.Show()
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Two ticks after the last step let its keys arrive.
            While intNext <= strSteps.Length + 1 AndAlso sw.ElapsedMilliseconds < 30000
                Application.DoEvents()
                Thread.Sleep(10)
            End While
        End Using
        Assert.True(intNext > strSteps.Length, "no window for step " & intNext + 1)
    End Sub

    Friend Function Fncカレンダー(ByVal int週開始曜日 As Integer, ByVal int締日 As Integer, ByVal ParamArray strArgs() As String) As FrmH2181NZ_カレンダー
        H2181NZ_Main.sub設定読込()
        H2181NZ_Main.gintIni週開始曜日 = int週開始曜日
        H2181NZ_Main.gintIni締日 = int締日
        Return H2181NZ_Main.Fncカレンダー作成(strArgs)
    End Function
End Module
