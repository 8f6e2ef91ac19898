Namespace My

    ''' <summary>
    ''' The program's start: Startup opens (or creates and seeds) the database, reads the settings and
    ''' asks for the login before the main window is made; a refused or cancelled login ends the run.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IXVOTIA.frmMain
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            sDBPath = Global.System.Windows.Forms.Application.StartupPath
            sDB = "IXVOTIA.sdf"
            Open_Database()
            Load_Setting()
            If frmLogin.ShowDialog() <> Global.System.Windows.Forms.DialogResult.OK Then e.Cancel = True
            frmLogin.Dispose()
        End Sub

    End Class

End Namespace
