''' <summary>
''' Edits the per-user test options kept in tsuser.ini, loading them when the form opens and writing
''' them back on Apply or Close. All file access goes through the INI helpers of a temporary,
''' never-shown frmMain, and per-exam limits come from ts.ini under keys numbered by the exam number
''' plus one. Each mode is shown as a pair of radio buttons that mirror each other and apply a
''' preset of options. Checkbox handlers chain: Timer sets Pause, Previous sets Review, and Review
''' and Progressive exclude each other. These handlers also fire while loading, so the order in
''' which values are set decides which ones survive. Values read through GetSetting can lock most
''' options and cap the question count at 10.
''' </summary>
Public Class frmSetting

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private cCustom As Custom
    ''' <summary>
    ''' Set only by the mode handlers and saved as Mode; if no mode handler has run before saving, 0
    ''' is written.
    ''' </summary>
    Private iTestMode As Integer

    Private Sub frmSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadUserSetting()
    End Sub
    ''' <summary>
    ''' Public and also run from Load; it can be called again to reapply the file and the
    ''' restrictions.
    ''' </summary>
    Public Sub LoadUserSetting()
        ' A new frmMain is created only to call its INI helpers. It is never shown, and is
        ' disposed at the end.
        Dim mainForm As New frmMain
        Dim cCustom As New Custom
        Dim iMaxQ As Integer
        ' Built on Me.components, so the tooltip is disposed with the form's other components.
        Dim Toolt As ToolTip = New ToolTip(Me.components)
        With mainForm
            ' The path is relative to the current directory. Without the file nothing is loaded,
            ' but the restriction checks below still run.
            If System.IO.File.Exists("tsuser.ini") = True Then
                ' The mode is read before the option boxes. Checking a mode button runs its
                ' handler, which sets that mode's presets; the boxes loaded below then replace
                ' them with the saved choices. An unknown mode matches no Case and leaves
                ' iTestMode unchanged.
                Select Case CInt(.ReadFileInfo("Mode", "tsuser.ini"))
                    Case frmMain.Mode.Certification
                        Me.rbCertMode.Checked = True
                        Me.rbCert.Checked = True
                    Case frmMain.Mode.Study
                        Me.rbStudyMode.Checked = True
                        Me.rbStudy.Checked = True
                    Case frmMain.Mode.Game
                        Me.rbGameMode.Checked = True
                        Me.rbGame.Checked = True
                End Select
                ' SaveUserSetting writes these flags as True/False text, which converts back to
                ' Boolean here. Timer is set before PauseAllowed, because the Timer handler copies
                ' its state into Pause, and the saved Pause value must come last.
                Me.chkTimer.Checked = .ReadFileInfo("Timer", "tsuser.ini")
                ' A value outside the box's Minimum..Maximum makes NumericUpDown throw
                ' ArgumentOutOfRangeException, so the stored number must fit the box's range.
                Me.nudTimerSecond.Value = Val(.ReadFileInfo("Second", "tsuser.ini"))
                Me.chkPauseAllowed.Checked = .ReadFileInfo("PauseAllowed", "tsuser.ini")
                ' Previous comes before Review for the same reason as Timer and Pause: the
                ' Previous handler overwrites Review.
                Me.chkPreviousButton.Checked = .ReadFileInfo("PreviousButton", "tsuser.ini")
                Me.chkReviewButton.Checked = .ReadFileInfo("ReviewButton", "tsuser.ini")
                Me.chkPassFail.Checked = .ReadFileInfo("PassFail", "tsuser.ini")
                Me.chkShowAns.Checked = .ReadFileInfo("ShowAns", "tsuser.ini")
                ' Progressive is loaded after Review, and the two handlers clear each other. If
                ' both were saved as True, Progressive stays checked and Review ends up cleared.
                Me.chkProgressive.Checked = .ReadFileInfo("Progressive", "tsuser.ini")
                Me.nudPScore.Value = Val(.ReadFileInfo("PassingScore", "tsuser.ini"))
                ' A missing or non-numeric count gives 0, below the box's minimum of 1, and keeps
                ' the default.
                Dim dQuestion As Decimal = Val(.ReadFileInfo("Question", "tsuser.ini"))
                If dQuestion >= Me.nudNumQ.Minimum Then Me.nudNumQ.Value = dQuestion
                ' + binds tighter than &, so the number is added first. For example, exam text "3"
                ' reads the key Exam_Question_4.
                iMaxQ = Val(.ReadFileInfo("Exam_Question_" & Val(txtExamNum.Text) + 1, "ts.ini"))
                ' A count of "unknown", as FileCheck writes it, gives 0 and keeps the box's own
                ' maximum.
                If iMaxQ = 0 Then iMaxQ = Me.nudNumQ.Maximum
                ' Lowering Maximum below the current Value makes NumericUpDown pull Value down to
                ' the new Maximum. For example, a saved 40 with an exam limit of 25 shows 25, and
                ' the label reads "( 1 .. 25 )".
                Me.nudNumQ.Maximum = iMaxQ
                Me.lblMaxQ.Text = "( 1 .. " & iMaxQ & " )"
                If Me.nudNumQ.Value = 0 Or Me.nudNumQ.Value > iMaxQ Then Me.nudNumQ.Value = iMaxQ
            End If

            ' Or evaluates both reads. The Survey default of "1" means that when no stored
            ' settings exist, the locked state applies. A stored code that differs from the
            ' expected text also locks these options.
            If GetSetting("TestSimulator", "210", "Survey", "1") = "1" Or GetSetting("TestSimulator", "210", "Code", "reg") <> "epogpb" Then
                Me.nudPScore.Enabled = False
                Me.btnDefaultPScore.Enabled = False
                Me.lblScoreRange.Text = "*Restricted*"
                Toolt.SetToolTip(Me.lblScoreRange, "Fill in survey form at the end of the test to unlock this features.")
                Me.chkTimer.Enabled = False
                Me.nudTimerSecond.Enabled = False
                Me.chkPauseAllowed.Enabled = False
                Me.chkPreviousButton.Enabled = False
                Me.chkReviewButton.Enabled = False
                Me.chkPassFail.Enabled = False
                Me.chkProgressive.Enabled = False
                Me.chkShowAns.Enabled = False
            End If
            ' This runs after the INI load, so the cap of 10 replaces the exam's maximum, and a
            ' larger question count is pulled down to 10. btnMaxQ is disabled so it cannot ask for
            ' more.
            If GetSetting("TestSimulator", "210", "Code", "reg") <> "epogpb" Then '10 max q
                Me.lblMaxQ.Text = "*Restricted*"
                Toolt.SetToolTip(Me.lblMaxQ, "Please register / upgrade to have full access.")
                Toolt.SetToolTip(Me.nudNumQ, "Please register / upgrade to have full access.")
                Me.nudNumQ.Maximum = 10
                Me.btnMaxQ.Enabled = False
            End If
        End With
        mainForm.Dispose()
    End Sub
    ''' <summary>
    ''' One handler serves both buttons of the pair. Setting the partner's Checked raises its
    ''' CheckedChanged again, and the chain stops once the values already match. sender.Checked is
    ''' late-bound. The presets and the mode are applied even when the event comes from unchecking,
    ''' so whichever mode handler runs last decides iTestMode.
    ''' </summary>
    Private Sub rbCertMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCertMode.CheckedChanged, rbCert.CheckedChanged
        Me.rbCertMode.Checked = sender.Checked
        Me.rbCert.Checked = sender.Checked
        ' The order matters because of the chained handlers: Timer first, whose handler sets
        ' Pause, and then Pause explicitly. Previous comes before Review for the same reason.
        Me.chkTimer.Checked = True
        Me.chkPauseAllowed.Checked = False
        Me.chkPreviousButton.Checked = True
        Me.chkReviewButton.Checked = True
        Me.chkPassFail.Checked = False
        Me.chkProgressive.Checked = False
        Me.chkShowAns.Checked = False
        Me.iTestMode = frmMain.Mode.Certification
    End Sub
    Private Sub rbStudyMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbStudyMode.CheckedChanged, rbStudy.CheckedChanged
        Me.rbStudyMode.Checked = sender.Checked
        Me.rbStudy.Checked = sender.Checked
        ' Study mode keeps Pause on, which matches the value the Timer handler has just copied in.
        Me.chkTimer.Checked = True
        Me.chkPauseAllowed.Checked = True
        Me.chkPreviousButton.Checked = True
        Me.chkReviewButton.Checked = True
        Me.chkPassFail.Checked = False
        Me.chkProgressive.Checked = False
        Me.chkShowAns.Checked = True
        Me.iTestMode = frmMain.Mode.Study
    End Sub
    Private Sub rbGameMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbGameMode.CheckedChanged, rbGame.CheckedChanged
        Me.rbGameMode.Checked = sender.Checked
        Me.rbGame.Checked = sender.Checked
        Me.chkTimer.Checked = True
        Me.chkPauseAllowed.Checked = False
        Me.chkPreviousButton.Checked = False
        Me.chkReviewButton.Checked = False
        Me.chkPassFail.Checked = False
        ' Review is cleared first, and Progressive is then checked; its handler clears Review
        ' again, so the game preset always ends with Review off.
        Me.chkProgressive.Checked = True
        Me.chkShowAns.Checked = False
        Me.iTestMode = frmMain.Mode.Game
    End Sub
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        SaveUserSetting()
    End Sub
    ''' <summary>
    ''' Writes every option on each call, not only the changed ones. The first write passes False
    ''' and the rest pass True, so keep User as the first call when reordering. Exam is stored as
    ''' raw text, while readers of ts.ini add one to its numeric value.
    ''' </summary>
    Public Sub SaveUserSetting()
        Dim mainForm As New frmMain
        With mainForm
            .WriteFileInfo("User=" & txtUserName.Text, "tsuser.ini", False)
            .WriteFileInfo("Exam=" & txtExamNum.Text, "tsuser.ini", True)
            .WriteFileInfo("Mode=" & iTestMode, "tsuser.ini", True)
            .WriteFileInfo("Timer=" & Me.chkTimer.Checked, "tsuser.ini", True)
            .WriteFileInfo("Second=" & Me.nudTimerSecond.Value, "tsuser.ini", True)
            .WriteFileInfo("PauseAllowed=" & Me.chkPauseAllowed.Checked, "tsuser.ini", True)
            .WriteFileInfo("PreviousButton=" & Me.chkPreviousButton.Checked, "tsuser.ini", True)
            .WriteFileInfo("ReviewButton=" & Me.chkReviewButton.Checked, "tsuser.ini", True)
            .WriteFileInfo("PassFail=" & Me.chkPassFail.Checked, "tsuser.ini", True)
            .WriteFileInfo("Progressive=" & Me.chkProgressive.Checked, "tsuser.ini", True)
            .WriteFileInfo("ShowAns=" & Me.chkShowAns.Checked, "tsuser.ini", True)
            .WriteFileInfo("Question=" & Me.nudNumQ.Value, "tsuser.ini", True)
            .WriteFileInfo("PassingScore=" & Me.nudPScore.Value, "tsuser.ini", True)
        End With
        mainForm.Dispose()
    End Sub
    ''' <summary>
    ''' Saving happens only through this button or Apply; closing the window any other way skips
    ''' SaveUserSetting.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        SaveUserSetting()
        Me.Close()
    End Sub
    Private Sub chkProgressive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkProgressive.CheckedChanged
        ' Together with the Review handler, this keeps Progressive and Review from both being
        ' checked; whichever box is checked last wins.
        If Me.chkProgressive.Checked = True Then Me.chkReviewButton.Checked = False
    End Sub
    Private Sub chkReviewButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkReviewButton.CheckedChanged
        If Me.chkReviewButton.Checked = True Then Me.chkProgressive.Checked = False
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim f As New frmHelp
        Dim sInfoQuestion As String
        sInfoQuestion = "Question: Minimun number of question is 1. Maximun default number of question is 50, which may depended on the exam provided. Maximun number of question in demo mode is 10 only."
        Dim sInfoPassingScore As String
        sInfoPassingScore = "Passing Score: The default passing score is 800, which may be different depended on the exam. It is no effect if you select game mode for your test."
        Dim sInfoTestingMode As String
        sInfoTestingMode = "Testing Mode: You have three modes to begin the test. Certification mode gives you the real exam enivornment. You cannot pause and review the test after scored. Study mode gives you flexibility during the test. You can pause and review all the answers after scored. Game mode allows you to answer questions correctly. You could not pause, preview questions you haven't answered and review answers during the test."
        Dim sInfoLimit As String
        sInfoLimit = "Timer: Time limit setting allows you to configure time allowed for each question rather than the test. The recommended time limit is 90 seconds."
        Dim sInfoPause As String
        sInfoPause = "Pause: You can choose to pause during the test if you are not in a quiet room."
        Dim sInfoPrevious As String
        sInfoPrevious = "Previous button: It gives you the option to simulate adaptive exam, you may not go back and change answers. It gives you the option to   You should also trun on Show Review button with this option to accomplish the purpose of preventing user from changing answers."
        Dim sInfoReview As String
        sInfoReview = "Review button: You have a chance to review answser anytime during the test."
        Dim sInfoPassFail As String
        sInfoPassFail = "Passed or Failed only: You can simulate new real exam style, which does not show score after the test. In this case, you should study based on whether you meet the requirement rather than based on your score."
        Dim sInfoProgressive As String
        sInfoProgressive = "Progress Score: In game mode, you could not miss any single question. Once you answer incorrectly, the test will be ended. You can use this mode to study for the question rather than memorizing the questions and answers."
        Dim sInfoShowAns As String
        sInfoShowAns = "Show answers after the test: You could review answers after the test. However, in this case, you have chance to memorize the answers rather study for the questions."
        ' Each topic after the first is preceded by a blank line, so the entries appear as
        ' separate paragraphs.
        With f.rtbHelp
            .Text = sInfoQuestion & vbCrLf
            .Text &= vbCrLf & sInfoPassingScore & vbCrLf
            .Text &= vbCrLf & sInfoTestingMode & vbCrLf
            .Text &= vbCrLf & sInfoLimit & vbCrLf
            .Text &= vbCrLf & sInfoPause & vbCrLf
            .Text &= vbCrLf & sInfoPrevious & vbCrLf
            .Text &= vbCrLf & sInfoReview & vbCrLf
            .Text &= vbCrLf & sInfoPassFail & vbCrLf
            .Text &= vbCrLf & sInfoProgressive & vbCrLf
            .Text &= vbCrLf & sInfoShowAns & vbCrLf
        End With
        ' Places the help window across the right edge of this form. For example, Left 100, Width
        ' 400 and a help width of 300 give 100 + 400 - 150 = 350. The Double result is converted
        ' to Integer on assignment.
        f.Left = Me.Left + Me.Width - f.Width / 2
        f.Top = Me.Top
        f.ShowDialog(Me)
        f.Dispose()
    End Sub
    Private Sub chkPreviousButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPreviousButton.CheckedChanged
        ' Unchecking Previous also unchecks Review. Checking it turns Review on, and through the
        ' Review handler that turns Progressive off.
        Me.chkReviewButton.Checked = Me.chkPreviousButton.Checked
    End Sub
    Private Sub chkTimer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTimer.CheckedChanged
        ' Turning the timer off also turns Pause off, and turning it on turns Pause on.
        Me.chkPauseAllowed.Checked = Me.chkTimer.Checked
    End Sub
    Private Sub btnMaxQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxQ.Click
        Dim mainForm As New frmMain
        If System.IO.File.Exists("ts.ini") = True Then
            ' This uses the same key as LoadUserSetting, so the exam number is again raised by
            ' one. A count of 0, such as "unknown", leaves the number as it is.
            Dim dMaxQ As Decimal = Val(mainForm.ReadFileInfo("Exam_Question_" & Val(txtExamNum.Text) + 1, "ts.ini"))
            ' The key matches the one that set nudNumQ.Maximum during loading, so the value it
            ' reads fits the box unless ts.ini has changed since then.
            If dMaxQ >= Me.nudNumQ.Minimum Then Me.nudNumQ.Value = dMaxQ
        End If
        mainForm.Dispose()
    End Sub
    Private Sub btnDefaultPScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultPScore.Click
        Dim mainForm As New frmMain
        If System.IO.File.Exists("ts.ini") = True Then
            ' nudPScore accepts 500 to 1000. An exam with no passing score in ts.ini gives 0, which
            ' leaves the score as it is.
            Dim dScore As Decimal = Val(mainForm.ReadFileInfo("Exam_Passing_Score_" & Val(txtExamNum.Text) + 1, "ts.ini"))
            ' This button is disabled in the locked state, so it only runs while the score box is
            ' editable.
            If dScore >= Me.nudPScore.Minimum Then Me.nudPScore.Value = dScore
        End If
        mainForm.Dispose()
    End Sub
    ''' <summary>
    ''' Activated fires each time the form regains focus, for example on return from the help
    ''' dialog, so focus moves to Close every time.
    ''' </summary>
    Private Sub frmSetting_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.btnClose.Focus()
    End Sub
End Class
