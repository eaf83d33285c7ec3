Namespace My

    'The Visual Basic application framework: with MyType WindowsForms the compiler supplies Sub Main,
    'which runs this class.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LMTDCalculator.start
        End Sub
    End Class
End Namespace
