Public Class AboutTests
    ' The program's start: About shown with the credits over Nyu, its web browser hidden; asked to close, it closes.
    <Fact>
    Public Sub AboutShowsCreditsOverNyuAndClosesWhenAsked()
        Dim form As New SGEN3.About
        form.Show()
        Assert.Equal(New Drawing.Size(302, 371), form.BackgroundImage.Size)
        Dim credits = Assert.IsType(Of Label)(form.Controls.Cast(Of Control).Single())
        Assert.StartsWith("Written by", credits.Text)
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub
End Class
