Namespace My
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        ' Sub Main asks this before the first window. Under Mono the GDI text renderer drops label
        ' lines that it measures as not fitting, so the hover help and the welcome text stay blank.
        Protected Shared Shadows Function UseCompatibleTextRendering() As Boolean
            Return True
        End Function

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JalmeTia_dev_training_app_02.formLogin
        End Sub
    End Class
End Namespace
