Imports System.IO
Imports Xunit

' Every test here opens real windows, so they stay in this one class and xunit runs them in turn.
Public Class 形式選択Tests

    ' Runs the program's own Main, calling 手順 on each tick of a timer; False when it had to be stopped.
    Private Shared Function 起動(ByVal 手順 As Action) As Boolean
        ' The timer ticks every 200 ms, so the cap of 150 ticks gives each run about thirty
        ' seconds before it is forced to end.
        Dim 時計 As New Timer With {.Interval = 200}
        Dim 回数 As Integer
        AddHandler 時計.Tick, Sub()
                                 回数 += 1
                                 ' Past the cap, Application.Exit ends the message loop so that
                                 ' Main returns instead of hanging, and 手順 is no longer called.
                                 If 回数 > 150 Then Application.Exit() Else 手順()
                             End Sub
        時計.Start()
        ' Main blocks here until its message loop ends, and the ticks run inside that loop on this
        ' same thread.
        GetType(形式選択).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        時計.Dispose()
        ' False only when the tick count passed 150, which means the program was stopped by
        ' Application.Exit rather than ending by itself.
        Return 回数 <= 150
    End Function

    Private Shared Function 開いた窓(Of T As Form)() As T
        ' Returns Nothing while no form of type T is open, so each tick checks for Nothing first.
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Walks the tree depth first, yielding each control before its descendants, so controls nested
    ''' in containers are found too.
    ''' </summary>
    Private Shared Iterator Function 子(ByVal 親 As Control) As IEnumerable(Of Control)
        For Each c As Control In 親.Controls
            Yield c
            For Each d In 子(c)
                Yield d
            Next
        Next
    End Function

    ' Mono's file dialog is a managed form: its file name box is the empty ComboBox.
    Private Shared Function ファイルダイアログ() As Form
        ' Returns Nothing while no form has both an empty ComboBox and an Open button.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(
            Function(f) 子(f).OfType(Of ComboBox).Any(Function(c) c.Text = "") AndAlso 子(f).OfType(Of Button).Any(Function(b) b.Text = "Open"))
    End Function

    ' Clicks outside the timer's tick, so that the dialog the click opens still lets the timer run.
    Private Shared Sub 押す(ByVal 窓 As Form, ByVal ボタン名 As String)
        窓.BeginInvoke(New MethodInvoker(AddressOf CType(窓.Controls.Find(ボタン名, True)(0), Button).PerformClick))
    End Sub

    <Fact>
    Public Sub 開始画面を開き終了で終わる()
        ' Stays Nothing until the first tick that finds the start window, so the names are read
        ' and 終了 is pressed only once.
        Dim ボタン() As String = Nothing
        Assert.True(起動(Sub()
                           Dim 窓 = 開いた窓(Of 形式選択)()
                           If 窓 Is Nothing OrElse ボタン IsNot Nothing Then Return
                           ボタン = 子(窓).OfType(Of Button).Select(Function(b) b.Name).OrderBy(Function(n) n).ToArray()
                           押す(窓, "終了")
                       End Sub))
        ' Both lists are sorted by name, so the check does not depend on the order of the form's
        ' controls.
        Assert.Equal({"月報新", "月報新新", "月報旧", "終了", "年報新", "年報新新", "年報旧", "再統計値"}.OrderBy(Function(n) n), ボタン)
    End Sub

    <Theory>
    <InlineData("月報旧", "amd2000.12", 1, "旧", 2000, 12)>
    <InlineData("年報旧", "amd2000.12", 1, "旧", 2000, 12)>
    <InlineData("月報新", "idx200403.csv", 2, "新ＣＤＦ(月報)", 2004, 3)>
    <InlineData("年報新", "idx200403.csv", 2, "新ＣＤＦ(月報)", 2004, 3)>
    <InlineData("月報新新", "idx200501.csv", 3, "新ＣＤＦ(再統計)", 2005, 1)>
    <InlineData("年報新新", "idx200501.csv", 3, "新ＣＤＦ(再統計)", 2005, 1)>
    <InlineData("再統計値", "idx200501.csv", 3, "新ＣＤＦ(再統計)", 2005, 1)>
    Public Sub 形式とファイルを選ぶとデータ選択が開く(ByVal ボタン名 As String, ByVal ファイル名 As String, ByVal 形式 As Byte, ByVal 形式名 As String, ByVal 年 As Short, ByVal 月 As Byte)
        ' Each case gets a new folder with a random name, so the path typed into the dialog is
        ' unique to that case.
        Dim 場所 = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim ファイル = Path.Combine(場所, ファイル名)
        ' The file is left empty, and the expected year and month match the digits in each file
        ' name.
        File.WriteAllText(ファイル, "")
        ' cdf is shared state that outlives a run, so it is reset to the "指定なし" value and each
        ' case must set it itself.
        cdf = 0
        Dim 押した As Boolean
        Dim 表示() As String = Nothing
        Assert.True(起動(Sub()
                           Dim 選択 = 開いた窓(Of データ選択)()
                           Dim 窓 = 開いた窓(Of 形式選択)()
                           Dim ダイアログ = ファイルダイアログ()
                           ' The later windows are checked first because earlier ones may still be
                           ' open, and 押した makes sure the start button is pressed only once.
                           If 選択 IsNot Nothing Then
                               表示 = {選択.形式表示.Text, 選択.年月表示.Text, 選択.ファイル表示.Text}
                               選択.閉じる.PerformClick()
                           ElseIf ダイアログ IsNot Nothing Then
                               子(ダイアログ).OfType(Of ComboBox).First(Function(c) c.Text = "").Text = ファイル
                               子(ダイアログ).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                           ElseIf 窓 IsNot Nothing AndAlso Not 押した Then
                               押した = True
                               押す(窓, ボタン名)
                           End If
                       End Sub))
        ' The folder is deleted before the asserts, so a failing assert does not leave it behind.
        Directory.Delete(場所, True)
        Assert.Equal({形式, 年, 月}, {cdf, Yhyoji, Mhyoji})
        Assert.Equal(ファイル, Fname)
        ' These are the label texts read while データ選択 was open, built from the same values checked
        ' above.
        Assert.Equal({形式名, 年 & "年" & 月 & "月", ファイル}, 表示)
        ' Closing データ選択 must end the program with no window left open.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub ファイルを選ばなければ開始画面が残る()
        cdf = 0
        ' データ選択が開いた stays True once it is set, so a データ選択 window seen on any tick fails the test.
        Dim 押した, 取り消した, データ選択が開いた As Boolean
        Dim 残った窓() As Form = Nothing
        Assert.True(起動(Sub()
                           Dim 窓 = 開いた窓(Of 形式選択)()
                           Dim ダイアログ = ファイルダイアログ()
                           データ選択が開いた = データ選択が開いた OrElse 開いた窓(Of データ選択)() IsNot Nothing
                           ' On the tick after the cancel, the visible windows are recorded and
                           ' then the start window is closed to end the run.
                           If ダイアログ IsNot Nothing Then
                               子(ダイアログ).OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
                               取り消した = True
                           ElseIf 取り消した Then
                               残った窓 = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToArray()
                               窓.Close()
                           ElseIf Not 押した Then
                               押した = True
                               押す(窓, "月報旧")
                           End If
                       End Sub))
        Assert.IsType(Of 形式選択)(Assert.Single(残った窓))
        Assert.False(データ選択が開いた)
        ' cdf is still 1 from pressing 月報旧 even though the file dialog was cancelled.
        Assert.Equal(1, cdf)
    End Sub

End Class
