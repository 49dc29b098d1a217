' A test form for questions stored in the SimTest table of a database file next to the executable.
' On load it opens the connection, counts the records and reads settings from tsuser.ini through a
' frmMain instance. It then sizes the per-question answer arrays and shows the current position.
' GetField reads one column of the row whose ID is the current position, and every query shares
' objConn and objCmd. A timer counts intTimeLimit down and calls Score at zero. The exhibit button
' branches on the question's answer type, and a hotspot answer is stored in sUserAns(iPos) as text
' of the form "x<X>y<Y>".
Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Partial Public Class frmTest
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region
    ''' <summary>
    ''' Record IDs are queried as ID = iPos, and the answer arrays are indexed by it, so positions
    ''' run from 1 and slot 0 of each array is left unused.
    ''' </summary>
    Dim iPos As Integer = 1 ' Used for keeping track of current position

#Region " Procedures "

    ''' <summary>
    ''' The data file name comes from lblTmp.Text and is resolved against the startup folder. Close
    ''' does not stop the caller, so after either failure frmTest_Load carries on and stops at its
    ''' record-count check.
    ''' </summary>
    Private Sub CreateOLEConnection()
        ' Microsoft Ole DB connection
        Dim strPath, strConn As String

        strPath = Application.StartupPath & "\" & lblTmp.Text
        If Not System.IO.File.Exists(strPath) Then
            MessageBox.Show(strPath & " is not found. Please make sure path is correct in file <ts.ini>.", "File Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        ' Builds a Jet 4.0 OLE DB connection string with the Admin user and the full data file
        ' path.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & ";User ID=Admin;Data Source = " & strPath & ";"

        objConn = New OleDbConnection(strConn)
        Try
            objConn.Open()
        Catch ex As Exception
            MessageBox.Show("Cannot open test data." & vbNewLine & vbNewLine & "Exception: " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A position of 0 or less falls back to iPos. For example, with iPos = 3, GetField("QID") runs
    ''' "Select [QID] from SimTest where ID =3". The brackets let field names with spaces, such as
    ''' "Answer Type", work.
    ''' </summary>
    Public Function GetField(ByVal strField As String, Optional ByVal iRecPos As Integer = 0) As String
        ' Function for retrieving data
        iRecPos = IIf(iRecPos > 0, iRecPos, iPos)
        Dim strCmd As String = "Select [" & strField & "] from SimTest where ID =" & iRecPos
        objCmd = New OleDbCommand(strCmd, objConn)
        Dim strRetValue As String
        Try
            ' Check if the value of field is not NULL
            If (Not IsDBNull(objCmd.ExecuteScalar())) Then
                strRetValue = objCmd.ExecuteScalar()
            Else
                strRetValue = ""
            End If
        Catch ex As Exception
            MessageBox.Show("Cannot retrieve " & strField & " data." & vbNewLine & vbNewLine & "Exception: " & ex.Message, "Data Error")
        End Try
        Return strRetValue
    End Function

    ''' <summary>
    ''' On any query error the exception is swallowed and the default 0 is returned, which
    ''' frmTest_Load treats as an empty or broken database.
    ''' </summary>
    Private Function RecCount() As Integer
        Dim strCmd As String = "Select COUNT(*) from SimTest"
        objCmd = New OleDbCommand(strCmd, objConn)
        Dim iRetValue As Integer
        Try
            iRetValue = objCmd.ExecuteScalar()
        Catch ex As Exception
            ' Not handle because normal exception after some record was deleted
        End Try
        Return iRetValue
    End Function

#End Region

#Region " Event Handlers "

    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmTest Load event
        Dim frmMainTmp As New frmMain
        ' The connection must exist before RecCount runs, and the count must be known before the
        ' configured question count is compared with it.
        CreateOLEConnection()
        iRecCount = RecCount()
        panelWorkArea.AutoScroll = False
        If iRecCount = 0 Then
            MessageBox.Show("Empty/error in database. Click OK to quit.", "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If
        ' Takes three characters starting at the third character of the QID of the record at iPos.
        ' For "ABCDEFG" this gives "CDE".
        sExamCode = Mid(GetField("QID"), 3, 3)

        Dim iQuestion As Integer
        Try
            With frmMainTmp
                sUserName = .ReadFileInfo("User", "tsuser.ini")
                bTimer = .ReadFileInfo("Timer", "tsuser.ini")
                btnPause.Visible = .ReadFileInfo("PauseAllowed", "tsuser.ini")
                btnPrevious.Visible = .ReadFileInfo("PreviousButton", "tsuser.ini")
                btnReviewItem.Visible = .ReadFileInfo("ReviewButton", "tsuser.ini")
                ' PreviousButton is read a second time to keep the flag as well as the button
                ' visibility.
                bPrevious = .ReadFileInfo("PreviousButton", "tsuser.ini")
                bReviewAfter = .ReadFileInfo("ShowAns", "tsuser.ini")
                PassFail = .ReadFileInfo("PassFail", "tsuser.ini")
                iQuestion = Val(.ReadFileInfo("Question", "tsuser.ini"))
                iPassingScore = Val(.ReadFileInfo("PassingScore", "tsuser.ini"))
                bProgressiveScore = .ReadFileInfo("Progressive", "tsuser.ini")
                ' If the number of question is greater than the real number, keep the real number
                ' in order to avoid error
                If iQuestion > iRecCount Then
                    MessageBox.Show("You have " & iRecCount & " questions in this test. Click OK to begin the test.", "Correction", MessageBoxButtons.OK)
                ElseIf iQuestion > 0 Then
                    ' The configured count is used only when it is not larger than the record
                    ' count. Val returns 0 for a missing or non-numeric entry, and that keeps the
                    ' record count.
                    iRecCount = iQuestion
                End If
                ' The true time limit will be iRecCount*Second
                intTimeLimit = iRecCount * Val(.ReadFileInfo("Second", "tsuser.ini"))
            End With
            ' Each array gets iRecCount + 1 slots, indices 0 to iRecCount, to match 1-based
            ' positions. With 40 questions and Second = 90, the limit above is 3600.
            ReDim sUserAns(iRecCount)
            ReDim bMark(iRecCount)
            ReDim bUserAns(iRecCount)
        Catch ex As Exception
            MessageBox.Show("Initial setting failed." & vbNewLine & vbNewLine & "Exception: " & ex.Message, "Setting Error")
            Me.Close()
            Exit Sub
        End Try
        ShowPosition()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Countdown Mechanism
        If intTimeLimit <= 0 Or Not bTimer Or bPause Or bEnd Then Exit Sub
        intTimeLimit -= 1
        Dim H, M As Integer
        ' Worked example: 3725 gives S = 5, M = Fix(3725 / 60) = 62, H = 1 and then M = 2, so the
        ' label shows "01:02:05".
        Dim S As Integer = intTimeLimit Mod 60
        M = Fix(intTimeLimit / 60)
        H = Fix(M / 60)
        M = M Mod 60
        lblRemainTime.Text = Format(H, "0#") & ":" & Format(M, "0#") & ":" & Format(S, "0#")

        If intTimeLimit = 0 Then
            MsgBox("You has reached the time limit for this test. Please click OK to quit.", MsgBoxStyle.Exclamation, "Time up")
            bAnswerMode = True
            Score()
        End If
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        ' Pause
        If bPause Then
            btnPause.Text = "&Pause"
        Else
            btnPause.Text = "&Continue"
        End If
        ' The buttons take the old value of bPause: pausing (False) disables them and resuming
        ' enables them. The flag is flipped last so that these lines read the old value.
        btnNext.Enabled = bPause
        btnPrevious.Enabled = bPause
        btnReviewItem.Enabled = bPause
        bPause = Not bPause
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Calculator
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    Private Sub btnExhibit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExhibit.Click
        ' Exhibit handler
        Dim sType As String
        sType = GetField("Answer Type")
        ' Answer types not listed here do nothing.
        Select Case sType
            Case "Hotspot"
                HotspotExhibit()
            Case "Order"
                OrderExhibit()
            Case "MC", "Select"
                StaticExhibit()
            Case "DD"
                DDExhibit()
        End Select
    End Sub

    Private Sub HotspotExhibit()
        Dim pic As Drawing.Image
        Dim picName As String
        Dim frm As New frmSubExhibit
        Dim n, sX, sY As Integer

        ' The image comes from the image folder under the file name in "Exhibit 1". If it fails to
        ' load, pic stays Nothing and the dialog is disposed unused.
        Try
            picName = Application.StartupPath & "/image/" & GetField("Exhibit 1")
            pic = Image.FromFile(picName)
        Catch ex As Exception
            MessageBox.Show("Cannot open picture <" & picName & ">. " & vbNewLine & vbNewLine & "Exception: " & ex.Message)
        Finally

        End Try

        If pic Is Nothing Then
            frm.Dispose()
            Exit Sub
        End If

        Dim X, X2, Y, Y2 As Integer
        With frm
            ' Set to picture size
            .picExhibit.Image = pic
            .picExhibit.SizeMode = PictureBoxSizeMode.AutoSize
            .BackgroundImage = pic

            .panelPic.Size = pic.Size
            .ClientSize = .panelPic.Size
            ' Add the button area
            .Height += .panelCtrl.Height
            ' A stored answer "x120y45" gives n = 5, sY = Val("45") = 45 and sX = Val(Mid(s, 2,
            ' 3)) = 120.
            If sUserAns(iPos) <> "" Then
                n = InStr(sUserAns(iPos), "y")
                sY = Val(Mid(sUserAns(iPos), n + 1))
                sX = Val(Mid(sUserAns(iPos), 2, n - 2))
                ' Offsets by half the marker size so the marker is centred on the saved point.
                .picPoint.Location = New System.Drawing.Point(sX - Fix(.picPoint.Width / 2), sY - Fix(.picPoint.Height / 2))
                .picPoint.Visible = True
            End If

            If bAnswerMode Then
                X = Val(GetField("Hotspot Answer X"))
                X2 = Val(GetField("Hotspot Answer X2"))
                Y = Val(GetField("Hotspot Answer Y"))
                Y2 = Val(GetField("Hotspot Answer Y2"))
                ' The answer rectangle spans the X..X2 and Y..Y2 fields. For example, X = 10 and
                ' X2 = 50 gives a width of 40.
                .btnPointAns.Location = New System.Drawing.Point(X, Y)
                .btnPointAns.Width = X2 - X
                .btnPointAns.Height = Y2 - Y
                .btnPointAns.Visible = True
                .lblType.Text = "AnswerMode"
            End If
            .ShowDialog(Me)
            ' The click is stored only when both coordinate labels are tagged OK and the form is
            ' not in answer mode, so reviewing never changes an answer.
            If .lblMx.Tag = "OK" And .lblMy.Tag = "OK" And Not bAnswerMode Then
                sUserAns(iPos) = "x" & .lblMx.Text & "y" & .lblMy.Text
            End If
            .Dispose()
        End With
        ' The image is released only after the dialog, which used it as both picture and
        ' background, has been disposed.
        pic.Dispose()
    End Sub

#End Region

End Class
