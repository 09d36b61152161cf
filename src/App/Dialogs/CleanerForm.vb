' Declares the controls of the CleanerForm dialog as Friend WithEvents fields: panels, labels,
' buttons, picture boxes, a text box, a progress bar, a check box and a link label. Friend access
' lets any code in the same assembly read or replace these controls, not only the form itself. No
' field is assigned here, so each one stays Nothing until a control is created and assigned to it.
' Reading a member through a field before then throws NullReferenceException.
Imports System.Management
Imports Microsoft.Win32
Namespace App.Dialogs
Partial Public Class CleanerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control is held WithEvents so CleanerForm methods can attach to its events with
    ''' Handles clauses. Assigning another control to one of these fields moves those handlers to
    ''' the new instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents _startingPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Setting a Panel's Visible to False also hides every control inside it.
    ''' </summary>
    Friend WithEvents _welcomePanel As System.Windows.Forms.Panel
    Friend WithEvents _welcomeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel with AutoScroll set to True shows scroll bars when its child controls extend past
    ''' its bounds.
    ''' </summary>
    Friend WithEvents _listHolderPanel As System.Windows.Forms.Panel
    Friend WithEvents _listContainerPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' If a Button's DialogResult is anything but None, clicking it on a form shown with ShowDialog
    ''' sets the form's DialogResult and closes the form.
    ''' </summary>
    Friend WithEvents _firstButton As System.Windows.Forms.Button
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _summaryLabel As System.Windows.Forms.Label
    Friend WithEvents _detailedPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailedLabel As System.Windows.Forms.Label
    Friend WithEvents _appDetailedHolderPanel As System.Windows.Forms.Panel
    Friend WithEvents _appDetailedContainerPanel As System.Windows.Forms.Panel
    Friend WithEvents _detailedButton As System.Windows.Forms.Button
    Friend WithEvents _logPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A TextBox shows a single line unless Multiline is True. MaxLength limits only what the user
    ''' types, not text set from code. Like every control here, it must be changed on the thread
    ''' that created it, so other threads go through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents _logTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fifthButton As System.Windows.Forms.Button
    Friend WithEvents _sixthButton As System.Windows.Forms.Button
    ''' <summary>
    ''' With the default SizeMode, Normal, the image is drawn at the top-left corner and clipped to
    ''' the box.
    ''' </summary>
    Friend WithEvents _firstPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _secondButton As System.Windows.Forms.Button
    Friend WithEvents _eleventhLabel As System.Windows.Forms.Label
    Friend WithEvents _secondLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthButton As System.Windows.Forms.Button
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _twelfthLabel As System.Windows.Forms.Label
    Friend WithEvents _preparingCleanupPanel As System.Windows.Forms.Panel
    Friend WithEvents _thirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _cleanupPanel As System.Windows.Forms.Panel
    Friend WithEvents _seventhButton As System.Windows.Forms.Button
    Friend WithEvents _fourteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _donePanel As System.Windows.Forms.Panel
    Friend WithEvents _fifteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _eighthButton As System.Windows.Forms.Button
    Friend WithEvents _ninthButton As System.Windows.Forms.Button
    Friend WithEvents _nineteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _secondPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _tenthButton As System.Windows.Forms.Button
    Friend WithEvents _thirdPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _fifthLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _seventhLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel only raises LinkClicked; the target opens only if a handler starts it.
    ''' </summary>
    Friend WithEvents _siteLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents _ninthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Value must stay between Minimum and Maximum (0 and 100 by default), or setting it throws
    ''' ArgumentOutOfRangeException. For example, 7 of 20 items done maps to 35.
    ''' </summary>
    Friend WithEvents _cleanupProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents _seventeenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _eighteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _tenthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls added to this Panel are drawn in its client area and move with it.
    ''' </summary>
    Friend WithEvents _warningPanel As System.Windows.Forms.Panel
    Friend WithEvents _twentiethLabel As System.Windows.Forms.Label
    Friend WithEvents _eleventhButton As System.Windows.Forms.Button
    Friend WithEvents _twentyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyFourthLabel As System.Windows.Forms.Label
    Friend WithEvents _twentyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _twentySecondLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Checked starts False. CheckedChanged fires only when the value actually changes, and that
    ''' includes changes made from code.
    ''' </summary>
    Friend WithEvents _confirmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _twentyFifthLabel As System.Windows.Forms.Label
End Class
End Namespace
