Partial Class frmSubExhibit
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents panelSelect As System.Windows.Forms.Panel
    Private WithEvents picEx As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSelect4 As System.Windows.Forms.Button
    Friend WithEvents btnSelect3 As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect2 As System.Windows.Forms.Button
    Friend WithEvents btnSelect1 As System.Windows.Forms.Button
    Friend WithEvents panelPic As System.Windows.Forms.Panel
    Friend WithEvents picPoint As System.Windows.Forms.PictureBox
    Friend WithEvents lblMx As System.Windows.Forms.Label
    Friend WithEvents lblMy As System.Windows.Forms.Label
    Friend WithEvents btnAns4 As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents btnPointAns As System.Windows.Forms.Button
    Public WithEvents picExhibit As System.Windows.Forms.PictureBox
    Friend WithEvents btnAns3 As System.Windows.Forms.Button
#End Region 
    Friend WithEvents panelCtrl As System.Windows.Forms.Panel
    Friend WithEvents lnlInstr As System.Windows.Forms.Label
    Friend WithEvents btnAns1 As System.Windows.Forms.Button
    Friend WithEvents btnAns2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.panelPic = New System.Windows.Forms.Panel
        Me.picPoint = New System.Windows.Forms.PictureBox
        Me.btnPointAns = New System.Windows.Forms.Button
        Me.picExhibit = New System.Windows.Forms.PictureBox
        Me.btnAns1 = New System.Windows.Forms.Button
        Me.btnAns2 = New System.Windows.Forms.Button
        Me.btnAns3 = New System.Windows.Forms.Button
        Me.btnAns4 = New System.Windows.Forms.Button
        Me.panelSelect = New System.Windows.Forms.Panel
        Me.btnSelect1 = New System.Windows.Forms.Button
        Me.btnSelect2 = New System.Windows.Forms.Button
        Me.btnSelect3 = New System.Windows.Forms.Button
        Me.btnSelect4 = New System.Windows.Forms.Button
        Me.panelCtrl = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.lnlInstr = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.lblMx = New System.Windows.Forms.Label
        Me.lblMy = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.panelPic.SuspendLayout()
        Me.panelSelect.SuspendLayout()
        Me.panelCtrl.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelPic
        '
        Me.panelPic.Controls.AddRange(New System.Windows.Forms.Control() {Me.picPoint, Me.btnPointAns, Me.picExhibit})
        Me.panelPic.Location = New System.Drawing.Point(0, 0)
        Me.panelPic.Name = "panelPic"
        Me.panelPic.Size = New System.Drawing.Size(320, 240)
        Me.panelPic.TabIndex = 0
        '
        'picPoint
        '
        Me.picPoint.BackColor = System.Drawing.Color.Red
        Me.picPoint.Location = New System.Drawing.Point(0, 0)
        Me.picPoint.Name = "picPoint"
        Me.picPoint.Size = New System.Drawing.Size(10, 10)
        Me.picPoint.TabIndex = 1
        Me.picPoint.TabStop = False
        Me.picPoint.Visible = False
        '
        'btnPointAns
        '
        Me.btnPointAns.BackColor = System.Drawing.Color.LightBlue
        Me.btnPointAns.Location = New System.Drawing.Point(0, 0)
        Me.btnPointAns.Name = "btnPointAns"
        Me.btnPointAns.TabIndex = 2
        Me.btnPointAns.TabStop = False
        Me.btnPointAns.Visible = False
        '
        'picExhibit
        '
        Me.picExhibit.Location = New System.Drawing.Point(0, 0)
        Me.picExhibit.Name = "picExhibit"
        Me.picExhibit.Size = New System.Drawing.Size(320, 240)
        Me.picExhibit.TabIndex = 0
        Me.picExhibit.TabStop = False
        '
        'btnAns1
        '
        Me.btnAns1.AllowDrop = True
        Me.btnAns1.BackColor = System.Drawing.Color.White
        Me.btnAns1.Location = New System.Drawing.Point(0, 0)
        Me.btnAns1.Name = "btnAns1"
        Me.btnAns1.TabIndex = 11
        Me.btnAns1.Visible = False
        '
        'btnAns2
        '
        Me.btnAns2.AllowDrop = True
        Me.btnAns2.BackColor = System.Drawing.Color.White
        Me.btnAns2.Location = New System.Drawing.Point(0, 0)
        Me.btnAns2.Name = "btnAns2"
        Me.btnAns2.TabIndex = 12
        Me.btnAns2.Visible = False
        '
        'btnAns3
        '
        Me.btnAns3.AllowDrop = True
        Me.btnAns3.BackColor = System.Drawing.Color.White
        Me.btnAns3.Location = New System.Drawing.Point(0, 0)
        Me.btnAns3.Name = "btnAns3"
        Me.btnAns3.TabIndex = 13
        Me.btnAns3.Visible = False
        '
        'btnAns4
        '
        Me.btnAns4.AllowDrop = True
        Me.btnAns4.BackColor = System.Drawing.Color.White
        Me.btnAns4.Location = New System.Drawing.Point(0, 0)
        Me.btnAns4.Name = "btnAns4"
        Me.btnAns4.TabIndex = 14
        Me.btnAns4.Visible = False
        '
        'panelSelect
        '
        Me.panelSelect.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSelect1, Me.btnSelect2, Me.btnSelect3, Me.btnSelect4})
        Me.panelSelect.Location = New System.Drawing.Point(320, 0)
        Me.panelSelect.Name = "panelSelect"
        Me.panelSelect.Size = New System.Drawing.Size(200, 240)
        Me.panelSelect.TabIndex = 1
        Me.panelSelect.Visible = False
        '
        'btnSelect1
        '
        Me.btnSelect1.Location = New System.Drawing.Point(8, 8)
        Me.btnSelect1.Name = "btnSelect1"
        Me.btnSelect1.Size = New System.Drawing.Size(184, 32)
        Me.btnSelect1.TabIndex = 101
        Me.btnSelect1.Tag = "1"
        Me.btnSelect1.Visible = False
        '
        'btnSelect2
        '
        Me.btnSelect2.Location = New System.Drawing.Point(8, 48)
        Me.btnSelect2.Name = "btnSelect2"
        Me.btnSelect2.Size = New System.Drawing.Size(184, 32)
        Me.btnSelect2.TabIndex = 102
        Me.btnSelect2.Tag = "2"
        Me.btnSelect2.Visible = False
        '
        'btnSelect3
        '
        Me.btnSelect3.Location = New System.Drawing.Point(8, 88)
        Me.btnSelect3.Name = "btnSelect3"
        Me.btnSelect3.Size = New System.Drawing.Size(184, 32)
        Me.btnSelect3.TabIndex = 103
        Me.btnSelect3.Tag = "3"
        Me.btnSelect3.Visible = False
        '
        'btnSelect4
        '
        Me.btnSelect4.Location = New System.Drawing.Point(8, 128)
        Me.btnSelect4.Name = "btnSelect4"
        Me.btnSelect4.Size = New System.Drawing.Size(184, 32)
        Me.btnSelect4.TabIndex = 104
        Me.btnSelect4.Tag = "4"
        Me.btnSelect4.Visible = False
        '
        'panelCtrl
        '
        Me.panelCtrl.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClose, Me.lnlInstr, Me.lblType, Me.lblMx, Me.lblMy, Me.TextBox1})
        Me.panelCtrl.BackColor = System.Drawing.SystemColors.Control
        Me.panelCtrl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelCtrl.Location = New System.Drawing.Point(0, 240)
        Me.panelCtrl.Name = "panelCtrl"
        Me.panelCtrl.Size = New System.Drawing.Size(320, 40)
        Me.panelCtrl.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.AllowDrop = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(8, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 24)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "&Close"
        '
        'lnlInstr
        '
        Me.lnlInstr.Location = New System.Drawing.Point(80, 8)
        Me.lnlInstr.Name = "lnlInstr"
        Me.lnlInstr.Size = New System.Drawing.Size(232, 24)
        Me.lnlInstr.TabIndex = 1
        Me.lnlInstr.Text = "Close this window when you are done."
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(80, 8)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(40, 24)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = ""
        Me.lblType.Visible = False
        '
        'lblMx
        '
        Me.lblMx.Location = New System.Drawing.Point(160, 8)
        Me.lblMx.Name = "lblMx"
        Me.lblMx.Size = New System.Drawing.Size(40, 24)
        Me.lblMx.TabIndex = 2
        Me.lblMx.Text = ""
        Me.lblMx.Visible = False
        '
        'lblMy
        '
        Me.lblMy.Location = New System.Drawing.Point(200, 8)
        Me.lblMy.Name = "lblMy"
        Me.lblMy.Size = New System.Drawing.Size(40, 24)
        Me.lblMy.TabIndex = 2
        Me.lblMy.Text = ""
        Me.lblMy.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(240, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = ""
        Me.TextBox1.Visible = False
        '
        'frmSubExhibit
        '
        Me.ClientSize = New System.Drawing.Size(320, 280)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnAns1, Me.btnAns2, Me.btnAns3, Me.btnAns4, Me.panelPic, Me.panelSelect, Me.panelCtrl})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSubExhibit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Exhibit"
        Me.panelPic.ResumeLayout(False)
        Me.panelSelect.ResumeLayout(False)
        Me.panelCtrl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
