Imports System.IO
Imports System.Linq

Public Class MainWindowTests
    Inherits WindowTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test here starts with a passing score of
    ''' 700 in the user settings, which is the score the exam information text then quotes.
    ''' </summary>
    Public Sub New()
        User("PassingScore=700")
    End Sub

    <Fact>
    Public Sub StartListsTheExamsTheUserAndTheVersion()
        Dim f As frmMain = ShowMain()
        ' Only one exam is listed, so only the first exam menu item is shown.
        Assert.Equal({"TS-210 Demo"}, f.cboExam.Items.Cast(Of String)())
        Assert.True(f.mnuSExam1.Visible)
        Assert.Equal("TS-210 Demo", f.mnuSExam1.Text)
        Assert.False(f.mnuSExam2.Visible)
        Assert.Equal("Ann", f.txtUserName.Text)
        Assert.Equal("TestSimulator Demo Exam", f.lblExam.Text)
        Assert.Matches("^TestSimulator v\.\d+\.\d+\.\d+\.\d+$", f.lblProgramTitle.Text)
        ' Mono draws no line of a label that does not fit it whole.
        Assert.True(f.lblProgramTitle.PreferredSize.Width <= f.lblProgramTitle.Width And f.lblProgramTitle.PreferredHeight <= f.lblProgramTitle.Height)
        ' The title has to end above the exam label so that the two don't overlap.
        Assert.True(f.lblProgramTitle.Bottom <= f.lblExam.Top)
    End Sub

    <Fact>
    Public Sub FirstStartWritesTsIniFromTheDataFilesAndTheDefaultSettings()
        ' Both ini files are deleted to force a first start. The shipped ts.ini is held in memory
        ' and written back in Finally so that later tests still find it.
        Dim ts As String = Path.Combine(Folder, "ts.ini"), shipped As String = File.ReadAllText(ts)
        File.Delete(ts)
        File.Delete(Path.Combine(Folder, "tsuser.ini"))
        Try
            Dim f As New frmMain
            ' First start raises two message boxes, each answered with OK, and the first one
            ' reports the missing ts.ini.
            Dim seen As List(Of String) = Run(AddressOf f.Show, Press("OK"), Press("OK"))
            Assert.Contains("ts.ini > not found", seen(0))
            Assert.Contains("Exam_File_1=TS210DEMO.dat", File.ReadAllLines(ts))
            ' tsuser.ini is rebuilt with exactly these defaults in this order, and Mode is not
            ' among them.
            Assert.Equal({"User=", "Exam=0", "Timer=True", "Second=90", "PauseAllowed=True", "PreviousButton=True", "ReviewButton=True",
                          "PassFail=False", "Progressive=False", "ShowAns=True", "Question=50", "PassingScore=800"},
                         File.ReadAllLines(Path.Combine(Folder, "tsuser.ini")))
            Assert.Equal("Exam Title 1", f.lblExam.Text)
            ' Question=50 was saved, yet the settings window shows 10, the cap for unregistered
            ' use.
            Run(Sub() Click(f.btnSetting), Check(Of frmSetting)(Sub(s) Assert.Equal(10D, s.nudNumQ.Value)))
        Finally
            File.WriteAllText(ts, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub NextSavesTheSettingsThenShowsTheExamInformation()
        Dim f As frmMain = ShowMain()
        f.txtUserName.Text = "Bob"
        ' Next saves the user name to tsuser.ini, answers one message box and switches to the exam
        ' information panel, whose text shows 10 questions and the score of 700 set by the
        ' constructor.
        Run(Sub() Click(f.btnNext), Press("OK"))
        Assert.True(f.panelExamInfo.Visible)
        Assert.Equal("TS-210", f.lblExamNum.Text)
        Assert.Equal("TestSimulator Demo Exam", f.lblExamInfoTitle.Text)
        Assert.StartsWith("You are ready to take TS-210 Demo test. There are 10 various questions. You must answer all the questions and/or score 700 to pass .", f.txtExamInfo.Text)
        Assert.Contains("There is 15 minutes for this test. During this test, you can review", f.txtExamInfo.Text)
        Assert.Contains("User=Bob", File.ReadAllLines(Path.Combine(Folder, "tsuser.ini")))
        ' btnExitMain leaves the information panel but keeps the main window open.
        Click(f.btnExitMain)
        Assert.False(f.panelExamInfo.Visible)
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirText()
        Dim f As frmMain = ShowMain()
        Run(Sub() Click(f.btnHelp), Check(Of frmHelp)(Sub(h) Assert.Contains("To Begin: Select a exam from the list.", h.rtbHelp.Text)))
        Run(AddressOf f.mnuAbout.PerformClick, Check(Of frmAbout)(Sub(a) Assert.Equal(f.lblProgramTitle.Text, a.lblProduct.Text)))
    End Sub

    <Fact>
    Public Sub UpdatesAndUpgradeHandTheirAddressToTheBrowser()
        ' Opening an address should add one line to browser.log in the working folder. Both menu
        ' items are clicked before the wait, and the lines are sorted because they may arrive in
        ' either order.
        Dim log As String = Path.Combine(Environment.CurrentDirectory, "browser.log")
        File.Delete(log)
        Dim f As frmMain = ShowMain()
        f.mnuUpdate.PerformClick()
        f.mnuUpgrade.PerformClick()
        WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length = 2)
        Assert.Equal({"http://localhost/testsimulator/update", "http://localhost/testsimulator/upgrade"}, File.ReadAllLines(log).OrderBy(Function(l) l))
    End Sub

    <Fact>
    Public Sub UpgradeMenuZeroHidesUpgrade()
        Dim pref As String = Path.Combine(Folder, "pref.ini"), shipped As String = File.ReadAllText(pref)
        ' The shipped pref.ini is restored in Finally, and the last check shows the menu item
        ' comes back with it.
        File.WriteAllText(pref, shipped.Replace("UpgradeMenu=1", "UpgradeMenu=0"))
        Try
            Assert.False(ShowMain().mnuUpgrade.Visible)
        Finally
            File.WriteAllText(pref, shipped)
        End Try
        Assert.True(ShowMain().mnuUpgrade.Visible)
    End Sub

    <Fact>
    Public Sub RegisterRefusesAWrongCodeAndSavesNothing()
        Dim f As frmMain = ShowMain()
        ' The GetSetting defaults come back unchanged afterwards, which shows that no user or code
        ' was stored under the program's registry section, and the Register menu stays visible.
        Dim seen As List(Of String) = Run(AddressOf f.mnuRegister.PerformClick,
            Sub(r)
                DirectCast(r, frmReg).txtUser.Text = "Ann"
                DirectCast(r, frmReg).txtRegCode.Text = "abcdef"
                Click(DirectCast(r, frmReg).btnOK)
            End Sub, Press("OK"))
        Assert.Contains("You entered incorrect registration code.", seen(1))
        Assert.Equal("reg", GetSetting("TestSimulator", "210", "Code", "reg"))
        Assert.Equal("none", GetSetting("TestSimulator", "210", "User", "none"))
        Assert.True(f.mnuRegister.Visible)
    End Sub

    <Fact>
    Public Sub ExitMenuAndButtonCloseTheProgram()
        Dim f As frmMain = ShowMain()
        ' The menu item and the button each close and dispose the main window.
        f.mnuExit.PerformClick()
        Assert.True(f.IsDisposed)
        f = ShowMain()
        Click(f.btnExit)
        Assert.True(f.IsDisposed)
    End Sub

End Class
