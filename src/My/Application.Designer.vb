Option Strict On
Option Explicit On


Namespace My

    'El primer argumento elige el módulo que se abre: BCF, Proceso o RMP; sin él, o con otro, FrmP_Admin.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Dim modulo As String = ""
            If Me.CommandLineArgs.Count > 0 Then modulo = Me.CommandLineArgs(0).ToUpperInvariant()
            Select Case modulo
                Case "BCF"
                    Me.MainForm = Global.MonografiaV1._0.FrmP_BCF
                Case "PROCESO"
                    Me.MainForm = Global.MonografiaV1._0.FrmP_Proceso
                Case "RMP"
                    Me.MainForm = Global.MonografiaV1._0.FrmP_RMP
                Case Else
                    Me.MainForm = Global.MonografiaV1._0.FrmP_Admin
            End Select
        End Sub
    End Class
End Namespace
