' Converts encoded longitude and latitude into grid column and row numbers, and holds public
' fields for the chosen data format, the unpacked file path and the displayed year and month.
Option Strict Off
Option Explicit On
Module 定義変換
    Public cdf As Byte '0:指定なし 1:旧 2:新ＣＤＦ(月報) 3:新ＣＤＦ(再統計) 4:無料版CD-ROM
    Public Yhyoji As Short '年月表示
    Public Mhyoji As Byte
    Public Dhyoji, Hhyoji As Byte
    Public Fname As String '解凍後のファイル名(フルパス)
    Public Fhyoji As Byte, Yoso As String '表示データ要素名
    Public YosoNo As Byte 'データ要素No.（プロパティー表示用）
    Public yc, qbc As Byte, Area As String '年次，継続時間について（再統計のみ)
    Public MapOp, bd As Byte 'マップオプションの種類 3ｂｙｔｅ SBIN,BIN,BOU 3ｂｙｔｅ
    Public Function KeidotoX(ByVal keido As Integer) As Object
        Dim a As Single
        ' The value splits into degrees*60 plus the last three digits as tenths of minutes, then
        ' each half minute from 7506 is one column: 135205 gives 8120.5, so X = 1230.
        a = Int(keido / 1000) * 60 + (keido - Int(keido / 1000) * 1000) / 10
        KeidotoX = (a - 7506) / (1 / 2) + 1
    End Function
    Public Function IdotoY(ByVal ido As Integer) As Object
        Dim a As Single
        a = Int(ido / 1000) * 60 + (ido - Int(ido / 1000) * 1000) / 10
        ' Rows count downward: larger latitudes give smaller Y.
        IdotoY = (2776.5 - a) / (1 / 2) + 1
    End Function
End Module
