Partial Public Class frmTest
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnExhibit As System.Windows.Forms.Button
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnRequiredScore As System.Windows.Forms.Button
    Friend WithEvents btnReviewItem As System.Windows.Forms.Button
    Friend WithEvents btnScore As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMark As System.Windows.Forms.CheckBox
    Friend WithEvents grpBars As System.Windows.Forms.GroupBox
    Friend WithEvents grpQuestion As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents lbl1000 As System.Windows.Forms.Label
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lblCov As System.Windows.Forms.Label
    Friend WithEvents lblExamTitle As System.Windows.Forms.Label
    Friend WithEvents lblMark As System.Windows.Forms.Label
    Friend WithEvents lblPassScore As System.Windows.Forms.Label
    Friend WithEvents lblQ1 As System.Windows.Forms.Label
    Friend WithEvents lblQ2 As System.Windows.Forms.Label
    Friend WithEvents lblQ3 As System.Windows.Forms.Label
    Friend WithEvents lblQ4 As System.Windows.Forms.Label
    Friend WithEvents lblQ5 As System.Windows.Forms.Label
    Friend WithEvents lblQ6 As System.Windows.Forms.Label
    Friend WithEvents lblQ7 As System.Windows.Forms.Label
    Friend WithEvents lblQ8 As System.Windows.Forms.Label
    Friend WithEvents lblQ9 As System.Windows.Forms.Label
    Friend WithEvents lblQ10 As System.Windows.Forms.Label
    Friend WithEvents lblQ11 As System.Windows.Forms.Label
    Friend WithEvents lblQ12 As System.Windows.Forms.Label
    Friend WithEvents lblQ13 As System.Windows.Forms.Label
    Friend WithEvents lblQ14 As System.Windows.Forms.Label
    Friend WithEvents lblQ15 As System.Windows.Forms.Label
    Friend WithEvents lblQ16 As System.Windows.Forms.Label
    Friend WithEvents lblQ17 As System.Windows.Forms.Label
    Friend WithEvents lblQ18 As System.Windows.Forms.Label
    Friend WithEvents lblQ19 As System.Windows.Forms.Label
    Friend WithEvents lblQ20 As System.Windows.Forms.Label
    Friend WithEvents lblQ21 As System.Windows.Forms.Label
    Friend WithEvents lblQ22 As System.Windows.Forms.Label
    Friend WithEvents lblQ23 As System.Windows.Forms.Label
    Friend WithEvents lblQ24 As System.Windows.Forms.Label
    Friend WithEvents lblQ25 As System.Windows.Forms.Label
    Friend WithEvents lblQ26 As System.Windows.Forms.Label
    Friend WithEvents lblQ27 As System.Windows.Forms.Label
    Friend WithEvents lblQ28 As System.Windows.Forms.Label
    Friend WithEvents lblQ29 As System.Windows.Forms.Label
    Friend WithEvents lblQ30 As System.Windows.Forms.Label
    Friend WithEvents lblQ31 As System.Windows.Forms.Label
    Friend WithEvents lblQ32 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblQ33 As System.Windows.Forms.Label
    Friend WithEvents lblQ34 As System.Windows.Forms.Label
    Friend WithEvents lblQ35 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.panelUpper = New System.Windows.Forms.Panel
        Me.chkMark = New System.Windows.Forms.CheckBox
        Me.lblQNum = New System.Windows.Forms.Label
        Me.lblQID = New System.Windows.Forms.Label
        Me.lblReviewTitle = New System.Windows.Forms.Label
        Me.lblMark = New System.Windows.Forms.Label
        Me.lblReviewUsage = New System.Windows.Forms.Label
        Me.lblRemainTime = New System.Windows.Forms.Label
        Me.lblTmp = New System.Windows.Forms.Label
        Me.panelLower = New System.Windows.Forms.Panel
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnReviewItem = New System.Windows.Forms.Button
        Me.btnPause = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.panelMiddle = New System.Windows.Forms.Panel
        Me.panelReview = New System.Windows.Forms.Panel
        Me.lblQ1 = New System.Windows.Forms.Label
        Me.lblQ2 = New System.Windows.Forms.Label
        Me.lblQ3 = New System.Windows.Forms.Label
        Me.lblQ4 = New System.Windows.Forms.Label
        Me.lblQ5 = New System.Windows.Forms.Label
        Me.lblQ6 = New System.Windows.Forms.Label
        Me.lblQ7 = New System.Windows.Forms.Label
        Me.lblQ8 = New System.Windows.Forms.Label
        Me.lblQ9 = New System.Windows.Forms.Label
        Me.lblQ10 = New System.Windows.Forms.Label
        Me.lblQ11 = New System.Windows.Forms.Label
        Me.lblQ12 = New System.Windows.Forms.Label
        Me.lblQ13 = New System.Windows.Forms.Label
        Me.lblQ14 = New System.Windows.Forms.Label
        Me.lblQ15 = New System.Windows.Forms.Label
        Me.lblQ16 = New System.Windows.Forms.Label
        Me.lblQ17 = New System.Windows.Forms.Label
        Me.lblQ18 = New System.Windows.Forms.Label
        Me.lblQ19 = New System.Windows.Forms.Label
        Me.lblQ20 = New System.Windows.Forms.Label
        Me.lblQ21 = New System.Windows.Forms.Label
        Me.lblQ22 = New System.Windows.Forms.Label
        Me.lblQ23 = New System.Windows.Forms.Label
        Me.lblQ24 = New System.Windows.Forms.Label
        Me.lblQ25 = New System.Windows.Forms.Label
        Me.lblQ26 = New System.Windows.Forms.Label
        Me.lblQ27 = New System.Windows.Forms.Label
        Me.lblQ28 = New System.Windows.Forms.Label
        Me.lblQ29 = New System.Windows.Forms.Label
        Me.lblQ30 = New System.Windows.Forms.Label
        Me.lblQ31 = New System.Windows.Forms.Label
        Me.lblQ32 = New System.Windows.Forms.Label
        Me.lblQ33 = New System.Windows.Forms.Label
        Me.lblQ34 = New System.Windows.Forms.Label
        Me.lblQ35 = New System.Windows.Forms.Label
        Me.lblQ36 = New System.Windows.Forms.Label
        Me.lblQ37 = New System.Windows.Forms.Label
        Me.lblQ38 = New System.Windows.Forms.Label
        Me.lblQ39 = New System.Windows.Forms.Label
        Me.lblQ40 = New System.Windows.Forms.Label
        Me.lblQ41 = New System.Windows.Forms.Label
        Me.lblQ42 = New System.Windows.Forms.Label
        Me.lblQ43 = New System.Windows.Forms.Label
        Me.lblQ44 = New System.Windows.Forms.Label
        Me.lblQ45 = New System.Windows.Forms.Label
        Me.lblQ46 = New System.Windows.Forms.Label
        Me.lblQ47 = New System.Windows.Forms.Label
        Me.lblQ48 = New System.Windows.Forms.Label
        Me.lblQ49 = New System.Windows.Forms.Label
        Me.lblQ50 = New System.Windows.Forms.Label
        Me.lblQ51 = New System.Windows.Forms.Label
        Me.lblQ52 = New System.Windows.Forms.Label
        Me.lblQ53 = New System.Windows.Forms.Label
        Me.lblQ54 = New System.Windows.Forms.Label
        Me.lblQ55 = New System.Windows.Forms.Label
        Me.lblQ56 = New System.Windows.Forms.Label
        Me.lblQ57 = New System.Windows.Forms.Label
        Me.lblQ58 = New System.Windows.Forms.Label
        Me.lblQ59 = New System.Windows.Forms.Label
        Me.lblQ60 = New System.Windows.Forms.Label
        Me.lblQ61 = New System.Windows.Forms.Label
        Me.lblQ62 = New System.Windows.Forms.Label
        Me.lblQ63 = New System.Windows.Forms.Label
        Me.lblQ64 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.panelResult = New System.Windows.Forms.Panel
        Me.lblObj1 = New System.Windows.Forms.Label
        Me.lblObj2 = New System.Windows.Forms.Label
        Me.lblObj3 = New System.Windows.Forms.Label
        Me.lblObj4 = New System.Windows.Forms.Label
        Me.lblObj5 = New System.Windows.Forms.Label
        Me.lblObj6 = New System.Windows.Forms.Label
        Me.lblObj7 = New System.Windows.Forms.Label
        Me.lblObj8 = New System.Windows.Forms.Label
        Me.lblObj9 = New System.Windows.Forms.Label
        Me.lblScore1 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.lblScore3 = New System.Windows.Forms.Label
        Me.lblScore4 = New System.Windows.Forms.Label
        Me.lblScore5 = New System.Windows.Forms.Label
        Me.lblScore6 = New System.Windows.Forms.Label
        Me.lblScore7 = New System.Windows.Forms.Label
        Me.lblScore8 = New System.Windows.Forms.Label
        Me.lblScore9 = New System.Windows.Forms.Label
        Me.lblPercent1 = New System.Windows.Forms.Label
        Me.lblPercent2 = New System.Windows.Forms.Label
        Me.lblPercent3 = New System.Windows.Forms.Label
        Me.lblPercent4 = New System.Windows.Forms.Label
        Me.lblPercent5 = New System.Windows.Forms.Label
        Me.lblPercent6 = New System.Windows.Forms.Label
        Me.lblPercent7 = New System.Windows.Forms.Label
        Me.lblPercent8 = New System.Windows.Forms.Label
        Me.lblPercent9 = New System.Windows.Forms.Label
        Me.lblObjTitle = New System.Windows.Forms.Label
        Me.lblObjScore = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.lblDateTime = New System.Windows.Forms.Label
        Me.lblExamTitle = New System.Windows.Forms.Label
        Me.lblURScore = New System.Windows.Forms.Label
        Me.lblPassScore = New System.Windows.Forms.Label
        Me.lblCov = New System.Windows.Forms.Label
        Me.grpBars = New System.Windows.Forms.GroupBox
        Me.btnScore = New System.Windows.Forms.Button
        Me.btnRequiredScore = New System.Windows.Forms.Button
        Me.lblRightScore = New System.Windows.Forms.Label
        Me.lbl0 = New System.Windows.Forms.Label
        Me.lbl500 = New System.Windows.Forms.Label
        Me.lbl1000 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.panelScoreNum = New System.Windows.Forms.Panel
        Me.panelWorkArea = New System.Windows.Forms.Panel
        Me.btnRef = New System.Windows.Forms.Button
        Me.btnExhibit = New System.Windows.Forms.Button
        Me.panelAns = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.rtbMainQuestion = New System.Windows.Forms.RichTextBox
        Me.vsbScreen = New System.Windows.Forms.VScrollBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imglstPoint = New System.Windows.Forms.ImageList(Me.components)
        Me.panelUpper.SuspendLayout()
        Me.panelLower.SuspendLayout()
        Me.panelMiddle.SuspendLayout()
        Me.panelReview.SuspendLayout()
        Me.panelResult.SuspendLayout()
        Me.grpBars.SuspendLayout()
        Me.panelScoreNum.SuspendLayout()
        Me.panelWorkArea.SuspendLayout()
        Me.panelAns.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelUpper
        '
        Me.panelUpper.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkMark, Me.lblQNum, Me.lblQID, Me.lblReviewTitle, Me.lblMark, Me.lblReviewUsage, Me.lblRemainTime, Me.lblTmp})
        Me.panelUpper.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelUpper.Location = New System.Drawing.Point(0, 0)
        Me.panelUpper.Name = "panelUpper"
        Me.panelUpper.Size = New System.Drawing.Size(792, 40)
        Me.panelUpper.TabIndex = 2
        '
        'chkMark
        '
        Me.chkMark.Location = New System.Drawing.Point(8, 8)
        Me.chkMark.Name = "chkMark"
        Me.chkMark.Size = New System.Drawing.Size(64, 24)
        Me.chkMark.TabIndex = 0
        Me.chkMark.Text = "&Mark"
        '
        'lblQNum
        '
        Me.lblQNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQNum.Location = New System.Drawing.Point(80, 12)
        Me.lblQNum.Name = "lblQNum"
        Me.lblQNum.Size = New System.Drawing.Size(64, 20)
        Me.lblQNum.TabIndex = 1
        '
        'lblQID
        '
        Me.lblQID.Location = New System.Drawing.Point(152, 12)
        Me.lblQID.Name = "lblQID"
        Me.lblQID.Size = New System.Drawing.Size(120, 20)
        Me.lblQID.TabIndex = 2
        '
        'lblReviewTitle
        '
        Me.lblReviewTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReviewTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblReviewTitle.Name = "lblReviewTitle"
        Me.lblReviewTitle.Size = New System.Drawing.Size(120, 20)
        Me.lblReviewTitle.TabIndex = 3
        Me.lblReviewTitle.Text = "Review"
        Me.lblReviewTitle.Visible = False
        '
        'lblMark
        '
        Me.lblMark.Location = New System.Drawing.Point(136, 12)
        Me.lblMark.Name = "lblMark"
        Me.lblMark.Size = New System.Drawing.Size(200, 20)
        Me.lblMark.TabIndex = 4
        Me.lblMark.Text = "Marked questions are yellow."
        Me.lblMark.Visible = False
        '
        'lblReviewUsage
        '
        Me.lblReviewUsage.Location = New System.Drawing.Point(344, 12)
        Me.lblReviewUsage.Name = "lblReviewUsage"
        Me.lblReviewUsage.Size = New System.Drawing.Size(330, 20)
        Me.lblReviewUsage.TabIndex = 5
        Me.lblReviewUsage.Text = "Click a question to change its answer."
        Me.lblReviewUsage.Visible = False
        '
        'lblRemainTime
        '
        Me.lblRemainTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRemainTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainTime.Location = New System.Drawing.Point(680, 12)
        Me.lblRemainTime.Name = "lblRemainTime"
        Me.lblRemainTime.Size = New System.Drawing.Size(100, 20)
        Me.lblRemainTime.TabIndex = 6
        Me.lblRemainTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTmp
        '
        Me.lblTmp.Location = New System.Drawing.Point(600, 12)
        Me.lblTmp.Name = "lblTmp"
        Me.lblTmp.Size = New System.Drawing.Size(72, 20)
        Me.lblTmp.TabIndex = 7
        Me.lblTmp.Visible = False
        '
        'panelLower
        '
        Me.panelLower.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnPrevious, Me.btnNext, Me.btnReviewItem, Me.btnPause, Me.btnCalc, Me.btnHelp})
        Me.panelLower.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelLower.Location = New System.Drawing.Point(0, 526)
        Me.panelLower.Name = "panelLower"
        Me.panelLower.Size = New System.Drawing.Size(792, 40)
        Me.panelLower.TabIndex = 1
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(8, 8)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(75, 24)
        Me.btnPrevious.TabIndex = 0
        Me.btnPrevious.Text = "Pre&vious"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(88, 8)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 24)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "&Next"
        '
        'btnReviewItem
        '
        Me.btnReviewItem.Location = New System.Drawing.Point(168, 8)
        Me.btnReviewItem.Name = "btnReviewItem"
        Me.btnReviewItem.Size = New System.Drawing.Size(75, 24)
        Me.btnReviewItem.TabIndex = 2
        Me.btnReviewItem.Text = "&Review"
        '
        'btnPause
        '
        Me.btnPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPause.Location = New System.Drawing.Point(552, 8)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(75, 24)
        Me.btnPause.TabIndex = 3
        Me.btnPause.Text = "&Pause"
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Location = New System.Drawing.Point(632, 8)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 24)
        Me.btnCalc.TabIndex = 4
        Me.btnCalc.Text = "&Calculator"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Location = New System.Drawing.Point(712, 8)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 24)
        Me.btnHelp.TabIndex = 5
        Me.btnHelp.Text = "Hel&p"
        '
        'panelMiddle
        '
        Me.panelMiddle.Controls.AddRange(New System.Windows.Forms.Control() {Me.panelReview, Me.panelResult, Me.panelWorkArea, Me.vsbScreen})
        Me.panelMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMiddle.Location = New System.Drawing.Point(0, 40)
        Me.panelMiddle.Name = "panelMiddle"
        Me.panelMiddle.Size = New System.Drawing.Size(792, 486)
        Me.panelMiddle.TabIndex = 0
        '
        'panelReview
        '
        Me.panelReview.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblQ1, Me.lblQ2, Me.lblQ3, Me.lblQ4, Me.lblQ5, Me.lblQ6, Me.lblQ7, Me.lblQ8, Me.lblQ9, Me.lblQ10, Me.lblQ11, Me.lblQ12, Me.lblQ13, Me.lblQ14, Me.lblQ15, Me.lblQ16, Me.lblQ17, Me.lblQ18, Me.lblQ19, Me.lblQ20, Me.lblQ21, Me.lblQ22, Me.lblQ23, Me.lblQ24, Me.lblQ25, Me.lblQ26, Me.lblQ27, Me.lblQ28, Me.lblQ29, Me.lblQ30, Me.lblQ31, Me.lblQ32, Me.lblQ33, Me.lblQ34, Me.lblQ35, Me.lblQ36, Me.lblQ37, Me.lblQ38, Me.lblQ39, Me.lblQ40, Me.lblQ41, Me.lblQ42, Me.lblQ43, Me.lblQ44, Me.lblQ45, Me.lblQ46, Me.lblQ47, Me.lblQ48, Me.lblQ49, Me.lblQ50, Me.lblQ51, Me.lblQ52, Me.lblQ53, Me.lblQ54, Me.lblQ55, Me.lblQ56, Me.lblQ57, Me.lblQ58, Me.lblQ59, Me.lblQ60, Me.lblQ61, Me.lblQ62, Me.lblQ63, Me.lblQ64, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64})
        Me.panelReview.BackColor = System.Drawing.Color.White
        Me.panelReview.Location = New System.Drawing.Point(0, 0)
        Me.panelReview.Name = "panelReview"
        Me.panelReview.Size = New System.Drawing.Size(792, 486)
        Me.panelReview.TabIndex = 1
        Me.panelReview.Visible = False
        '
        'lblQ1
        '
        Me.lblQ1.Location = New System.Drawing.Point(16, 8)
        Me.lblQ1.Name = "lblQ1"
        Me.lblQ1.Size = New System.Drawing.Size(40, 24)
        Me.lblQ1.TabIndex = 101
        Me.lblQ1.Tag = "1"
        Me.lblQ1.Text = "Q1"
        Me.lblQ1.Visible = False
        '
        'lblQ2
        '
        Me.lblQ2.Location = New System.Drawing.Point(16, 37)
        Me.lblQ2.Name = "lblQ2"
        Me.lblQ2.Size = New System.Drawing.Size(40, 24)
        Me.lblQ2.TabIndex = 102
        Me.lblQ2.Tag = "2"
        Me.lblQ2.Text = "Q2"
        Me.lblQ2.Visible = False
        '
        'lblQ3
        '
        Me.lblQ3.Location = New System.Drawing.Point(16, 66)
        Me.lblQ3.Name = "lblQ3"
        Me.lblQ3.Size = New System.Drawing.Size(40, 24)
        Me.lblQ3.TabIndex = 103
        Me.lblQ3.Tag = "3"
        Me.lblQ3.Text = "Q3"
        Me.lblQ3.Visible = False
        '
        'lblQ4
        '
        Me.lblQ4.Location = New System.Drawing.Point(16, 95)
        Me.lblQ4.Name = "lblQ4"
        Me.lblQ4.Size = New System.Drawing.Size(40, 24)
        Me.lblQ4.TabIndex = 104
        Me.lblQ4.Tag = "4"
        Me.lblQ4.Text = "Q4"
        Me.lblQ4.Visible = False
        '
        'lblQ5
        '
        Me.lblQ5.Location = New System.Drawing.Point(16, 124)
        Me.lblQ5.Name = "lblQ5"
        Me.lblQ5.Size = New System.Drawing.Size(40, 24)
        Me.lblQ5.TabIndex = 105
        Me.lblQ5.Tag = "5"
        Me.lblQ5.Text = "Q5"
        Me.lblQ5.Visible = False
        '
        'lblQ6
        '
        Me.lblQ6.Location = New System.Drawing.Point(16, 153)
        Me.lblQ6.Name = "lblQ6"
        Me.lblQ6.Size = New System.Drawing.Size(40, 24)
        Me.lblQ6.TabIndex = 106
        Me.lblQ6.Tag = "6"
        Me.lblQ6.Text = "Q6"
        Me.lblQ6.Visible = False
        '
        'lblQ7
        '
        Me.lblQ7.Location = New System.Drawing.Point(16, 182)
        Me.lblQ7.Name = "lblQ7"
        Me.lblQ7.Size = New System.Drawing.Size(40, 24)
        Me.lblQ7.TabIndex = 107
        Me.lblQ7.Tag = "7"
        Me.lblQ7.Text = "Q7"
        Me.lblQ7.Visible = False
        '
        'lblQ8
        '
        Me.lblQ8.Location = New System.Drawing.Point(16, 211)
        Me.lblQ8.Name = "lblQ8"
        Me.lblQ8.Size = New System.Drawing.Size(40, 24)
        Me.lblQ8.TabIndex = 108
        Me.lblQ8.Tag = "8"
        Me.lblQ8.Text = "Q8"
        Me.lblQ8.Visible = False
        '
        'lblQ9
        '
        Me.lblQ9.Location = New System.Drawing.Point(16, 240)
        Me.lblQ9.Name = "lblQ9"
        Me.lblQ9.Size = New System.Drawing.Size(40, 24)
        Me.lblQ9.TabIndex = 109
        Me.lblQ9.Tag = "9"
        Me.lblQ9.Text = "Q9"
        Me.lblQ9.Visible = False
        '
        'lblQ10
        '
        Me.lblQ10.Location = New System.Drawing.Point(16, 269)
        Me.lblQ10.Name = "lblQ10"
        Me.lblQ10.Size = New System.Drawing.Size(40, 24)
        Me.lblQ10.TabIndex = 110
        Me.lblQ10.Tag = "10"
        Me.lblQ10.Text = "Q10"
        Me.lblQ10.Visible = False
        '
        'lblQ11
        '
        Me.lblQ11.Location = New System.Drawing.Point(16, 298)
        Me.lblQ11.Name = "lblQ11"
        Me.lblQ11.Size = New System.Drawing.Size(40, 24)
        Me.lblQ11.TabIndex = 111
        Me.lblQ11.Tag = "11"
        Me.lblQ11.Text = "Q11"
        Me.lblQ11.Visible = False
        '
        'lblQ12
        '
        Me.lblQ12.Location = New System.Drawing.Point(16, 327)
        Me.lblQ12.Name = "lblQ12"
        Me.lblQ12.Size = New System.Drawing.Size(40, 24)
        Me.lblQ12.TabIndex = 112
        Me.lblQ12.Tag = "12"
        Me.lblQ12.Text = "Q12"
        Me.lblQ12.Visible = False
        '
        'lblQ13
        '
        Me.lblQ13.Location = New System.Drawing.Point(16, 356)
        Me.lblQ13.Name = "lblQ13"
        Me.lblQ13.Size = New System.Drawing.Size(40, 24)
        Me.lblQ13.TabIndex = 113
        Me.lblQ13.Tag = "13"
        Me.lblQ13.Text = "Q13"
        Me.lblQ13.Visible = False
        '
        'lblQ14
        '
        Me.lblQ14.Location = New System.Drawing.Point(16, 385)
        Me.lblQ14.Name = "lblQ14"
        Me.lblQ14.Size = New System.Drawing.Size(40, 24)
        Me.lblQ14.TabIndex = 114
        Me.lblQ14.Tag = "14"
        Me.lblQ14.Text = "Q14"
        Me.lblQ14.Visible = False
        '
        'lblQ15
        '
        Me.lblQ15.Location = New System.Drawing.Point(16, 414)
        Me.lblQ15.Name = "lblQ15"
        Me.lblQ15.Size = New System.Drawing.Size(40, 24)
        Me.lblQ15.TabIndex = 115
        Me.lblQ15.Tag = "15"
        Me.lblQ15.Text = "Q15"
        Me.lblQ15.Visible = False
        '
        'lblQ16
        '
        Me.lblQ16.Location = New System.Drawing.Point(16, 443)
        Me.lblQ16.Name = "lblQ16"
        Me.lblQ16.Size = New System.Drawing.Size(40, 24)
        Me.lblQ16.TabIndex = 116
        Me.lblQ16.Tag = "16"
        Me.lblQ16.Text = "Q16"
        Me.lblQ16.Visible = False
        '
        'lblQ17
        '
        Me.lblQ17.Location = New System.Drawing.Point(208, 8)
        Me.lblQ17.Name = "lblQ17"
        Me.lblQ17.Size = New System.Drawing.Size(40, 24)
        Me.lblQ17.TabIndex = 117
        Me.lblQ17.Tag = "17"
        Me.lblQ17.Text = "Q17"
        Me.lblQ17.Visible = False
        '
        'lblQ18
        '
        Me.lblQ18.Location = New System.Drawing.Point(208, 37)
        Me.lblQ18.Name = "lblQ18"
        Me.lblQ18.Size = New System.Drawing.Size(40, 24)
        Me.lblQ18.TabIndex = 118
        Me.lblQ18.Tag = "18"
        Me.lblQ18.Text = "Q18"
        Me.lblQ18.Visible = False
        '
        'lblQ19
        '
        Me.lblQ19.Location = New System.Drawing.Point(208, 66)
        Me.lblQ19.Name = "lblQ19"
        Me.lblQ19.Size = New System.Drawing.Size(40, 24)
        Me.lblQ19.TabIndex = 119
        Me.lblQ19.Tag = "19"
        Me.lblQ19.Text = "Q19"
        Me.lblQ19.Visible = False
        '
        'lblQ20
        '
        Me.lblQ20.Location = New System.Drawing.Point(208, 95)
        Me.lblQ20.Name = "lblQ20"
        Me.lblQ20.Size = New System.Drawing.Size(40, 24)
        Me.lblQ20.TabIndex = 120
        Me.lblQ20.Tag = "20"
        Me.lblQ20.Text = "Q20"
        Me.lblQ20.Visible = False
        '
        'lblQ21
        '
        Me.lblQ21.Location = New System.Drawing.Point(208, 124)
        Me.lblQ21.Name = "lblQ21"
        Me.lblQ21.Size = New System.Drawing.Size(40, 24)
        Me.lblQ21.TabIndex = 121
        Me.lblQ21.Tag = "21"
        Me.lblQ21.Text = "Q21"
        Me.lblQ21.Visible = False
        '
        'lblQ22
        '
        Me.lblQ22.Location = New System.Drawing.Point(208, 153)
        Me.lblQ22.Name = "lblQ22"
        Me.lblQ22.Size = New System.Drawing.Size(40, 24)
        Me.lblQ22.TabIndex = 122
        Me.lblQ22.Tag = "22"
        Me.lblQ22.Text = "Q22"
        Me.lblQ22.Visible = False
        '
        'lblQ23
        '
        Me.lblQ23.Location = New System.Drawing.Point(208, 182)
        Me.lblQ23.Name = "lblQ23"
        Me.lblQ23.Size = New System.Drawing.Size(40, 24)
        Me.lblQ23.TabIndex = 123
        Me.lblQ23.Tag = "23"
        Me.lblQ23.Text = "Q23"
        Me.lblQ23.Visible = False
        '
        'lblQ24
        '
        Me.lblQ24.Location = New System.Drawing.Point(208, 211)
        Me.lblQ24.Name = "lblQ24"
        Me.lblQ24.Size = New System.Drawing.Size(40, 24)
        Me.lblQ24.TabIndex = 124
        Me.lblQ24.Tag = "24"
        Me.lblQ24.Text = "Q24"
        Me.lblQ24.Visible = False
        '
        'lblQ25
        '
        Me.lblQ25.Location = New System.Drawing.Point(208, 240)
        Me.lblQ25.Name = "lblQ25"
        Me.lblQ25.Size = New System.Drawing.Size(40, 24)
        Me.lblQ25.TabIndex = 125
        Me.lblQ25.Tag = "25"
        Me.lblQ25.Text = "Q25"
        Me.lblQ25.Visible = False
        '
        'lblQ26
        '
        Me.lblQ26.Location = New System.Drawing.Point(208, 269)
        Me.lblQ26.Name = "lblQ26"
        Me.lblQ26.Size = New System.Drawing.Size(40, 24)
        Me.lblQ26.TabIndex = 126
        Me.lblQ26.Tag = "26"
        Me.lblQ26.Text = "Q26"
        Me.lblQ26.Visible = False
        '
        'lblQ27
        '
        Me.lblQ27.Location = New System.Drawing.Point(208, 298)
        Me.lblQ27.Name = "lblQ27"
        Me.lblQ27.Size = New System.Drawing.Size(40, 24)
        Me.lblQ27.TabIndex = 127
        Me.lblQ27.Tag = "27"
        Me.lblQ27.Text = "Q27"
        Me.lblQ27.Visible = False
        '
        'lblQ28
        '
        Me.lblQ28.Location = New System.Drawing.Point(208, 327)
        Me.lblQ28.Name = "lblQ28"
        Me.lblQ28.Size = New System.Drawing.Size(40, 24)
        Me.lblQ28.TabIndex = 128
        Me.lblQ28.Tag = "28"
        Me.lblQ28.Text = "Q28"
        Me.lblQ28.Visible = False
        '
        'lblQ29
        '
        Me.lblQ29.Location = New System.Drawing.Point(208, 356)
        Me.lblQ29.Name = "lblQ29"
        Me.lblQ29.Size = New System.Drawing.Size(40, 24)
        Me.lblQ29.TabIndex = 129
        Me.lblQ29.Tag = "29"
        Me.lblQ29.Text = "Q29"
        Me.lblQ29.Visible = False
        '
        'lblQ30
        '
        Me.lblQ30.Location = New System.Drawing.Point(208, 385)
        Me.lblQ30.Name = "lblQ30"
        Me.lblQ30.Size = New System.Drawing.Size(40, 24)
        Me.lblQ30.TabIndex = 130
        Me.lblQ30.Tag = "30"
        Me.lblQ30.Text = "Q30"
        Me.lblQ30.Visible = False
        '
        'lblQ31
        '
        Me.lblQ31.Location = New System.Drawing.Point(208, 414)
        Me.lblQ31.Name = "lblQ31"
        Me.lblQ31.Size = New System.Drawing.Size(40, 24)
        Me.lblQ31.TabIndex = 131
        Me.lblQ31.Tag = "31"
        Me.lblQ31.Text = "Q31"
        Me.lblQ31.Visible = False
        '
        'lblQ32
        '
        Me.lblQ32.Location = New System.Drawing.Point(208, 443)
        Me.lblQ32.Name = "lblQ32"
        Me.lblQ32.Size = New System.Drawing.Size(40, 24)
        Me.lblQ32.TabIndex = 132
        Me.lblQ32.Tag = "32"
        Me.lblQ32.Text = "Q32"
        Me.lblQ32.Visible = False
        '
        'lblQ33
        '
        Me.lblQ33.Location = New System.Drawing.Point(400, 8)
        Me.lblQ33.Name = "lblQ33"
        Me.lblQ33.Size = New System.Drawing.Size(40, 24)
        Me.lblQ33.TabIndex = 133
        Me.lblQ33.Tag = "33"
        Me.lblQ33.Text = "Q33"
        Me.lblQ33.Visible = False
        '
        'lblQ34
        '
        Me.lblQ34.Location = New System.Drawing.Point(400, 37)
        Me.lblQ34.Name = "lblQ34"
        Me.lblQ34.Size = New System.Drawing.Size(40, 24)
        Me.lblQ34.TabIndex = 134
        Me.lblQ34.Tag = "34"
        Me.lblQ34.Text = "Q34"
        Me.lblQ34.Visible = False
        '
        'lblQ35
        '
        Me.lblQ35.Location = New System.Drawing.Point(400, 66)
        Me.lblQ35.Name = "lblQ35"
        Me.lblQ35.Size = New System.Drawing.Size(40, 24)
        Me.lblQ35.TabIndex = 135
        Me.lblQ35.Tag = "35"
        Me.lblQ35.Text = "Q35"
        Me.lblQ35.Visible = False
        '
        'lblQ36
        '
        Me.lblQ36.Location = New System.Drawing.Point(400, 95)
        Me.lblQ36.Name = "lblQ36"
        Me.lblQ36.Size = New System.Drawing.Size(40, 24)
        Me.lblQ36.TabIndex = 136
        Me.lblQ36.Tag = "36"
        Me.lblQ36.Text = "Q36"
        Me.lblQ36.Visible = False
        '
        'lblQ37
        '
        Me.lblQ37.Location = New System.Drawing.Point(400, 124)
        Me.lblQ37.Name = "lblQ37"
        Me.lblQ37.Size = New System.Drawing.Size(40, 24)
        Me.lblQ37.TabIndex = 137
        Me.lblQ37.Tag = "37"
        Me.lblQ37.Text = "Q37"
        Me.lblQ37.Visible = False
        '
        'lblQ38
        '
        Me.lblQ38.Location = New System.Drawing.Point(400, 153)
        Me.lblQ38.Name = "lblQ38"
        Me.lblQ38.Size = New System.Drawing.Size(40, 24)
        Me.lblQ38.TabIndex = 138
        Me.lblQ38.Tag = "38"
        Me.lblQ38.Text = "Q38"
        Me.lblQ38.Visible = False
        '
        'lblQ39
        '
        Me.lblQ39.Location = New System.Drawing.Point(400, 182)
        Me.lblQ39.Name = "lblQ39"
        Me.lblQ39.Size = New System.Drawing.Size(40, 24)
        Me.lblQ39.TabIndex = 139
        Me.lblQ39.Tag = "39"
        Me.lblQ39.Text = "Q39"
        Me.lblQ39.Visible = False
        '
        'lblQ40
        '
        Me.lblQ40.Location = New System.Drawing.Point(400, 211)
        Me.lblQ40.Name = "lblQ40"
        Me.lblQ40.Size = New System.Drawing.Size(40, 24)
        Me.lblQ40.TabIndex = 140
        Me.lblQ40.Tag = "40"
        Me.lblQ40.Text = "Q40"
        Me.lblQ40.Visible = False
        '
        'lblQ41
        '
        Me.lblQ41.Location = New System.Drawing.Point(400, 240)
        Me.lblQ41.Name = "lblQ41"
        Me.lblQ41.Size = New System.Drawing.Size(40, 24)
        Me.lblQ41.TabIndex = 141
        Me.lblQ41.Tag = "41"
        Me.lblQ41.Text = "Q41"
        Me.lblQ41.Visible = False
        '
        'lblQ42
        '
        Me.lblQ42.Location = New System.Drawing.Point(400, 269)
        Me.lblQ42.Name = "lblQ42"
        Me.lblQ42.Size = New System.Drawing.Size(40, 24)
        Me.lblQ42.TabIndex = 142
        Me.lblQ42.Tag = "42"
        Me.lblQ42.Text = "Q42"
        Me.lblQ42.Visible = False
        '
        'lblQ43
        '
        Me.lblQ43.Location = New System.Drawing.Point(400, 298)
        Me.lblQ43.Name = "lblQ43"
        Me.lblQ43.Size = New System.Drawing.Size(40, 24)
        Me.lblQ43.TabIndex = 143
        Me.lblQ43.Tag = "43"
        Me.lblQ43.Text = "Q43"
        Me.lblQ43.Visible = False
        '
        'lblQ44
        '
        Me.lblQ44.Location = New System.Drawing.Point(400, 327)
        Me.lblQ44.Name = "lblQ44"
        Me.lblQ44.Size = New System.Drawing.Size(40, 24)
        Me.lblQ44.TabIndex = 144
        Me.lblQ44.Tag = "44"
        Me.lblQ44.Text = "Q44"
        Me.lblQ44.Visible = False
        '
        'lblQ45
        '
        Me.lblQ45.Location = New System.Drawing.Point(400, 356)
        Me.lblQ45.Name = "lblQ45"
        Me.lblQ45.Size = New System.Drawing.Size(40, 24)
        Me.lblQ45.TabIndex = 145
        Me.lblQ45.Tag = "45"
        Me.lblQ45.Text = "Q45"
        Me.lblQ45.Visible = False
        '
        'lblQ46
        '
        Me.lblQ46.Location = New System.Drawing.Point(400, 385)
        Me.lblQ46.Name = "lblQ46"
        Me.lblQ46.Size = New System.Drawing.Size(40, 24)
        Me.lblQ46.TabIndex = 146
        Me.lblQ46.Tag = "46"
        Me.lblQ46.Text = "Q46"
        Me.lblQ46.Visible = False
        '
        'lblQ47
        '
        Me.lblQ47.Location = New System.Drawing.Point(400, 414)
        Me.lblQ47.Name = "lblQ47"
        Me.lblQ47.Size = New System.Drawing.Size(40, 24)
        Me.lblQ47.TabIndex = 147
        Me.lblQ47.Tag = "47"
        Me.lblQ47.Text = "Q47"
        Me.lblQ47.Visible = False
        '
        'lblQ48
        '
        Me.lblQ48.Location = New System.Drawing.Point(400, 443)
        Me.lblQ48.Name = "lblQ48"
        Me.lblQ48.Size = New System.Drawing.Size(40, 24)
        Me.lblQ48.TabIndex = 148
        Me.lblQ48.Tag = "48"
        Me.lblQ48.Text = "Q48"
        Me.lblQ48.Visible = False
        '
        'lblQ49
        '
        Me.lblQ49.Location = New System.Drawing.Point(592, 8)
        Me.lblQ49.Name = "lblQ49"
        Me.lblQ49.Size = New System.Drawing.Size(40, 24)
        Me.lblQ49.TabIndex = 149
        Me.lblQ49.Tag = "49"
        Me.lblQ49.Text = "Q49"
        Me.lblQ49.Visible = False
        '
        'lblQ50
        '
        Me.lblQ50.Location = New System.Drawing.Point(592, 37)
        Me.lblQ50.Name = "lblQ50"
        Me.lblQ50.Size = New System.Drawing.Size(40, 24)
        Me.lblQ50.TabIndex = 150
        Me.lblQ50.Tag = "50"
        Me.lblQ50.Text = "Q50"
        Me.lblQ50.Visible = False
        '
        'lblQ51
        '
        Me.lblQ51.Location = New System.Drawing.Point(592, 66)
        Me.lblQ51.Name = "lblQ51"
        Me.lblQ51.Size = New System.Drawing.Size(40, 24)
        Me.lblQ51.TabIndex = 151
        Me.lblQ51.Tag = "51"
        Me.lblQ51.Text = "Q51"
        Me.lblQ51.Visible = False
        '
        'lblQ52
        '
        Me.lblQ52.Location = New System.Drawing.Point(592, 95)
        Me.lblQ52.Name = "lblQ52"
        Me.lblQ52.Size = New System.Drawing.Size(40, 24)
        Me.lblQ52.TabIndex = 152
        Me.lblQ52.Tag = "52"
        Me.lblQ52.Text = "Q52"
        Me.lblQ52.Visible = False
        '
        'lblQ53
        '
        Me.lblQ53.Location = New System.Drawing.Point(592, 124)
        Me.lblQ53.Name = "lblQ53"
        Me.lblQ53.Size = New System.Drawing.Size(40, 24)
        Me.lblQ53.TabIndex = 153
        Me.lblQ53.Tag = "53"
        Me.lblQ53.Text = "Q53"
        Me.lblQ53.Visible = False
        '
        'lblQ54
        '
        Me.lblQ54.Location = New System.Drawing.Point(592, 153)
        Me.lblQ54.Name = "lblQ54"
        Me.lblQ54.Size = New System.Drawing.Size(40, 24)
        Me.lblQ54.TabIndex = 154
        Me.lblQ54.Tag = "54"
        Me.lblQ54.Text = "Q54"
        Me.lblQ54.Visible = False
        '
        'lblQ55
        '
        Me.lblQ55.Location = New System.Drawing.Point(592, 182)
        Me.lblQ55.Name = "lblQ55"
        Me.lblQ55.Size = New System.Drawing.Size(40, 24)
        Me.lblQ55.TabIndex = 155
        Me.lblQ55.Tag = "55"
        Me.lblQ55.Text = "Q55"
        Me.lblQ55.Visible = False
        '
        'lblQ56
        '
        Me.lblQ56.Location = New System.Drawing.Point(592, 211)
        Me.lblQ56.Name = "lblQ56"
        Me.lblQ56.Size = New System.Drawing.Size(40, 24)
        Me.lblQ56.TabIndex = 156
        Me.lblQ56.Tag = "56"
        Me.lblQ56.Text = "Q56"
        Me.lblQ56.Visible = False
        '
        'lblQ57
        '
        Me.lblQ57.Location = New System.Drawing.Point(592, 240)
        Me.lblQ57.Name = "lblQ57"
        Me.lblQ57.Size = New System.Drawing.Size(40, 24)
        Me.lblQ57.TabIndex = 157
        Me.lblQ57.Tag = "57"
        Me.lblQ57.Text = "Q57"
        Me.lblQ57.Visible = False
        '
        'lblQ58
        '
        Me.lblQ58.Location = New System.Drawing.Point(592, 269)
        Me.lblQ58.Name = "lblQ58"
        Me.lblQ58.Size = New System.Drawing.Size(40, 24)
        Me.lblQ58.TabIndex = 158
        Me.lblQ58.Tag = "58"
        Me.lblQ58.Text = "Q58"
        Me.lblQ58.Visible = False
        '
        'lblQ59
        '
        Me.lblQ59.Location = New System.Drawing.Point(592, 298)
        Me.lblQ59.Name = "lblQ59"
        Me.lblQ59.Size = New System.Drawing.Size(40, 24)
        Me.lblQ59.TabIndex = 159
        Me.lblQ59.Tag = "59"
        Me.lblQ59.Text = "Q59"
        Me.lblQ59.Visible = False
        '
        'lblQ60
        '
        Me.lblQ60.Location = New System.Drawing.Point(592, 327)
        Me.lblQ60.Name = "lblQ60"
        Me.lblQ60.Size = New System.Drawing.Size(40, 24)
        Me.lblQ60.TabIndex = 160
        Me.lblQ60.Tag = "60"
        Me.lblQ60.Text = "Q60"
        Me.lblQ60.Visible = False
        '
        'lblQ61
        '
        Me.lblQ61.Location = New System.Drawing.Point(592, 356)
        Me.lblQ61.Name = "lblQ61"
        Me.lblQ61.Size = New System.Drawing.Size(40, 24)
        Me.lblQ61.TabIndex = 161
        Me.lblQ61.Tag = "61"
        Me.lblQ61.Text = "Q61"
        Me.lblQ61.Visible = False
        '
        'lblQ62
        '
        Me.lblQ62.Location = New System.Drawing.Point(592, 385)
        Me.lblQ62.Name = "lblQ62"
        Me.lblQ62.Size = New System.Drawing.Size(40, 24)
        Me.lblQ62.TabIndex = 162
        Me.lblQ62.Tag = "62"
        Me.lblQ62.Text = "Q62"
        Me.lblQ62.Visible = False
        '
        'lblQ63
        '
        Me.lblQ63.Location = New System.Drawing.Point(592, 414)
        Me.lblQ63.Name = "lblQ63"
        Me.lblQ63.Size = New System.Drawing.Size(40, 24)
        Me.lblQ63.TabIndex = 163
        Me.lblQ63.Tag = "63"
        Me.lblQ63.Text = "Q63"
        Me.lblQ63.Visible = False
        '
        'lblQ64
        '
        Me.lblQ64.Location = New System.Drawing.Point(592, 443)
        Me.lblQ64.Name = "lblQ64"
        Me.lblQ64.Size = New System.Drawing.Size(40, 24)
        Me.lblQ64.TabIndex = 164
        Me.lblQ64.Tag = "64"
        Me.lblQ64.Text = "Q64"
        Me.lblQ64.Visible = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(60, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(60, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(60, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(60, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(60, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(60, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(60, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 24)
        Me.Label7.TabIndex = 7
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(60, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 24)
        Me.Label8.TabIndex = 8
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(60, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 24)
        Me.Label9.TabIndex = 9
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(60, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(60, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 24)
        Me.Label11.TabIndex = 11
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(60, 327)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 24)
        Me.Label12.TabIndex = 12
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(60, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 24)
        Me.Label13.TabIndex = 13
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(60, 385)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 24)
        Me.Label14.TabIndex = 14
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(60, 414)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 24)
        Me.Label15.TabIndex = 15
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(60, 443)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 24)
        Me.Label16.TabIndex = 16
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(252, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 24)
        Me.Label17.TabIndex = 17
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(252, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 24)
        Me.Label18.TabIndex = 18
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(252, 66)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 24)
        Me.Label19.TabIndex = 19
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(252, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 24)
        Me.Label20.TabIndex = 20
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(252, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(136, 24)
        Me.Label21.TabIndex = 21
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(252, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(136, 24)
        Me.Label22.TabIndex = 22
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(252, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 24)
        Me.Label23.TabIndex = 23
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(252, 211)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 24)
        Me.Label24.TabIndex = 24
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(252, 240)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(136, 24)
        Me.Label25.TabIndex = 25
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(252, 269)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 24)
        Me.Label26.TabIndex = 26
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(252, 298)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(136, 24)
        Me.Label27.TabIndex = 27
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(252, 327)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(136, 24)
        Me.Label28.TabIndex = 28
        Me.Label28.Visible = False
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(252, 356)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 24)
        Me.Label29.TabIndex = 29
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(252, 385)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 24)
        Me.Label30.TabIndex = 30
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(252, 414)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 24)
        Me.Label31.TabIndex = 31
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(252, 443)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(136, 24)
        Me.Label32.TabIndex = 32
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(444, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(136, 24)
        Me.Label33.TabIndex = 33
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(444, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(136, 24)
        Me.Label34.TabIndex = 34
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(444, 66)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(136, 24)
        Me.Label35.TabIndex = 35
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(444, 95)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(136, 24)
        Me.Label36.TabIndex = 36
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(444, 124)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 24)
        Me.Label37.TabIndex = 37
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(444, 153)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 24)
        Me.Label38.TabIndex = 38
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(444, 182)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 24)
        Me.Label39.TabIndex = 39
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(444, 211)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(136, 24)
        Me.Label40.TabIndex = 40
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(444, 240)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(136, 24)
        Me.Label41.TabIndex = 41
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(444, 269)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(136, 24)
        Me.Label42.TabIndex = 42
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(444, 298)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(136, 24)
        Me.Label43.TabIndex = 43
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(444, 327)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(136, 24)
        Me.Label44.TabIndex = 44
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(444, 356)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(136, 24)
        Me.Label45.TabIndex = 45
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(444, 385)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(136, 24)
        Me.Label46.TabIndex = 46
        Me.Label46.Visible = False
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(444, 414)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 24)
        Me.Label47.TabIndex = 47
        Me.Label47.Visible = False
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(444, 443)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(136, 24)
        Me.Label48.TabIndex = 48
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(636, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(136, 24)
        Me.Label49.TabIndex = 49
        Me.Label49.Visible = False
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(636, 37)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(136, 24)
        Me.Label50.TabIndex = 50
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(636, 66)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 24)
        Me.Label51.TabIndex = 51
        Me.Label51.Visible = False
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(636, 95)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 24)
        Me.Label52.TabIndex = 52
        Me.Label52.Visible = False
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(636, 124)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 24)
        Me.Label53.TabIndex = 53
        Me.Label53.Visible = False
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(636, 153)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 24)
        Me.Label54.TabIndex = 54
        Me.Label54.Visible = False
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(636, 182)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(136, 24)
        Me.Label55.TabIndex = 55
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(636, 211)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(136, 24)
        Me.Label56.TabIndex = 56
        Me.Label56.Visible = False
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(636, 240)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(136, 24)
        Me.Label57.TabIndex = 57
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(636, 269)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 24)
        Me.Label58.TabIndex = 58
        Me.Label58.Visible = False
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(636, 298)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 24)
        Me.Label59.TabIndex = 59
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(636, 327)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 24)
        Me.Label60.TabIndex = 60
        Me.Label60.Visible = False
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(636, 356)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 24)
        Me.Label61.TabIndex = 61
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(636, 385)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(136, 24)
        Me.Label62.TabIndex = 62
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(636, 414)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 24)
        Me.Label63.TabIndex = 63
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(636, 443)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(136, 24)
        Me.Label64.TabIndex = 64
        Me.Label64.Visible = False
        '
        'panelResult
        '
        Me.panelResult.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblObj1, Me.lblObj2, Me.lblObj3, Me.lblObj4, Me.lblObj5, Me.lblObj6, Me.lblObj7, Me.lblObj8, Me.lblObj9, Me.lblScore1, Me.lblScore2, Me.lblScore3, Me.lblScore4, Me.lblScore5, Me.lblScore6, Me.lblScore7, Me.lblScore8, Me.lblScore9, Me.lblPercent1, Me.lblPercent2, Me.lblPercent3, Me.lblPercent4, Me.lblPercent5, Me.lblPercent6, Me.lblPercent7, Me.lblPercent8, Me.lblPercent9, Me.lblObjTitle, Me.lblObjScore, Me.lblResult, Me.lblDateTime, Me.lblExamTitle, Me.lblURScore, Me.lblPassScore, Me.lblCov, Me.grpBars, Me.TrackBar1, Me.panelScoreNum})
        Me.panelResult.BackColor = System.Drawing.Color.White
        Me.panelResult.Location = New System.Drawing.Point(0, 0)
        Me.panelResult.Name = "panelResult"
        Me.panelResult.Size = New System.Drawing.Size(792, 486)
        Me.panelResult.TabIndex = 2
        Me.panelResult.Visible = False
        '
        'lblObj1
        '
        Me.lblObj1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj1.Location = New System.Drawing.Point(24, 300)
        Me.lblObj1.Name = "lblObj1"
        Me.lblObj1.Size = New System.Drawing.Size(440, 20)
        Me.lblObj1.TabIndex = 1
        Me.lblObj1.Tag = "1"
        Me.lblObj1.Visible = False
        '
        'lblObj2
        '
        Me.lblObj2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj2.Location = New System.Drawing.Point(24, 320)
        Me.lblObj2.Name = "lblObj2"
        Me.lblObj2.Size = New System.Drawing.Size(440, 20)
        Me.lblObj2.TabIndex = 2
        Me.lblObj2.Tag = "2"
        Me.lblObj2.Visible = False
        '
        'lblObj3
        '
        Me.lblObj3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj3.Location = New System.Drawing.Point(24, 340)
        Me.lblObj3.Name = "lblObj3"
        Me.lblObj3.Size = New System.Drawing.Size(440, 20)
        Me.lblObj3.TabIndex = 3
        Me.lblObj3.Tag = "3"
        Me.lblObj3.Visible = False
        '
        'lblObj4
        '
        Me.lblObj4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj4.Location = New System.Drawing.Point(24, 360)
        Me.lblObj4.Name = "lblObj4"
        Me.lblObj4.Size = New System.Drawing.Size(440, 20)
        Me.lblObj4.TabIndex = 4
        Me.lblObj4.Tag = "4"
        Me.lblObj4.Visible = False
        '
        'lblObj5
        '
        Me.lblObj5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj5.Location = New System.Drawing.Point(24, 380)
        Me.lblObj5.Name = "lblObj5"
        Me.lblObj5.Size = New System.Drawing.Size(440, 20)
        Me.lblObj5.TabIndex = 5
        Me.lblObj5.Tag = "5"
        Me.lblObj5.Visible = False
        '
        'lblObj6
        '
        Me.lblObj6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj6.Location = New System.Drawing.Point(24, 400)
        Me.lblObj6.Name = "lblObj6"
        Me.lblObj6.Size = New System.Drawing.Size(440, 20)
        Me.lblObj6.TabIndex = 6
        Me.lblObj6.Tag = "6"
        Me.lblObj6.Visible = False
        '
        'lblObj7
        '
        Me.lblObj7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj7.Location = New System.Drawing.Point(24, 420)
        Me.lblObj7.Name = "lblObj7"
        Me.lblObj7.Size = New System.Drawing.Size(440, 20)
        Me.lblObj7.TabIndex = 7
        Me.lblObj7.Tag = "7"
        Me.lblObj7.Visible = False
        '
        'lblObj8
        '
        Me.lblObj8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj8.Location = New System.Drawing.Point(24, 440)
        Me.lblObj8.Name = "lblObj8"
        Me.lblObj8.Size = New System.Drawing.Size(440, 20)
        Me.lblObj8.TabIndex = 8
        Me.lblObj8.Tag = "8"
        Me.lblObj8.Visible = False
        '
        'lblObj9
        '
        Me.lblObj9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObj9.Location = New System.Drawing.Point(24, 460)
        Me.lblObj9.Name = "lblObj9"
        Me.lblObj9.Size = New System.Drawing.Size(440, 20)
        Me.lblObj9.TabIndex = 9
        Me.lblObj9.Tag = "9"
        Me.lblObj9.Visible = False
        '
        'lblScore1
        '
        Me.lblScore1.Location = New System.Drawing.Point(472, 300)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(80, 20)
        Me.lblScore1.TabIndex = 11
        Me.lblScore1.Tag = "1"
        Me.lblScore1.Visible = False
        '
        'lblScore2
        '
        Me.lblScore2.Location = New System.Drawing.Point(472, 320)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(80, 20)
        Me.lblScore2.TabIndex = 12
        Me.lblScore2.Tag = "2"
        Me.lblScore2.Visible = False
        '
        'lblScore3
        '
        Me.lblScore3.Location = New System.Drawing.Point(472, 340)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(80, 20)
        Me.lblScore3.TabIndex = 13
        Me.lblScore3.Tag = "3"
        Me.lblScore3.Visible = False
        '
        'lblScore4
        '
        Me.lblScore4.Location = New System.Drawing.Point(472, 360)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(80, 20)
        Me.lblScore4.TabIndex = 14
        Me.lblScore4.Tag = "4"
        Me.lblScore4.Visible = False
        '
        'lblScore5
        '
        Me.lblScore5.Location = New System.Drawing.Point(472, 380)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(80, 20)
        Me.lblScore5.TabIndex = 15
        Me.lblScore5.Tag = "5"
        Me.lblScore5.Visible = False
        '
        'lblScore6
        '
        Me.lblScore6.Location = New System.Drawing.Point(472, 400)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(80, 20)
        Me.lblScore6.TabIndex = 16
        Me.lblScore6.Tag = "6"
        Me.lblScore6.Visible = False
        '
        'lblScore7
        '
        Me.lblScore7.Location = New System.Drawing.Point(472, 420)
        Me.lblScore7.Name = "lblScore7"
        Me.lblScore7.Size = New System.Drawing.Size(80, 20)
        Me.lblScore7.TabIndex = 17
        Me.lblScore7.Tag = "7"
        Me.lblScore7.Visible = False
        '
        'lblScore8
        '
        Me.lblScore8.Location = New System.Drawing.Point(472, 440)
        Me.lblScore8.Name = "lblScore8"
        Me.lblScore8.Size = New System.Drawing.Size(80, 20)
        Me.lblScore8.TabIndex = 18
        Me.lblScore8.Tag = "8"
        Me.lblScore8.Visible = False
        '
        'lblScore9
        '
        Me.lblScore9.Location = New System.Drawing.Point(472, 460)
        Me.lblScore9.Name = "lblScore9"
        Me.lblScore9.Size = New System.Drawing.Size(80, 20)
        Me.lblScore9.TabIndex = 19
        Me.lblScore9.Tag = "9"
        Me.lblScore9.Visible = False
        '
        'lblPercent1
        '
        Me.lblPercent1.Location = New System.Drawing.Point(560, 300)
        Me.lblPercent1.Name = "lblPercent1"
        Me.lblPercent1.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent1.TabIndex = 21
        Me.lblPercent1.Tag = "1"
        Me.lblPercent1.Visible = False
        '
        'lblPercent2
        '
        Me.lblPercent2.Location = New System.Drawing.Point(560, 320)
        Me.lblPercent2.Name = "lblPercent2"
        Me.lblPercent2.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent2.TabIndex = 22
        Me.lblPercent2.Tag = "2"
        Me.lblPercent2.Visible = False
        '
        'lblPercent3
        '
        Me.lblPercent3.Location = New System.Drawing.Point(560, 340)
        Me.lblPercent3.Name = "lblPercent3"
        Me.lblPercent3.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent3.TabIndex = 23
        Me.lblPercent3.Tag = "3"
        Me.lblPercent3.Visible = False
        '
        'lblPercent4
        '
        Me.lblPercent4.Location = New System.Drawing.Point(560, 360)
        Me.lblPercent4.Name = "lblPercent4"
        Me.lblPercent4.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent4.TabIndex = 24
        Me.lblPercent4.Tag = "4"
        Me.lblPercent4.Visible = False
        '
        'lblPercent5
        '
        Me.lblPercent5.Location = New System.Drawing.Point(560, 380)
        Me.lblPercent5.Name = "lblPercent5"
        Me.lblPercent5.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent5.TabIndex = 25
        Me.lblPercent5.Tag = "5"
        Me.lblPercent5.Visible = False
        '
        'lblPercent6
        '
        Me.lblPercent6.Location = New System.Drawing.Point(560, 400)
        Me.lblPercent6.Name = "lblPercent6"
        Me.lblPercent6.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent6.TabIndex = 26
        Me.lblPercent6.Tag = "6"
        Me.lblPercent6.Visible = False
        '
        'lblPercent7
        '
        Me.lblPercent7.Location = New System.Drawing.Point(560, 420)
        Me.lblPercent7.Name = "lblPercent7"
        Me.lblPercent7.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent7.TabIndex = 27
        Me.lblPercent7.Tag = "7"
        Me.lblPercent7.Visible = False
        '
        'lblPercent8
        '
        Me.lblPercent8.Location = New System.Drawing.Point(560, 440)
        Me.lblPercent8.Name = "lblPercent8"
        Me.lblPercent8.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent8.TabIndex = 28
        Me.lblPercent8.Tag = "8"
        Me.lblPercent8.Visible = False
        '
        'lblPercent9
        '
        Me.lblPercent9.Location = New System.Drawing.Point(560, 460)
        Me.lblPercent9.Name = "lblPercent9"
        Me.lblPercent9.Size = New System.Drawing.Size(60, 20)
        Me.lblPercent9.TabIndex = 29
        Me.lblPercent9.Tag = "9"
        Me.lblPercent9.Visible = False
        '
        'lblObjTitle
        '
        Me.lblObjTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObjTitle.Location = New System.Drawing.Point(24, 276)
        Me.lblObjTitle.Name = "lblObjTitle"
        Me.lblObjTitle.Size = New System.Drawing.Size(440, 20)
        Me.lblObjTitle.TabIndex = 30
        Me.lblObjTitle.Text = "Objectives"
        '
        'lblObjScore
        '
        Me.lblObjScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObjScore.Location = New System.Drawing.Point(472, 276)
        Me.lblObjScore.Name = "lblObjScore"
        Me.lblObjScore.Size = New System.Drawing.Size(148, 20)
        Me.lblObjScore.TabIndex = 31
        Me.lblObjScore.Text = "Score"
        '
        'lblResult
        '
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.Location = New System.Drawing.Point(24, 56)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(400, 24)
        Me.lblResult.TabIndex = 32
        '
        'lblDateTime
        '
        Me.lblDateTime.Location = New System.Drawing.Point(24, 32)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(400, 20)
        Me.lblDateTime.TabIndex = 33
        '
        'lblExamTitle
        '
        Me.lblExamTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamTitle.Location = New System.Drawing.Point(24, 8)
        Me.lblExamTitle.Name = "lblExamTitle"
        Me.lblExamTitle.Size = New System.Drawing.Size(600, 24)
        Me.lblExamTitle.TabIndex = 34
        '
        'lblURScore
        '
        Me.lblURScore.Location = New System.Drawing.Point(16, 108)
        Me.lblURScore.Name = "lblURScore"
        Me.lblURScore.Size = New System.Drawing.Size(100, 20)
        Me.lblURScore.TabIndex = 35
        Me.lblURScore.Text = "Your Score"
        Me.lblURScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPassScore
        '
        Me.lblPassScore.Location = New System.Drawing.Point(16, 140)
        Me.lblPassScore.Name = "lblPassScore"
        Me.lblPassScore.Size = New System.Drawing.Size(100, 20)
        Me.lblPassScore.TabIndex = 36
        Me.lblPassScore.Text = "Passing Score"
        Me.lblPassScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCov
        '
        Me.lblCov.BackColor = System.Drawing.Color.White
        Me.lblCov.Location = New System.Drawing.Point(568, 216)
        Me.lblCov.Name = "lblCov"
        Me.lblCov.Size = New System.Drawing.Size(40, 45)
        Me.lblCov.TabIndex = 37
        '
        'grpBars
        '
        Me.grpBars.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnScore, Me.btnRequiredScore, Me.lblRightScore, Me.lbl0, Me.lbl500, Me.lbl1000})
        Me.grpBars.Location = New System.Drawing.Point(120, 88)
        Me.grpBars.Name = "grpBars"
        Me.grpBars.Size = New System.Drawing.Size(448, 128)
        Me.grpBars.TabIndex = 38
        Me.grpBars.TabStop = False
        '
        'btnScore
        '
        Me.btnScore.BackColor = System.Drawing.Color.SteelBlue
        Me.btnScore.ForeColor = System.Drawing.Color.White
        Me.btnScore.Location = New System.Drawing.Point(0, 20)
        Me.btnScore.Name = "btnScore"
        Me.btnScore.Size = New System.Drawing.Size(400, 24)
        Me.btnScore.TabIndex = 0
        Me.btnScore.TabStop = False
        '
        'btnRequiredScore
        '
        Me.btnRequiredScore.BackColor = System.Drawing.Color.LightGray
        Me.btnRequiredScore.Location = New System.Drawing.Point(0, 52)
        Me.btnRequiredScore.Name = "btnRequiredScore"
        Me.btnRequiredScore.Size = New System.Drawing.Size(320, 24)
        Me.btnRequiredScore.TabIndex = 1
        Me.btnRequiredScore.TabStop = False
        '
        'lblRightScore
        '
        Me.lblRightScore.Location = New System.Drawing.Point(420, 24)
        Me.lblRightScore.Name = "lblRightScore"
        Me.lblRightScore.Size = New System.Drawing.Size(24, 20)
        Me.lblRightScore.TabIndex = 2
        Me.lblRightScore.Visible = False
        '
        'lbl0
        '
        Me.lbl0.Location = New System.Drawing.Point(1, 96)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(48, 20)
        Me.lbl0.TabIndex = 4
        Me.lbl0.Text = "0"
        '
        'lbl500
        '
        Me.lbl500.Location = New System.Drawing.Point(189, 96)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(48, 20)
        Me.lbl500.TabIndex = 6
        Me.lbl500.Text = "500"
        '
        'lbl1000
        '
        Me.lbl1000.Location = New System.Drawing.Point(386, 96)
        Me.lbl1000.Name = "lbl1000"
        Me.lbl1000.Size = New System.Drawing.Size(48, 20)
        Me.lbl1000.TabIndex = 7
        Me.lbl1000.Text = "1000"
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(107, 216)
        Me.TrackBar1.Maximum = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(427, 45)
        Me.TrackBar1.TabIndex = 39
        Me.TrackBar1.TabStop = False
        '
        'panelScoreNum
        '
        Me.panelScoreNum.Location = New System.Drawing.Point(120, 256)
        Me.panelScoreNum.Name = "panelScoreNum"
        Me.panelScoreNum.Size = New System.Drawing.Size(448, 16)
        Me.panelScoreNum.TabIndex = 40
        '
        'panelWorkArea
        '
        Me.panelWorkArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnRef, Me.btnExhibit, Me.panelAns, Me.rtbMainQuestion})
        Me.panelWorkArea.BackColor = System.Drawing.Color.White
        Me.panelWorkArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelWorkArea.Location = New System.Drawing.Point(0, 0)
        Me.panelWorkArea.Name = "panelWorkArea"
        Me.panelWorkArea.Size = New System.Drawing.Size(775, 486)
        Me.panelWorkArea.TabIndex = 0
        '
        'btnRef
        '
        Me.btnRef.Location = New System.Drawing.Point(30, 100)
        Me.btnRef.Name = "btnRef"
        Me.btnRef.Size = New System.Drawing.Size(88, 25)
        Me.btnRef.TabIndex = 3
        Me.btnRef.Text = "Re&ference"
        Me.btnRef.Visible = False
        '
        'btnExhibit
        '
        Me.btnExhibit.Location = New System.Drawing.Point(300, 100)
        Me.btnExhibit.Name = "btnExhibit"
        Me.btnExhibit.Size = New System.Drawing.Size(88, 24)
        Me.btnExhibit.TabIndex = 2
        Me.btnExhibit.Text = "E&xhibit"
        Me.btnExhibit.Visible = False
        '
        'panelAns
        '
        Me.panelAns.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.RadioButton4, Me.RadioButton5, Me.RadioButton6, Me.RadioButton7, Me.RadioButton8, Me.RadioButton9, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.panelAns.BackColor = System.Drawing.Color.White
        Me.panelAns.Location = New System.Drawing.Point(0, 100)
        Me.panelAns.Name = "panelAns"
        Me.panelAns.Size = New System.Drawing.Size(775, 300)
        Me.panelAns.TabIndex = 1
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 8)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Tag = "1"
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(16, 38)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Tag = "2"
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(16, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Tag = "3"
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(16, 98)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.Tag = "4"
        Me.RadioButton4.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(16, 128)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.Tag = "5"
        Me.RadioButton5.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(16, 158)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Tag = "6"
        Me.RadioButton6.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(16, 188)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.Tag = "7"
        Me.RadioButton7.Visible = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(16, 218)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.Tag = "8"
        Me.RadioButton8.Visible = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(16, 248)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(736, 24)
        Me.RadioButton9.TabIndex = 9
        Me.RadioButton9.Tag = "9"
        Me.RadioButton9.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Tag = "1"
        Me.CheckBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(16, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Tag = "2"
        Me.CheckBox2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox3.TabIndex = 13
        Me.CheckBox3.Tag = "3"
        Me.CheckBox3.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(16, 98)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox4.TabIndex = 14
        Me.CheckBox4.Tag = "4"
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(16, 128)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Tag = "5"
        Me.CheckBox5.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(16, 158)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox6.TabIndex = 16
        Me.CheckBox6.Tag = "6"
        Me.CheckBox6.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(16, 188)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox7.TabIndex = 17
        Me.CheckBox7.Tag = "7"
        Me.CheckBox7.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(16, 218)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox8.TabIndex = 18
        Me.CheckBox8.Tag = "8"
        Me.CheckBox8.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(16, 248)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(736, 24)
        Me.CheckBox9.TabIndex = 19
        Me.CheckBox9.Tag = "9"
        Me.CheckBox9.Visible = False
        '
        'rtbMainQuestion
        '
        Me.rtbMainQuestion.BackColor = System.Drawing.Color.White
        Me.rtbMainQuestion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMainQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMainQuestion.Location = New System.Drawing.Point(0, 0)
        Me.rtbMainQuestion.Name = "rtbMainQuestion"
        Me.rtbMainQuestion.ReadOnly = True
        Me.rtbMainQuestion.Size = New System.Drawing.Size(594, 400)
        Me.rtbMainQuestion.TabIndex = 0
        Me.rtbMainQuestion.TabStop = False
        Me.rtbMainQuestion.Text = ""
        '
        'vsbScreen
        '
        Me.vsbScreen.Dock = System.Windows.Forms.DockStyle.Right
        Me.vsbScreen.LargeChange = 1
        Me.vsbScreen.Location = New System.Drawing.Point(775, 0)
        Me.vsbScreen.Maximum = 1
        Me.vsbScreen.Name = "vsbScreen"
        Me.vsbScreen.Size = New System.Drawing.Size(17, 486)
        Me.vsbScreen.TabIndex = 3
        Me.vsbScreen.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'imglstPoint
        '
        Me.imglstPoint.Images.Add(New System.Drawing.Bitmap(16, 16))
        Me.imglstPoint.Images.Add(New System.Drawing.Bitmap(16, 16))
        Me.imglstPoint.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'frmTest
        '
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.panelMiddle, Me.panelLower, Me.panelUpper})
        Me.Name = "frmTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TestSimulator"
        Me.panelUpper.ResumeLayout(False)
        Me.panelLower.ResumeLayout(False)
        Me.panelMiddle.ResumeLayout(False)
        Me.panelReview.ResumeLayout(False)
        Me.panelResult.ResumeLayout(False)
        Me.grpBars.ResumeLayout(False)
        Me.panelScoreNum.ResumeLayout(False)
        Me.panelWorkArea.ResumeLayout(False)
        Me.panelAns.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
