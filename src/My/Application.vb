Namespace My

    ''' <summary>
    ''' The application framework start: Form1 is the main window and closing it ends the
    ''' program. Several instances may run at once (the DB busy marker is there for that).
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>
        ''' The folders are set before Form1 is made, so its Load finds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            VarGlobal.SetFolder()
            Me.MainForm = Global.lorvaDex.Form1
        End Sub

    End Class

End Namespace
