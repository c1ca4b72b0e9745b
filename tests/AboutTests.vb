Imports System.Reflection

''' <summary>
''' Raise finds a protected instance method by name through reflection and invokes it, and a missing
''' e is passed as EventArgs.Empty so that handlers never receive Nothing.
''' </summary>
Friend Module Events
    ' Opens a form, and calls a control's protected On… method, which raises the event that the form's Handles clause wires.
    Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Show makes the form load before the test reads it, and the caller then owns the form and
    ''' must dispose it or let a close do so.
    ''' </summary>
    Function Opened(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Return f
    End Function
End Module

Public Class AboutTests
    <Fact>
    Public Sub OpensWithPlaceholderImages()
        Using f = Opened(Of frmAbout)()
            Assert.NotNull(f.Panel1.BackgroundImage)
            Assert.NotNull(f.OK_Button.BackgroundImage)
            Assert.NotNull(f.Panel3.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderDragsTheWindowUntilRelease()
        Using f = Opened(Of frmAbout)()
            Dim start = f.Location
            ' Pressing at (50,10) and then moving to (60,12) moves the form by (10,2).
            Raise(f.Panel2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 50, 10, 0))
            Raise(f.Panel2, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 12, 0))
            Assert.Equal(New Point(start.X + 10, start.Y + 2), f.Location)
            Raise(f.Panel2, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 60, 12, 0))
            ' After release, a further move of (30,28) must leave the form where it was.
            Raise(f.Panel2, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 90, 40, 0))
            Assert.Equal(New Point(start.X + 10, start.Y + 2), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub OkAndHeaderCrossClose()
        ' There is no Using block here, because each click is expected to dispose the form.
        Dim f = Opened(Of frmAbout)()
        Raise(f.OK_Button, "OnClick")
        Assert.True(f.IsDisposed)
        f = Opened(Of frmAbout)()
        Raise(f.btnCancl, "OnClick")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub SupportLinkOpensAMailToItsAddressInOutlookModally()
        Dim output As New IO.StringWriter()
        ' The original writer is kept so that the Finally block can restore it even if the raise
        ' throws.
        Dim console = System.Console.Out
        Using f = Opened(Of frmAbout)()
            System.Console.SetOut(output)
            Try
                ' The click goes to the label's first link, and the line that Outlook's Display
                ' writes is captured from the console.
                Raise(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
            Finally
                System.Console.SetOut(console)
            End Try
        End Using
        Assert.Contains("Outlook stand-in: would show a mail to 'support@vendor-site.example'", output.ToString())
        ' This proves that Display was called with a Modal value that is True.
        Assert.Contains(", modal", output.ToString())
    End Sub
End Class
