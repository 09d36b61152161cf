' Plays the host's part for the two forms that nothing in the program opens:
' shows the form named on the command line, PluginEditor or CleanerForm.
Module ShowForm
    <System.STAThread()>
    Sub Main(ByVal args() As String)
        Select Case If(args.Length > 0, args(0), "")
            Case "PluginEditor"
                System.Windows.Forms.Application.Run(New CleanSpace.PluginEditor())
            Case "CleanerForm"
                System.Windows.Forms.Application.Run(New App.Dialogs.CleanerForm())
            Case Else
                System.Console.Error.WriteLine("usage: ShowForm PluginEditor|CleanerForm")
        End Select
    End Sub
End Module
