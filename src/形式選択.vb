' Lets the user pick a data format and a file, then opens the data selection screen. Each format
' button calls one of three routines. Each routine sets cdf, filters the file dialog, stores the
' chosen path in Fname and reads the year and month from the file name into Yhyoji and Mhyoji. It
' fills these public fields before the modal データ選択 screen opens.
Option Strict Off
Option Explicit On

Public Class 形式選択
    Dim rlt As DialogResult
    Dim datafilename As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub 月報旧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 月報旧.Click
        Call 旧フォーマット()
    End Sub

    Private Sub 月報新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 月報新.Click
        Call 新フォーマット()
    End Sub

    Private Sub 月報新新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 月報新新.Click
        Call 新新フォーマット()
    End Sub


    Private Sub 年報旧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年報旧.Click
        Call 旧フォーマット()
    End Sub

    Private Sub 年報新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年報新.Click
        Call 新フォーマット()
    End Sub

    Private Sub 年報新新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 年報新新.Click
        Call 新新フォーマット()
    End Sub

    ''' <summary>
    ''' Re-statistics values share the 新新 routine, so they also get cdf = 3.
    ''' </summary>
    Private Sub 再統計値_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再統計値.Click
        Call 新新フォーマット()
    End Sub

    Private Sub 終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了.Click
        Application.Exit()
    End Sub

    Private Sub 旧フォーマット()
        cdf = 1
        OpenFileDialog1.Filter = "アメダスデータ(amd*.*)|amd*.*"
        rlt = OpenFileDialog1.ShowDialog()
        If rlt = DialogResult.OK Then
            Fname = OpenFileDialog1.FileName
            ' Only the last ten characters are parsed. For example, "amd2001_03" gives year 2001
            ' from position 4 and month 3 from position 9. Val returns 0 when those positions hold
            ' no digits.
            datafilename = Microsoft.VisualBasic.Right(Fname, 10)
            Yhyoji = Val(Mid(datafilename, 4, 4))
            Mhyoji = Val(Mid(datafilename, 9, 2))
            Dim データ選択画面 As New データ選択
            データ選択画面.ShowDialog()
            ' Runs only after the modal data selection screen has closed.
            Me.Close()
        ElseIf rlt = DialogResult.Cancel Then
            ' After a cancel the selection form stays open for another choice.
            Me.Show()
        End If
    End Sub

    Private Sub 新フォーマット()
        cdf = 2
        OpenFileDialog1.Filter = "アメダスデータ(idx*.csv)|idx*.csv"
        rlt = OpenFileDialog1.ShowDialog()
        If rlt = DialogResult.OK Then
            Fname = OpenFileDialog1.FileName
            datafilename = Microsoft.VisualBasic.Right(Fname, 10)
            ' Example: "200103.csv" gives year 2001 and month 3.
            Yhyoji = Val(Mid(datafilename, 1, 4))
            Mhyoji = Val(Mid(datafilename, 5, 2))
            Dim データ選択画面 As New データ選択
            データ選択画面.ShowDialog()
            Me.Close()
        ElseIf rlt = DialogResult.Cancel Then
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Differs from 新フォーマット only by setting cdf to 3.
    ''' </summary>
    Private Sub 新新フォーマット()
        cdf = 3
        OpenFileDialog1.Filter = "アメダスデータ(idx*.csv)|idx*.csv"
        rlt = OpenFileDialog1.ShowDialog()
        If rlt = DialogResult.OK Then
            Fname = OpenFileDialog1.FileName
            datafilename = Microsoft.VisualBasic.Right(Fname, 10)
            Yhyoji = Val(Mid(datafilename, 1, 4))
            Mhyoji = Val(Mid(datafilename, 5, 2))
            Dim データ選択画面 As New データ選択
            データ選択画面.ShowDialog()
            Me.Close()
        ElseIf rlt = DialogResult.Cancel Then
            Me.Show()
        End If
    End Sub

End Class
