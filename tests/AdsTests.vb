''' <summary>
''' The tests check frmAds: where it opens, its header colour and the borders it paints, closing
''' after 120 Timer3 ticks, the shrink run by Timer2 after Label2 is clicked, and the exit button.
''' </summary>
Public Class AdsTests
    <Fact>
    Public Sub OpensAtLowerRightWithHeaderColourAndBorders()
        Using f = Opened(Of frmAds)()
            Dim area = SystemInformation.WorkingArea
            ' With a working area ending at (1920,1040) and a 300×200 form, the form is expected
            ' at (1615,840).
            Assert.Equal(New Point(area.Right - f.Width - 5, area.Bottom - f.Height), f.Location)
            Assert.Equal(ColorTranslator.FromHtml("#40B8AF").ToArgb(), f.Panel2.BackColor.ToArgb())
            ' A repaint of a part of a panel still draws the border at the panel's edges.
            For Each panel In {f.Panel1, f.Panel3}
                Using shot As New Bitmap(panel.Width, panel.Height), g = Graphics.FromImage(shot)
                    Raise(panel, "OnPaint", New PaintEventArgs(g, New Rectangle(10, 10, 20, 20)))
                    ' A new bitmap starts fully transparent, so alpha shows which pixels were
                    ' drawn: the corner outside the clip must be drawn, and (10,10) inside the
                    ' clip must not be.
                    Assert.NotEqual(0, shot.GetPixel(panel.Width - 1, panel.Height - 1).A)
                    Assert.Equal(0, shot.GetPixel(10, 10).A)
                End Using
            Next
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
        ' The loop stops at 100 ticks so that a stalled shrink fails the test instead of looping
        ' forever.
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
