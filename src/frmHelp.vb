''' <summary>
''' Help window. frmMain, frmSetting and frmTest put their help text in rtbHelp, place the window
''' and show it.
''' </summary>
Public Class frmHelp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
