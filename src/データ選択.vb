Option Strict Off
Option Explicit On

''' <summary>
''' Shows what 形式選択 chose: the CD-ROM format (cdf), the year and month, and the file.
''' </summary>
Public Class データ選択

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub データ選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The names of cdf as its comment in 定義変換 gives them.
        Dim 形式名() As String = {"指定なし", "旧", "新ＣＤＦ(月報)", "新ＣＤＦ(再統計)", "無料版CD-ROM"}
        形式表示.Text = 形式名(cdf)
        年月表示.Text = Yhyoji & "年" & Mhyoji & "月"
        ファイル表示.Text = Fname
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        Me.Close()
    End Sub

End Class
