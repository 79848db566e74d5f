''' <summary>
''' Checks that the listed image resources load as bitmaps and that the application's main form
''' shows the wallpaper resource as its background.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm so a test can build the main form without running the
    ''' application.
    ''' </summary>
    Private Class StartedApplication
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            ' OnCreateMainForm sets MainForm, so it must run before MainForm is read.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub EveryImageResourceIsABitmap()
        For Each image In {My.Resources._ON, My.Resources.ARKA, My.Resources.FAQ_icon, My.Resources.NO, My.Resources.NO1,
                           My.Resources.NO2, My.Resources.NO3, My.Resources.RESIMYOK, My.Resources.Turkeypng, My.Resources.Wallpaper}
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub

    <Fact>
    Public Sub MainFormShowsTheWallpaper()
        Using form = New StartedApplication().CreateMainForm()
            Assert.IsType(Of Bitmap)(form.BackgroundImage)
            ' Compares sizes rather than object identity.
            Assert.Equal(My.Resources.Wallpaper.Size, form.BackgroundImage.Size)
        End Using
    End Sub
End Class
