Namespace My

    Partial Friend Class MyApplication

        ' The first command-line argument names the desk to start; without one, or with any other
        ' name, the First Year menu starts.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Select Case If(Me.CommandLineArgs.Count > 0, Me.CommandLineArgs(0), "")
                Case "principal"
                    Me.MainForm = Global.ObtaNo.principal
                Case "civil"
                    Me.MainForm = Global.ObtaNo.civil
                Case "DepartmentForm"
                    Me.MainForm = Global.ObtaNo.DepartmentForm
                Case "ElectricalDepartmentForm"
                    Me.MainForm = Global.ObtaNo.ElectricalDepartmentForm
                Case "EtcDepartmentForm"
                    Me.MainForm = Global.ObtaNo.EtcDepartmentForm
                Case "MechanicalDepartmentForm"
                    Me.MainForm = Global.ObtaNo.MechanicalDepartmentForm
                Case Else
                    Me.MainForm = Global.ObtaNo.MainMenuForm
            End Select
        End Sub

    End Class

End Namespace
