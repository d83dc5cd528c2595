Public Class Debugger

    ''' <summary>
    ''' Shows the debug.html that Main.PPRDebugger has just written, under the same naming rule.
    ''' </summary>
    Private Sub Debugger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(Application.StartupPath() & "debug.html")
    End Sub
End Class
