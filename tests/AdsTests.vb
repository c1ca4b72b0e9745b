Public Class AdsTests
    <Fact>
    Public Sub OpensAtLowerRightWithHeaderColour()
        Using f = Opened(Of frmAds)()
            Dim area = SystemInformation.WorkingArea
            Assert.Equal(New Point(area.Right - f.Width - 5, area.Bottom - f.Height), f.Location)
            Assert.Equal(ColorTranslator.FromHtml("#40B8AF").ToArgb(), f.Panel2.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ClosesOnTheHundredAndTwentiethSecond()
        Dim f = Opened(Of frmAds)()
        For tick = 1 To 119
            Raise(f.Timer3, "OnTick")
        Next
        Assert.False(f.IsDisposed)
        Raise(f.Timer3, "OnTick")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub CrossShrinksThePopupUntilItCloses()
        Dim f = Opened(Of frmAds)()
        Raise(f.Label2, "OnClick")
        Assert.True(f.Timer2.Enabled)
        For tick = 1 To 100
            If f.IsDisposed Then Exit For
            Dim height = f.Height
            Raise(f.Timer2, "OnTick")
            If Not f.IsDisposed Then Assert.True(f.Height < height)
        Next
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitClickCloses()
        Dim f = Opened(Of frmAds)()
        Raise(f.btnExit, "OnClick")
        Assert.True(f.IsDisposed)
    End Sub
End Class
