Namespace App
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents panelStarting As System.Windows.Forms.Panel
    Friend WithEvents panelWelcome As System.Windows.Forms.Panel
    Friend WithEvents labelStep1 As System.Windows.Forms.Label
    Friend WithEvents panelListHolder As System.Windows.Forms.Panel
    Friend WithEvents panelListContainer As System.Windows.Forms.Panel
    Friend WithEvents buttonStep1 As System.Windows.Forms.Button
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents labelStep4 As System.Windows.Forms.Label
    Friend WithEvents panelDetailed As System.Windows.Forms.Panel
    Friend WithEvents labelStep6 As System.Windows.Forms.Label
    Friend WithEvents panelAppDetailedHolder As System.Windows.Forms.Panel
    Friend WithEvents panelAppDetailedContainer As System.Windows.Forms.Panel
    Friend WithEvents buttonStep3 As System.Windows.Forms.Button
    Friend WithEvents panelLog As System.Windows.Forms.Panel
    Friend WithEvents textLog As System.Windows.Forms.TextBox
    Friend WithEvents buttonStep5 As System.Windows.Forms.Button
    Friend WithEvents buttonStep6 As System.Windows.Forms.Button
    Friend WithEvents pictureIcon1 As System.Windows.Forms.PictureBox
    Friend WithEvents buttonStep2 As System.Windows.Forms.Button
    Friend WithEvents labelStep11 As System.Windows.Forms.Label
    Friend WithEvents labelStep2 As System.Windows.Forms.Label
    Friend WithEvents buttonStep4 As System.Windows.Forms.Button
    Friend WithEvents labelStep8 As System.Windows.Forms.Label
    Friend WithEvents labelStep12 As System.Windows.Forms.Label
    Friend WithEvents panelPreparingCleanup As System.Windows.Forms.Panel
    Friend WithEvents labelStep13 As System.Windows.Forms.Label
    Friend WithEvents panelCleanup As System.Windows.Forms.Panel
    Friend WithEvents buttonStep7 As System.Windows.Forms.Button
    Friend WithEvents labelStep14 As System.Windows.Forms.Label
    Friend WithEvents panelDone As System.Windows.Forms.Panel
    Friend WithEvents labelStep15 As System.Windows.Forms.Label
    Friend WithEvents buttonStep8 As System.Windows.Forms.Button
    Friend WithEvents buttonStep9 As System.Windows.Forms.Button
    Friend WithEvents labelStep19 As System.Windows.Forms.Label
    Friend WithEvents pictureIcon2 As System.Windows.Forms.PictureBox
    Friend WithEvents buttonStep10 As System.Windows.Forms.Button
    Friend WithEvents pictureIcon3 As System.Windows.Forms.PictureBox
    Friend WithEvents labelStep3 As System.Windows.Forms.Label
    Friend WithEvents labelStep5 As System.Windows.Forms.Label
    Friend WithEvents pictureIcon4 As System.Windows.Forms.PictureBox
    Friend WithEvents labelStep7 As System.Windows.Forms.Label
    Friend WithEvents linkLabelStep1 As System.Windows.Forms.LinkLabel
    Friend WithEvents labelStep9 As System.Windows.Forms.Label
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents labelStep17 As System.Windows.Forms.Label
    Friend WithEvents labelStep16 As System.Windows.Forms.Label
    Friend WithEvents labelStep18 As System.Windows.Forms.Label
    Friend WithEvents labelStep10 As System.Windows.Forms.Label
    Friend WithEvents panelWarning As System.Windows.Forms.Panel
    Friend WithEvents labelStep20 As System.Windows.Forms.Label
    Friend WithEvents buttonStep11 As System.Windows.Forms.Button
    Friend WithEvents labelStep21 As System.Windows.Forms.Label
    Friend WithEvents labelStep24 As System.Windows.Forms.Label
    Friend WithEvents labelStep23 As System.Windows.Forms.Label
    Friend WithEvents labelStep22 As System.Windows.Forms.Label
    Friend WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents labelStep25 As System.Windows.Forms.Label
    Friend WithEvents labelStep27 As System.Windows.Forms.Label
    Friend WithEvents labelStep26 As System.Windows.Forms.Label
    Friend WithEvents linkNewsline As System.Windows.Forms.LinkLabel
End Class
End Namespace
