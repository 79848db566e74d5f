Public Class JobTests

    <Fact>
    Public Sub EveryImageResourceIsABitmap()
        For Each image In {My.Resources._ON, My.Resources.ARKA, My.Resources.FAQ_icon, My.Resources.NO, My.Resources.NO1,
                           My.Resources.NO2, My.Resources.NO3, My.Resources.RESIMYOK, My.Resources.Turkeypng, My.Resources.Wallpaper}
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub
End Class
