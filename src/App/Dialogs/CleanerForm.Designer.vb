Namespace App.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CleanerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Panel_Starting As System.Windows.Forms.Panel
    Friend WithEvents Panel_Welcome As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_List_Holder As System.Windows.Forms.Panel
    Friend WithEvents Panel_List_Container As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel_Main As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel_Detailed As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel_AppDetailed_Holder As System.Windows.Forms.Panel
    Friend WithEvents Panel_AppDetailed_Container As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel_Log As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel_PreparingCleanup As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel_Cleanup As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel_DONE As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel_Warning As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label

    Private _currentStage As Integer = 0
    Private _isCleaning As Boolean = False
    Private _cancelRequested As Boolean = False
    Private _isPaused As Boolean = False
    Private _pendingPaths As String() = New String() {}
    Private _resultsByPath As New Dictionary(Of String, CleanupResult)()
    Private _driveEntries As DriveEntry() = New DriveEntry() {}
    Private _skippedPaths As String() = New String() {}
    Private _failedPaths As String() = New String() {}
    Private _sessionId As String = Localization.StringTable.j()
    Private _logFileName As String = Localization.StringTable.j()
    Private _queuedFiles As String() = New String() {}
    Private _uiTimer As New System.Windows.Forms.Timer()
    Private _hasWarnings As Boolean = False
    Private _recycledItems As String() = New String() {}
    Private _isRefreshing As Boolean = False
    Private _statusValues As Object() = New Object() {}
    Private _isSilent As Boolean = False
    Private _isStopping As Boolean = False
    Private _totalStopwatch As New Stopwatch()
    Private _itemSizes As New Hashtable()
    Private _stageStopwatch As New Stopwatch()
    Private _animationTimer As New System.Windows.Forms.Timer()
    Private _lastPanelIndex As Integer = -1
    Private _lastListIndex As Integer = -1
    Private Const NoConfirmationFlag As Long = 1
    Private Const NoProgressUiFlag As Long = 2
    Private Const NoSoundFlag As Long = 4
    Private _cleanupTimer As New System.Windows.Forms.Timer()
    Private _cleanupStopwatch As New Stopwatch()

    Public Declare Ansi Function QueryRecycleBin Lib "shell32" Alias "SHQueryRecycleBinA" (ByVal rootPath As String, ByRef info As RecycleBinStatus) As Integer
    Public Declare Ansi Function QueryRecycleBin Lib "shell32" Alias "SHQueryRecycleBinA" (ByVal rootPath As String, ByRef info As RecycleBinDetails) As Integer
    Public Declare Ansi Function EmptyRecycleBin Lib "shell32" Alias "SHEmptyRecycleBinA" (ByVal hwnd As IntPtr, ByVal rootPath As String, ByVal flags As Integer) As Integer
    Public Declare Auto Function UpdateRecycleBinIcon Lib "shell32" Alias "SHUpdateRecycleBinIcon" () As Integer

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
