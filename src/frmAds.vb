Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Public Class frmAds
    Dim pswaHeight
    Dim pswaWidth
    ''' <summary>
    ''' Reference sizes that Timer1_Tick divides by fixed factors to build the width and height
    ''' bands that choose a zoom level.
    ''' </summary>
    Dim pswaHeightInt As Integer
    Dim pswaWidthInt As Integer
    ''' <summary>
    ''' Browser size recorded at the moment a zoom level was applied.
    ''' </summary>
    Dim wbWidth As Integer
    Dim wbHeight As Integer


    'Code to change the Zoom of the page using exec method.
    Private Enum Exec As Integer
        ''' <summary>
        ''' 63 is the OLECMDID value for optical zoom; ExecWB takes the zoom as a whole percentage
        ''' in its input argument.
        ''' </summary>
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    ''' <summary>
    ''' Standard OLECMDEXECOPT values for ExecWB's second argument; only PROMPTUSER is passed in
    ''' this form.
    ''' </summary>
    Private Enum execOpt As Integer
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum

    Private Sub frmAds_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Calling Start on a timer that is already running, as when Timer2_Tick itself calls
        ' Close, changes nothing.
        Timer2.Start()

    End Sub

    Private Sub frmAds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Panel2.BackColor = ColorTranslator.FromHtml("#40B8AF")

        'Just to set the form to the lower right corner of the screen.
        Try

            ' Example: a working area of 1920x1040 at 0,0 and a 300x250 form give x = 1620 and y =
            ' 790, so the form sits at 1615,790, five pixels in from the right edge and flush with
            ' the bottom.
            Dim workingRectangle As Rectangle = SystemInformation.WorkingArea
            Dim x As Integer = workingRectangle.Left + workingRectangle.Width - Me.Width
            Dim y As Integer = workingRectangle.Top + workingRectangle.Height - Me.Height
            Me.Location = New Point(x - 5, y)

        Catch ex As Exception

        End Try

        Try
            ' Ping runs synchronously, so loading waits on the reply. If it throws, the empty
            ' Catch lets the form open with the browser and exit button left as the designer set
            ' them.
            If My.Computer.Network.Ping("www.Google.com") Then
                WebBrowser1.Navigate("http://newsletter-vendor.example/software/ads.php")
                WebBrowser1.Visible = True
                btnExit.Visible = True
            Else

            End If
            If My.Computer.Network.IsAvailable Then


            Else

            End If
        Catch ex As Exception

        End Try

        ' Timer3 starts whether or not the page was loaded, so the two-minute auto close applies
        ' in every case.
        Timer3.Enabled = True
        Timer3.Start()

    End Sub


    Private Sub btnCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted


    End Sub

    ''' <summary>
    ''' Each block tests a band of browser width or height against fractions of the reference sizes
    ''' and, on a match, zooms the page to 10 through 100 percent. VB's And binds tighter than Or,
    ''' so a test reads (width in band) Or (height in band). Bounds are exclusive, so a size equal
    ''' to a boundary matches neither neighbouring band.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Example: with a reference of 1000x800, this band is 51 to 128 wide or 41 to 179 high, so
        ' a 100x150 browser gets 10 percent. The next band needs width 130 to 184 or height 181 to
        ' 219, which it misses.
        If WebBrowser1.Width > CInt(pswaWidthInt / 20) And WebBrowser1.Width < CInt(pswaWidthInt / 7.76) Or WebBrowser1.Height > CInt(pswaHeightInt / 20) And WebBrowser1.Height < CInt(pswaHeightInt / 4.44) Then
            Try
                ' ActiveXInstance is typed Object, so ExecWB is bound late and any COM failure
                ' surfaces here as an exception shown in a message box.
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 10, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try

            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height

            ' Stopping Timer1 ends further ticks, but the later If blocks in this same tick still
            ' run. A width in one band and a height in another can therefore apply two zooms, and
            ' the later block's percentage is applied last.
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 7.76) And WebBrowser1.Width < CInt(pswaWidthInt / 5.42) Or WebBrowser1.Height > CInt(pswaHeightInt / 4.44) And WebBrowser1.Height < CInt(pswaHeightInt / 3.64) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 20, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 5.42) And WebBrowser1.Width < CInt(pswaWidthInt / 3.87) Or WebBrowser1.Height > CInt(pswaHeightInt / 3.64) And WebBrowser1.Height < CInt(pswaHeightInt / 2.84) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 30, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 3.87) And WebBrowser1.Width < CInt(pswaWidthInt / 2.97) Or WebBrowser1.Height > CInt(pswaHeightInt / 2.84) And WebBrowser1.Height < CInt(pswaHeightInt / 2.4) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 40, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 2.97) And WebBrowser1.Width < CInt(pswaWidthInt / 2.58) Or WebBrowser1.Height > CInt(pswaHeightInt / 2.4) And WebBrowser1.Height < CInt(pswaHeightInt / 2.13) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 50, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 2.58) And WebBrowser1.Width < CInt(pswaWidthInt / 2.23) Or WebBrowser1.Height > CInt(pswaHeightInt / 2.13) And WebBrowser1.Height < CInt(pswaHeightInt / 1.85) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 60, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 2.23) And WebBrowser1.Width < CInt(pswaWidthInt / 1.89) Or WebBrowser1.Height > CInt(pswaHeightInt / 1.85) And WebBrowser1.Height < CInt(pswaHeightInt / 1.64) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 70, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 1.89) And WebBrowser1.Width < CInt(pswaWidthInt / 1.6) Or WebBrowser1.Height > CInt(pswaHeightInt / 1.64) And WebBrowser1.Height < CInt(pswaHeightInt / 1.53) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 80, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        If WebBrowser1.Width > CInt(pswaWidthInt / 1.6) And WebBrowser1.Width < CInt(pswaWidthInt / 1.2) Or WebBrowser1.Height > CInt(pswaHeightInt / 1.53) And WebBrowser1.Height < CInt(pswaHeightInt / 1.16) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 90, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
        ' The top level uses AndAlso, so it needs both width and height above their last
        ' thresholds, unlike the Or tests above.
        If WebBrowser1.Width > CInt(pswaWidthInt / 1.2) AndAlso WebBrowser1.Height > CInt(pswaHeightInt / 1.16) Then
            Try
                WebBrowser1.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 100, IntPtr.Zero)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            wbWidth = WebBrowser1.Width
            wbHeight = WebBrowser1.Height
            Timer2.Start()
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Kept across ticks, so each Timer2 tick removes one more pixel than the last.
    ''' </summary>
    Dim i As Integer = 0
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        i = i + 1
        ' After n ticks the form has lost n(n+1)/2 pixels in total. A 300-pixel form is at 24
        ' after tick 23, and tick 24 asks for a height of 0, which triggers Close.
        Me.Height = Me.Height - i
        If Me.Height <= 5 Then
            Me.Close()
        End If
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        ' Call the OnPaint method of the base class. 
        MyBase.OnPaint(e)

        ' Declare and initialize variables to store the values for 
        ' the ControlPaint.DrawBorder method call. 
        Dim myThickness As Integer = 1 ' Set the thickness of the border. 

        ' ControlPaint.DrawBorder draws a one-pixel solid line in this colour on all four sides of
        ' the panel's client rectangle, so the border sits inside the panel.
        Dim myColor As Color = Color.DarkBlue
        ' Call the ControlPaint.DrawBorder method to draw the border.
        ControlPaint.DrawBorder(e.Graphics, Panel3.ClientRectangle, myColor, myThickness, ButtonBorderStyle.Solid, myColor, myThickness, _
                                ButtonBorderStyle.Solid, myColor, myThickness, ButtonBorderStyle.Solid, myColor, myThickness, ButtonBorderStyle.Solid)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Dim seconds As Integer = 0
    ''' <summary>
    ''' With Timer3 at 1000 ms, each tick adds one to seconds, so 120 ticks close the form after
    ''' about two minutes.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            seconds = seconds + 1
            ' Stopping Timer3 before Close keeps it from ticking again while the form closes. The
            ' counter is never reset, so each form instance gets a single two-minute countdown.
            If seconds >= 120 Then
                Timer3.Stop()
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' Call the OnPaint method of the base class. 
        MyBase.OnPaint(e)

        ' Declare and initialize variables to store the values for 
        ' the ControlPaint.DrawBorder method call. 
        Dim myThickness As Integer = 1 ' Set the thickness of the border. 

        ' Same one-pixel border as Panel3, in dark green.
        Dim myColor As Color = Color.DarkGreen
        ' Call the ControlPaint.DrawBorder method to draw the border.
        ControlPaint.DrawBorder(e.Graphics, Panel1.ClientRectangle, myColor, myThickness, ButtonBorderStyle.Solid, myColor, myThickness, _
                                ButtonBorderStyle.Solid, myColor, myThickness, ButtonBorderStyle.Solid, myColor, myThickness, ButtonBorderStyle.Solid)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Clicking the label closes the form through Timer2's gradual shrink instead of closing it
        ' at once.
        Timer2.Start()
    End Sub

  
End Class
