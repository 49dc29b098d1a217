Partial Class frmRef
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents rtbRef As System.Windows.Forms.RichTextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRef))
        Me.rtbRef = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rtbRef
        '
        Me.rtbRef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbRef.Name = "rtbRef"
        Me.rtbRef.Size = New System.Drawing.Size(552, 101)
        Me.rtbRef.TabIndex = 0
        Me.rtbRef.Text = ""
        '
        'frmRef
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 101)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.rtbRef})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRef"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Reference"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
