Namespace My

    'The start: the first form asks for a new login password while none is set, else for the saved one.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            If My.Settings.LoginPassword = "" Then
                Me.MainForm = Global.Hard_Pass_2._0.frmfirst
            Else
                Me.MainForm = Global.Hard_Pass_2._0.frmnextlogin
            End If
        End Sub
    End Class
End Namespace
