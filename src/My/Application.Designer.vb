Namespace My

    ' The compiler's My template supplies Sub Main, which runs this application; the main window
    ' is Form1.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EasyPlanner.Form1
        End Sub
    End Class
End Namespace
