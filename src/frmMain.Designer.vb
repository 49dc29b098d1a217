Partial Class frmMain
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

    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mnuHBar1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHBar2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEBar2 As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnSetting As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents mnuEBar1 As System.Windows.Forms.MenuItem
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExam As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStart As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetting As System.Windows.Forms.MenuItem
    Friend WithEvents mnuContent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUpgrade As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSExam5 As System.Windows.Forms.MenuItem
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Public WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents mnuSExam4 As System.Windows.Forms.MenuItem
    Friend WithEvents lblExam As System.Windows.Forms.Label
    Friend WithEvents panelDefault As System.Windows.Forms.Panel
    Friend WithEvents lblExamChoosed As System.Windows.Forms.Label
    Friend WithEvents mnuSExam3 As System.Windows.Forms.MenuItem
    Friend WithEvents cboExam As System.Windows.Forms.ComboBox
    Friend WithEvents panelExamInfo As System.Windows.Forms.Panel
    Friend WithEvents btnExitMain As System.Windows.Forms.Button
    Friend WithEvents mnuSExam2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnStartExam As System.Windows.Forms.Button
    Friend WithEvents lblExamInfoTitle As System.Windows.Forms.Label
    Friend WithEvents lblExamNum As System.Windows.Forms.Label
    Friend WithEvents txtExamInfo As System.Windows.Forms.TextBox
    Friend WithEvents mnuSExam1 As System.Windows.Forms.MenuItem
    Friend WithEvents lblProgramTitle As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuExam = New System.Windows.Forms.MenuItem
        Me.mnuStart = New System.Windows.Forms.MenuItem
        Me.mnuSExam1 = New System.Windows.Forms.MenuItem
        Me.mnuSExam2 = New System.Windows.Forms.MenuItem
        Me.mnuSExam3 = New System.Windows.Forms.MenuItem
        Me.mnuSExam4 = New System.Windows.Forms.MenuItem
        Me.mnuSExam5 = New System.Windows.Forms.MenuItem
        Me.mnuEBar1 = New System.Windows.Forms.MenuItem
        Me.mnuSetting = New System.Windows.Forms.MenuItem
        Me.mnuEBar2 = New System.Windows.Forms.MenuItem
        Me.mnuUpgrade = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuContent = New System.Windows.Forms.MenuItem
        Me.mnuHBar1 = New System.Windows.Forms.MenuItem
        Me.mnuUpdate = New System.Windows.Forms.MenuItem
        Me.mnuHBar2 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.panelDefault = New System.Windows.Forms.Panel
        Me.cboExam = New System.Windows.Forms.ComboBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.lblExamChoosed = New System.Windows.Forms.Label
        Me.lblExam = New System.Windows.Forms.Label
        Me.lblProgramTitle = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnSetting = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.panelExamInfo = New System.Windows.Forms.Panel
        Me.lblExamNum = New System.Windows.Forms.Label
        Me.lblExamInfoTitle = New System.Windows.Forms.Label
        Me.txtExamInfo = New System.Windows.Forms.TextBox
        Me.btnExitMain = New System.Windows.Forms.Button
        Me.btnStartExam = New System.Windows.Forms.Button
        Me.mnuRegister = New System.Windows.Forms.MenuItem
        Me.panelDefault.SuspendLayout()
        Me.panelExamInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuExam, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "E&xit"
        '
        'mnuExam
        '
        Me.mnuExam.Index = 1
        Me.mnuExam.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStart, Me.mnuEBar1, Me.mnuSetting, Me.mnuEBar2, Me.mnuUpgrade})
        Me.mnuExam.Text = "E&xam"
        '
        'mnuStart
        '
        Me.mnuStart.DefaultItem = True
        Me.mnuStart.Index = 0
        Me.mnuStart.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSExam1, Me.mnuSExam2, Me.mnuSExam3, Me.mnuSExam4, Me.mnuSExam5})
        Me.mnuStart.Text = "&Start"
        '
        'mnuSExam1
        '
        Me.mnuSExam1.Index = 0
        Me.mnuSExam1.Text = "Exam1"
        Me.mnuSExam1.Visible = False
        '
        'mnuSExam2
        '
        Me.mnuSExam2.Index = 1
        Me.mnuSExam2.Text = "Exam2"
        Me.mnuSExam2.Visible = False
        '
        'mnuSExam3
        '
        Me.mnuSExam3.Index = 2
        Me.mnuSExam3.Text = "Exam3"
        Me.mnuSExam3.Visible = False
        '
        'mnuSExam4
        '
        Me.mnuSExam4.Index = 3
        Me.mnuSExam4.Text = "Exam4"
        Me.mnuSExam4.Visible = False
        '
        'mnuSExam5
        '
        Me.mnuSExam5.Index = 4
        Me.mnuSExam5.Text = "Exam5"
        Me.mnuSExam5.Visible = False
        '
        'mnuEBar1
        '
        Me.mnuEBar1.Index = 1
        Me.mnuEBar1.Text = "-"
        '
        'mnuSetting
        '
        Me.mnuSetting.Index = 2
        Me.mnuSetting.Text = "Se&tting"
        '
        'mnuEBar2
        '
        Me.mnuEBar2.Index = 3
        Me.mnuEBar2.Text = "-"
        '
        'mnuUpgrade
        '
        Me.mnuUpgrade.Index = 4
        Me.mnuUpgrade.Text = "Up&grade"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuContent, Me.mnuHBar1, Me.mnuUpdate, Me.mnuHBar2, Me.mnuRegister, Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuContent
        '
        Me.mnuContent.Index = 0
        Me.mnuContent.Text = "&Content"
        '
        'mnuHBar1
        '
        Me.mnuHBar1.Index = 1
        Me.mnuHBar1.Text = "-"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Index = 2
        Me.mnuUpdate.Text = "Chec&k for Updates"
        '
        'mnuHBar2
        '
        Me.mnuHBar2.Index = 3
        Me.mnuHBar2.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 5
        Me.mnuAbout.Text = "&About TestSimulator"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LinkLabel1.Location = New System.Drawing.Point(284, 208)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Check for update"
        Me.LinkLabel1.Visible = False
        '
        'panelDefault
        '
        Me.panelDefault.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelDefault.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboExam, Me.lblUserName, Me.lblExamChoosed, Me.lblExam, Me.lblProgramTitle, Me.txtUserName, Me.LinkLabel1, Me.btnNext, Me.btnSetting, Me.btnExit, Me.btnHelp})
        Me.panelDefault.Location = New System.Drawing.Point(-48, 32)
        Me.panelDefault.Name = "panelDefault"
        Me.panelDefault.Size = New System.Drawing.Size(480, 312)
        Me.panelDefault.TabIndex = 8
        '
        'cboExam
        '
        Me.cboExam.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboExam.Location = New System.Drawing.Point(172, 112)
        Me.cboExam.Name = "cboExam"
        Me.cboExam.Size = New System.Drawing.Size(200, 21)
        Me.cboExam.TabIndex = 1
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(116, 144)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(56, 23)
        Me.lblUserName.TabIndex = 10
        Me.lblUserName.Text = "Name:"
        '
        'lblExamChoosed
        '
        Me.lblExamChoosed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblExamChoosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamChoosed.Location = New System.Drawing.Point(116, 112)
        Me.lblExamChoosed.Name = "lblExamChoosed"
        Me.lblExamChoosed.Size = New System.Drawing.Size(56, 23)
        Me.lblExamChoosed.TabIndex = 9
        Me.lblExamChoosed.Text = "Exam:"
        '
        'lblExam
        '
        Me.lblExam.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblExam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExam.Location = New System.Drawing.Point(36, 56)
        Me.lblExam.Name = "lblExam"
        Me.lblExam.Size = New System.Drawing.Size(400, 40)
        Me.lblExam.TabIndex = 8
        Me.lblExam.Text = "Exam"
        Me.lblExam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgramTitle
        '
        Me.lblProgramTitle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblProgramTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramTitle.Location = New System.Drawing.Point(36, 16)
        Me.lblProgramTitle.Name = "lblProgramTitle"
        Me.lblProgramTitle.Size = New System.Drawing.Size(400, 36)
        Me.lblProgramTitle.TabIndex = 7
        Me.lblProgramTitle.Text = "TestSimulator"
        Me.lblProgramTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(172, 148)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(200, 22)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.Text = ""
        '
        'btnNext
        '
        Me.btnNext.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNext.Location = New System.Drawing.Point(48, 272)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&Next"
        '
        'btnSetting
        '
        Me.btnSetting.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSetting.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetting.Location = New System.Drawing.Point(144, 272)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.TabIndex = 4
        Me.btnSetting.Text = "Se&tting"
        '
        'btnExit
        '
        Me.btnExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Location = New System.Drawing.Point(248, 272)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnHelp.BackColor = System.Drawing.SystemColors.Control
        Me.btnHelp.Location = New System.Drawing.Point(344, 272)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.TabIndex = 6
        Me.btnHelp.Text = "Hel&p"
        '
        'panelExamInfo
        '
        Me.panelExamInfo.BackColor = System.Drawing.Color.Gray
        Me.panelExamInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblExamNum, Me.lblExamInfoTitle, Me.txtExamInfo, Me.btnExitMain, Me.btnStartExam})
        Me.panelExamInfo.Location = New System.Drawing.Point(264, 32)
        Me.panelExamInfo.Name = "panelExamInfo"
        Me.panelExamInfo.Size = New System.Drawing.Size(456, 321)
        Me.panelExamInfo.TabIndex = 9
        Me.panelExamInfo.Visible = False
        '
        'lblExamNum
        '
        Me.lblExamNum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblExamNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamNum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblExamNum.Location = New System.Drawing.Point(160, 80)
        Me.lblExamNum.Name = "lblExamNum"
        Me.lblExamNum.Size = New System.Drawing.Size(152, 24)
        Me.lblExamNum.TabIndex = 4
        Me.lblExamNum.Text = "Exam No"
        Me.lblExamNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblExamInfoTitle
        '
        Me.lblExamInfoTitle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblExamInfoTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamInfoTitle.ForeColor = System.Drawing.SystemColors.Window
        Me.lblExamInfoTitle.Location = New System.Drawing.Point(88, 24)
        Me.lblExamInfoTitle.Name = "lblExamInfoTitle"
        Me.lblExamInfoTitle.Size = New System.Drawing.Size(288, 40)
        Me.lblExamInfoTitle.TabIndex = 3
        Me.lblExamInfoTitle.Text = "Exam Title"
        Me.lblExamInfoTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtExamInfo
        '
        Me.txtExamInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExamInfo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtExamInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamInfo.Location = New System.Drawing.Point(32, 112)
        Me.txtExamInfo.Multiline = True
        Me.txtExamInfo.Name = "txtExamInfo"
        Me.txtExamInfo.Size = New System.Drawing.Size(392, 168)
        Me.txtExamInfo.TabIndex = 0
        Me.txtExamInfo.TabStop = False
        Me.txtExamInfo.Text = "TextBox1"
        '
        'btnExitMain
        '
        Me.btnExitMain.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnExitMain.BackColor = System.Drawing.SystemColors.Control
        Me.btnExitMain.Location = New System.Drawing.Point(328, 288)
        Me.btnExitMain.Name = "btnExitMain"
        Me.btnExitMain.TabIndex = 2
        Me.btnExitMain.Text = "E&xit"
        '
        'btnStartExam
        '
        Me.btnStartExam.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnStartExam.BackColor = System.Drawing.SystemColors.Control
        Me.btnStartExam.Location = New System.Drawing.Point(48, 288)
        Me.btnStartExam.Name = "btnStartExam"
        Me.btnStartExam.TabIndex = 1
        Me.btnStartExam.Text = "&Start"
        '
        'mnuRegister
        '
        Me.mnuRegister.Index = 4
        Me.mnuRegister.Text = "&Register"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(496, 345)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.panelExamInfo, Me.panelDefault})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu
        Me.Name = "frmMain"
        Me.Text = "TestSimulator"
        Me.panelDefault.ResumeLayout(False)
        Me.panelExamInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
