Imports System.IO
Imports System.Linq

Public Class SettingsTests
    Inherits WindowTests

    ''' <summary>
    ''' Reads tsuser.ini line by line, so a test can compare the whole saved file at once.
    ''' </summary>
    Private Shared Function Saved() As String()
        Return File.ReadAllLines(Path.Combine(Folder, "tsuser.ini"))
    End Function

    <Fact>
    Public Sub SettingsButtonLoadsTsUserIniRestrictedAndApplyWritesIt()
        ' Mode=0 matches none of the three mode buttons, so none of them is checked.
        User("Mode=0", "Second=60", "PauseAllowed=False", "ShowAns=False", "Question=50", "PassingScore=700")
        Dim main As frmMain = ShowMain()
        Run(Sub() Click(main.btnSetting),
            Sub(d)
                Dim s As frmSetting = DirectCast(d, frmSetting)
                Assert.Equal(60D, s.nudTimerSecond.Value)
                Assert.Equal(700D, s.nudPScore.Value)
                Assert.False(s.chkPauseAllowed.Checked)
                Assert.False(s.chkShowAns.Checked)
                Assert.False(s.rbCert.Checked Or s.rbStudy.Checked Or s.rbGame.Checked)
                ' Unregistered: at most ten questions, and the options stay locked.
                Assert.Equal(10D, s.nudNumQ.Value)
                Assert.Equal("*Restricted*", s.lblMaxQ.Text)
                Assert.Equal("*Restricted*", s.lblScoreRange.Text)
                Assert.False(s.btnMaxQ.Enabled Or s.btnDefaultPScore.Enabled Or s.nudPScore.Enabled Or s.chkTimer.Enabled)
                ' Choosing study mode and pressing Apply rewrites the whole file with Mode=2,
                ' pause and answers turned on, and the question count capped at 10.
                Click(s.rbStudy)
                Click(s.btnApply)
                Assert.Equal({"User=Ann", "Exam=0", "Mode=2", "Timer=True", "Second=60", "PauseAllowed=True", "PreviousButton=True", "ReviewButton=True",
                              "PassFail=False", "Progressive=False", "ShowAns=True", "Question=10", "PassingScore=700"}, Saved())
                s.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ModeButtonsSetTheirPresetsAndOKSaves()
        ' Mode=3 opens in game mode, and the saved review, progressive and pause choices override
        ' that mode's presets.
        User("Mode=3", "Progressive=False", "ReviewButton=True", "PauseAllowed=False")
        Dim main As frmMain = ShowMain()
        Run(AddressOf main.mnuSetting.PerformClick,
            Sub(d)
                Dim s As frmSetting = DirectCast(d, frmSetting)
                Assert.True(s.rbGame.Checked And s.rbGameMode.Checked)
                ' The saved choices stand over the mode's presets.
                Assert.True(s.chkReviewButton.Checked And s.chkPreviousButton.Checked And s.chkShowAns.Checked)
                Assert.False(s.chkProgressive.Checked Or s.chkPauseAllowed.Checked)
                ' Clicking the certification mode button replaces the saved choices with its
                ' presets: timer, previous and review on, the rest off.
                Click(s.rbCertMode)
                Assert.True(s.rbCert.Checked)
                Assert.False(s.rbGame.Checked Or s.rbGameMode.Checked)
                Assert.True(s.chkTimer.Checked And s.chkPreviousButton.Checked And s.chkReviewButton.Checked)
                Assert.False(s.chkPauseAllowed.Checked Or s.chkProgressive.Checked Or s.chkShowAns.Checked Or s.chkPassFail.Checked)
                ' btnClose saves the settings too, since the file shows Mode=1 and ShowAns=False
                ' once the window has closed.
                Click(s.btnClose)
            End Sub)
        Assert.Contains("Mode=1", Saved())
        Assert.Contains("ShowAns=False", Saved())
    End Sub

    <Fact>
    Public Sub AMissingPassingScoreOrQuestionCountStillOpensTheSettings()
        ' An empty question count, together with a ts.ini that lacks the exam's passing score,
        ' must not stop the window from opening, and the window then shows 800 and 10.
        User("Question=")
        Dim ts As String = Path.Combine(Folder, "ts.ini"), shipped As String = File.ReadAllText(ts)
        File.WriteAllText(ts, shipped.Replace("Exam_Passing_Score_1=800", ""))
        Try
            Dim main As frmMain = ShowMain()
            Run(Sub() Click(main.btnSetting), Check(Of frmSetting)(Sub(s) Assert.Equal({800D, 10D}, {s.nudPScore.Value, s.nudNumQ.Value})))
        Finally
            File.WriteAllText(ts, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub OptionsKeepTheirRules()
        User()
        Using s As New frmSetting
            s.Show()
            ' Progressive and the review button exclude each other, the review button needs the
            ' previous button, and pause needs the timer, each rule applied even when the box is
            ' set in code.
            s.chkProgressive.Checked = True
            Assert.False(s.chkReviewButton.Checked)
            s.chkReviewButton.Checked = True
            Assert.False(s.chkProgressive.Checked)
            s.chkPreviousButton.Checked = False
            Assert.False(s.chkReviewButton.Checked)
            s.chkTimer.Checked = False
            Assert.False(s.chkPauseAllowed.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub HelpExplainsTheSettings()
        User()
        Using s As New frmSetting
            s.Show()
            Run(Sub() Click(s.btnHelp), Check(Of frmHelp)(Sub(h) Assert.Contains("Testing Mode: You have three modes", h.rtbHelp.Text)))
        End Using
    End Sub

End Class
