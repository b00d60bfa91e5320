Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SmartRS485Dbox_tool.SmartRS485Dbox
        End Sub

    End Class

End Namespace
