Imports System.Linq
Imports TestSimulator.Tests.TestWindowTests

Public Class ExhibitTests
    Inherits WindowTests

    ''' <summary>
    ''' Ends the test, opens the review and clicks the question's label, so the caller can read the
    ''' score from the label's ForeColor: blue where the answer scored right and red where it scored
    ''' wrong, as the tests below check.
    ''' </summary>
    Private Shared Sub ReviewAnswer(ByVal f As frmTest, ByVal question As Label)
        EndTest(f)
        Click(f.btnReviewItem)
        Click(question)
    End Sub

    <Fact>
    Public Sub HotspotMarksAndKeepsTheClickedPointAndScoresItInsideTheAnswer()
        Dim f As frmTest = OpenTest()
        ' Question five has a hotspot exhibit on a 320 by 240 picture, and its marker stays hidden
        ' until the first click.
        ShowQuestion(f, 5)
        Assert.True(f.btnExhibit.Visible)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim x As frmSubExhibit = DirectCast(e, frmSubExhibit)
                Assert.Equal(New Size(320, 240), x.picExhibit.Image.Size)
                Assert.False(x.picPoint.Visible)
                ' A left-button release at (150, 100) places the marker, and reopening shows it at
                ' (145, 95), five pixels up and left of the click.
                Fire(x.picExhibit, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 150, 100, 0))
                Assert.True(x.picPoint.Visible)
                Click(x.btnClose)
            End Sub)
        Dim point As Point
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                point = DirectCast(e, frmSubExhibit).picPoint.Location
                Assert.True(DirectCast(e, frmSubExhibit).picPoint.Visible)
                Click(DirectCast(e, frmSubExhibit).btnClose)
            End Sub)
        ' The location is copied out inside the handler and checked after Run returns, so the test
        ' proves the mark outlived closing the window.
        Assert.Equal(New Point(145, 95), point)
        ' The answer area runs from 110 to 210 across and from 70 to 170 down, so the click at
        ' (150, 100) lies inside it and the item scores right.
        ReviewAnswer(f, f.lblQ5)
        Assert.Equal(Color.Blue, f.lblQ5.ForeColor)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim x As frmSubExhibit = DirectCast(e, frmSubExhibit)
                Assert.True(x.btnPointAns.Visible)
                Assert.Equal(New Rectangle(110, 70, 100, 100), x.btnPointAns.Bounds)
                ' Once the test has ended, btnPointAns shows the answer area, and a further click
                ' on the picture leaves the marker where it was.
                Fire(x.picExhibit, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                Assert.Equal(New Point(145, 95), x.picPoint.Location)
                Click(x.btnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub HotspotOutsideTheAnswerIsWrong()
        Dim f As frmTest = OpenTest()
        ShowQuestion(f, 5)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                ' x = 210 is the right edge of the answer area (110 + 100), and the test expects
                ' that edge to count as outside, so the item scores wrong.
                Fire(DirectCast(e, frmSubExhibit).picExhibit, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 210, 100, 0))
                Click(DirectCast(e, frmSubExhibit).btnClose)
            End Sub)
        ReviewAnswer(f, f.lblQ5)
        Assert.Equal(Color.Red, f.lblQ5.ForeColor)
    End Sub

    <Fact>
    Public Sub OrderIsChosenMovedAndKeptAsDigits()
        Dim f As frmTest = OpenTest()
        ShowQuestion(f, 6)
        ' Closing with only three of the four steps placed brings up a message box that says the
        ' answer is incomplete, and OK answers it. In seen it comes after the order window.
        Dim seen As List(Of String) = Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim o As frmSubOrder = DirectCast(e, frmSubOrder)
                Assert.Equal(4, o.lstToBeSelected.Items.Count)
                For Each i As Integer In {1, 0, 3}
                    o.lstToBeSelected.SelectedIndex = i
                    Click(o.btnAdd)
                Next
                Click(o.btnClose)
            End Sub, Press("OK"))
        Assert.Contains("You have not answered this questoin completely.", seen(1))
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim o As frmSubOrder = DirectCast(e, frmSubOrder)
                Assert.Equal({"Power on", "Load the operating system", "Run the power-on self test"}, o.lstAnswers.Items.Cast(Of String)())
                ' Moving the last item up and then the first item down turns (Power on, Load, Run
                ' self test) into (Run self test, Power on, Load), as the next assertion traces.
                o.lstAnswers.SelectedIndex = 2
                Click(o.btnUp)
                o.lstAnswers.SelectedIndex = 0
                Click(o.btnDown)
                Assert.Equal({"Run the power-on self test", "Power on", "Load the operating system"}, o.lstAnswers.Items.Cast(Of String)())
                o.lstAnswers.SelectedIndex = 0
                ' Removing the first item leaves (Power on, Load). The next item added goes to the
                ' end and moves up one place, and the last one added stays at the end. For the
                ' blue mark these must be "Run the power-on self test" and "Log on", the order
                ' that review lists.
                Click(o.btnRemove)
                o.lstToBeSelected.SelectedIndex = 3
                Click(o.btnAdd)
                o.lstAnswers.SelectedIndex = 2
                Click(o.btnUp)
                o.lstToBeSelected.SelectedIndex = 2
                Click(o.btnAdd)
                Click(o.btnClose)
            End Sub)
        ReviewAnswer(f, f.lblQ6)
        Assert.Equal(Color.Blue, f.lblQ6.ForeColor)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim o As frmSubOrder = DirectCast(e, frmSubOrder)
                ' In review the source list shows the right order and the answer list matches it,
                ' and every control that could change the answer is disabled.
                Assert.Equal({"Power on", "Run the power-on self test", "Load the operating system", "Log on"}, o.lstToBeSelected.Items.Cast(Of String)())
                Assert.Equal(o.lstToBeSelected.Items.Cast(Of String)(), o.lstAnswers.Items.Cast(Of String)())
                Assert.False(o.btnAdd.Enabled Or o.btnRemove.Enabled Or o.lstAnswers.Enabled Or o.lstToBeSelected.Enabled)
                Click(o.btnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub DragAndDropPlacesItemsOnTheTargets()
        Dim f As frmTest = OpenTest()
        ShowQuestion(f, 7)
        ' Question seven offers three items for two targets, so the fourth item and the third
        ' target stay hidden, and a single drop leaves the answer incomplete.
        Dim seen As List(Of String) = Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim x As frmSubExhibit = DirectCast(e, frmSubExhibit)
                Assert.Equal({"Keyboard", "Printer", "Cable"}, {x.btnSelect1.Text, x.btnSelect2.Text, x.btnSelect3.Text})
                Assert.False(x.btnSelect4.Visible Or x.btnAns3.Visible)
                Assert.Equal(New Rectangle(170, 100, 130, 30), x.btnAns2.Bounds)
                Drop(x.btnAns1, "Keyboard")
                Click(x.btnClose)
            End Sub, Press("OK"))
        Assert.Contains("You have not answered this questoin completely.", seen(1))
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim x As frmSubExhibit = DirectCast(e, frmSubExhibit)
                ' The dropped item stays on its target across reopening, and a target that is
                ' still empty shows its number.
                Assert.Equal({"Keyboard", "2"}, {x.btnAns1.Text, x.btnAns2.Text})
                Drop(x.btnAns2, "Printer")
                Click(x.btnClose)
            End Sub)
        ReviewAnswer(f, f.lblQ7)
        Assert.Equal(Color.Blue, f.lblQ7.ForeColor)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim x As frmSubExhibit = DirectCast(e, frmSubExhibit)
                ' After review each placed item is prefixed by its target's number, coloured light
                ' blue and disabled, while an unplaced item keeps its plain text.
                Assert.Equal({"1. Keyboard", "2. Printer", "Cable"}, {x.btnSelect1.Text, x.btnSelect2.Text, x.btnSelect3.Text})
                Assert.Equal(Color.LightBlue, x.btnSelect1.BackColor)
                Assert.False(x.btnSelect1.Enabled)
                Click(x.btnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub GameModeGoesOnPastRightExhibitAnswers()
        ' With progressive on and the review and previous buttons off, the test answers questions
        ' one to seven and presses Next after each one. It expects question eight to follow with
        ' the result panel still hidden.
        User("Mode=3", "Progressive=True", "ReviewButton=False", "PreviousButton=False")
        Dim f As frmTest = OpenTest()
        ' Each array holds the boxes clicked for one of questions one to four before Next.
        For Each boxes As Control() In {({f.RadioButton1}), ({f.RadioButton2}), ({f.CheckBox1, f.CheckBox3}), ({f.CheckBox1, f.CheckBox2, f.CheckBox4})}
            For Each box As Control In boxes
                Click(box)
            Next
            Click(f.btnNext)
        Next
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                ' (160, 120) lies inside the 110 to 210 by 70 to 170 answer area of the hotspot.
                Fire(DirectCast(e, frmSubExhibit).picExhibit, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 160, 120, 0))
                Click(DirectCast(e, frmSubExhibit).btnClose)
            End Sub)
        Click(f.btnNext)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Dim o As frmSubOrder = DirectCast(e, frmSubOrder)
                For Each i As Integer In {1, 3, 0, 2}
                    o.lstToBeSelected.SelectedIndex = i
                    Click(o.btnAdd)
                Next
                Click(o.btnClose)
            End Sub)
        Click(f.btnNext)
        Run(Sub() Click(f.btnExhibit),
            Sub(e)
                Drop(DirectCast(e, frmSubExhibit).btnAns1, "Keyboard")
                Drop(DirectCast(e, frmSubExhibit).btnAns2, "Printer")
                Click(DirectCast(e, frmSubExhibit).btnClose)
            End Sub)
        Click(f.btnNext)
        Assert.Equal("Q.8", f.lblQNum.Text)
        Assert.False(f.panelResult.Visible)
    End Sub

    ''' <summary>
    ''' Raises OnDragDrop on the target with a text DataObject holding the item's caption, with Copy
    ''' as both the allowed and the chosen effect.
    ''' </summary>
    Private Shared Sub Drop(ByVal target As Button, ByVal item As String)
        Dim data As New DataObject(DataFormats.Text, item)
        Fire(target, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    <Fact>
    Public Sub PictureExhibitOpensInItsOwnWindow()
        Dim f As frmTest = OpenTest()
        ' Question two's exhibit is a plain 320 by 240 picture, shown in the same exhibit window.
        ShowQuestion(f, 2)
        Assert.True(f.btnExhibit.Visible)
        Run(Sub() Click(f.btnExhibit),
            Check(Of frmSubExhibit)(Sub(x) Assert.Equal(New Size(320, 240), x.picExhibit.Image.Size)))
    End Sub

End Class
