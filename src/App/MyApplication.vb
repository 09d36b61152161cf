Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The program starts with the main window.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.App.MainForm
        End Sub
    End Class
End Namespace
