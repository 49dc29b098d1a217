<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSubOrder
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lstToBeSelected As System.Windows.Forms.ListBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstAnswers As System.Windows.Forms.ListBox
    Friend WithEvents lstAnsNum As System.Windows.Forms.ListBox
    Friend WithEvents lstSelectNum As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents lblInstr As System.Windows.Forms.Label
    Friend WithEvents btnUp As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInstr = New System.Windows.Forms.Label
        Me.lstToBeSelected = New System.Windows.Forms.ListBox
        Me.lstAnswers = New System.Windows.Forms.ListBox
        Me.lstSelectNum = New System.Windows.Forms.ListBox
        Me.lstAnsNum = New System.Windows.Forms.ListBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInstr
        '
        Me.lblInstr.Location = New System.Drawing.Point(8, 8)
        Me.lblInstr.Name = "lblInstr"
        Me.lblInstr.Size = New System.Drawing.Size(520, 32)
        Me.lblInstr.TabIndex = 0
        Me.lblInstr.Text = "Select an item on the left and add it to the right. Use Up and Down to change the order of the chosen items."
        '
        'lstToBeSelected
        '
        Me.lstToBeSelected.Location = New System.Drawing.Point(8, 48)
        Me.lstToBeSelected.Name = "lstToBeSelected"
        Me.lstToBeSelected.Size = New System.Drawing.Size(216, 173)
        Me.lstToBeSelected.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(236, 72)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(56, 24)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "->"
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(236, 104)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(56, 24)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "<-"
        '
        'btnUp
        '
        Me.btnUp.Enabled = False
        Me.btnUp.Location = New System.Drawing.Point(236, 144)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(56, 24)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "Up"
        '
        'btnDown
        '
        Me.btnDown.Enabled = False
        Me.btnDown.Location = New System.Drawing.Point(236, 176)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(56, 24)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "Down"
        '
        'lstAnswers
        '
        Me.lstAnswers.Location = New System.Drawing.Point(304, 48)
        Me.lstAnswers.Name = "lstAnswers"
        Me.lstAnswers.Size = New System.Drawing.Size(216, 173)
        Me.lstAnswers.TabIndex = 6
        '
        'lstSelectNum
        '
        Me.lstSelectNum.Location = New System.Drawing.Point(8, 48)
        Me.lstSelectNum.Name = "lstSelectNum"
        Me.lstSelectNum.Size = New System.Drawing.Size(40, 173)
        Me.lstSelectNum.TabIndex = 9
        Me.lstSelectNum.Visible = False
        '
        'lstAnsNum
        '
        Me.lstAnsNum.Location = New System.Drawing.Point(480, 48)
        Me.lstAnsNum.Name = "lstAnsNum"
        Me.lstAnsNum.Size = New System.Drawing.Size(40, 173)
        Me.lstAnsNum.TabIndex = 10
        Me.lstAnsNum.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClose})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 229)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 40)
        Me.Panel1.TabIndex = 7
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(232, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 24)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "&Close"
        '
        'frmSubOrder
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(528, 269)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstAnsNum, Me.lstSelectNum, Me.lblInstr, Me.lstToBeSelected, Me.btnAdd, Me.btnRemove, Me.btnUp, Me.btnDown, Me.lstAnswers, Me.Panel1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSubOrder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Order"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
