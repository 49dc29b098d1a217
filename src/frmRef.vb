Public Class frmRef

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub rtbRef_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtbRef.LinkClicked
        ' The shell opens the clicked text with its default program; failures throw here.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

End Class
