Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' The licence check of the menu writes this computer's code into the licence page it opens.
            Global.ValbeZa.Form2.HardDiskNo = Global.System.Environment.MachineName
            Global.ValbeZa.Form2.Sayfa_Adresi = Global.ValbeZa.My.Settings.LisansSayfasi
            Me.MainForm = Global.ValbeZa.Form2
        End Sub
    End Class
End Namespace
