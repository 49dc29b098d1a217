''' <summary>
''' Holds exam constants, and a registration form that compares the typed code with a fixed value
''' and, on a match, saves the user name and code to the settings; the form closes in both cases.
''' </summary>
Public Class Custom
    Public Const cExamCode As String = "210"
    Public Const cDemo As Boolean = False
	Public Const cRegCode As String = "epogpb"
End Class
Public Class frmReg

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim c As New Custom
        If txtRegCode.Text <> "epogpb" Then
            MessageBox.Show("You entered incorrect registration code." & vbCrLf & _
                            "Please verify your code with a-z only.", _
                            "Registration Code", MessageBoxButtons.OK)
            Me.Close()
        Else
            MessageBox.Show("Thank You!! You could access full features of TestSimulator now.", "Thank you")
            ' Both values go under the exam-code section 210 of the application's settings.
            SaveSetting("TestSimulator", "210", "User", Me.txtUser.Text)
            SaveSetting("TestSimulator", "210", "Code", Me.txtRegCode.Text)
            Me.Close()
        End If
    End Sub
End Class
