Option Strict On
Option Explicit On


Namespace My

    'The start: the compiler's My template supplies the rest of MyApplication and its Main.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AKB48_All_stars.AKB48
        End Sub
    End Class
End Namespace
