' Main window of the test simulator. On load it makes sure ts.ini and tsuser.ini exist, fills the
' exam list and up to five exam menu items from ts.ini, and restores the last user name and exam
' from tsuser.ini. All settings live in key=value text files in the startup folder, which
' ReadFileInfo and WriteFileInfo read and write line by line. Choosing an exam sets iExam, the
' 1-based key suffix that every later ts.ini lookup uses. Next opens the settings dialog and then
' reveals the info panel, whose visibility change builds the exam summary; Start hides the panel
' and opens the test form on the exam's data file.
Option Strict On
Option Explicit On

Imports System.IO
Public Class frmMain

    ''' <summary>
    ''' 1-based number of the selected exam, used as the suffix of ts.ini keys such as Exam_Title_N.
    ''' It stays 0 until cboExam_SelectedIndexChanged runs.
    ''' </summary>
    Dim iExam As Integer

    ''' <summary>
    ''' Testing modes that frmSetting stores under Mode in tsuser.ini; 0 means none was chosen.
    ''' </summary>
    Public Enum Mode
        Certification = 1
        Study = 2
        Game = 3
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStart.Click
        ' Opens the test form directly, without the caption or exam file name that StartExam
        ' supplies.
        Dim f As New frmTest

        f.ShowDialog(Me)
        f.Dispose()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()

    End Sub

    Private Sub btnStartExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartExam.Click
        StartExam()

    End Sub

    Private Sub StartExam()
        Dim f As New frmTest

        ' Hides the info panel first, so that choosing Next again later makes it visible again and
        ' fires VisibleChanged to rebuild the summary.
        panelExamInfo.Visible = False
        f.Text = "TestSimulator - " & lblExam.Text
        ' Passes the exam's data file name, read from Exam_File_N in ts.ini, to the test form
        ' through its lblTmp label.
        f.lblTmp.Text = ReadFileInfo("Exam_File_" & CStr(iExam), "ts.ini")
        f.ShowDialog(Me)
        f.Dispose()

    End Sub


    ''' <summary>
    ''' Scans sFile line by line and returns everything after the first "=" on the first line that
    ''' contains matchStr anywhere. For example, "Exam_File_1=TS210DEMO.DAT" has "=" at position 12,
    ''' so Mid from 13 gives "TS210DEMO.DAT". Because matching is by substring, an earlier line can
    ''' answer for a later key; "Exam_Name_1" also matches "Exam_Name_10". It returns Nothing when
    ''' no line matches, or when the file can't be read, after showing a message box.
    ''' </summary>
    Public Function ReadFileInfo(ByVal matchStr As String, ByVal sFile As String) As String
        Dim iLen As Integer
        Dim sText As String
        Dim path As String = Application.StartupPath & "\" & sFile
        Dim sr As StreamReader
        'If some file wasn't found, then an exception will be thrown
        Try
            'Opens the file for reading
            sr = File.OpenText(path)
            Dim s As String = sr.ReadLine

            iLen = InStr(s, "=", CompareMethod.Text) + 1


            If InStr(s, matchStr) > 0 Then
                sText = Mid(s, iLen)
                Return sText
            End If
            ' At end of file ReadLine gives Nothing. InStr on Nothing gives 0, so that pass
            ' matches nothing and the loop ends.
            While Not s Is Nothing
                s = sr.ReadLine
                iLen = InStr(s, "=") + 1

                If InStr(s, matchStr) > 0 Then
                    sText = Mid(s, iLen)
                    Return sText
                End If
            End While
            Return sText
        Catch ex As Exception

            'Notifies the user of any problems.
            MsgBox("File <" & path & "> could not be opened or read." & vbCrLf & _
                "Please verify that the filename is correct, and that you " & _
                "have read permissions for the desired directory." & vbCrLf & vbCrLf & _
                "Exception: " & ex.Message)
        Finally

            'If the file was never opened, it doesn't need to be closed.
            If sr Is Nothing = False Then

                'Releases all of the system resources allocated to this file.
                sr.Close()

            End If

        End Try

    End Function

    ''' <summary>
    ''' Writes pasteStr as one line to sFile, either appending to it or replacing its whole
    ''' contents. The file is opened and closed on every call, so FileCheck's sequence of calls
    ''' builds the file one key at a time. No value is assigned to the result.
    ''' </summary>
    Public Function WriteFileInfo(ByVal pasteStr As String, ByVal sFile As String, ByVal bAppend As Boolean) As String
        'write info into the files

        'The file is kept in the application's startup folder
        Dim path As String = Application.StartupPath & "\" & sFile
        Dim sw As StreamWriter
        Try

            'If the file is to be appended (rather than just overwritten)...
            If bAppend Then
                'Append to the particular file
                sw = File.AppendText(path)
            Else
                'Otherwise, if we want it just to be overwritten, we write it over the existing file
                sw = File.CreateText(path)
            End If
            'Write to the file
            sw.WriteLine(pasteStr)
            sw.Flush()

        Catch ex As Exception
            MsgBox("File <" & path & "> could not be opened or written to." & vbCrLf & _
            "Please verify that the filename is correct, and that you " & _
            "have read permissions for the desired directory." & vbCrLf & vbCrLf & _
            "Exception: " & ex.Message)
        Finally

            'If the StreamWriter is open, let's close it now that we're done writing text to the file.
            If Not sw Is Nothing Then
                sw.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' The order matters here. FileCheck must run before any read so that both ini files exist.
    ''' Setting SelectedIndex at the end fires SelectedIndexChanged, which sets iExam.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim app As New AssemblyInfo
        Dim cus As New Custom
        Dim i As Integer
        Dim iExamNum As Integer


        panelDefault.Dock = DockStyle.Fill

        lblProgramTitle.Text = app.Product & " v." & app.Version

        cboExam.Top = lblExamChoosed.Top
        txtUserName.Top = lblUserName.Top

        FileCheck()

        txtUserName.Text = ReadFileInfo("User", "tsuser.ini")
        ' A missing or non-numeric Exam_Datebase gives 0. Loading then stops here, before the exam
        ' list, menus, preference and registration checks.
        iExamNum = CInt(Val(ReadFileInfo("Exam_Datebase", "ts.ini")))
        If iExamNum = 0 Then Exit Sub

        For i = 1 To iExamNum
            cboExam.Items.Add(ReadFileInfo("Exam_Name_" & CStr(i), "ts.ini"))
        Next

        ' Only the first five exams get a shortcut menu item. Exams beyond that appear only in
        ' cboExam.
        If iExamNum >= 1 Then
            mnuSExam1.Text = ReadFileInfo("Exam_Name_" & CStr(1), "ts.ini")
            mnuSExam1.Visible = True
        End If
        If iExamNum >= 2 Then
            mnuSExam2.Text = ReadFileInfo("Exam_Name_" & CStr(2), "ts.ini")
            mnuSExam2.Visible = True
        End If
        If iExamNum >= 3 Then
            mnuSExam3.Text = ReadFileInfo("Exam_Name_" & CStr(3), "ts.ini")
            mnuSExam3.Visible = True
        End If
        If iExamNum >= 4 Then
            mnuSExam4.Text = ReadFileInfo("Exam_Name_" & CStr(4), "ts.ini")
            mnuSExam4.Visible = True
        End If
        If iExamNum >= 5 Then
            mnuSExam5.Text = ReadFileInfo("Exam_Name_" & CStr(5), "ts.ini")
            mnuSExam5.Visible = True
        End If
        ' tsuser.ini stores the exam as the zero-based combo index, the same value ExamInfo and
        ' ShowSetting pass to frmSetting.
        cboExam.SelectedIndex = CInt(Val(ReadFileInfo("Exam", "tsuser.ini")))

        ' Prefrence setting

        If ReadFileInfo("UpgradeMenu", "pref.ini") = "0" Then
            mnuEBar2.Visible = False
            mnuUpgrade.Visible = False
        End If


        ' The registration menu is hidden when the stored registry value under this application
        ' key equals the fixed string compared here. The default "reg" never matches.
        Select Case GetSetting("TestSimulator", "210", "Code", "reg") = "epogpb"

            Case True
                mnuRegister.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Keeps the combo box and user-name box lined up with their labels after a resize, as load
    ''' does.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        cboExam.Top = lblExamChoosed.Top
        txtUserName.Top = lblUserName.Top

    End Sub

    Private Sub cboExam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExam.SelectedIndexChanged

        ' Converts the zero-based combo index to the 1-based key suffix. For example, index 0
        ' reads Exam_Title_1, and no selection (-1) gives 0.
        iExam = cboExam.SelectedIndex + 1
        lblExam.Text = ReadFileInfo("Exam_Title_" & CStr(iExam), "ts.ini")

    End Sub

    Private Sub btnExitMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitMain.Click

        panelExamInfo.Visible = False
    End Sub

    Private Sub panelExamInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panelExamInfo.VisibleChanged
        ' Runs only when the panel becomes visible, building the summary from the settings in
        ' effect at that moment.
        If panelExamInfo.Visible = False Then Exit Sub

        Dim sTime As String
        Dim sBackButton, sShowAns As String

        ' Minutes are questions times seconds per question over 60, with the fraction dropped. The
        ' defaults give 50 * 90 / 60 = 75.
        sTime = CStr(Fix(Val(ReadFileInfo("Question", "tsuser.ini")) * Val(ReadFileInfo("Second", "tsuser.ini")) / 60))

        sTime = CStr(IIf(sTime = "0", "unknown", sTime))

        ' "can" only when both PreviousButton and ReviewButton are True. Either one False gives
        ' "cannot".
        sBackButton = CStr(IIf(CBool(ReadFileInfo("PreviousButton", "tsuser.ini")) And CBool(ReadFileInfo("ReviewButton", "tsuser.ini")) = True, "can", "cannot"))
        sShowAns = CStr(IIf(CBool(ReadFileInfo("ShowAns", "tsuser.ini")), "After this test, you may review your answers by click Review button. ", " "))

        txtExamInfo.Text = "You are ready to take " & ReadFileInfo("Exam_Name_" & CStr(iExam), "ts.ini") _
        & " test. There are " & ReadFileInfo("Question", "tsuser.ini") & " various questions. You must answer all the questions and/or score " & _
        ReadFileInfo("PassingScore", "tsuser.ini") & " to pass . Each question has the same scoring point. " _
        & "You should choose the best answer according to the scenario and answers provided. " _
        & "There is " & sTime & " minutes for this test. During this test, you " & sBackButton & " review all the previous questions and make changes. " _
        & sShowAns & "Click Start button to begin now or click Exit button to schedule another time for this test."

        lblExamInfoTitle.Text = ReadFileInfo("Exam_Title_" & CStr(iExam), "ts.ini")
        lblExamNum.Text = ReadFileInfo("Exam_Number_" & CStr(iExam), "ts.ini")

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ExamInfo()

    End Sub
    ''' <summary>
    ''' The settings dialog is shown first with Cancel and Apply disabled. Because the panel becomes
    ''' visible only after it closes, the summary reads tsuser.ini after anything the dialog wrote.
    ''' </summary>
    Private Sub ExamInfo()
        Dim f As New frmSetting

        f.txtUserName.Text = txtUserName.Text
        ' Passes the zero-based combo index, not the 1-based iExam.
        f.txtExamNum.Text = CStr(cboExam.SelectedIndex)

        f.btnCancel.Enabled = False
        f.btnApply.Enabled = False

        f.ShowDialog(Me)
        f.Dispose()
        panelExamInfo.Visible = True
        panelExamInfo.Dock = DockStyle.Fill
        btnStartExam.Focus()

        Me.WindowState = FormWindowState.Maximized


    End Sub
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click

        ShowSetting()

    End Sub

    Private Sub mnuSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetting.Click

        ShowSetting()

    End Sub
    Private Sub ShowSetting()

        Dim f As New frmSetting

        ' An exam with no passing score in ts.ini gives 0, below the dialog's 500, and keeps its own.
        Dim dScore As Decimal = CDec(Val(ReadFileInfo("Exam_Passing_Score_" & CStr(iExam), "ts.ini")))
        If dScore >= f.nudPScore.Minimum Then f.nudPScore.Value = dScore
        ' The zero-based combo index again, matching what ExamInfo passes and what load reads back
        ' from the Exam key.
        f.txtExamNum.Text = CStr(cboExam.SelectedIndex)
        f.txtUserName.Text = txtUserName.Text
        f.ShowDialog()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Creates ts.ini and tsuser.ini with defaults when they are missing. If the user declines to
    ''' create ts.ini, the method returns at once and the tsuser.ini check is skipped too.
    ''' </summary>
    Private Sub FileCheck()
        Dim iResult As Integer
        ' Slots 1 to 20 hold file names from Dir. Slot 0 is unused.
        Dim sNewDat(20) As String

        If File.Exists(Application.StartupPath & "\ts.ini") = False Then
            iResult = MsgBox("<" & Application.StartupPath & "\ts.ini > not found. Please make sure this file existed to continue." & vbCrLf & vbCrLf & _
            "You may click OK to let Test Simulator to create automatically or click Cancel to create yourself. The format is the following." & vbCrLf & _
            vbTab & "Exam_Datebase=1" & vbCrLf & _
            vbTab & "Exam_Title_1=Exam Title" & vbCrLf & _
            vbTab & "Exam_Name_1=070-210 V.Demo" & vbCrLf & _
            vbTab & "Exam_Number_1=070-210" & vbCrLf & _
            vbTab & "Exam_File_1=TS210DEMO.DAT" & vbCrLf & _
            vbTab & "Exam_Question_1=10" & vbCrLf & _
            vbTab & "Exam_Passing_Score_1=800", MsgBoxStyle.OKCancel, "File not found")
            If iResult = vbOK Then
                Dim i, iIndex As Integer

                i = 1
                sNewDat(i) = Dir(Application.StartupPath & "\*.dat")
                ' The loop stops at the first empty Dir result or once i reaches 20. With two .dat
                ' files, slots 1 and 2 are filled, slot 3 is empty, and iIndex becomes 2. With no
                ' files, iIndex is 0. At most 19 exams are recorded.
                Do While sNewDat(i) <> "" And i < 20
                    i = i + 1
                    sNewDat(i) = Dir()
                Loop
                iIndex = i - 1

                ' The first write replaces any file, and all following writes append to it.
                WriteFileInfo("Exam_Datebase=" & CStr(iIndex), "ts.ini", False)
                For i = 1 To iIndex
                    WriteFileInfo("Exam_Title_" & CStr(i) & "=Exam Title " & CStr(i), "ts.ini", True)
                    WriteFileInfo("Exam_Name_" & CStr(i) & "=Exam Name " & CStr(i), "ts.ini", True)
                    WriteFileInfo("Exam_Number_" & CStr(i) & "=Exam Number " & CStr(i), "ts.ini", True)
                    WriteFileInfo("Exam_File_" & CStr(i) & "=" & sNewDat(i), "ts.ini", True)
                    WriteFileInfo("Exam_Question_" & CStr(i) & "=unknown", "ts.ini", True)
                    WriteFileInfo("Exam_Passing_Score_" & CStr(i) & "=800", "ts.ini", True)
                Next
            Else
                Exit Sub
            End If
        End If

        ' Each default key is written in the order shown. Since ReadFileInfo returns the first
        ' line containing a key, the order of keys decides which line answers a lookup.
        If File.Exists(Application.StartupPath & "\tsuser.ini") = False Then

            MsgBox("<" & Application.StartupPath & "\tsuser.ini> not found. The default setting will be applied.", MsgBoxStyle.OKOnly, "File not found")
            WriteFileInfo("User=", "tsuser.ini", False)
            WriteFileInfo("Exam=0", "tsuser.ini", True)
            WriteFileInfo("Timer=True", "tsuser.ini", True)
            WriteFileInfo("Second=90", "tsuser.ini", True)
            WriteFileInfo("PauseAllowed=True", "tsuser.ini", True)
            WriteFileInfo("PreviousButton=True", "tsuser.ini", True)
            WriteFileInfo("ReviewButton=True", "tsuser.ini", True)
            WriteFileInfo("PassFail=False", "tsuser.ini", True)
            WriteFileInfo("Progressive=False", "tsuser.ini", True)
            WriteFileInfo("ShowAns=True", "tsuser.ini", True)
            WriteFileInfo("Question=50", "tsuser.ini", True)
            WriteFileInfo("PassingScore=800", "tsuser.ini", True)


        End If


    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim f As New frmAbout

        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub mnuSExam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSExam1.Click
        cboExam.SelectedIndex = 0
        ExamInfo()
    End Sub

    Private Sub mnuSExam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSExam2.Click
        cboExam.SelectedIndex = 1
        ExamInfo()
    End Sub

    Private Sub mnuSExam3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSExam3.Click
        cboExam.SelectedIndex = 2
        ExamInfo()
    End Sub

    Private Sub mnuSExam4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSExam4.Click
        cboExam.SelectedIndex = 3
        ExamInfo()
    End Sub

    Private Sub mnuSExam5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSExam5.Click
        cboExam.SelectedIndex = 4
        ExamInfo()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        Dim f As New frmHelp
        Dim sText As String
        Dim sTextH As String


        sText = "TestSimulator gives you the opportunity to experience of the real exam you are going to have." & vbCrLf & vbCrLf

        sText &= "You will not have simple questions and non-sense multiple choices. " & _
            "You will prepare various types of question for the actual exam, such as long multiple choices, multiple select, hotspot, reorder and, drag and drop (select & place). There is no simple true/false type question. " & _
            "Number of answers provided in a question starts from 4 to 9 or even more." & vbCrLf & vbCrLf

        sTextH = "To Begin: Select a exam from the list. Enter your name (optional) in the box . Click Next to begin the exam."

        f.rtbHelp.Text = sText & sTextH
        ' Places the help window against the right edge of the main form, level with its top.
        f.Left = Me.Left + Me.Width - f.Width
        f.Top = Me.Top

        f.ShowDialog(Me)
        f.Dispose()

    End Sub

    Private Sub txtExamInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtExamInfo.MouseDown
        ' Clicking the read-only summary returns focus to the Start button.
        btnStartExam.Focus()
    End Sub

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Puts focus back on Next whenever the form is activated, including after each dialog
        ' closes.
        btnNext.Focus()
    End Sub


    Private Sub mnuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        Try
            Dim browserPath As String = ReadFileInfo("Browser", "pref.ini")
            Dim updateAddress As String = ReadFileInfo("UpdateAddress", "pref.ini")

            ' Starts the program named by Browser in pref.ini, passing UpdateAddress as its
            ' argument. Any failure is shown in a message box.
            System.Diagnostics.Process.Start(browserPath, updateAddress)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub mnuUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpgrade.Click
        Try
            Dim browserPath As String = ReadFileInfo("Browser", "pref.ini")
            Dim upgradeAddress As String = ReadFileInfo("UpgradeAddress", "pref.ini")

            ' Works the same way as the update menu but passes UpgradeAddress.
            System.Diagnostics.Process.Start(browserPath, upgradeAddress)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub mnuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegister.Click
        ' The registration dialog is shown modally with no owner form given.
        Dim f As New frmReg

        f.ShowDialog()

    End Sub


End Class
