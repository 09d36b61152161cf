Namespace CleanSpace
Module JupiterSettings
    ''' <summary>
    ''' The program's title, from its own assembly information.
    ''' </summary>
    Public ReadOnly softwareTitle As String = New ApplicationServices.AssemblyInfo(Reflection.Assembly.GetExecutingAssembly()).Title
End Module
End Namespace
