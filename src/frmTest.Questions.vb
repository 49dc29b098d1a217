' Drives the question pages of the test form: it fills the question box and answer panel from the
' current record's fields, places the panel under the question text, and opens modal sub-forms for
' picture, drag-and-drop and ordering questions. The navigation handlers move iPos by one, then
' call ShowPosition, ClrPreviousAns and RecallAns in that order. ShowPosition chooses the answer
' layout through AnswerType. Answers are kept per question in sUserAns as strings of single
' digits, each digit an answer number, which DDExhibit and OrderExhibit both restore from and
' write back. bAnswerMode switches these views to showing the right answer with input disabled.
Imports System.Data.OleDb

Partial Public Class frmTest
    Inherits System.Windows.Forms.Form

#Region " Display Question "
    ''' <summary>
    ''' Shows a drag-and-drop question in a frmSubExhibit. The "Exhibit 1" image fills the left
    ''' panel, drop targets are placed on it from the "DD n X/Y/W/H" fields, and the choices are
    ''' listed in panelSelect. After the dialog closes, TextBox1 holds the user's answer string.
    ''' Controls are found by TabIndex: drop target n has TabIndex 10 + n and choice n has 100 + n.
    ''' </summary>
    Private Sub DDExhibit()

        Dim sPath As String
        Dim oImage As System.Drawing.Image
        Dim frm As New frmSubExhibit
        Dim ctlControl As Control
        Dim i, j, k, l, iNumDrag, iNumDrop, iAns, iRight, iLen As Integer

        ' If the image cannot be loaded, the path is reported and the method returns before the
        ' sub-form opens, so sUserAns keeps its old value.
        Try
            sPath = Application.StartupPath & "/image/" & GetField("Exhibit 1", 0)
            oImage = System.Drawing.Image.FromFile(sPath)
        Catch eX As Exception
            MessageBox.Show("Cannot open picture <" & sPath & ">." & vbcrlf _
            & "Please check the path for the above file if available." _
            & vbCrLf & vbCrLf & "Exception: " & eX.Message, "Data Error")
            Exit Sub
        Finally
        End Try

        With frm
            .picExhibit.Image = oImage
            .picExhibit.SizeMode = PictureBoxSizeMode.AutoSize
            ' The client area is first sized to the image, then 200 px of choice panel is added to
            ' the right and panelCtrl's height below. For example, a 400x300 image gives a 400x300
            ' picture area with the choice list beside it.
            .panelPic.Size = oImage.Size
            .ClientSize = .panelPic.Size
            .panelSelect.Left = .panelPic.Width
            .panelSelect.Width = 200
            .panelSelect.Top = 0
            .panelSelect.Height = .panelPic.Height
            .panelSelect.Visible = True
            .panelCtrl.Visible = True
            .Height += .panelCtrl.Height
            .Width += .panelSelect.Width
            .lblType.Text = "DD"

            ' "Total Correct Answer" is the number of drop targets. Each target is found by
            ' scanning the form's controls for TabIndex 10 + i. Val turns non-numeric coordinates
            ' into 0.
            iNumDrop = CInt(GetField("Total Correct Answer", 0))
            For i = 1 To iNumDrop
                For Each ctlControl In .Controls
                    If ctlControl.TabIndex = 10 + i Then
                        ctlControl.Left = Val(GetField("DD " & i & " X", 0))
                        ctlControl.Top = Val(GetField("DD " & i & " Y", 0))
                        ctlControl.Width = Val(GetField("DD " & i & " W", 0))
                        ctlControl.Height = Val(GetField("DD " & i & " H", 0))
                        ctlControl.Text = CStr(i)
                        ctlControl.Visible = True
                        Exit For
                    End If
                Next
            Next

            iNumDrag = CInt(GetField("Total Answer Provided", 0))
            For j = 1 To iNumDrag
                For Each ctlControl In .panelSelect.Controls
                    If ctlControl.TabIndex = 100 + j Then
                        ctlControl.Text = GetField("MC Answer " & j, 0)
                        ctlControl.Visible = True
                        Exit For
                    End If
                Next
            Next

            ' Restores the earlier answer: the digit at position i is the choice dropped on target
            ' i, and "0" means the target is empty and keeps showing its number. For example,
            ' "302" puts choice 3 on target 1, leaves target 2 labelled "2" and puts choice 2 on
            ' target 3.
            If sUserAns(iPos) <> "" Then
                iLen = Len(sUserAns(iPos))
                .TextBox1.Text = sUserAns(iPos)
                For i = 1 To iLen
                    ' Each target takes exactly one character of the answer string, so a choice
                    ' number is stored as one digit.
                    iAns = CInt(Val(Mid(sUserAns(iPos), i, 1)))
                    If iAns > 0 Then
                        For Each ctlControl In .Controls
                            If ctlControl.TabIndex = 10 + i Then
                                ctlControl.Text = GetField("MC Answer " & iAns, 0)
                                Exit For
                            End If
                        Next
                    End If
                Next
            End If

            ' In answer mode the k-th digit of the "Answer" field is the right choice for target
            ' k. The choice button whose Tag equals that number is relabelled "k. text" and
            ' coloured light blue.
            If bAnswerMode Then
                iNumDrag = CInt(GetField("Total Answer Provided", 0))
                iNumDrop = CInt(GetField("Total Correct Answer", 0))
                .TextBox1.Text = sUserAns(iPos)
                For k = 1 To iNumDrop
                    iRight = CInt(Val(Mid(GetField("Answer", 0), k, 1)))
                    For j = 1 To iNumDrag
                        For Each ctlControl In .panelSelect.Controls
                            If ctlControl.TabIndex = 100 + j Then
                                If ctlControl.Tag = iRight Then
                                    ctlControl.Text = CStr(k) & ". " & GetField("MC Answer " & iRight, 0)
                                    ctlControl.BackColor = Color.LightBlue
                                    Exit For
                                End If
                            End If
                        Next
                    Next
                Next
                ' The select buttons are disabled so the shown answer cannot be changed during
                ' review.
                .btnSelect1.Enabled = False
                .btnSelect2.Enabled = False
                .btnSelect3.Enabled = False
                .btnSelect4.Enabled = False
            End If

            .ShowDialog(Me)
            ' The answer is saved only outside answer mode and only when TextBox1 is not empty. It
            ' is cut to the number of targets, and a "0" digit brings up a warning, but the answer
            ' is still stored. For example, with 3 targets, "3020" is saved as "302" and the
            ' warning is shown.
            If .TextBox1.Text <> "" And bAnswerMode = False Then
                sUserAns(iPos) = Mid(.TextBox1.Text, 1, iNumDrop)
                For l = 1 To Len(sUserAns(iPos))
                    If Mid(sUserAns(iPos), l, 1) = "0" Then
                        MessageBox.Show("You have not answered this questoin completely.", "Warning", MessageBoxButtons.OK)
                        Exit For
                    End If
                Next
            End If

            ' The form that displays the image is disposed before the image itself.
            .Dispose()
        End With
        oImage.Dispose()

    End Sub

    Private Sub drawSquare(ByRef obj As Windows.Forms.Button, ByVal iResultIdx As Integer)
    End Sub

    ''' <summary>
    ''' Shows the "Picture 1" image alone in frmSubExhibit, with the client area sized to the image
    ''' plus panelCtrl's height. Nothing is recorded as an answer.
    ''' </summary>
    Private Sub StaticExhibit()

        Dim sPath As String
        Dim oImage As System.Drawing.Image
        Dim frm As New frmSubExhibit

        Try
            sPath = Application.StartupPath & "/image/" & GetField("Picture 1", 0)
            oImage = System.Drawing.Image.FromFile(sPath)
        Catch eX As Exception
            MessageBox.Show("Cannot open picture <" & sPath & ">." & vbcrlf _
            & "Please check the path for the above file if available." _
            & vbCrLf & vbCrLf & "Exception: " & eX.Message, "Data Error")
            Exit Sub
        Finally
        End Try

        With frm
            'resize the window
            .picExhibit.Image = oImage
            .picExhibit.SizeMode = PictureBoxSizeMode.AutoSize
            .panelPic.Size = oImage.Size
            .ClientSize = oImage.Size
            .Height += .panelCtrl.Height
            .lblType.Text = "Picture"

            .ShowDialog(Me)

            'close the form when the above statement is closed / closed
            .Dispose()
        End With
        oImage.Dispose()

    End Sub

    ''' <summary>
    ''' Uses frmSubOrder. lstToBeSelected holds the choice texts and lstSelectNum holds their
    ''' numbers at the same indexes, while lstAnswers and lstAnsNum hold the user's chosen order.
    ''' The stored answer is the lstAnsNum entries joined together.
    ''' </summary>
    Private Sub OrderExhibit()
        '
        'Procedure
        '
        'Source     : User input
        'Arg(s)     : None
        'Result     : Answer provided by user
        'Action     : This procedure prompts the window to put the question
        '        in proper order.
        '
        Dim frm As New frmSubOrder
        Dim i, x As Integer
        Dim iAns, iLen, iCount As Integer
        Dim sAns, sRightAns As String

        With frm
            '       Add the answer for user to choose from
            For x = 1 To CInt(GetField("Total Answer Provided", 0))
                sAns = GetField("MC Answer " & x, 0)
                .lstToBeSelected.Items.Add(sAns)
                .lstSelectNum.Items.Add(x)
            Next
            .lstToBeSelected.BackColor = Color.White
            '       Display the answer provided if in answered mode
            If bAnswerMode Then
                ' In answer mode the choices are replaced by the right order, with each digit of
                ' "Answer" naming a choice field. For example, "312" lists MC Answer 3, then 1,
                ' then 2, and all editing controls are disabled.
                .lstToBeSelected.Items.Clear()
                sRightAns = GetField("Answer", 0)
                iLen = Len(sRightAns)
                For x = 1 To iLen
                    sAns = GetField("MC Answer " & Mid(sRightAns, x, 1), 0)
                    .lstToBeSelected.Items.Add(sAns)
                Next
                .btnAdd.Enabled = False
                .btnRemove.Enabled = False
                .btnUp.Enabled = False
                .btnDown.Enabled = False
                .lstToBeSelected.BackColor = Color.LightBlue
                .lstAnswers.Enabled = False
                .lstToBeSelected.Enabled = False
            End If
            '
            '       Recall the answer that the user answered before
            '
            If sUserAns(iPos) <> "" Then
                ' Each digit of the earlier answer adds its number to lstAnsNum and its text to
                ' lstAnswers, so the two lists stay matched index by index.
                iLen = Len(sUserAns(iPos))
                For i = 1 To iLen
                    '       Add the items which is selected by user(iAns)
                    iAns = CInt(Val(Mid(sUserAns(iPos), i, 1)))
                    .lstAnsNum.Items.Add(iAns)
                    .lstAnswers.Items.Add(GetField("MC Answer " & iAns, 0))
                Next
            End If
            .ShowDialog(Me)
            ' The answer is rebuilt from scratch from lstAnsNum after the dialog. A shorter list
            ' than "Total Correct Answer" is still stored and only triggers a warning. For
            ' example, picking 2 of 4 stores "31" and then warns.
            If bAnswerMode = False Then
                '       Clear the answer before a new set of answer is record
                sUserAns(iPos) = ""
                For iCount = 0 To .lstAnsNum.Items.Count - 1
                    sUserAns(iPos) = sUserAns(iPos) & CStr(.lstAnsNum.Items(iCount))
                Next
                If .lstAnsNum.Items.Count < Val(GetField("Total Correct Answer", 0)) Then
                    MessageBox.Show("You have not answered this questoin completely.", "Warning", MessageBoxButtons.OK)
                End If
            End If
            .Dispose()
        End With

    End Sub
#End Region

#Region " Previous and Next button "

    ''' <summary>
    ''' One button plays several roles, chosen by its caption: "&amp;More" scrolls the page,
    ''' "&amp;End" finishes the test or the review, and any other caption moves to the next
    ''' question. The caption is set by ShowPosition, AnsWinSize and ScrollDwn.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        '       This procedure is to make navigate the user answer in the question
        '       one at a time
        '
        Dim sMsg As String

        If btnNext.Text = "&More" Then
            ScrollDwn()
        ElseIf btnNext.Text = "&End" And bAnswerMode = False Then
            '   Display the last of the test question
            If GetField("Answer Type", 0) = "Select" Then ChkBoxAns()
            ' ReviewItem runs only while the review button is visible. The warning text depends on
            ' whether any question is still unanswered.
            If btnReviewItem.Visible = True Then ReviewItem()
            If EmptyUserAnswer() = True Then
                sMsg = "You have not answered the all questions."
            Else
                sMsg = "This will finish your test."
            End If
            ' On Yes, bEnd and bAnswerMode are set before Score runs, which leaves the form in
            ' answer mode for the review. On No, the test state is left as it was.
            If MessageBox.Show(sMsg & " Click 'Yes' to end the test or click 'No' to go back to the test.", "Finish", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                bEnd = True
                bAnswerMode = True
                btnReviewItem.Enabled = True
                Score()
            End If
        ElseIf btnNext.Text = "&End" Then
            ' In answer mode "&End" closes the form after confirmation.
            If MessageBox.Show("This will finish your review. Click 'Yes' to end or click 'No' to go back to the review.", "End", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Close()
            End If
        Else
            If GetField("Answer Type", 0) = "Select" And bAnswerMode = False Then ChkBoxAns()
            ' With progressive scoring, a False result from ProgressiveScore for this question
            ' ends the test here. It scores, switches to answer mode and sets the caption to
            ' "&End" without advancing iPos.
            If bProgressiveScore = True And ProgressiveScore(iPos) = False Then
                Score()
                bAnswerMode = True
                btnNext.Text = "&End"
                bEnd = True
                Exit Sub
            End If
            ' iPos must change before ShowPosition, which reads the new position for its label,
            ' buttons and fields.
            iPos += 1
            ShowPosition()
            ClrPreviousAns()
            RecallAns()
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        '
        'Procedure
        '
        'Source     : btnPrevious
        'Arg(s)     : None
        'Result     : None
        'Action     : Show the previous question when the previous button pressed
        '
        If GetField("Answer Type", 0) = "Select" Then ChkBoxAns()
        ' ShowPosition disables this button at iPos 1, which keeps iPos from going below 1.
        iPos -= 1
        ShowPosition()
        ClrPreviousAns()
        RecallAns()
    End Sub

    ''' <summary>
    ''' Checks answers 1 through iRecCount, so answers are indexed from 1. The loop never stops
    ''' early. The result stays False unless some answer is an empty string.
    ''' </summary>
    Private Function EmptyUserAnswer() As Boolean
        '
        'Procedure
        '
        'Source     : User's input
        'Arg(s)     : None
        'Result     : Boolean, True is blank found and false is not found
        'Action     : This procedure check whether any blank answer is found
        '           in the test questions
        '
        Dim i As Integer
        For i = 1 To iRecCount
            If sUserAns(i) = "" Then
                EmptyUserAnswer = True
            End If
        Next i

    End Function

#End Region

#Region " Change Display "

    ''' <summary>
    ''' Sets the caption to "&amp;End" on the last question and disables Previous on the first. It
    ''' then shows the number, ID and question text and builds the answer area through AnswerType.
    ''' In answer mode it finishes with ShowCorrectAns. AnswerType may later change the caption to
    ''' "&amp;More", so the caption set here can be overridden.
    ''' </summary>
    Public Sub ShowPosition()
        '
        'Procedure
        '
        'Source     : btnNext_Click() And btnPrevious_Click()
        'Arg(s)     : None
        'Result     : None
        'Action     : Set the display according to the certain question
        '           which is selected by the user
        '
        Dim sAnsType As String
        '
        'Check is taking test reach the last question

        If iPos = iRecCount Then
            btnNext.Text = "&End"
        Else
            btnNext.Text = "&Next"
        End If

        If iPos = 1 Then
            btnPrevious.Enabled = False
        Else
            btnPrevious.Enabled = True
        End If
        '
        'Get the current position
        '
        lblQNum.Text = "Q." & CStr(iPos)
        lblQNum.Visible = True

        lblQID.Text = GetField("QID", 0)
        lblQID.Visible = True

        rtbMainQuestion.Text = GetField("Question", 0)
        ' The question box takes three quarters of the form width, for example 750 px on a 1000 px
        ' form, and is reset to the top-left corner, undoing any earlier scrolling.
        rtbMainQuestion.Width = CInt(Me.Width * 0.75)
        rtbMainQuestion.Left = 0
        rtbMainQuestion.Top = 0
        rtbMainQuestion.Visible = True
        panelReview.Visible = False

        sAnsType = GetField("Answer Type", 0)
        panelAns.Visible = True
        panelResult.Visible = False

        '
        'Display answer
        '
        AnswerType(sAnsType)
        lblReviewTitle.Visible = False
        lblMark.Visible = False
        lblReviewUsage.Visible = False
        btnReviewItem.Enabled = True
        ' Whether Previous is shown at all depends on bPrevious; whether it is enabled was set
        ' above.
        btnPrevious.Visible = bPrevious
        chkMark.Visible = True

        ' if answer is marked
        If bAnswerMode = True Then
            ShowCorrectAns()
        End If
    End Sub

    ''' <summary>
    ''' HideAnsWin runs first so controls from the previous question disappear. "MC" and "Select"
    ''' fill the inline panel, "Hotspot", "Order" and "DD" show only the exhibit button, and any
    ''' other type leaves everything hidden.
    ''' </summary>
    Private Sub AnswerType(ByVal sType As String)
        'Clear User Answer if Exist
        HideAnsWin()
        '
        'Determine the type of answer
        '
        Select Case sType

            Case "MC"
                'Display MC answer
                CreateMCAns()
            Case "Select"
                'Display the type select answer
                CreateSelectAns()
            Case "Hotspot"
                'Redirect to a Sub Form
                AnsWinSize("Hotspot")
            Case "Order"
                'Redirect to a Sub Form
                AnsWinSize("Order")
            Case "DD"
                'Redirect to a Sub Form
                AnsWinSize("DD")
        End Select

    End Sub

    Private Sub CreateMCAns()
        '
        'Procedure
        '
        'Source     : Database
        'Arg(s)     : None
        'Result     : None
        'Action     : Load the MC type of answer
        '
        Dim iMaxAns As Integer

        iMaxAns = CInt(GetField("Total Answer Provided", 0))
        '
        ' Display answer
        '
        If iMaxAns >= 1 Then
            RadioButton1.Text = "A. " & GetField("MC Answer 1", 0)
            RadioButton2.Text = "B. " & GetField("MC Answer 2", 0)
            RadioButton3.Text = "C. " & GetField("MC Answer 3", 0)
            RadioButton4.Text = "D. " & GetField("MC Answer 4", 0)
            RadioButton1.Visible = True
            RadioButton2.Visible = iMaxAns >= 2
            RadioButton3.Visible = iMaxAns >= 3
            RadioButton4.Visible = iMaxAns >= 4
        End If
        '
        ' From Five to Nine Answer Provided
        '
        If iMaxAns >= 5 Then
            RadioButton5.Text = "E. " & GetField("MC Answer 5", 0)
            RadioButton5.Visible = True
        End If
        If iMaxAns >= 6 Then
            RadioButton6.Text = "F. " & GetField("MC Answer 6", 0)
            RadioButton6.Visible = True
        End If
        If iMaxAns >= 7 Then
            RadioButton7.Text = "G. " & GetField("MC Answer 7", 0)
            RadioButton7.Visible = True
        End If
        If iMaxAns >= 8 Then
            RadioButton8.Text = "H. " & GetField("MC Answer 8", 0)
            RadioButton8.Visible = True
        End If

        If iMaxAns = 9 Then
            RadioButton9.Text = "I. " & GetField("MC Answer 9", 0)
            RadioButton9.Visible = True
        End If

        AnsWinSize("MC")

    End Sub

    ''' <summary>
    ''' Uses the same scheme as CreateMCAns with check boxes, so several choices can be ticked.
    ''' </summary>
    Private Sub CreateSelectAns()
        '
        'Procedure
        '
        'Source     : Database
        'Arg(s)     : None
        'Result     : None
        'Action     : Load the Select type answer
        '
        Dim iMaxAns As Integer

        iMaxAns = CInt(GetField("Total Answer Provided", 0))

        '
        ' From One to Four Answer Provided
        '
        If iMaxAns >= 1 Then
            CheckBox1.Text = "A. " & GetField("MC Answer 1", 0)
            CheckBox2.Text = "B. " & GetField("MC Answer 2", 0)
            CheckBox3.Text = "C. " & GetField("MC Answer 3", 0)
            CheckBox4.Text = "D. " & GetField("MC Answer 4", 0)
            CheckBox1.Visible = True
            CheckBox2.Visible = iMaxAns >= 2
            CheckBox3.Visible = iMaxAns >= 3
            CheckBox4.Visible = iMaxAns >= 4
        End If
        '
        ' From Five to Nine Answer Provided
        '
        If iMaxAns >= 5 Then
            CheckBox5.Text = "E. " & GetField("MC Answer 5", 0)
            CheckBox5.Visible = True
        End If
        If iMaxAns >= 6 Then
            CheckBox6.Text = "F. " & GetField("MC Answer 6", 0)
            CheckBox6.Visible = True
        End If
        If iMaxAns >= 7 Then
            CheckBox7.Text = "G. " & GetField("MC Answer 7", 0)
            CheckBox7.Visible = True
        End If
        If iMaxAns >= 8 Then
            CheckBox8.Text = "H. " & GetField("MC Answer 8", 0)
            CheckBox8.Visible = True
        End If
        If iMaxAns = 9 Then
            CheckBox9.Text = "I. " & GetField("MC Answer 9", 0)
            CheckBox9.Visible = True
        End If

        AnsWinSize("Select")

    End Sub

    ''' <summary>
    ''' Estimates how tall the question text is from its character count and line breaks, and places
    ''' panelAns below it. It adds the exhibit button where needed, sizes the panel at 30 px per
    ''' choice plus 45, and switches to scrolling when the panel runs below panelLower.
    ''' </summary>
    Private Sub AnsWinSize(ByVal AnsType As String)
        '
        'Procedure
        '
        'Source     : AnswerType
        'Arg(s)     : AnsType(String)
        'Result     : None
        'Action     : position the answer window while user chose the answer
        '
        Dim iLenQ, iLnBrk, iDistance As Integer
        Dim iCtr As Integer

        '
        'Determine the length of question line
        '
        iLenQ = Len(rtbMainQuestion.Text)
        '
        'Determine the number of line break of the question
        '
        iCtr = 1
        ' Scans the question text one character at a time, counting line feeds. Do...Loop While
        ' always runs the body once, even for empty text.
        Do
            If InStr(Mid(rtbMainQuestion.Text, iCtr, 1), vbLf) > 0 Then
                iLnBrk += 1
            End If
            iCtr += 1
        Loop While iCtr < iLenQ
        '
        'Determine the top of the answer window
        Select Case Me.Width
            ' Every width sets panelAns.Top afresh, so no earlier question's offset is kept.
            Case Is > 1280
                ' Each line break counts as 200 characters, and each 120 characters counts as 15
                ' px. For example, 240 characters with one break gives (240 + 200) / 120 * 15 =
                ' 55, so the panel top is 0 + 30 + 55 = 85.
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 120 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
            Case Is > 1150
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 120 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
            Case Is > 1024
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 120 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
            Case Is > 800
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 120 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
            Case Is > 640
                ' Narrower forms divide by 100 or 80, leaving more room per character. The same
                ' text gives 66 px here and about 83 px at 640 or less.
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 100 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
            Case Is <= 640
                iDistance = CInt((iLenQ + (iLnBrk * 200)) / 80 * 15)
                panelAns.Top = rtbMainQuestion.Top + 30 + iDistance
        End Select

        ' When the question has a picture, the exhibit button sits 5 px below the panel top and
        ' the panel moves down 30 px to make room. Its Left uses panelAns.Width before the width
        ' is reset below.
        If GetField("Picture 1", 0) <> "" Then
            btnExhibit.Top = panelAns.Top + 5
            btnExhibit.Left = Fix(panelAns.Width / 2)
            btnExhibit.Visible = True
            panelAns.Top += 30
        End If
        '
        'Determine the left and width
        panelAns.Left = 0
        panelAns.Width = panelWorkArea.Width
        If AnsType = "MC" Then
            MCWidth()
            panelAns.Visible = True
        ElseIf AnsType = "Select" Then
            SelectWidth()
            panelAns.Visible = True
        ElseIf AnsType = "Hotspot" Or AnsType = "Order" Or AnsType = "DD" Then
            'Answer type of Hotspot, Order and DD are display in a sepreate window
            btnExhibit.Top = panelAns.Top + 5
            btnExhibit.Left = Fix(panelAns.Width / 2)
            btnExhibit.Visible = True
            btnExhibit.BringToFront()
        End If
        '
        'Determine the height of the panel
        '
        iLnBrk = CInt(Val(GetField("Total Answer Provided", 0)) * 30)
        panelAns.Height = iLnBrk + 45
        ' When the panel's bottom passes panelLower.Top, the scroll bar is shown and the caption
        ' becomes "&More", overriding the Next/End set by ShowPosition.
        vsbScreen.Visible = ((panelAns.Top + panelAns.Height) > panelLower.Top)
        If vsbScreen.Visible = True Then
            btnNext.Text = "&More"
        End If

    End Sub

    ''' <summary>
    ''' Hides all nine radio buttons, all nine check boxes, the answer panel and the exhibit button.
    ''' Callers then show only what the current question needs.
    ''' </summary>
    Private Sub HideAnsWin()
        '
        'Procedure
        '
        'Source     : AnswerType
        'Arg(s)     : None
        'Result     : None
        'Action     : Hide all the answer
        '
        'Hide all the radio button
        RadioButton1.Visible = False
        RadioButton2.Visible = False
        RadioButton3.Visible = False
        RadioButton4.Visible = False
        RadioButton5.Visible = False
        RadioButton6.Visible = False
        RadioButton7.Visible = False
        RadioButton8.Visible = False
        RadioButton9.Visible = False
        'Hide all the checkbox
        CheckBox1.Visible = False
        CheckBox2.Visible = False
        CheckBox3.Visible = False
        CheckBox4.Visible = False
        CheckBox5.Visible = False
        CheckBox6.Visible = False
        CheckBox7.Visible = False
        CheckBox8.Visible = False
        CheckBox9.Visible = False
        'Hide the answer window and exhibit button
        panelAns.Visible = False
        btnExhibit.Visible = False

    End Sub

    ''' <summary>
    ''' ctl is late-bound, so Width is set on every child of panelAns whatever its type. Each child
    ''' takes 95% of the panel width, for example 760 px of 800.
    ''' </summary>
    Private Sub MCWidth()

        Dim ctl As Object

        For Each ctl In panelAns.Controls
            ctl.Width = panelAns.Width * 0.95
        Next

    End Sub

    ''' <summary>
    ''' Does the same resizing as MCWidth for the check-box layout.
    ''' </summary>
    Private Sub SelectWidth()

        Dim ctl As Object

        For Each ctl In panelAns.Controls
            ctl.Width = panelAns.Width * 0.95
        Next
    End Sub

#End Region

#Region " Scrolling "
    ''' <summary>
    ''' Shifts the question and the answer panel up together so the panel's bottom ends 100 px above
    ''' panelLower.Top. For example, a panel with top 400 and height 300, with panelLower at 600,
    ''' moves up 200 to top 200 and bottom 500.
    ''' </summary>
    Private Sub ScrollDwn()
        '
        'Procedure
        '
        'Source     : btnNext_Click()
        'Arg(s)     : None
        'Result     : None
        'Action     : Scroll down the window with the
        '           control under it if the width of the Answer is greater
        '
        Dim iDistance As Integer
        '
        'Determine scroll distance
        '
        iDistance = (panelAns.Top + panelAns.Height + 100) - panelLower.Top
        '
        'Scroll up the screen
        '
        rtbMainQuestion.Top = rtbMainQuestion.Top - iDistance
        panelAns.Top = panelAns.Top - iDistance
        ' The reference button follows the panel so its bottom edge lines up with the panel's
        ' bottom.
        btnRef.Top = panelAns.Top + panelAns.Height - btnRef.Height
        ' The caption is set back to Next or End, so the following click navigates instead of
        ' scrolling again.
        If iPos <> iRecCount Then
            btnNext.Text = "&Next"
        Else
            btnNext.Text = "&End"
        End If
        vsbScreen.Value = 1
    End Sub

#End Region

End Class
