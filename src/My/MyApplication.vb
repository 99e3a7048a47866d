' Sets up the Visual Basic application framework: Windows authentication, multiple instances
' allowed, settings saved on exit, and shutdown once the main form closes. The framework calls
' OnInitialize before OnCreateMainForm, which starts FrmSecurePublish.
Namespace My
Partial Friend Class MyApplication
  <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
  Public Sub New()
    MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
    Me.IsSingleInstance = false
    Me.EnableVisualStyles = true
    Me.SaveMySettingsOnExit = true
    Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
    Me.HighDpiMode = System.Windows.Forms.HighDpiMode.DpiUnaware
  End Sub

  <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
  Protected Overrides Sub OnCreateMainForm()
    Me.MainForm = Global.SecurePublishApp.FrmSecurePublish
  End Sub

  <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
  Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
    ' A zero minimum display time means no splash delay holds back the main form.
    MyBase.MinimumSplashScreenDisplayTime = 0
    Return MyBase.OnInitialize(commandLineArgs)
  End Function
End Class
End Namespace
