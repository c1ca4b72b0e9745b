' About dialog that lets the user drag the window by its panels, close it, start an Outlook mail
' draft or open a web page from its links, and send mail through Outlook. The mouse handlers share
' the _pt field: MouseDown records the grab point, MouseMove shifts the form by the pointer's
' offset from it, and MouseUp clears it. The Outlook link uses late binding, while setEmailSend
' uses typed interop objects and then ends every process named OUTLOOK.
Imports Outlook = Microsoft.Office.Interop.Outlook
Public Class frmAbout
    ''' <summary>
    ''' Grab point relative to the panel; it is reset to Nothing, which is Point.Empty, when no drag
    ''' is in progress.
    ''' </summary>
    Dim _pt As Point
    Dim sFilesource, sName As String

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Draws a 2-pixel rectangle on the form's own surface at the control's bounds, taking its
    ''' Location as form coordinates.
    ''' </summary>
    Private Sub BorderColor(ByRef _Control As Control, ByVal _Color As Color)
        Dim g As Graphics = Me.CreateGraphics
        Dim p As Pen = New Pen(_Color, 2)

        g.DrawRectangle(p, New Rectangle(_Control.Location, _Control.Size))

        p.Dispose()
        g = Nothing
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        _pt = e.Location
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' The panel moves with the form, so each move adds the pointer's offset from the grab
        ' point. For example, a grab at (10,5) and a pointer at (25,3) move the form 15 right and
        ' 2 up.
        If (e.Button = Windows.Forms.MouseButtons.Left) AndAlso _pt <> Nothing Then
            Me.Left = Me.Left + (e.X - _pt.X)
            Me.Top = Me.Top + (e.Y - _pt.Y)
        End If
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        _pt = Nothing
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
    End Sub
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub

    Private Sub btnCancl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancl.Click
        Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Dim objApp, objMsg As Object
            ' Late-bound creation finds a registered Outlook at run time, and failures are shown
            ' by the Catch.
            objApp = CreateObject("Outlook.Application")

            If Not objApp Is Nothing Then
                objMsg = objApp.CreateItem(Outlook.OlItemType.olMailItem)
                objMsg.To = LinkLabel1.Text

                ' Passing True makes Display modal, so this handler waits until the draft window
                ' closes.
                objMsg.Display(True)  ' to preview the message

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub setEmailSend(ByVal sSubject As String, ByVal sBody As String, ByVal sTo As String, ByVal sCC As String, ByVal sFilename As String, ByVal sDisplayname As String)

        Dim oApp As New Outlook.Application
        Dim oMsg As Outlook._MailItem
        oMsg = oApp.CreateItem(Outlook.OlItemType.olMailItem)

        oMsg.Subject = sSubject
        oMsg.Body = sBody
        oMsg.To = sTo
        oMsg.CC = sCC

        If sFilename <> "" Then
            Dim oAttachs As Outlook.Attachments
            Dim oAttach As Outlook.Attachment
            ' The attachment position is the body length, so a body of "Hi" gives position 2, at
            ' the end of the text.
            Dim iPosition As Integer = sBody.Length
            oAttachs = oMsg.Attachments
            oAttach = oAttachs.Add(sFilename, , iPosition, sDisplayname)

        End If

        oMsg.Send()

        MessageBox.Show("Email Send", Me.Text, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ' This runs after Send and the confirmation, and it ends all OUTLOOK processes, not only
        ' the instance created above.
        Call KillOutLookProcess()
    End Sub

    Private Sub KillOutLookProcess()
        Try
            Dim allProcess As Process() = Process.GetProcessesByName("OUTLOOK")
            For Each prc As Process In allProcess
                prc.Kill()
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With no declared return type, the base directory comes back as Object.
    ''' </summary>
    Function AppPath()
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Sub mailsnd()


    End Sub

    Private Sub MetroPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MetroPanel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        _pt = e.Location
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the Panel2 handlers, and it shares _pt with them.
    ''' </summary>
    Private Sub MetroPanel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Left) AndAlso _pt <> Nothing Then
            Me.Left = Me.Left + (e.X - _pt.X)
            Me.Top = Me.Top + (e.Y - _pt.Y)
        End If
    End Sub

    Private Sub MetroPanel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        _pt = Nothing
    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Any failure to launch the default handler for the URL is ignored.
            Process.Start("http://vendor-site.example/software/")
        Catch ex As Exception

        End Try
    End Sub
End Class
