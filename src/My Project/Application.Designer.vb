Namespace My

    'The program's start: the application framework opens Mainform's default instance as the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FamilyBirthdays.Mainform
        End Sub

        'Under Mono, GDI text rendering leaves a bordered AutoSize label (Label1, the age) blank.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
