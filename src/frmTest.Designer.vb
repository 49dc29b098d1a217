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

#End Region

End Class
