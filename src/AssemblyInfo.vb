''' <summary>
''' The program's own name and version, read from its assembly attributes (frmMain_Load, frmAbout).
''' </summary>
Public Class AssemblyInfo

    Public ReadOnly Property Product() As String
        Get
            Return My.Application.Info.ProductName
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return My.Application.Info.Version.ToString
        End Get
    End Property

End Class
