Namespace App.Dialogs
Partial Class CleanerForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.BannerPictureBox = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.WebsiteLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.ThumbnailPictureBox = New System.Windows.Forms.PictureBox()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.StepLabel = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.SidebarPanel = New System.Windows.Forms.Panel()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.StepPanel = New System.Windows.Forms.Panel()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.FinishButton = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.PreviewPanel = New System.Windows.Forms.Panel()
        Me.DetailsPanel = New System.Windows.Forms.Panel()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.ProgressIndicator = New System.Windows.Forms.ProgressBar()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.SkipButton = New System.Windows.Forms.Button()
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.PercentLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.RetryButton = New System.Windows.Forms.Button()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.SettingsPanel = New System.Windows.Forms.Panel()
        Me.AgreeCheckBox = New System.Windows.Forms.CheckBox()
        Me.LicenseLabel = New System.Windows.Forms.Label()
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.StatusMessageLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.BannerPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        CType(Me.ThumbnailPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SidebarPanel.SuspendLayout()
        Me.StepPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewPanel.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.ToolbarPanel.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.ContactLabel)
        Me.HeaderPanel.Controls.Add(Me.FooterLabel)
        Me.HeaderPanel.Controls.Add(Me.BannerPictureBox)
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(12, 566)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(700, 525)
        Me.HeaderPanel.TabIndex = 0
        '
        'ContactLabel
        '
        Me.ContactLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(1, 231)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(698, 22)
        Me.ContactLabel.TabIndex = 15
        Me.ContactLabel.Text = "Your Data Has Been Updated Successfully."
        Me.ContactLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Century Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(1, 180)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(698, 47)
        Me.FooterLabel.TabIndex = 14
        Me.FooterLabel.Text = "Success!"
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BannerPictureBox
        '
        Me.BannerPictureBox.Location = New System.Drawing.Point(300, 60)
        Me.BannerPictureBox.Name = "BannerPictureBox"
        Me.BannerPictureBox.Size = New System.Drawing.Size(100, 100)
        Me.BannerPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BannerPictureBox.TabIndex = 13
        Me.BannerPictureBox.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(1, 480)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(698, 25)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Register >"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FooterPanel
        '
        Me.FooterPanel.Controls.Add(Me.WebsiteLinkLabel)
        Me.FooterPanel.Controls.Add(Me.ProgressLabel)
        Me.FooterPanel.Controls.Add(Me.ThumbnailPictureBox)
        Me.FooterPanel.Controls.Add(Me.IconPictureBox)
        Me.FooterPanel.Controls.Add(Me.ErrorLabel)
        Me.FooterPanel.Controls.Add(Me.HelpButton)
        Me.FooterPanel.Controls.Add(Me.StatusLabel)
        Me.FooterPanel.Controls.Add(Me.HintLabel)
        Me.FooterPanel.Controls.Add(Me.StepLabel)
        Me.FooterPanel.Controls.Add(Me.BackButton)
        Me.FooterPanel.Location = New System.Drawing.Point(1041, 566)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(700, 525)
        Me.FooterPanel.TabIndex = 1
        '
        'WebsiteLinkLabel
        '
        Me.WebsiteLinkLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.WebsiteLinkLabel.Location = New System.Drawing.Point(1, 290)
        Me.WebsiteLinkLabel.Name = "WebsiteLinkLabel"
        Me.WebsiteLinkLabel.Size = New System.Drawing.Size(698, 24)
        Me.WebsiteLinkLabel.TabIndex = 16
        Me.WebsiteLinkLabel.TabStop = True
        Me.WebsiteLinkLabel.Text = "Download"
        Me.WebsiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ProgressLabel.Location = New System.Drawing.Point(1, 455)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Size = New System.Drawing.Size(698, 16)
        Me.ProgressLabel.TabIndex = 15
        Me.ProgressLabel.Text = "Don't have an account?"
        Me.ProgressLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ThumbnailPictureBox
        '
        Me.ThumbnailPictureBox.Location = New System.Drawing.Point(300, 60)
        Me.ThumbnailPictureBox.Name = "ThumbnailPictureBox"
        Me.ThumbnailPictureBox.Size = New System.Drawing.Size(100, 100)
        Me.ThumbnailPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ThumbnailPictureBox.TabIndex = 14
        Me.ThumbnailPictureBox.TabStop = False
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Location = New System.Drawing.Point(0, 300)
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.Size = New System.Drawing.Size(697, 33)
        Me.IconPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.IconPictureBox.TabIndex = 12
        Me.IconPictureBox.TabStop = False
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(1, 495)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(698, 16)
        Me.ErrorLabel.TabIndex = 10
        Me.ErrorLabel.Text = "System Information"
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HelpButton
        '
        Me.HelpButton.Location = New System.Drawing.Point(355, 398)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(180, 38)
        Me.HelpButton.TabIndex = 9
        Me.HelpButton.Text = "Minimize"
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(1, 475)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(698, 16)
        Me.StatusLabel.TabIndex = 8
        Me.StatusLabel.Text = "Remove Listed Devices without data loss?"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HintLabel
        '
        Me.HintLabel.Font = New System.Drawing.Font("Century Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(1, 207)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Size = New System.Drawing.Size(698, 28)
        Me.HintLabel.TabIndex = 4
        Me.HintLabel.Text = "Need Help?"
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StepLabel
        '
        Me.StepLabel.Font = New System.Drawing.Font("Century Gothic", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StepLabel.Location = New System.Drawing.Point(1, 240)
        Me.StepLabel.Name = "StepLabel"
        Me.StepLabel.Size = New System.Drawing.Size(698, 57)
        Me.StepLabel.TabIndex = 3
        Me.StepLabel.Text = "Error!"
        Me.StepLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(165, 398)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(180, 38)
        Me.BackButton.TabIndex = 2
        Me.BackButton.Text = "Try Again"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'SidebarPanel
        '
        Me.SidebarPanel.AutoScroll = True
        Me.SidebarPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SidebarPanel.Controls.Add(Me.NavigationPanel)
        Me.SidebarPanel.Location = New System.Drawing.Point(50, 55)
        Me.SidebarPanel.Name = "SidebarPanel"
        Me.SidebarPanel.Size = New System.Drawing.Size(647, 383)
        Me.SidebarPanel.TabIndex = 2
        '
        'NavigationPanel
        '
        Me.NavigationPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NavigationPanel.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanel.Name = "NavigationPanel"
        Me.NavigationPanel.Size = New System.Drawing.Size(593, 27)
        Me.NavigationPanel.TabIndex = 3
        '
        'StepPanel
        '
        Me.StepPanel.Controls.Add(Me.ApplyButton)
        Me.StepPanel.Controls.Add(Me.CancelButton)
        Me.StepPanel.Controls.Add(Me.SidebarPanel)
        Me.StepPanel.Location = New System.Drawing.Point(942, 593)
        Me.StepPanel.Name = "StepPanel"
        Me.StepPanel.Size = New System.Drawing.Size(700, 525)
        Me.StepPanel.TabIndex = 1
        '
        'ApplyButton
        '
        Me.ApplyButton.Location = New System.Drawing.Point(470, 460)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(180, 38)
        Me.ApplyButton.TabIndex = 10
        Me.ApplyButton.Text = "Minimize"
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(284, 460)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(180, 38)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Register Now"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.SubtitleLabel)
        Me.ButtonPanel.Controls.Add(Me.FinishButton)
        Me.ButtonPanel.Controls.Add(Me.LogoPictureBox)
        Me.ButtonPanel.Controls.Add(Me.NextButton)
        Me.ButtonPanel.Controls.Add(Me.PreviewPanel)
        Me.ButtonPanel.Controls.Add(Me.DescriptionLabel)
        Me.ButtonPanel.Location = New System.Drawing.Point(12, 12)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(700, 525)
        Me.ButtonPanel.TabIndex = 1
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SubtitleLabel.Location = New System.Drawing.Point(127, 55)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(45, 15)
        Me.SubtitleLabel.TabIndex = 8
        Me.SubtitleLabel.Text = "system"
        '
        'FinishButton
        '
        Me.FinishButton.Location = New System.Drawing.Point(470, 460)
        Me.FinishButton.Name = "FinishButton"
        Me.FinishButton.Size = New System.Drawing.Size(180, 38)
        Me.FinishButton.TabIndex = 7
        Me.FinishButton.Text = "Minimize"
        Me.FinishButton.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Location = New System.Drawing.Point(47, 20)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(60, 60)
        Me.LogoPictureBox.TabIndex = 6
        Me.LogoPictureBox.TabStop = False
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(284, 460)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(180, 38)
        Me.NextButton.TabIndex = 4
        Me.NextButton.Text = "Register Now"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'PreviewPanel
        '
        Me.PreviewPanel.AutoScroll = True
        Me.PreviewPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewPanel.Controls.Add(Me.DetailsPanel)
        Me.PreviewPanel.Location = New System.Drawing.Point(50, 102)
        Me.PreviewPanel.Name = "PreviewPanel"
        Me.PreviewPanel.Size = New System.Drawing.Size(647, 336)
        Me.PreviewPanel.TabIndex = 3
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DetailsPanel.Location = New System.Drawing.Point(0, 0)
        Me.DetailsPanel.Name = "DetailsPanel"
        Me.DetailsPanel.Size = New System.Drawing.Size(600, 27)
        Me.DetailsPanel.TabIndex = 3
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(125, 26)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(113, 25)
        Me.DescriptionLabel.TabIndex = 0
        Me.DescriptionLabel.Text = "Disabled"
        '
        'SummaryPanel
        '
        Me.SummaryPanel.Controls.Add(Me.VersionLabel)
        Me.SummaryPanel.Controls.Add(Me.BrowseButton)
        Me.SummaryPanel.Controls.Add(Me.PathTextBox)
        Me.SummaryPanel.Location = New System.Drawing.Point(1458, 12)
        Me.SummaryPanel.Name = "SummaryPanel"
        Me.SummaryPanel.Size = New System.Drawing.Size(700, 525)
        Me.SummaryPanel.TabIndex = 2
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(19, 455)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(195, 45)
        Me.VersionLabel.TabIndex = 11
        Me.VersionLabel.Text = "Thank you for being" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a CleanSpace user!"
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(470, 460)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(180, 38)
        Me.BrowseButton.TabIndex = 5
        Me.BrowseButton.Text = "Register Now"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'PathTextBox
        '
        Me.PathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PathTextBox.Location = New System.Drawing.Point(22, 30)
        Me.PathTextBox.MaxLength = 32767000
        Me.PathTextBox.Multiline = True
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PathTextBox.Size = New System.Drawing.Size(675, 406)
        Me.PathTextBox.TabIndex = 1
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Controls.Add(Me.CountLabel)
        Me.OptionsPanel.Location = New System.Drawing.Point(914, 622)
        Me.OptionsPanel.Name = "OptionsPanel"
        Me.OptionsPanel.Size = New System.Drawing.Size(700, 525)
        Me.OptionsPanel.TabIndex = 3
        '
        'CountLabel
        '
        Me.CountLabel.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CountLabel.Location = New System.Drawing.Point(1, 231)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(698, 38)
        Me.CountLabel.TabIndex = 0
        Me.CountLabel.Text = "Update Check"
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.PathLabel)
        Me.ContentPanel.Controls.Add(Me.ProgressIndicator)
        Me.ContentPanel.Controls.Add(Me.HeadingLabel)
        Me.ContentPanel.Controls.Add(Me.NoteLabel)
        Me.ContentPanel.Controls.Add(Me.SkipButton)
        Me.ContentPanel.Location = New System.Drawing.Point(782, 682)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(700, 525)
        Me.ContentPanel.TabIndex = 4
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(53, 95)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(73, 16)
        Me.PathLabel.TabIndex = 19
        Me.PathLabel.Text = "Searching"
        '
        'ProgressIndicator
        '
        Me.ProgressIndicator.Location = New System.Drawing.Point(-2, 512)
        Me.ProgressIndicator.MarqueeAnimationSpeed = 50
        Me.ProgressIndicator.Name = "ProgressIndicator"
        Me.ProgressIndicator.Size = New System.Drawing.Size(704, 16)
        Me.ProgressIndicator.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressIndicator.TabIndex = 14
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(50, 50)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(203, 33)
        Me.HeadingLabel.TabIndex = 13
        Me.HeadingLabel.Text = "Connecting to the server..."
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(51, 125)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(112, 23)
        Me.NoteLabel.TabIndex = 11
        Me.NoteLabel.Text = "Robo Spirit"
        '
        'SkipButton
        '
        Me.SkipButton.Location = New System.Drawing.Point(470, 460)
        Me.SkipButton.Name = "SkipButton"
        Me.SkipButton.Size = New System.Drawing.Size(180, 38)
        Me.SkipButton.TabIndex = 10
        Me.SkipButton.Text = "Minimize"
        Me.SkipButton.UseVisualStyleBackColor = True
        '
        'ToolbarPanel
        '
        Me.ToolbarPanel.Controls.Add(Me.SizeLabel)
        Me.ToolbarPanel.Controls.Add(Me.PercentLabel)
        Me.ToolbarPanel.Controls.Add(Me.TimeLabel)
        Me.ToolbarPanel.Controls.Add(Me.ExitButton)
        Me.ToolbarPanel.Controls.Add(Me.RetryButton)
        Me.ToolbarPanel.Controls.Add(Me.CaptionLabel)
        Me.ToolbarPanel.Location = New System.Drawing.Point(732, 750)
        Me.ToolbarPanel.Name = "ToolbarPanel"
        Me.ToolbarPanel.Size = New System.Drawing.Size(700, 525)
        Me.ToolbarPanel.TabIndex = 4
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SizeLabel.Location = New System.Drawing.Point(53, 95)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(112, 16)
        Me.SizeLabel.TabIndex = 18
        Me.SizeLabel.Text = "Update Failed."
        '
        'PercentLabel
        '
        Me.PercentLabel.AutoSize = True
        Me.PercentLabel.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PercentLabel.Location = New System.Drawing.Point(50, 50)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.Size = New System.Drawing.Size(155, 33)
        Me.PercentLabel.TabIndex = 17
        Me.PercentLabel.Text = "Welcome Back"
        '
        'TimeLabel
        '
        Me.TimeLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(53, 163)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(597, 81)
        Me.TimeLabel.TabIndex = 16
        Me.TimeLabel.Text = ""
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(470, 460)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(180, 38)
        Me.ExitButton.TabIndex = 8
        Me.ExitButton.Text = "Minimize"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'RetryButton
        '
        Me.RetryButton.Location = New System.Drawing.Point(284, 460)
        Me.RetryButton.Name = "RetryButton"
        Me.RetryButton.Size = New System.Drawing.Size(180, 38)
        Me.RetryButton.TabIndex = 7
        Me.RetryButton.Text = "Register Now"
        Me.RetryButton.UseVisualStyleBackColor = True
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(51, 125)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(112, 23)
        Me.CaptionLabel.TabIndex = 6
        Me.CaptionLabel.Text = "Robo Spirit"
        '
        'SettingsPanel
        '
        Me.SettingsPanel.Controls.Add(Me.AgreeCheckBox)
        Me.SettingsPanel.Controls.Add(Me.LicenseLabel)
        Me.SettingsPanel.Controls.Add(Me.TypeLabel)
        Me.SettingsPanel.Controls.Add(Me.DateLabel)
        Me.SettingsPanel.Controls.Add(Me.StatusMessageLabel)
        Me.SettingsPanel.Controls.Add(Me.NameLabel)
        Me.SettingsPanel.Controls.Add(Me.OkButton)
        Me.SettingsPanel.Controls.Add(Me.ModeLabel)
        Me.SettingsPanel.Location = New System.Drawing.Point(741, 12)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(700, 525)
        Me.SettingsPanel.TabIndex = 5
        '
        'AgreeCheckBox
        '
        Me.AgreeCheckBox.AutoSize = True
        Me.AgreeCheckBox.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AgreeCheckBox.Location = New System.Drawing.Point(58, 385)
        Me.AgreeCheckBox.Name = "AgreeCheckBox"
        Me.AgreeCheckBox.Size = New System.Drawing.Size(90, 18)
        Me.AgreeCheckBox.TabIndex = 24
        Me.AgreeCheckBox.Text = "Don't remind me again during this session."
        Me.AgreeCheckBox.UseVisualStyleBackColor = True
        '
        'LicenseLabel
        '
        Me.LicenseLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LicenseLabel.Location = New System.Drawing.Point(55, 350)
        Me.LicenseLabel.Name = "LicenseLabel"
        Me.LicenseLabel.Size = New System.Drawing.Size(595, 36)
        Me.LicenseLabel.TabIndex = 25
        Me.LicenseLabel.Text = "CleanSpace Update client will now open up in your downloads folder. The old file " & _
    "will remain in the CleanSpace folder to be used as a backup file."
        '
        'TypeLabel
        '
        Me.TypeLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(55, 260)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(595, 90)
        Me.TypeLabel.TabIndex = 23
        Me.TypeLabel.Text = "If you have any questions with the update interface, please visit the CleanSpace " & _
    "homepage in the main menu and we will be glad to answer your questions."
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(55, 230)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(595, 30)
        Me.DateLabel.TabIndex = 22
        Me.DateLabel.Text = "The update will run in place of the last standalone executable. If you wish to re" & _
    "vert back, go to the CleanSpace folder and open CleanSpace.exe."
        '
        'StatusMessageLabel
        '
        Me.StatusMessageLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.StatusMessageLabel.Location = New System.Drawing.Point(55, 200)
        Me.StatusMessageLabel.Name = "StatusMessageLabel"
        Me.StatusMessageLabel.Size = New System.Drawing.Size(595, 30)
        Me.StatusMessageLabel.TabIndex = 21
        Me.StatusMessageLabel.Text = "Important!"
        '
        'NameLabel
        '
        Me.NameLabel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(55, 100)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(595, 100)
        Me.NameLabel.TabIndex = 20
        Me.NameLabel.Text = "CleanSpace standalone updater will now connect your old CleanSpace executable to " & _
    "the new one. When updated, your data will be loaded into the program and you may" & _
    " continue cleaning with no data loss. "
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(470, 450)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(180, 38)
        Me.OkButton.TabIndex = 19
        Me.OkButton.Text = "New User Guide"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ModeLabel.Location = New System.Drawing.Point(50, 50)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(183, 33)
        Me.ModeLabel.TabIndex = 18
        Me.ModeLabel.Text = "Updated To v4.0"
        '
        'CleanerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 554)
        Me.Controls.Add(Me.SettingsPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.SummaryPanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.StepPanel)
        Me.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CleanerForm"
        Me.Text = "How can we help you today? | CleanSpace"
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        CType(Me.BannerPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        Me.FooterPanel.PerformLayout()
        CType(Me.ThumbnailPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SidebarPanel.ResumeLayout(False)
        Me.StepPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ButtonPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewPanel.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.SummaryPanel.PerformLayout()
        Me.OptionsPanel.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ToolbarPanel.ResumeLayout(False)
        Me.ToolbarPanel.PerformLayout()
        Me.SettingsPanel.ResumeLayout(False)
        Me.SettingsPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents BannerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents WebsiteLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ThumbnailPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents StepLabel As System.Windows.Forms.Label
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents SidebarPanel As System.Windows.Forms.Panel
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents StepPanel As System.Windows.Forms.Panel
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents FinishButton As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents PreviewPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents SkipButton As System.Windows.Forms.Button
    Friend WithEvents ToolbarPanel As System.Windows.Forms.Panel
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents PercentLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RetryButton As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsPanel As System.Windows.Forms.Panel
    Friend WithEvents AgreeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LicenseLabel As System.Windows.Forms.Label
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents StatusMessageLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ModeLabel As System.Windows.Forms.Label

End Class
End Namespace
