' Saves and restores a candidate's answers for each question, scores the whole test, and builds
' the review list and score-report screens. Answers live in shared arrays indexed by question
' number: sUserAns holds one string per question, bMark holds flagged questions and bUserAns holds
' correct ones, which Score sets. In answer mode, Score must run before the review list is built,
' because HightLiteCorrectItem and HightLiteCorrectQItem read bUserAns. Option Strict Off allows
' the late-bound Checked and Tag access on Object controls and the implicit string-to-number
' conversions used throughout.
Option Strict Off
Option Explicit On 
Partial Public Class frmTest
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Moves the question box back to Top 0 and shifts the answer panel by the same amount so it
    ''' keeps its offset below the question; for example, Top -180 gives shiftV 180. btnRef is then
    ''' pinned to the answer panel's bottom edge.
    ''' </summary>
    Private Sub ScrollUp()
        Dim shiftV As Integer
        shiftV = rtbMainQuestion.Top * -1
        rtbMainQuestion.Top = rtbMainQuestion.Top + shiftV
        panelAns.Top = panelAns.Top + shiftV
        btnRef.Top = panelAns.Top + panelAns.Height - btnRef.Height
        ' The handler only calls this when the value is already 0, so setting 0 here raises no
        ' second ValueChanged.
        vsbScreen.Value = 0
    End Sub
    ''' <summary>
    ''' The scroll bar acts as a two-position switch: value 1 scrolls down only while the answer
    ''' panel's bottom extends past panelLower, and value 0 scrolls back only while the question
    ''' sits above the work area.
    ''' </summary>
    Private Sub vsbScreen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsbScreen.ValueChanged
        If vsbScreen.Value = 1 And panelAns.Top + panelAns.Height > panelLower.Top Then
            ScrollDwn()
        ElseIf vsbScreen.Value = 0 And rtbMainQuestion.Top < panelWorkArea.Top Then
            ScrollUp()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the current answer from scratch by appending the Tag of each checked box in box
    ''' order, so boxes 1 and 3 tagged "1" and "3" give "13" whatever the click order; Score
    ''' compares this string directly with the answer key.
    ''' </summary>
    Private Sub ChkBoxAns()
        ' In answer mode the shown choices are only for viewing, so the stored answer is left
        ' untouched.
        If bAnswerMode Then Exit Sub

        ' Clearing first means that unchecking every box stores an empty string, which RecallAns
        ' and ListReview treat as unanswered.
        sUserAns(iPos) = ""
        If CheckBox1.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox1.Tag
        If CheckBox2.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox2.Tag
        If CheckBox3.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox3.Tag
        If CheckBox4.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox4.Tag
        If CheckBox5.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox5.Tag
        If CheckBox6.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox6.Tag
        If CheckBox7.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox7.Tag
        If CheckBox8.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox8.Tag
        If CheckBox9.Checked Then sUserAns(iPos) = sUserAns(iPos) + CheckBox9.Tag

    End Sub
    ''' <summary>
    ''' Unchecks every control in panelAns through late binding, so each control placed in that
    ''' panel must expose a Checked property.
    ''' </summary>
    Private Sub ClrPreviousAns()
        Dim ctl As Object
        For Each ctl In panelAns.Controls
            ctl.Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Restores the current question's flag and, when an answer was stored, its choices; only MC
    ''' and Select answers are put back into controls here.
    ''' </summary>
    Private Sub RecallAns()
        Dim sAnsType As String
        chkMark.Checked = bMark(iPos)
        If sUserAns(iPos) = "" Then Exit Sub

        sAnsType = GetField("Answer Type")
        Select Case sAnsType
            Case "MC" : RecallMC()
            Case "Select" : RecallSelect()
        End Select

    End Sub
    Private Sub RecallMC()
        Dim ctl As Object
        For Each ctl In panelAns.Controls
            ' InStr above 1 matches a full type name such as System.Windows.Forms.RadioButton; the
            ' radio whose Tag equals the whole stored answer is checked.
            If InStr(ctl.GetType().FullName, "RadioButton") > 1 And ctl.Tag = sUserAns(iPos) Then
                ctl.Checked = True
            End If
        Next
    End Sub
    Private Sub RecallSelect()
        Dim i As Integer
        Dim ctl As Object
        ' Each stored character is matched against every checkbox Tag, so "13" checks the boxes
        ' tagged "1" and "3".
        For i = 1 To Len(sUserAns(iPos))
            For Each ctl In panelAns.Controls
                If InStr(ctl.GetType().FullName, "CheckBox") > 1 And ctl.Tag = Mid(sUserAns(iPos), i, 1) Then
                    ctl.Checked = True
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Counts correct answers over questions 1 to iRecCount, setting bUserAns for each, then turns
    ''' the result panel into a score report. iRecCount must be above zero, because the divisions
    ''' below otherwise give a non-finite value.
    ''' </summary>
    Private Sub Score()
        Dim iPoint, i As Integer
        Dim sAnsType As String
        For i = 1 To iRecCount
            sAnsType = GetField("Answer Type", i)
            Select Case sAnsType
                Case "MC", "Select", "Order", "DD"
                    ' A text answer counts only on an exact string match with the key, so a Select
                    ' key must list its choices in the same order ChkBoxAns builds them.
                    If sUserAns(i) = GetField("Answer", i) Then
                        bUserAns(i) = True
                        iPoint = iPoint + 1
                    End If
                Case "Hotspot"
                    If ScoreHotspotOK(i) Then
                        bUserAns(i) = True
                        iPoint = iPoint + 1
                    End If
            End Select
        Next
        lblResult.Text = "Your Score: " & Fix(iPoint / iRecCount * 100) & "%"
        ' The bar is 400 pixels for a full score: 37 right out of 50 gives Fix(400*37/50) = 296.
        btnScore.Width = Fix(400 * iPoint / iRecCount)
        btnRequiredScore.Width = Fix(400 * iPassingScore / iRecCount)
        btnRequiredScore.Text = iPassingScore
        ' The shown score is scaled to 0 to 1000, so 37 of 50 gives 740. Below 100 (2 of 25 gives
        ' 80) the bar is too short to hold the number, so it goes in lblRightScore just right of
        ' the bar.
        If 1000 * iPoint / iRecCount < 100 Then
            lblRightScore.Text = Fix(1000 * iPoint / iRecCount)
            lblRightScore.Left = btnScore.Left + btnScore.Width + 2
            lblRightScore.Visible = True
            btnScore.Text = ""
        Else
            btnScore.Text = Fix(1000 * iPoint / iRecCount)
        End If
        ' This width replaces the one set above and reads iPassingScore on the same 0 to 1000
        ' scale, so 700 gives 280 pixels.
        btnRequiredScore.Width = Fix(400 * iPassingScore / 1000)
        ' Passing needs the truncated scaled score to reach iPassingScore: 740 passes against 700,
        ' and 699 fails.
        If Fix(1000 * iPoint / iRecCount) >= iPassingScore Then
            lblResult.Text = "Status: PASSED"
        Else
            lblResult.Text = "Status: Failed"
        End If
        panelResult.Dock = DockStyle.Fill
        panelResult.Visible = True
        panelAns.Visible = False
        btnExhibit.Visible = False
        btnRef.Visible = False
        chkMark.Visible = False
        panelReview.Visible = False
        ' With PassFail set only the status is shown; otherwise the score labels and TrackBar are
        ' lined up against grpBars before ShowSection runs.
        If PassFail Then
            lblURScore.Visible = False
            lblPassScore.Visible = False
            TrackBar1.Visible = False
            lblCov.Visible = False
            panelScoreNum.Visible = False
            grpBars.Visible = False
        Else
            lblURScore.Left = grpBars.Left - lblURScore.Width - 3
            lblPassScore.Left = grpBars.Left - lblPassScore.Width - 2
            TrackBar1.Left = grpBars.Left - 13
            lblCov.Left = grpBars.Left + grpBars.Width
            ShowSection()
        End If

        ' "D" is the long date pattern of the current culture.
        lblDateTime.Text = Format(Now, "D")
        lblExamTitle.Text = IIf(sUserName <> "", sUserName & "'s Score Report", "Score Report")
        lblExamTitle.Visible = True
        lblQNum.Text = ""
        lblQID.Text = ""
        lblReviewTitle.Visible = False
        lblMark.Visible = False
        btnCalc.Visible = False
        btnPause.Visible = False
        btnPrevious.Visible = False
        lblReviewUsage.Visible = False
        ' ReviewItem enables Help again. The Answers button appears only when bReviewAfter is set,
        ' and otherwise lblObj1 gets the plain arrow cursor.
        btnHelp.Text = "R&eport"
        btnHelp.Enabled = False
        btnReviewItem.Visible = bReviewAfter
        btnReviewItem.Text = "&Answers"
        If Not btnReviewItem.Visible Then lblObj1.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Gives the same right-or-wrong verdict as Score for one question; answer types not listed
    ''' return False.
    ''' </summary>
    Private Function ProgressiveScore(ByVal pos As Integer) As Boolean
        ProgressiveScore = False
        Dim sAnsType As String
        sAnsType = GetField("Answer Type", pos)
        Select Case sAnsType
            ' This function never writes bUserAns.
            Case "MC", "Select", "Order", "DD"
                If sUserAns(pos) = GetField("Answer", pos) Then ProgressiveScore = True
            Case "Hotspot"
                If ScoreHotspotOK(pos) Then ProgressiveScore = True
        End Select

    End Function
    ''' <summary>
    ''' A missing "y" means no click was stored, and the function returns its default, False.
    ''' </summary>
    Private Function ScoreHotspotOK(ByVal iResultIdx As Integer) As Boolean
        Dim bXOK, bYOK As Boolean
        Dim iAnsX, iInCaseAnsX, iInCaseAnsX2, iAnsY, iInCaseAnsY, iInCaseAnsY2, i As Integer
        i = InStr(sUserAns(iResultIdx), "y")
        If i = 0 Then Exit Function

        ' The stored click is one leading character, the X digits, "y", then the Y digits:
        ' "x120y45" gives i = 5, Y = 45 and X = Mid(s, 2, 3) = 120.
        iAnsY = Val(Mid(sUserAns(iResultIdx), i + 1))
        iAnsX = Val(Mid(sUserAns(iResultIdx), 2, i - 2))

        iInCaseAnsX = Val(GetField("Hotspot Answer X", iResultIdx))
        iInCaseAnsX2 = Val(GetField("Hotspot Answer X2", iResultIdx))
        iInCaseAnsY = Val(GetField("Hotspot Answer Y", iResultIdx))
        iInCaseAnsY2 = Val(GetField("Hotspot Answer Y2", iResultIdx))

        ' Both bounds are exclusive, so a click exactly on an edge counts as wrong.
        bXOK = iAnsX > iInCaseAnsX And iAnsX < iInCaseAnsX2
        bYOK = iAnsY > iInCaseAnsY And iAnsY < iInCaseAnsY2
        If bXOK And bYOK Then ScoreHotspotOK = True
    End Function
    Private Sub btnReviewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReviewItem.Click
        ReviewItem()
    End Sub
    Private Sub ReviewItem()
        ' The current checkbox choices are stored before ListReview reads sUserAns; once btnNext
        ' reads "&End" as set below, this save is skipped.
        If GetField("Answer Type", 0) = "Select" And btnNext.Text <> "&End" Then
            ChkBoxAns()
        End If

        panelAns.Visible = False
        panelResult.Visible = False
        lblQID.Visible = False
        lblQNum.Visible = False
        btnRef.Visible = False
        btnExhibit.Visible = False
        chkMark.Visible = False
        lblExamTitle.Visible = False
        btnHelp.Enabled = True
        lblReviewTitle.Visible = True
        lblMark.Visible = True
        btnReviewItem.Enabled = False
        btnNext.Text = "&End"
        btnPrevious.Visible = False
        vsbScreen.Visible = False
        ListReview()
        panelReview.Dock = DockStyle.Fill
        panelReview.Visible = True
        lblReviewUsage.Visible = True
        If bAnswerMode Then lblReviewUsage.Text = "Click a question to view answer."
    End Sub
    ''' <summary>
    ''' Every control in panelReview is cast to Label by both loops, so the panel must hold only
    ''' Labels. Question labels are found by a name containing "lblQ" and a Tag up to iRecCount, and
    ''' answer labels by a name containing "Label" and a TabIndex equal to the question number.
    ''' </summary>
    Private Sub ListReview()
        Dim i As Integer
        Dim lblAItem As System.Windows.Forms.Label
        Dim lblQItem As System.Windows.Forms.Label

        If GetField("Answer Type", 0) = "Select" And Not bAnswerMode Then
            ChkBoxAns()
        End If
        Dim iH As Integer
        Dim sAnsType As String
        Dim sReLab() As String = New String(8) {"A", "B", "C", "D", "E", "F", "G", "H", "I"}

        For Each lblQItem In panelReview.Controls
            If InStr(1, lblQItem.Name, "lblQ") > 0 And Val(lblQItem.Tag) <= iRecCount Then
                lblQItem.Visible = True
                lblQItem.Enabled = True
                If bAnswerMode Then HightLiteCorrectQItem(lblQItem, Val(lblQItem.Tag))
            End If
        Next

        ' The inner loop only looks for i equal to the control's TabIndex. A TabIndex above 100
        ' leaves the control untouched, and one between iRecCount and 100 is hidden as an empty
        ' slot.
        For Each lblAItem In panelReview.Controls
            For i = 1 To iRecCount
                If Val(lblAItem.TabIndex) > 100 Then Exit For
                If Val(lblAItem.TabIndex) > iRecCount Then
                    lblAItem.Visible = False
                    Exit For
                End If

                If InStr(1, lblAItem.Name, "Label") > 0 And Val(lblAItem.TabIndex) = i Then
                    ' Flagged questions get a yellow background.
                    lblAItem.BackColor = IIf(bMark(i), Color.Yellow, Color.White)
                    lblAItem.Text = ""
                    lblAItem.Image = Nothing
                    sAnsType = GetField("Answer Type", i)
                    Select Case sAnsType
                        Case "MC", "Select"
                            For iH = 1 To Len(sUserAns(i))
                                ' Each stored character is a digit 1 to 9 that maps to a letter
                                ' through sReLab, so "13" lists as "AC". Any other character fails
                                ' the index or the numeric conversion.
                                lblAItem.Text = lblAItem.Text & sReLab(Mid(sUserAns(i), iH, 1) - 1)
                            Next
                            If bAnswerMode Then HightLiteCorrectItem(lblAItem, i)
                        Case "Hotspot"
                            ' Image 0 shows that a point was clicked; an unanswered hotspot shows
                            ' nothing.
                            If sUserAns(i) <> "" Then lblAItem.Image = imglstPoint.Images.Item(0)
                            If bAnswerMode Then HightLiteCorrectItem(lblAItem, i)

                        Case "Order", "DD"
                            If sUserAns(i) <> "" Then
                                ' Order and DD answers are judged by length alone: an answer as
                                ' long as the key reads Completed, any other non-empty one reads
                                ' Incompleted, and an empty one stays blank.
                                If Len(sUserAns(i)) = Len(GetField("Answer", i)) Then
                                    lblAItem.Text = "Completed"
                                Else
                                    lblAItem.Text = "Incompleted"
                                End If
                            End If
                            lblAItem.Image = Nothing
                            If bAnswerMode Then HightLiteCorrectItem(lblAItem, i)

                    End Select
                    lblAItem.Visible = True
                    lblAItem.Enabled = True

                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Colours the label by bUserAns as Score set it: right text answers turn blue and wrong ones
    ''' red, while hotspots get image 1 or 2 instead of a colour.
    ''' </summary>
    Private Sub HightLiteCorrectItem(ByVal obj As System.Windows.Forms.Label, ByVal iReview As Integer)
        Select Case GetField("Answer Type", iReview)
            Case "MC", "Select", "Order", "DD"
                If bUserAns(iReview) Then
                    obj.ForeColor = Color.Blue
                Else
                    obj.ForeColor = Color.Red
                End If
            Case "Hotspot"
                If bUserAns(iReview) Then
                    obj.Image = imglstPoint.Images.Item(1)
                Else
                    obj.Image = imglstPoint.Images.Item(2)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Colours a question-number label blue or red the same way for every answer type.
    ''' </summary>
    Private Sub HightLiteCorrectQItem(ByVal obj As System.Windows.Forms.Label, ByVal iReview As Integer)
        If bUserAns(iReview) Then

            obj.ForeColor = Color.Blue
        Else
            obj.ForeColor = Color.Red
        End If
    End Sub
    Private Sub lblItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lblQ1.Click, lblQ2.Click, lblQ3.Click, lblQ4.Click, lblQ5.Click, lblQ6.Click, lblQ7.Click, lblQ8.Click, lblQ9.Click, lblQ10.Click, _
        lblQ11.Click, lblQ12.Click, lblQ13.Click, lblQ14.Click, lblQ15.Click, lblQ16.Click, lblQ17.Click, lblQ18.Click, lblQ19.Click, lblQ20.Click, _
        lblQ21.Click, lblQ22.Click, lblQ23.Click, lblQ24.Click, lblQ25.Click, lblQ26.Click, lblQ27.Click, lblQ28.Click, lblQ29.Click, lblQ30.Click, _
        lblQ31.Click, lblQ32.Click, lblQ33.Click, lblQ34.Click, lblQ35.Click, lblQ36.Click, lblQ37.Click, lblQ38.Click, lblQ39.Click, lblQ40.Click, _
        lblQ41.Click, lblQ42.Click, lblQ43.Click, lblQ44.Click, lblQ45.Click, lblQ46.Click, lblQ47.Click, lblQ48.Click, lblQ49.Click, lblQ50.Click, _
        lblQ51.Click, lblQ52.Click, lblQ53.Click, lblQ54.Click, lblQ55.Click, lblQ56.Click, lblQ57.Click, lblQ58.Click, lblQ59.Click, lblQ60.Click, _
        lblQ61.Click, lblQ62.Click, lblQ63.Click, lblQ64.Click
        ' The clicked label's Tag holds the question number. RecallAns only ever checks controls,
        ' so the old checks are cleared first to keep them from mixing with the restored answer.
        iPos = sender.Tag
        ClrPreviousAns()
        ShowPosition()
        RecallAns()
        panelReview.Visible = False
        lblReviewTitle.Visible = False
        lblMark.Visible = False
        panelWorkArea.Visible = True
    End Sub
    Private Sub lblAItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, _
        Label9.Click, Label10.Click, Label11.Click, Label12.Click, Label13.Click, Label14.Click, Label15.Click, Label16.Click, _
        Label17.Click, Label18.Click, Label19.Click, Label20.Click, Label21.Click, Label22.Click, Label23.Click, Label24.Click, _
        Label25.Click, Label26.Click, Label27.Click, Label28.Click, Label29.Click, Label30.Click, Label31.Click, Label32.Click, _
        Label33.Click, Label34.Click, Label35.Click, Label36.Click, Label37.Click, Label38.Click, Label39.Click, Label40.Click, _
        Label41.Click, Label42.Click, Label43.Click, Label44.Click, Label45.Click, Label46.Click, Label47.Click, Label48.Click, _
        Label49.Click, Label50.Click, Label51.Click, Label52.Click, Label53.Click, Label54.Click, Label55.Click, Label56.Click, _
        Label57.Click, Label58.Click, Label59.Click, Label60.Click, Label61.Click, Label62.Click, Label63.Click, Label64.Click
        ' Answer labels carry the question number in TabIndex, matching how ListReview fills them.
        iPos = sender.TabIndex
        ClrPreviousAns()
        ShowPosition()
        RecallAns()
        panelReview.Visible = False
        lblReviewTitle.Visible = False
        lblMark.Visible = False
        panelWorkArea.Visible = True
    End Sub
    Private Sub chkMark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMark.Click
        ' ListReview shows questions flagged here in yellow.
        bMark(iPos) = chkMark.Checked
    End Sub
    ''' <summary>
    ''' Shows the key for MC and Select questions, then moves btnRef to the bottom-left of the
    ''' answer panel.
    ''' </summary>
    Private Sub ShowCorrectAns()
        chkMark.Checked = bMark(iPos)
        ClearHighLite()
        Dim sAnsType As String
        sAnsType = GetField("Answer Type")
        Select Case sAnsType
            Case "MC" : ShowCorrectMC()
            Case "Select" : ShowCorrectSelect()
        End Select
        btnRef.Left = 30
        btnRef.Height = 25
        btnRef.Visible = True
        btnRef.BringToFront()
        btnRef.Top = panelAns.Top + panelAns.Height - btnRef.Height
    End Sub
    Private Sub ShowCorrectMC()
        Dim ctl As System.Windows.Forms.Control
        For Each ctl In panelAns.Controls
            If InStr(ctl.GetType().FullName, "RadioButton") > 1 Then
                ' The correct radio is found by a TabIndex equal to the key, while RecallMC
                ' matches the candidate's choice by Tag. Every radio is disabled so the answer
                ' cannot be changed while viewing.
                If ctl.TabIndex = GetField("Answer", iPos) Then ctl.BackColor = Color.LightBlue
                ctl.Enabled = False
            End If
        Next
    End Sub
    Private Sub ShowCorrectSelect()
        Dim i As Integer
        Dim ctl As System.Windows.Forms.Control
        ' Each key digit d highlights the checkbox with TabIndex 10 + d, so key "24" highlights
        ' TabIndex 12 and 14. An empty key skips the loop and leaves the boxes enabled.
        For i = 1 To Len(GetField("Answer", iPos))
            For Each ctl In panelAns.Controls
                If InStr(ctl.GetType().FullName, "CheckBox") > 1 Then
                    If ctl.TabIndex = 10 + Val(Mid(GetField("Answer", iPos), i, 1)) Then ctl.BackColor = Color.LightBlue
                    ctl.Enabled = False
                End If
            Next
        Next
    End Sub
End Class
