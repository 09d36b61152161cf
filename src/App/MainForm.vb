Namespace App
    <Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Public Class MainForm
        Inherits System.Windows.Forms.Form

#Region "Declarations"
        ''' <summary>
        ''' Container that Dispose releases when the form is disposed; it may stay Nothing, which
        ''' Dispose checks before using it.
        ''' </summary>
        Private _components As System.ComponentModel.IContainer
        ''' <summary>
        ''' Each control is declared WithEvents, so handlers with a Handles clause attach when the
        ''' field is assigned and detach when it is replaced. Until assigned, every field here is
        ''' Nothing.
        ''' </summary>
        Friend WithEvents Panel_Starting As Panel
        Friend WithEvents Panel_Welcome As Panel
        Friend WithEvents Label1 As Label
        Friend WithEvents Panel_List_Holder As Panel
        Friend WithEvents Panel_List_Container As Panel
        Friend WithEvents Button1 As Button
        Friend WithEvents Panel_Main As Panel
        Friend WithEvents Label4 As Label
        Friend WithEvents Panel_Detailed As Panel
        Friend WithEvents Label6 As Label
        Friend WithEvents Panel_AppDetailed_Holder As Panel
        Friend WithEvents Panel_AppDetailed_Container As Panel
        Friend WithEvents Button3 As Button
        Friend WithEvents Panel_Log As Panel
        Friend WithEvents TextBox1 As TextBox
        Friend WithEvents Button5 As Button
        Friend WithEvents Button6 As Button
        Friend WithEvents PictureBox1 As PictureBox
        Friend WithEvents Button2 As Button
        Friend WithEvents Label11 As Label
        Friend WithEvents Label2 As Label
        Friend WithEvents Button4 As Button
        Friend WithEvents Label8 As Label
        Friend WithEvents Label12 As Label
        Friend WithEvents Panel_PreparingCleanup As Panel
        Friend WithEvents Label13 As Label
        Friend WithEvents Panel_Cleanup As Panel
        Friend WithEvents Button7 As Button
        Friend WithEvents Label14 As Label
        Friend WithEvents Panel_DONE As Panel
        Friend WithEvents Label15 As Label
        Friend WithEvents Button8 As Button
        Friend WithEvents Button9 As Button
        Friend WithEvents Label19 As Label
        Friend WithEvents PictureBox2 As PictureBox
        Friend WithEvents Button10 As Button
        Friend WithEvents PictureBox3 As PictureBox
        Friend WithEvents Label3 As Label
        Friend WithEvents Label5 As Label
        Friend WithEvents PictureBox4 As PictureBox
        Friend WithEvents Label7 As Label
        Friend WithEvents LinkLabel1 As LinkLabel
        Friend WithEvents Label9 As Label
        Friend WithEvents ProgressBar1 As ProgressBar
        Friend WithEvents Label17 As Label
        Friend WithEvents Label16 As Label
        Friend WithEvents Label18 As Label
        Friend WithEvents Label10 As Label
        Friend WithEvents Panel_Warning As Panel
        Friend WithEvents Label20 As Label
        Friend WithEvents Button11 As Button
        Friend WithEvents Label21 As Label
        Friend WithEvents Label24 As Label
        Friend WithEvents Label23 As Label
        Friend WithEvents Label22 As Label
        Friend WithEvents Label25 As Label
        Friend WithEvents Label27 As Label
        Friend WithEvents Label26 As Label
        Friend WithEvents newsline As LinkLabel
        Friend WithEvents Panel_Settings As Panel
        Friend WithEvents PanelNavigatorMain As Panel
        Friend WithEvents PanelNavigatorSide1 As Panel
        Friend WithEvents PanelNavigatorSide2 As Panel
        Friend WithEvents CheckBox2 As CheckBox
        Friend WithEvents CheckBox3 As CheckBox
        Friend WithEvents CheckBox4 As CheckBox
        Friend WithEvents Button12 As Button
        Friend WithEvents CheckBox5 As CheckBox
        Friend WithEvents Label28 As Label
        Friend WithEvents CheckBox6 As CheckBox
        Friend WithEvents PanelNavigatorSide3 As Panel
        Friend WithEvents Label29 As Label
        Friend WithEvents CheckBox8 As CheckBox
        Friend WithEvents LinkLabel3 As LinkLabel
        Friend WithEvents LinkLabel2 As LinkLabel
        Friend WithEvents CheckBox9 As CheckBox
        Friend WithEvents LinkLabel4 As LinkLabel
        Friend WithEvents CheckBox10 As CheckBox

        ''' <summary>
        ''' The array fields start as empty arrays rather than Nothing, so Length is 0 and loops
        ''' over them run zero times without a null check.
        ''' </summary>
        Private _highlightMode As Boolean = False
        Private _entryKeys As String() = {}
        Private _entries As New Dictionary(Of String, CleanupItem)
        Private _rows As CleanupTarget() = {}
        Private _excludedPaths As String() = {}
        Private _pendingPaths As String() = {}
        ''' <summary>
        ''' Both string fields take the value returned by AppInfo.AppPaths.O(). VB runs field
        ''' initializers inside the constructor, before the body's InitializeControls call, so the
        ''' value is fixed once per form instance.
        ''' </summary>
        Private _currentPage As String = AppInfo.AppPaths.O()
        Private _tempPath As String = AppInfo.AppPaths.O()
        Private _errorPaths As String() = {}
        ''' <summary>
        ''' Each New Timer is created idle and raises nothing until it is enabled or started
        ''' elsewhere.
        ''' </summary>
        Private _tickTimer As New Timer
        Private _cancelRequested As Boolean = False
        Private _logLines As String() = {}
        Private _isPaused As Boolean = False
        Private _cleanupState As Object() = {}
        Private _isCleaning As Boolean = False
        Private _isDone As Boolean = False
        ''' <summary>
        ''' A new Stopwatch starts stopped at zero and measures only after Start is called.
        ''' </summary>
        Private _totalTimer As New Stopwatch
        Private _cache As New Hashtable
        Private _loadWatch As New Stopwatch
        Private _progressTimer As New Timer
        ''' <summary>
        ''' Both indexes start at -1, which is outside any zero-based index, so code can treat them
        ''' as "nothing current or selected" until a real position is stored.
        ''' </summary>
        Private _currentIndex As Integer = -1
        Private _selectedIndex As Integer = -1
        ''' <summary>
        ''' The flag values are distinct powers of two, so they combine into one Long with Or and
        ''' are tested with And. For example, FlagRecycleBin Or FlagBrowserCache gives 5, and 5 And
        ''' FlagTempFiles gives 0, so temp files are not set.
        ''' </summary>
        Private Const FlagRecycleBin As Long = 1
        Private Const FlagTempFiles As Long = 2
        Private Const FlagBrowserCache As Long = 4
        Private _resultItems As Object() = {}
        Private _refreshTimer As New Timer
        Private _elapsedTimer As New Stopwatch

        ''' <summary>
        ''' Binds to the shell32 export named in Alias, so callers use EmptyRecycleBin. The
        ''' arguments follow SHEmptyRecycleBin: an owner window handle, a root path, and flags that
        ''' control the confirmation, progress and sound behavior.
        ''' </summary>
        Public Declare Ansi Function EmptyRecycleBin Lib "shell32" Alias "SHEmptyRecycleBinA" (ByVal hwnd As IntPtr, ByVal rootPath As String, ByVal flags As Integer) As Integer
        ''' <summary>
        ''' SHUpdateRecycleBinIcon asks the shell to refresh the Recycle Bin icon, for example after
        ''' it has been emptied.
        ''' </summary>
        Public Declare Auto Function UpdateRecycleBinIcon Lib "shell32" Alias "SHUpdateRecycleBinIcon" () As Integer
#End Region

        ''' <summary>
        ''' The only step is InitializeControls, so the control fields are usable only after that
        ''' call returns.
        ''' </summary>
        Public Sub New()
            InitializeControls()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                ' The components are released only when disposing is True, meaning a Dispose call
                ' rather than finalization, because managed objects may already be gone during
                ' finalization.
                If disposing AndAlso _components IsNot Nothing Then
                    _components.Dispose()
                End If
            Finally
                ' Placing this in Finally means the base form is still disposed even if releasing
                ' the components throws.
                MyBase.Dispose(disposing)
            End Try
        End Sub

    End Class
End Namespace
