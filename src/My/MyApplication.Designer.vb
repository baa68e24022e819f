Option Strict On
Option Explicit On

Namespace My
    Partial Friend Class MyApplication

#Region "DPI Aware"
        Public Declare Function SetProcessDPIAware Lib "user32.dll" () As Boolean

        Public Declare Function SetProcessDPIAwareness Lib "user32.dll" (value As String) As Boolean
#End Region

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
            Me.MainForm = My.Forms.OQ
        End Sub
    End Class
End Namespace
