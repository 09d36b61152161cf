Namespace CleanSpace
Module Detection
    ''' <summary>
    ''' The folder of plugin .ini files, beside the program.
    ''' </summary>
    Public pluginsFolder As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location) & "\plugins"
End Module
End Namespace
