Namespace App
    ''' <summary>An entry of MainForm's list of cleanup items.</summary>
    Friend Class CleanupItem
    End Class

    ''' <summary>A row of MainForm's cleanup targets.</summary>
    Friend Class CleanupTarget
    End Class
End Namespace

Namespace App.Dialogs
    ''' <summary>The result CleanerForm keeps for one cleaned path.</summary>
    Friend Class CleanupResult
    End Class

    ''' <summary>A drive CleanerForm lists.</summary>
    Friend Class DriveEntry
    End Class

    ''' <summary>The record SHQueryRecycleBinA fills: its own size, the bytes and the items in the bin.</summary>
    Public Structure RecycleBinStatus
        Public cbSize As Integer
        Public i64Size As Long
        Public i64NumItems As Long
    End Structure

    ''' <summary>The same record, for the second QueryRecycleBin overload.</summary>
    Public Structure RecycleBinDetails
        Public cbSize As Integer
        Public i64Size As Long
        Public i64NumItems As Long
    End Structure
End Namespace
