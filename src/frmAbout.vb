''' <summary>
''' Help > About: the program's name and version.
''' </summary>
Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim app As New AssemblyInfo
        lblProduct.Text = app.Product & " v." & app.Version
    End Sub

End Class
