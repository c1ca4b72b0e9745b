Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Windows_Auto_Shutter_App.frmAbout
            Global.Windows_Auto_Shutter_App.frmAds.Show()
        End Sub
    End Class
End Namespace
