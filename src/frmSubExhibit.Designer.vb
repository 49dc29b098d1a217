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
End Class
