Namespace My

    ' Starts the program on frmMain, the main window, through the compiler's application framework.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.frmMain
        End Sub
    End Class
End Namespace
