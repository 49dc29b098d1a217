' Handles the test form's results and help: per-objective scoring, the explanation pop-up, context
' help and a feedback prompt on close. ShowSection reads objective headings from a text file named
' after the exam code into labels tagged 1, 2, 3 and so on. It leaves iObjSection one past the
' last heading shown. ShowSectionScore relies on that value and on bUserAns to count correct
' answers per objective. Each question's objective is the ninth character of its QID field.
' Clicking an objective heading opens the review panel and disables the questions of other
' objectives.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmTest
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the explanation modally, filled from the Explaination field read with index 0. It is
    ''' placed from the form's size: a form 600 high and 800 wide gives Top 420 and Width 720.
    ''' Dispose follows ShowDialog because a modal form is not disposed when it closes.
    ''' </summary>
    Private Sub ShowRef()
        Dim f As New frmRef
        With f
            .rtbRef.Text = GetField("Explaination", 0)
            .Top = Fix(0.7 * Me.Height)
            .Left = Me.Left + 10
            .Width = Fix(0.9 * Me.Width)
            .ShowDialog()
        End With
        f.Dispose()
    End Sub
    Private Sub ClearHighLite()
        'restore backcolor
        Dim ctl As Object
        ' Controls are reached late bound through Object, which Option Strict Off allows, so every
        ' control type in the answer panel gets a white background.
        For Each ctl In Me.panelAns.Controls
            ctl.BackColor = System.Drawing.Color.White
        Next
    End Sub
    Private Sub btnRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRef.Click
        ShowRef()
    End Sub
	Private Sub frmTest_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Errors from closing the connection are swallowed so that the survey prompt below still
        ' runs.
        If Not objConn Is Nothing Then
            Try
                objConn.Close()
            Catch ex As Exception
            End Try
        End If
        ' The Survey setting defaults to "1" when it is absent, so the prompt appears until
        ' AccessSurvey writes 0. Choosing Cancel leaves it at 1, and the prompt returns on the
        ' next close.
        If GetSetting("TestSimulator", "210", "Survey", "1") = "1" Then
            Dim str As String
            Dim retval As Integer
            str = "Thank for choosing TestSimulator. Your opinion is important to us. You are invited to take a few minutes survey to help us to improve this software. There will be no personal information collected and you could access the full features of TestSimulator." & vbCrLf & vbCrLf & "Click OK now to access the survey webpage or Cancel to access the survey webpage later."
            retval = MessageBox.Show(str, "FeedBack", MessageBoxButtons.OKCancel)
            If retval = vbOK Then Call AccessSurvey()
        End If
    End Sub
    Private Sub AccessSurvey()
        Dim f As New frmMain
        Dim c As New Custom
        Try
            ' The browser path and the survey address both come from pref.ini through
            ' frmMain.ReadFileInfo. Any exception from reading or launching is shown in a message
            ' box.
            Dim browserPath As String = f.ReadFileInfo("Browser", "pref.ini")
            Dim surveyAddress As String = f.ReadFileInfo("SurveyAddress", "pref.ini")
            Process.Start(browserPath, surveyAddress)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs even when the launch failed, so the prompt is not offered again.
        SaveSetting("TestSimulator", "210", "Survey", 0)
    End Sub
    Private Sub RadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click, RadioButton8.Click, RadioButton7.Click, RadioButton6.Click, RadioButton5.Click, RadioButton4.Click, RadioButton3.Click, RadioButton2.Click, RadioButton1.Click
        'put the answer to sUserAns variable according to the question user selected
        If Not bAnswerMode Then
            ' Stores the clicked button's Tag as the answer at the current index iPos. In answer
            ' mode clicks leave the recorded answers untouched.
            sUserAns(iPos) = sender.Tag
        End If
    End Sub
    Private Sub ShowSection()
        'Show objective headers and scores
        Dim sr As StreamReader
        Dim sPath As String
        Dim s As String, sTmp As String
        Dim c As Label
        Try
            ' The heading file is named after the exam code, for example 210.txt in the startup
            ' folder.
            sPath = Application.StartupPath & "\" & sExamCode & ".txt"
            If Not File.Exists(sPath) Then
                lblObjTitle.Visible = False
                lblObjScore.Visible = False
            End If
            sr = New StreamReader(sPath)
            iObjSection = 1 'start with objective 1
            ' Str puts a leading space before a positive number (" 1"), so Trim is needed to build
            ' the marker "1.". Any line that contains the marker anywhere, ignoring case, counts
            ' as that heading.
            sTmp = Trim(Str(iObjSection) & ".") 'eg. 1.
            'try first objective section
            s = sr.ReadLine
            If InStr(1, s, sTmp, CompareMethod.Text) > 0 Then
                For Each c In panelResult.Controls
                    ' The heading goes to the label whose name contains lblObj and whose Tag
                    ' equals the objective number. iObjSection advances only when such a label
                    ' exists, so it ends one past the last heading shown.
                    If InStr(1, c.Name, "lblObj", CompareMethod.Text) > 0 And c.Tag = iObjSection Then
                        c.Text = s
                        c.Visible = True
                        iObjSection = iObjSection + 1
                        Exit For
                    End If
                Next
            End If
            'Loop thru the rest
            While Not s Is Nothing
                ' Headings are matched strictly in order: while the code looks for "2.", a line
                ' holding "3." is skipped. The final ReadLine returns Nothing, which InStr treats
                ' as no match, and the loop then ends.
                s = sr.ReadLine
                sTmp = Trim(Str(iObjSection) & ".") 'eg. 1.
                If InStr(1, s, sTmp, CompareMethod.Text) > 0 Then
                    For Each c In panelResult.Controls
                        If InStr(1, c.Name, "lblObj", CompareMethod.Text) > 0 Then
                            If c.Tag = iObjSection Then
                                c.Text = s
                                c.Visible = True
                                iObjSection = iObjSection + 1
                                Exit For
                            End If
                        End If
                    Next
                End If
            End While
        Catch ex As Exception
            MessageBox.Show("File <" & sPath & "> could not be opened or read." & vbCrLf & _
                            "Please verify that the filename is correct, and that you have read permissions for the desired directory." & vbCrLf & vbCrLf & _
                            "Exception: " & ex.Message, "File Error")
        Finally
            If Not sr Is Nothing Then sr.Close()
        End Try
        ' This runs even after a read error, using whatever value iObjSection reached.
        Call ShowSectionScore()
    End Sub
    Private Sub ShowSectionScore()
        'Show objective scores
        Dim i, j As Integer
        Dim c As Label
        Dim iQuestionObj() As Integer
        Dim iObjResult() As Integer
        Dim iObjQts() As Integer
        ' The arrays are indexed from 1, and slot 0 stays unused. With three headings found,
        ' iObjSection is 4 and the per-objective arrays run from 0 to 3.
        ReDim iQuestionObj(iRecCount + 1) 'array for objectives assigned for each question
        ReDim iObjResult(iObjSection - 1)
        ReDim iObjQts(iObjSection - 1)
        'Score the test
        For i = 1 To iRecCount
            ' The objective is the ninth character of the QID; in the help text's example
            ' ms21000639 it is 3. A non-digit gives Val 0, which matches no objective.
            iQuestionObj(i) = Val(Mid(Me.GetField("QID", i), 9, 1))
            For j = 1 To iObjSection - 1
                If iQuestionObj(i) = j Then
                    iObjQts(j) = iObjQts(j) + 1
                    ' A true bUserAns(i) adds one to the correct count of that question's
                    ' objective.
                    iObjResult(j) = IIf(bUserAns(i), iObjResult(j) + 1, iObjResult(j))
                End If
            Next
        Next
        'Show result
        For j = 1 To iObjSection - 1
            For Each c In panelResult.Controls
                If InStr(1, c.Name, "lblScore", CompareMethod.Text) > 0 Then
                    If c.Tag = j Then
                        ' The score is shown as correct over total, for example (3/4) when three
                        ' of four questions in the objective are right.
                        c.Text = "(" & iObjResult(j) & "/" & iObjQts(j) & ")"
                        c.Visible = True
                        Exit For
                    End If
                End If
            Next
        Next
        'Show % result
        For j = 1 To iObjSection - 1
            For Each c In panelResult.Controls
                If InStr(1, c.Name, "lblPercent", CompareMethod.Text) > 0 Then
                    If c.Tag = j Then
                        'numbers of control should start with 1.
                        c.Text = IIf(Not iObjQts(j) = 0, Format(Int(iObjResult(j) / iObjQts(j) * 100), "##0") & "%", "0%")
                        c.Visible = True
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub
	Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim f As New frmHelp
        Dim markConfirm As String, qidConfirm As String, orderConfirm As String, dragdropConfirm As String, selectConfirm As String, hotspotConfirm As String, mcConfirm As String
        Dim sAnsType As String
        ' The same button acts as Report once its caption is R&eport. It then shows the report,
        ' and the help dialog created above is disposed unused.
        If btnHelp.Text = "R&eport" Then
            ViewReport()
            f.Dispose()
            Exit Sub
        End If

        markConfirm = "Mark: Select Mark checkbox in your top left corner to mark this question you will review later."
        qidConfirm = "Question ID: Question ID is in the format similiar with 'ms21000639'. 210 is the exam code. 006 is the question number. 3 is the exam objective number. The last digit is the question version. Quesion ID is used for reference number only if you have question and want to report to author."
        mcConfirm = "Multiple Choice Answer: You can select only one answer."
        dragdropConfirm = "Drag and Drop Answer: Drag the answer provied on your left and drop to the properly place holder. You may not have to use all the answers and you may use the same answer repeatly."
        selectConfirm = "Select Answer: You may select one to all answers priveded. The question may or may not indicate how many answers you have to answer."
        hotspotConfirm = "Hotspot Answer: You can select a spot only once. Select a spot close to the center of the answer."
        orderConfirm = "Order Answer: Use right arrow to add an item and left arrow to remove an item. Use up arrow to increase the priority and down arrow to lower the priority. You have to select and add all answers from the left."
        Dim pauseConfirm As String = "Pause: You could pause the timer during this testing (not in the real exam). You have to click Continue button to continue the test and change answers."
        Dim timerConfirm As String = "Timer: You have to finish the test within the time limit stated in your top right corner. When the timer reaches 0, you could not continue the test and the test will be scored."
        Dim calcConfirm As String = "Calculator: You can use the calculator during the test by click Calculator button."
        Dim reviewConfirm As String = "Review: Review button on your lower screen give you the ability to review all the questions and answers in the test. During the test, you can change the answers as you wish. After the test, you could only review the questions and answers. You will be noticed the answers you answered correctly or not."
        Dim itemConfirm As String = "Review item: Click question number or answer to change the answer. You can change answer once at a time."
        'Help page
        With f.rtbHelp
            .Text = "Close this window to get back to the test." & vbCrLf
            ' Answer-type help is added only while a question is on screen, meaning neither the
            ' review panel nor the result panel is visible. The type comes from the Answer Type
            ' field read with index 0, and an unlisted type adds nothing.
            If Not panelReview.Visible And Not panelResult.Visible Then
                sAnsType = GetField("Answer Type", 0)
                If sAnsType = "MC" Then
                    .Text += vbCrLf & mcConfirm & vbCrLf
                ElseIf sAnsType = "Select" Then
                    .Text += vbCrLf & selectConfirm & vbCrLf
                ElseIf sAnsType = "Hotspot" Then
                    .Text += vbCrLf & hotspotConfirm & vbCrLf
                ElseIf sAnsType = "Order" Then
                    .Text += vbCrLf & orderConfirm & vbCrLf
                ElseIf sAnsType = "DD" Then
                    .Text += vbCrLf & dragdropConfirm & vbCrLf
                End If
            End If
            ' The remaining sections depend on which panels and buttons are visible, so the help
            ' fits the current screen.
            If panelReview.Visible Then .Text += vbCrLf & itemConfirm & vbCrLf
            .Text += vbCrLf & markConfirm & vbCrLf
            .Text += vbCrLf & qidConfirm & vbCrLf
            If btnPause.Visible Then .Text += vbCrLf & pauseConfirm & vbCrLf
            .Text += vbCrLf & calcConfirm & vbCrLf
            If btnReviewItem.Visible Then .Text += vbCrLf & reviewConfirm & vbCrLf
        End With
        ' The dialog's right edge sits 3 pixels inside the form's width, and its height reaches
        ' the top of the lower panel.
        f.Left = Me.Width - f.Width - 3
        f.Height = panelLower.Top
        f.ShowDialog(Me)
        f.Dispose()
    End Sub
    Private Sub ViewReport()
        ' Scoring runs before the buttons switch to their end-of-test roles.
        Score()
        btnNext.Text = "&End"
        btnReviewItem.Enabled = True
    End Sub

    Private Sub lblObj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblObj1.Click, lblObj2.Click, lblObj3.Click, lblObj4.Click, lblObj5.Click, lblObj6.Click, lblObj7.Click, lblObj9.Click, lblObj8.Click
        'Click the objective header
        Dim c As Label
        Dim iNum As Integer
        ' ReviewItem runs first. Each question control is then re-enabled and those outside the
        ' clicked objective are disabled, so the filter can change from one click to the next.
        ReviewItem()
        For Each c In panelReview.Controls
            ' Controls tagged 1 to iRecCount stand for questions by their Tag. Val turns an empty
            ' Tag into 0, which fails the first test.
            If Val(c.Tag) > 0 And c.Tag <= iRecCount Then
                c.Enabled = True
                'use inStr to get rid of other type of clicking the answer
                'or question number that seldom happen.
                'Due to not sure question tags of the questions and question numbers
                'in review are the same, we have to set those answers not in this
                'objective control disable.
                iNum = Val(Mid(Me.GetField("QID", c.Tag), 9, 1))
                'If the answer not belong to this objective, disable clicking it
                If InStr(1, c.Name, "lblQ") > 0 And iNum <> Val(sender.tag) Then
                    c.Enabled = False
                End If
            End If
            ' A second pass applies the same objective filter to controls whose TabIndex, rather
            ' than Tag, is the question number. It only disables controls whose names contain
            ' Label.
            If Val(c.TabIndex) > 0 And c.TabIndex <= iRecCount Then
                c.Enabled = True
                'use inStr to get rid of other type of clicking the answer
                'or question number that seldom happen.
                'Due to not sure question tags of the questions and question numbers
                'in review are the same, we have to set those answers not in this
                'objective control disable.
                iNum = Val(Mid(Me.GetField("QID", c.TabIndex), 9, 1))
                'If the answer not belong to this objective, disable clicking it
                If InStr(1, c.Name, "Label") > 0 And iNum <> Val(sender.tag) Then
                    c.Enabled = False
                End If
            End If
        Next
    End Sub
    Private Sub rtbMainQuestion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtbMainQuestion.MouseDown
        ' Any click in the question text moves focus away from it, to the exhibit button when that
        ' is visible and otherwise to the answer panel.
        If btnExhibit.Visible Then
            btnExhibit.Focus()
        Else
            panelAns.Focus()
        End If
    End Sub
End Class
