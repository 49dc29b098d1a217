Imports System.IO
Imports System.Linq

''' <summary>
''' Each test drives frmTest through Ui's helpers. The WindowTests base constructor rewrites
''' tsuser.ini with the study settings and turns the survey prompt off, and its Dispose disposes any
''' window a test leaves open.
''' </summary>
Public Class TestWindowTests
    Inherits WindowTests

    ''' <summary>Opens the demo exam as frmMain.StartExam does.</summary>
    Friend Shared Function OpenTest() As frmTest
        ' The file name goes into lblTmp before Show because the loading that Show triggers reads
        ' the file named there. Run has no steps here, so any modal form that appears during
        ' loading fails the test.
        Dim f As New frmTest
        f.lblTmp.Text = "TS210DEMO.dat"
        Run(AddressOf f.Show)
        Return f
    End Function

    ''' <summary>
    ''' Moves one Next or Previous click at a time until the label reads "Q.n". Mid drops the "Q."
    ''' prefix, so at "Q.1" with a target of 3, Val gives 1 &lt; 3 and Next is clicked twice. Click
    ''' asserts the button is enabled.
    ''' </summary>
    Friend Shared Sub ShowQuestion(ByVal f As frmTest, ByVal question As Integer)
        While f.lblQNum.Text <> "Q." & question
            Click(If(Val(Mid(f.lblQNum.Text, 3)) < question, f.btnNext, f.btnPrevious))
        End While
    End Sub

    ''' <summary>
    ''' On question 10 with the default Question=10, Next acts as End (see the "&amp;End" check
    ''' further down) and asks for confirmation, which the step answers with Yes.
    ''' </summary>
    Friend Shared Sub EndTest(ByVal f As frmTest)
        ShowQuestion(f, 10)
        Run(Sub() Click(f.btnNext), Press("Yes"))
    End Sub

    ''' <summary>Answers the multiple choice and select questions right: 7 of the 10.</summary>
    Private Shared Sub AnswerChoices(ByVal f As frmTest)
        ' Each array holds a question number followed by the answer boxes to click; {4, 1, 2, 4}
        ' ticks boxes 1, 2 and 4 of question 4. Questions 5, 6 and 7 stay unanswered.
        For Each q As Integer() In {({1, 1}), ({2, 2}), ({3, 1, 3}), ({4, 1, 2, 4}), ({8, 2}), ({9, 2}), ({10, 1, 3})}
            ShowQuestion(f, q(0))
            For Each i As Integer In q.Skip(1)
                ' A visible RadioButton1 means a single-choice question; otherwise the boxes are
                ' the CheckBoxes of a select question. Either kind is found by name in panelAns.
                Click(If(f.RadioButton1.Visible, CType(f.panelAns.Controls("RadioButton" & i), Control), f.panelAns.Controls("CheckBox" & i)))
            Next
        Next
    End Sub

    <Fact>
    Public Sub StartedFromTheMainWindowShowsTheFirstQuestion()
        Dim main As frmMain = ShowMain()
        Run(Sub() Click(main.btnNext), Press("OK"))
        ' The window reaches Check, so frmTest opens as a modal form; Check closes it after the
        ' asserts, which lets the Start exam click return.
        Run(Sub() Click(main.btnStartExam),
            Check(Of frmTest)(
                Sub(f)
                    Assert.Equal("TestSimulator - TestSimulator Demo Exam", f.Text)
                    Assert.Equal("Q.1", f.lblQNum.Text)
                    Assert.Equal("ts21000111", f.lblQID.Text)
                    Assert.StartsWith("A user wants a second copy of her files", f.rtbMainQuestion.Text)
                    Assert.Equal({"A. Backup", "B. Defragment", "C. Format", "D. Compress"},
                                 {f.RadioButton1.Text, f.RadioButton2.Text, f.RadioButton3.Text, f.RadioButton4.Text})
                    Assert.True(f.RadioButton4.Visible)
                    ' The Or joins several conditions, so the assert fails if any one of these is
                    ' visible or enabled; Previous stays disabled on the first question.
                    Assert.False(f.RadioButton5.Visible Or f.CheckBox1.Visible Or f.btnExhibit.Visible Or f.btnPrevious.Enabled)
                End Sub))
        Assert.False(main.panelExamInfo.Visible)
    End Sub

    <Fact>
    Public Sub EachAnswerProvidedHasItsOwnBox()
        User("Question=3")
        Dim data As String = Path.Combine(Folder, "choices.dat")
        ' Keeps the demo file's first line and adds three rows, offering nine answers a to i, then
        ' two, then a two-answer Select question. This exercises RadioButton9 and the hiding of
        ' unused boxes.
        File.WriteAllLines(data, {File.ReadLines(Path.Combine(Folder, "TS210DEMO.dat")).First(),
            "1,ts21000111,Which is ninth?,MC,9,1,a,b,c,d,e,f,g,h,i,9" & New String(","c, 23),
            "2,ts21000211,Yes or no?,MC,2,1,Yes,No,,,,,,,,1" & New String(","c, 23),
            "3,ts21000311,Choose both.,Select,2,2,One,Two,,,,,,,,12" & New String(","c, 23)})
        Dim f As New frmTest
        f.lblTmp.Text = "choices.dat"
        Try
            Run(AddressOf f.Show)
        Finally
            ' The file is deleted straight after Show; the later asserts rely on the window having
            ' read it already.
            File.Delete(data)
        End Try
        Assert.Equal({"H. h", "I. i"}, {f.RadioButton8.Text, f.RadioButton9.Text})
        Assert.True(f.RadioButton9.Visible)
        Click(f.RadioButton9)
        Click(f.btnNext)
        ' Question 2 has two answers, so boxes 3 and 9 must be hidden again after question 1 used
        ' nine.
        Assert.Equal({True, True, False, False}, {f.RadioButton1.Visible, f.RadioButton2.Visible, f.RadioButton3.Visible, f.RadioButton9.Visible})
        Click(f.btnNext)
        Assert.Equal({True, True, False}, {f.CheckBox1.Visible, f.CheckBox2.Visible, f.CheckBox3.Visible})
        Click(f.btnReviewItem)
        Assert.Equal("I", f.Label1.Text)
        ' Ending the test and reopening the review turns lblQ1 blue; as the answers test below
        ' shows, blue marks a right answer, so the ninth answer, I, counted as right.
        Run(Sub() Click(f.btnNext), Press("Yes"))
        Click(f.btnReviewItem)
        Assert.Equal(Color.Blue, f.lblQ1.ForeColor)
    End Sub

    <Fact>
    Public Sub AWideWindowPlacesTheAnswersAnewForEachQuestion()
        Dim f As frmTest = OpenTest()
        f.Width = 1200
        ShowQuestion(f, 2)
        Dim top As Integer = f.panelAns.Top
        ShowQuestion(f, 3)
        ShowQuestion(f, 2)
        ' Visiting question 3 and coming back must give the same panel top, so the answer layout
        ' is placed afresh for each question rather than shifted a little more on every visit.
        Assert.Equal(top, f.panelAns.Top)
    End Sub

    <Fact>
    Public Sub MoreQuestionsThanTheFileHoldsAreCappedToItsCount()
        User("Question=12")
        Dim f As New frmTest
        f.lblTmp.Text = "TS210DEMO.dat"
        ' Asking for 12 questions produces one OK message that reports the capped count of 10.
        Dim seen As List(Of String) = Run(AddressOf f.Show, Press("OK"))
        Assert.Contains("You have 10 questions in this test.", seen(0))
        ShowQuestion(f, 9)
        Assert.Equal("&Next", f.btnNext.Text)
        Click(f.btnNext)
        Assert.Equal("&End", f.btnNext.Text)
    End Sub

    <Fact>
    Public Sub AnswersAndMarksAreRecalledWhenAQuestionIsShownAgain()
        Dim f As frmTest = OpenTest()
        Click(f.RadioButton2)
        Click(f.chkMark)
        Click(f.btnNext)
        ' The answer and the mark belong to question 1 alone, so both read unchecked on question
        ' 2.
        Assert.False(f.RadioButton2.Checked Or f.chkMark.Checked)
        ShowQuestion(f, 3)
        Assert.True(f.CheckBox4.Visible And Not f.RadioButton1.Visible)
        Click(f.CheckBox1)
        Click(f.CheckBox3)
        Click(f.btnPrevious)
        ' Going back and forward again must restore the ticked boxes of this select question.
        Click(f.btnNext)
        Assert.True(f.CheckBox1.Checked And f.CheckBox3.Checked And Not f.CheckBox2.Checked)
        ShowQuestion(f, 1)
        Assert.Equal("Q.1", f.lblQNum.Text)
        Assert.True(f.RadioButton2.Checked And f.chkMark.Checked)
    End Sub

    <Fact>
    Public Sub ReviewListsEachAnswerAndMarkAndOpensTheClickedQuestion()
        Dim f As frmTest = OpenTest()
        Click(f.RadioButton1)
        Click(f.chkMark)
        ShowQuestion(f, 3)
        Click(f.CheckBox1)
        Click(f.CheckBox3)
        Click(f.btnReviewItem)
        Assert.True(f.panelReview.Visible)
        Assert.True(f.lblQ10.Visible And f.Label10.Visible)
        Assert.False(f.lblQ11.Visible Or f.Label11.Visible)
        ' Each answer label shows the letters of the chosen answers, with "" when a question is
        ' unanswered. The marked question 1 is yellow and unmarked ones are white.
        Assert.Equal({"A", "", "AC", ""}, {f.Label1.Text, f.Label2.Text, f.Label3.Text, f.Label6.Text})
        Assert.Equal({Color.Yellow, Color.White}, {f.Label1.BackColor, f.Label3.BackColor})
        ' Clicking either the question label or the answer label opens that question and hides the
        ' review panel.
        Click(f.lblQ3)
        Assert.Equal("Q.3", f.lblQNum.Text)
        Assert.True(f.CheckBox3.Checked And Not f.panelReview.Visible)
        Click(f.btnReviewItem)
        Click(f.Label1)
        Assert.Equal("Q.1", f.lblQNum.Text)
        Assert.True(f.RadioButton1.Checked)
    End Sub

    <Fact>
    Public Sub TimerCountsDownPausesAndScoresAtZero()
        ' Two questions and a two-second limit keep the countdown short.
        User("Question=2", "Second=2")
        Dim f As frmTest = OpenTest()
        WaitFor(Function() f.lblRemainTime.Text = "00:00:02")
        Click(f.btnPause)
        Assert.Equal("&Continue", f.btnPause.Text)
        Assert.False(f.btnNext.Enabled Or f.btnReviewItem.Enabled)
        ' Events are pumped for 1.5 s so that any pending timer ticks could run; the label still
        ' reading 00:00:02 shows the pause holds.
        Dim until As Date = Now.AddSeconds(1.5)
        While Now < until
            Application.DoEvents()
        End While
        Assert.Equal("00:00:02", f.lblRemainTime.Text)
        Click(f.btnPause)
        Assert.Equal("&Pause", f.btnPause.Text)
        Assert.True(f.btnNext.Enabled)
        ' The wait runs inside Run so the time-limit message is answered OK. With nothing
        ' answered, the result is Failed.
        Dim seen As List(Of String) = Run(Sub() WaitFor(Function() f.panelResult.Visible), Press("OK"))
        Assert.Contains("reached the time limit", seen(0))
        Assert.Equal("00:00:00", f.lblRemainTime.Text)
        Assert.Equal("Status: Failed", f.lblResult.Text)
    End Sub

    <Fact>
    Public Sub EndAsksThenReportsTheScoreAndEachObjective()
        User("PassingScore=700")
        Dim f As frmTest = OpenTest()
        AnswerChoices(f)
        ' Three questions are still unanswered, so End asks first; No keeps the test running with
        ' no result panel.
        Dim seen As List(Of String) = Run(Sub() Click(f.btnNext), Press("No"))
        Assert.Contains("You have not answered the all questions.", seen(0))
        Assert.False(f.panelResult.Visible)
        Run(Sub() Click(f.btnNext), Press("Yes"))
        Assert.True(f.panelResult.Visible And f.grpBars.Visible)
        Assert.Equal("Status: PASSED", f.lblResult.Text)
        Assert.Equal("Ann's Score Report", f.lblExamTitle.Text)
        ' The bars use 0.4 pixels per point: 700 points give 280 pixels, and the required score of
        ' 700 gives the same.
        Assert.Equal({"700", "280", "280"}, {f.btnScore.Text, CStr(f.btnScore.Width), CStr(f.btnRequiredScore.Width)})
        ' One scale of 400 pixels from where the bars start: Mono draws the ruler's first tick 13
        ' pixels inside the track bar and its last 14 from its end; each caption stands under its mark.
        Dim zero As Integer = f.grpBars.Left + f.btnScore.Left
        Assert.Equal({zero, zero + 400}, {f.TrackBar1.Left + 13, f.TrackBar1.Right - 14})
        For Each mark As Label In {f.lbl0, f.lbl500, f.lbl1000}
            ' Each caption's centre must sit within 8 pixels of its value times 0.4, so lbl500's
            ' centre falls near zero + 200.
            Assert.InRange(f.grpBars.Left + mark.Left + mark.PreferredWidth \ 2 - zero - Val(mark.Text) * 0.4, -8, 8)
        Next
        Assert.Equal({"1. Files and storage", "(4/4)", "100%"}, {f.lblObj1.Text, f.lblScore1.Text, f.lblPercent1.Text})
        ' 2 of 3 shows as 66%, not 67, so the percentage is truncated; 1 of 3 gives 33%.
        Assert.Equal({"(2/3)", "66%", "(1/3)", "33%"}, {f.lblScore2.Text, f.lblPercent2.Text, f.lblScore3.Text, f.lblPercent3.Text})
        Assert.False(f.lblObj4.Visible)
        Assert.Equal("R&eport", f.btnHelp.Text)
    End Sub

    <Fact>
    Public Sub PassedOrFailedOnlyShowsTheStatusAlone()
        User("PassFail=True")
        Dim f As frmTest = OpenTest()
        AnswerChoices(f)
        EndTest(f)
        ' With PassingScore back at 800, 7 right answers give 700 points, which is below 800,
        ' hence Failed.
        Assert.Equal("Status: Failed", f.lblResult.Text)
        Assert.False(f.grpBars.Visible Or f.TrackBar1.Visible Or f.lblURScore.Visible Or f.lblObj1.Visible)
    End Sub

    <Fact>
    Public Sub AnswersAfterTheTestShowRightAndWrongAndTheReference()
        Dim f As frmTest = OpenTest()
        AnswerChoices(f)
        ShowQuestion(f, 4)
        ' AnswerChoices already ticked boxes 1, 2 and 4 here; clicking 2 and 4 again unticks them,
        ' leaving only box 1, so question 4 becomes wrong.
        Click(f.CheckBox2)
        Click(f.CheckBox4)
        ' Moving on stores question 4's change before the test goes back to question 1.
        Click(f.btnNext)
        ShowQuestion(f, 1)
        Click(f.RadioButton3)
        EndTest(f)
        Assert.Equal("&Answers", f.btnReviewItem.Text)
        Click(f.btnReviewItem)
        ' Red marks a wrong or unanswered question and blue a right one: question 1 now has answer
        ' C, question 2 is right, and question 5 is unanswered.
        Assert.Equal({Color.Red, Color.Blue, Color.Red}, {f.lblQ1.ForeColor, f.lblQ2.ForeColor, f.lblQ5.ForeColor})
        Assert.Equal({Color.Red, Color.Blue}, {f.Label1.ForeColor, f.Label3.ForeColor})
        Click(f.lblQ4)
        ' LightBlue shades the right answers 1, 2 and 4, and the answer boxes are disabled after
        ' the test.
        Assert.Equal({Color.LightBlue, Color.LightBlue, Color.White, Color.LightBlue, Color.White},
                     {f.CheckBox1.BackColor, f.CheckBox2.BackColor, f.CheckBox3.BackColor, f.CheckBox4.BackColor, f.CheckBox5.BackColor})
        Assert.False(f.CheckBox1.Enabled)
        Click(f.btnReviewItem)
        Click(f.lblQ1)
        Assert.Equal(Color.LightBlue, f.RadioButton1.BackColor)
        Assert.True(f.RadioButton3.Checked And Not f.RadioButton3.Enabled)
        Assert.True(f.btnRef.Visible)
        Run(Sub() Click(f.btnRef), Check(Of frmRef)(Sub(r) Assert.StartsWith("A backup copies files", r.rtbRef.Text)))
    End Sub

    <Fact>
    Public Sub WithoutShowAnswersThereIsNoAnswersButton()
        User("ShowAns=False")
        Dim f As frmTest = OpenTest()
        EndTest(f)
        Assert.False(f.btnReviewItem.Visible)
    End Sub

    <Fact>
    Public Sub GameModeEndsTheTestAtTheFirstWrongAnswer()
        ' Mode=3 is the game mode named in the test; review and Previous are switched off.
        User("Mode=3", "Progressive=True", "ReviewButton=False", "PreviousButton=False")
        Dim f As frmTest = OpenTest()
        Click(f.RadioButton1)
        Click(f.btnNext)
        Assert.Equal("Q.2", f.lblQNum.Text)
        Click(f.RadioButton1)
        ' Question 2's right answer is box 2, so box 1 ends the test at once; one right answer
        ' scores 100.
        Click(f.btnNext)
        Assert.True(f.panelResult.Visible)
        Assert.Equal("&End", f.btnNext.Text)
        Assert.Equal("100", f.btnScore.Text)
    End Sub

    <Fact>
    Public Sub HelpFitsTheQuestionAndBecomesReportAfterTheTest()
        Dim f As frmTest = OpenTest()
        Run(Sub() Click(f.btnHelp), Check(Of frmHelp)(Sub(h) Assert.Contains("Multiple Choice Answer", h.rtbHelp.Text)))
        ShowQuestion(f, 3)
        ' The help text follows the question type: question 1 is a multiple choice question and
        ' question 3 a select question.
        Run(Sub() Click(f.btnHelp), Check(Of frmHelp)(Sub(h) Assert.Contains("Select Answer", h.rtbHelp.Text)))
        AnswerChoices(f)
        EndTest(f)
        Click(f.btnReviewItem)
        Assert.True(f.btnHelp.Enabled)
        Click(f.btnHelp)
        Assert.True(f.panelResult.Visible And Not f.panelReview.Visible)
        ' Clicking objective 2 opens the review limited to its three questions, 3 to 5; the other
        ' rows are disabled.
        Click(f.lblObj2)
        Assert.True(f.panelReview.Visible)
        Assert.Equal({False, True, True, True, False}, {f.lblQ1.Enabled, f.lblQ3.Enabled, f.lblQ4.Enabled, f.lblQ5.Enabled, f.lblQ6.Enabled})
        Assert.Equal({False, True}, {f.Label1.Enabled, f.Label3.Enabled})
    End Sub

    <Fact>
    Public Sub CalculatorStartsTheCalculator()
        Dim log As String = Path.Combine(Environment.CurrentDirectory, "calc.log")
        ' The old log is deleted first, so only a calc.log written after the click can satisfy the
        ' wait.
        File.Delete(log)
        Dim f As frmTest = OpenTest()
        Click(f.btnCalc)
        WaitFor(Function() File.Exists(log))
    End Sub

    <Fact>
    Public Sub ClosingOffersTheSurveyAndOKOpensIt()
        Dim log As String = Path.Combine(Environment.CurrentDirectory, "browser.log")
        File.Delete(log)
        SaveSetting("TestSimulator", "210", "Survey", "1")
        Dim f As frmTest = OpenTest()
        ' With Survey at 1, closing asks about the survey; Cancel leaves the setting at 1.
        Run(AddressOf f.Close, Press("Cancel"))
        Assert.Equal("1", GetSetting("TestSimulator", "210", "Survey", "1"))
        f = OpenTest()
        Dim seen As List(Of String) = Run(AddressOf f.Close, Press("OK"))
        Assert.StartsWith("FeedBack: Thank for choosing TestSimulator.", seen(0))
        ' OK sets Survey to 0, so later closings don't ask, and starts the browser, which is seen
        ' through browser.log.
        Assert.Equal("0", GetSetting("TestSimulator", "210", "Survey", "1"))
        WaitFor(Function() File.Exists(log))
        Assert.Equal({"http://localhost/testsimulator/survey"}, File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub AMissingDataFileIsReported()
        Dim f As New frmTest
        f.lblTmp.Text = "missing.dat"
        ' Opened as frmMain.StartExam opens it; the window itself is seen first, while it loads.
        Dim seen As List(Of String) = Run(Sub() f.ShowDialog(), Sub(t) Assert.Same(f, t), Press("OK"), Press("OK"))
        Assert.Contains("missing.dat is not found", seen(1))
        Assert.Contains("Empty/error in database", seen(2))
    End Sub

End Class
