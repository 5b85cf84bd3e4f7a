Namespace My

    ' The compiler makes My.Application and its Main for MyType WindowsForms; this part names the
    ' main form and has the framework save My.Settings on exit.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Decoder_RF.FRM_Menu
        End Sub
    End Class
End Namespace
