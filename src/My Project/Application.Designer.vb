Namespace My

    'The program's start: the application framework opens Mainform's default instance as the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FamilyBirthdays.Mainform
        End Sub
    End Class
End Namespace
