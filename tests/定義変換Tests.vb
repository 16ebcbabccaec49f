Imports Xunit

''' <summary>
''' Converts packed degree-and-minute values into map cell numbers, one longitude and one latitude.
''' </summary>
Public Class 定義変換Tests

    <Fact>
    Public Sub 経度と緯度を地図のマスにする()
        ' 139°45.5' is 8385.5 minutes: (8385.5-7506)*2+1. 35°40.5' is 2140.5 minutes: (2776.5-2140.5)*2+1.
        Assert.Equal(1760.0, CDbl(KeidotoX(139455)))
        Assert.Equal(1273.0, CDbl(IdotoY(35405)))
    End Sub

End Class
