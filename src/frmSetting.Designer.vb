Partial Class frmSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbCert As System.Windows.Forms.RadioButton
    Friend WithEvents rbStudy As System.Windows.Forms.RadioButton
    Friend WithEvents grpBas As System.Windows.Forms.GroupBox
    Friend WithEvents tabAdvanced As System.Windows.Forms.TabPage
    Friend WithEvents tabBasic As System.Windows.Forms.TabPage
    Friend WithEvents tabCtrSetting As System.Windows.Forms.TabControl
    Friend WithEvents grpAdv As System.Windows.Forms.GroupBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblNumQ As System.Windows.Forms.Label
    Friend WithEvents grpMode As System.Windows.Forms.GroupBox
    Friend WithEvents lblMoreinfo As System.Windows.Forms.Label
    Friend WithEvents lblMaxQ As System.Windows.Forms.Label
    Friend WithEvents nudNumQ As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblScoreRange As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents nudPScore As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtExamNum As System.Windows.Forms.TextBox
    Friend WithEvents chkProgressive As System.Windows.Forms.CheckBox
    Friend WithEvents btnMaxQ As System.Windows.Forms.Button
    Friend WithEvents rbGameMode As System.Windows.Forms.RadioButton
    Friend WithEvents btnDefaultPScore As System.Windows.Forms.Button
    Friend WithEvents chkReviewButton As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents rbCertMode As System.Windows.Forms.RadioButton
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents rbStudyMode As System.Windows.Forms.RadioButton
    Friend WithEvents chkPauseAllowed As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimer As System.Windows.Forms.CheckBox
    Friend WithEvents lblPassingScore As System.Windows.Forms.Label
    Friend WithEvents chkPreviousButton As System.Windows.Forms.CheckBox
    Friend WithEvents nudTimerSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSPQ As System.Windows.Forms.Label
    Friend WithEvents chkPassFail As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowAns As System.Windows.Forms.CheckBox
    Friend WithEvents rbGame As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSetting))
        Me.rbCertMode = New System.Windows.Forms.RadioButton
        Me.rbStudyMode = New System.Windows.Forms.RadioButton
        Me.chkPauseAllowed = New System.Windows.Forms.CheckBox
        Me.grpAdv = New System.Windows.Forms.GroupBox
        Me.txtExamNum = New System.Windows.Forms.TextBox
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.chkProgressive = New System.Windows.Forms.CheckBox
        Me.chkPassFail = New System.Windows.Forms.CheckBox
        Me.chkShowAns = New System.Windows.Forms.CheckBox
        Me.lblSPQ = New System.Windows.Forms.Label
        Me.chkReviewButton = New System.Windows.Forms.CheckBox
        Me.nudTimerSecond = New System.Windows.Forms.NumericUpDown
        Me.chkPreviousButton = New System.Windows.Forms.CheckBox
        Me.chkTimer = New System.Windows.Forms.CheckBox
        Me.lblNumQ = New System.Windows.Forms.Label
        Me.nudNumQ = New System.Windows.Forms.NumericUpDown
        Me.lblPassingScore = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.rbGameMode = New System.Windows.Forms.RadioButton
        Me.btnHelp = New System.Windows.Forms.Button
        Me.tabCtrSetting = New System.Windows.Forms.TabControl
        Me.tabBasic = New System.Windows.Forms.TabPage
        Me.grpMode = New System.Windows.Forms.GroupBox
        Me.lblMoreinfo = New System.Windows.Forms.Label
        Me.rbGame = New System.Windows.Forms.RadioButton
        Me.rbStudy = New System.Windows.Forms.RadioButton
        Me.rbCert = New System.Windows.Forms.RadioButton
        Me.grpBas = New System.Windows.Forms.GroupBox
        Me.btnDefaultPScore = New System.Windows.Forms.Button
        Me.btnMaxQ = New System.Windows.Forms.Button
        Me.nudPScore = New System.Windows.Forms.NumericUpDown
        Me.lblScoreRange = New System.Windows.Forms.Label
        Me.lblMaxQ = New System.Windows.Forms.Label
        Me.tabAdvanced = New System.Windows.Forms.TabPage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpAdv.SuspendLayout()
        CType(Me.nudTimerSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNumQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCtrSetting.SuspendLayout()
        Me.tabBasic.SuspendLayout()
        Me.grpMode.SuspendLayout()
        Me.grpBas.SuspendLayout()
        CType(Me.nudPScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAdvanced.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbCertMode
        '
        Me.rbCertMode.Location = New System.Drawing.Point(16, 8)
        Me.rbCertMode.Name = "rbCertMode"
        Me.rbCertMode.Size = New System.Drawing.Size(128, 24)
        Me.rbCertMode.TabIndex = 1
        Me.rbCertMode.Text = "Certification Mode"
        '
        'rbStudyMode
        '
        Me.rbStudyMode.Location = New System.Drawing.Point(144, 8)
        Me.rbStudyMode.Name = "rbStudyMode"
        Me.rbStudyMode.Size = New System.Drawing.Size(96, 24)
        Me.rbStudyMode.TabIndex = 2
        Me.rbStudyMode.Text = "Study Mode"
        '
        'chkPauseAllowed
        '
        Me.chkPauseAllowed.Checked = True
        Me.chkPauseAllowed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPauseAllowed.Location = New System.Drawing.Point(24, 40)
        Me.chkPauseAllowed.Name = "chkPauseAllowed"
        Me.chkPauseAllowed.Size = New System.Drawing.Size(176, 24)
        Me.chkPauseAllowed.TabIndex = 17
        Me.chkPauseAllowed.Text = "Pause allowed"
        '
        'grpAdv
        '
        Me.grpAdv.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtExamNum, Me.txtUserName, Me.chkProgressive, Me.chkPassFail, Me.chkShowAns, Me.lblSPQ, Me.chkReviewButton, Me.nudTimerSecond, Me.chkPreviousButton, Me.chkTimer, Me.chkPauseAllowed})
        Me.grpAdv.Location = New System.Drawing.Point(8, 30)
        Me.grpAdv.Name = "grpAdv"
        Me.grpAdv.Size = New System.Drawing.Size(344, 194)
        Me.grpAdv.TabIndex = 3
        Me.grpAdv.TabStop = False
        '
        'txtExamNum
        '
        Me.txtExamNum.Location = New System.Drawing.Point(248, 80)
        Me.txtExamNum.Name = "txtExamNum"
        Me.txtExamNum.Size = New System.Drawing.Size(72, 20)
        Me.txtExamNum.TabIndex = 80
        Me.txtExamNum.Text = "txtExamNum"
        Me.txtExamNum.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(248, 112)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(72, 20)
        Me.txtUserName.TabIndex = 79
        Me.txtUserName.Text = "txtUserName"
        Me.txtUserName.Visible = False
        '
        'chkProgressive
        '
        Me.chkProgressive.Location = New System.Drawing.Point(24, 152)
        Me.chkProgressive.Name = "chkProgressive"
        Me.chkProgressive.Size = New System.Drawing.Size(312, 16)
        Me.chkProgressive.TabIndex = 21
        Me.chkProgressive.Text = "Progressive score (continue only if you answer correctly)"
        '
        'chkPassFail
        '
        Me.chkPassFail.Location = New System.Drawing.Point(24, 128)
        Me.chkPassFail.Name = "chkPassFail"
        Me.chkPassFail.Size = New System.Drawing.Size(176, 16)
        Me.chkPassFail.TabIndex = 20
        Me.chkPassFail.Text = "Show Passed or Failed only"
        '
        'chkShowAns
        '
        Me.chkShowAns.Checked = True
        Me.chkShowAns.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowAns.Location = New System.Drawing.Point(24, 168)
        Me.chkShowAns.Name = "chkShowAns"
        Me.chkShowAns.Size = New System.Drawing.Size(208, 16)
        Me.chkShowAns.TabIndex = 22
        Me.chkShowAns.Text = "Show items/answers after test"
        '
        'lblSPQ
        '
        Me.lblSPQ.Location = New System.Drawing.Point(160, 16)
        Me.lblSPQ.Name = "lblSPQ"
        Me.lblSPQ.Size = New System.Drawing.Size(128, 23)
        Me.lblSPQ.TabIndex = 7
        Me.lblSPQ.Text = "seconds per question"
        Me.lblSPQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReviewButton
        '
        Me.chkReviewButton.Checked = True
        Me.chkReviewButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReviewButton.Location = New System.Drawing.Point(24, 96)
        Me.chkReviewButton.Name = "chkReviewButton"
        Me.chkReviewButton.Size = New System.Drawing.Size(208, 16)
        Me.chkReviewButton.TabIndex = 19
        Me.chkReviewButton.Tag = ""
        Me.chkReviewButton.Text = "Display Review button"
        '
        'nudTimerSecond
        '
        Me.nudTimerSecond.Location = New System.Drawing.Point(120, 16)
        Me.nudTimerSecond.Name = "nudTimerSecond"
        Me.nudTimerSecond.Size = New System.Drawing.Size(40, 20)
        Me.nudTimerSecond.TabIndex = 16
        Me.nudTimerSecond.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'chkPreviousButton
        '
        Me.chkPreviousButton.Checked = True
        Me.chkPreviousButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPreviousButton.Location = New System.Drawing.Point(24, 72)
        Me.chkPreviousButton.Name = "chkPreviousButton"
        Me.chkPreviousButton.Size = New System.Drawing.Size(208, 24)
        Me.chkPreviousButton.TabIndex = 18
        Me.chkPreviousButton.Text = "Display Previous button"
        '
        'chkTimer
        '
        Me.chkTimer.Checked = True
        Me.chkTimer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTimer.Location = New System.Drawing.Point(24, 18)
        Me.chkTimer.Name = "chkTimer"
        Me.chkTimer.Size = New System.Drawing.Size(96, 16)
        Me.chkTimer.TabIndex = 15
        Me.chkTimer.Text = "Time limited"
        '
        'lblNumQ
        '
        Me.lblNumQ.Location = New System.Drawing.Point(24, 16)
        Me.lblNumQ.Name = "lblNumQ"
        Me.lblNumQ.Size = New System.Drawing.Size(112, 24)
        Me.lblNumQ.TabIndex = 82
        Me.lblNumQ.Text = "Number of Question:"
        Me.lblNumQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudNumQ
        '
        Me.nudNumQ.Location = New System.Drawing.Point(136, 16)
        Me.nudNumQ.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNumQ.Name = "nudNumQ"
        Me.nudNumQ.Size = New System.Drawing.Size(48, 20)
        Me.nudNumQ.TabIndex = 1
        Me.nudNumQ.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lblPassingScore
        '
        Me.lblPassingScore.Location = New System.Drawing.Point(24, 48)
        Me.lblPassingScore.Name = "lblPassingScore"
        Me.lblPassingScore.Size = New System.Drawing.Size(80, 24)
        Me.lblPassingScore.TabIndex = 8
        Me.lblPassingScore.Text = "Passing Score:"
        Me.lblPassingScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(224, 280)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(72, 24)
        Me.btnApply.TabIndex = 10
        Me.btnApply.Text = "&Apply"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(144, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "&Cancel"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(64, 280)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 24)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "&OK"
        '
        'rbGameMode
        '
        Me.rbGameMode.Location = New System.Drawing.Point(248, 8)
        Me.rbGameMode.Name = "rbGameMode"
        Me.rbGameMode.Size = New System.Drawing.Size(96, 24)
        Me.rbGameMode.TabIndex = 3
        Me.rbGameMode.Text = "Game Mode"
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(304, 280)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(72, 24)
        Me.btnHelp.TabIndex = 11
        Me.btnHelp.Text = "&Help"
        '
        'tabCtrSetting
        '
        Me.tabCtrSetting.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabBasic, Me.tabAdvanced})
        Me.tabCtrSetting.Location = New System.Drawing.Point(8, 8)
        Me.tabCtrSetting.Name = "tabCtrSetting"
        Me.tabCtrSetting.SelectedIndex = 0
        Me.tabCtrSetting.Size = New System.Drawing.Size(368, 264)
        Me.tabCtrSetting.TabIndex = 0
        '
        'tabBasic
        '
        Me.tabBasic.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpMode, Me.grpBas})
        Me.tabBasic.Location = New System.Drawing.Point(4, 22)
        Me.tabBasic.Name = "tabBasic"
        Me.tabBasic.Size = New System.Drawing.Size(360, 238)
        Me.tabBasic.TabIndex = 0
        Me.tabBasic.Text = "Basic"
        '
        'grpMode
        '
        Me.grpMode.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblMoreinfo, Me.rbGame, Me.rbStudy, Me.rbCert})
        Me.grpMode.Location = New System.Drawing.Point(16, 96)
        Me.grpMode.Name = "grpMode"
        Me.grpMode.Size = New System.Drawing.Size(328, 128)
        Me.grpMode.TabIndex = 88
        Me.grpMode.TabStop = False
        Me.grpMode.Text = "Testing Mode"
        '
        'lblMoreinfo
        '
        Me.lblMoreinfo.Location = New System.Drawing.Point(32, 104)
        Me.lblMoreinfo.Name = "lblMoreinfo"
        Me.lblMoreinfo.Size = New System.Drawing.Size(208, 16)
        Me.lblMoreinfo.TabIndex = 87
        Me.lblMoreinfo.Text = "(See Advanced Setting for more info.)"
        '
        'rbGame
        '
        Me.rbGame.Location = New System.Drawing.Point(32, 72)
        Me.rbGame.Name = "rbGame"
        Me.rbGame.Size = New System.Drawing.Size(96, 24)
        Me.rbGame.TabIndex = 7
        Me.rbGame.Text = "&Game Mode"
        '
        'rbStudy
        '
        Me.rbStudy.Location = New System.Drawing.Point(32, 48)
        Me.rbStudy.Name = "rbStudy"
        Me.rbStudy.Size = New System.Drawing.Size(96, 24)
        Me.rbStudy.TabIndex = 6
        Me.rbStudy.Text = "&Study Mode"
        '
        'rbCert
        '
        Me.rbCert.Location = New System.Drawing.Point(32, 24)
        Me.rbCert.Name = "rbCert"
        Me.rbCert.Size = New System.Drawing.Size(128, 24)
        Me.rbCert.TabIndex = 5
        Me.rbCert.Text = "&Certification Mode"
        '
        'grpBas
        '
        Me.grpBas.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnDefaultPScore, Me.btnMaxQ, Me.nudPScore, Me.lblScoreRange, Me.lblMaxQ, Me.nudNumQ, Me.lblNumQ, Me.lblPassingScore})
        Me.grpBas.Location = New System.Drawing.Point(16, 8)
        Me.grpBas.Name = "grpBas"
        Me.grpBas.Size = New System.Drawing.Size(328, 80)
        Me.grpBas.TabIndex = 83
        Me.grpBas.TabStop = False
        Me.grpBas.Text = "Customize Test"
        '
        'btnDefaultPScore
        '
        Me.btnDefaultPScore.Location = New System.Drawing.Point(256, 48)
        Me.btnDefaultPScore.Name = "btnDefaultPScore"
        Me.btnDefaultPScore.Size = New System.Drawing.Size(56, 23)
        Me.btnDefaultPScore.TabIndex = 4
        Me.btnDefaultPScore.Text = "&Default"
        '
        'btnMaxQ
        '
        Me.btnMaxQ.Location = New System.Drawing.Point(256, 16)
        Me.btnMaxQ.Name = "btnMaxQ"
        Me.btnMaxQ.Size = New System.Drawing.Size(56, 23)
        Me.btnMaxQ.TabIndex = 2
        Me.btnMaxQ.Text = "&Max."
        '
        'nudPScore
        '
        Me.nudPScore.Location = New System.Drawing.Point(136, 48)
        Me.nudPScore.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPScore.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudPScore.Name = "nudPScore"
        Me.nudPScore.Size = New System.Drawing.Size(48, 20)
        Me.nudPScore.TabIndex = 3
        Me.nudPScore.Tag = "9"
        Me.nudPScore.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'lblScoreRange
        '
        Me.lblScoreRange.Location = New System.Drawing.Point(184, 48)
        Me.lblScoreRange.Name = "lblScoreRange"
        Me.lblScoreRange.Size = New System.Drawing.Size(72, 24)
        Me.lblScoreRange.TabIndex = 84
        Me.lblScoreRange.Text = "(500 .. 1000 )"
        Me.lblScoreRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMaxQ
        '
        Me.lblMaxQ.Location = New System.Drawing.Point(184, 16)
        Me.lblMaxQ.Name = "lblMaxQ"
        Me.lblMaxQ.Size = New System.Drawing.Size(64, 24)
        Me.lblMaxQ.TabIndex = 83
        Me.lblMaxQ.Text = "(1 .. 50)"
        Me.lblMaxQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpAdv, Me.rbCertMode, Me.rbGameMode, Me.rbStudyMode})
        Me.tabAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.tabAdvanced.Size = New System.Drawing.Size(360, 238)
        Me.tabAdvanced.TabIndex = 1
        Me.tabAdvanced.Text = "Advanced"
        '
        'frmSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 309)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabCtrSetting, Me.btnHelp, Me.btnClose, Me.btnCancel, Me.btnApply})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        Me.grpAdv.ResumeLayout(False)
        CType(Me.nudTimerSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNumQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCtrSetting.ResumeLayout(False)
        Me.tabBasic.ResumeLayout(False)
        Me.grpMode.ResumeLayout(False)
        Me.grpBas.ResumeLayout(False)
        CType(Me.nudPScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdvanced.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
