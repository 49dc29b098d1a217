' Shows an exhibit picture in a mode chosen by lblType's text. In point mode, releasing the mouse
' on the picture places a marker and keeps its coordinates in the hidden labels lblMx and lblMy.
' In "DD" mode, option captions are dragged from panelSelect onto four answer buttons, and each
' drop stores the option's Tag in DDAns, mirrored as a digit string in TextBox1. Load reads these
' controls back, so their values must be set before the form loads.
Option Strict Off
Option Explicit On
Public Class frmSubExhibit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Slots 1 to 4 hold the Tag of the option dropped on answer buttons 1 to 4; slot 0 is unused.
    ''' </summary>
    Dim DDAns(4) As Integer
    Public Overrides Property BackColor() As System.Drawing.Color
        Get

        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Set
    End Property
    ''' <summary>
    ''' Once a point is placed, MouseMove stops overwriting the labels, so they keep the clicked
    ''' position.
    ''' </summary>
    Dim Spot As Boolean

    Private Sub picExhibit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExhibit.MouseMove
        If Spot = True Then Exit Sub
        lblMx.Text = CStr(e.X)
        lblMy.Text = CStr(e.Y)
    End Sub

    Private Sub frmSubExhibit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim j As Integer

        lblMx.Visible = False : lblMy.Visible = False
        ' Nonzero coordinates mean a point was already saved, so the marker is shown.
        If (Val(lblMx.Text) > 0) And (Val(lblMy.Text) > 0) Then
            picPoint.Visible = True
        End If


        If TextBox1.Text <> "" Then
            For j = 1 To Len(TextBox1.Text)
                ' Each character is one slot's digit, e.g. "3142" gives DDAns(1)=3 through
                ' DDAns(4)=2.
                DDAns(j) = CInt(Mid(TextBox1.Text, j, 1))
            Next j
        End If
        If lblType.Text = "Picture" Or lblType.Text = "DD" Then
            picExhibit.Cursor = System.Windows.Forms.Cursors.Default
            panelSelect.BackColor = System.Drawing.Color.White
            panelPic.BackColor = System.Drawing.Color.White
            Me.BackColor = System.Drawing.Color.White
        Else
            picExhibit.Cursor = System.Windows.Forms.Cursors.Cross
        End If

    End Sub

    Private Sub picExhibit_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExhibit.MouseUp
        If lblType.Text = "Picture" Or lblType.Text = "DD" Or lblType.Text = "AnswerMode" Then
            Exit Sub
        End If

        lblMx.Text = CStr(e.X)
        lblMy.Text = CStr(e.Y)
        ' Centres the marker on the click: a 10-pixel marker at X=50 goes to X=45.
        picPoint.Location = New System.Drawing.Point(e.X - Fix(picPoint.Width / 2), e.Y - Fix(picPoint.Height / 2))
        picPoint.Visible = True
        Spot = True
        lblMx.Tag = "OK" : lblMy.Tag = "OK"
        lblMx.Visible = False : lblMy.Visible = False
    End Sub
    Private Sub btnClose_KeyPress(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles btnClose.KeyPress
        ' Ctrl held while pressing a key on btnClose reveals the hidden coordinate and answer
        ' fields.
        If (System.Windows.Forms.Control.ModifierKeys And System.Windows.Forms.Keys.Control) = System.Windows.Forms.Keys.Control Then
            lblMx.Visible = True : lblMy.Visible = True
            TextBox1.Visible = True
        End If
    End Sub

    Private Sub btnSelect_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSelect1.MouseDown, btnSelect2.MouseDown, btnSelect3.MouseDown, btnSelect4.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            DoDragDrop(sender.Text, System.Windows.Forms.DragDropEffects.Copy Or System.Windows.Forms.DragDropEffects.Move)
        End If
    End Sub

    Private Sub btnAns_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnAns1.DragEnter, btnAns2.DragEnter, btnAns3.DragEnter, btnAns4.DragEnter, btnClose.DragEnter

        e.Effect = System.Windows.Forms.DragDropEffects.Copy

    End Sub

    Private Sub btnAns_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnAns1.DragDrop, btnAns2.DragDrop, btnAns3.DragDrop, btnAns4.DragDrop
        ' Shows the dropped caption, then DDRecord maps it back to its option.
        sender.Text = e.Data.GetData(DataFormats.Text)
        DDRecord(sender)
        btnClose.Focus()
    End Sub
    Private Sub DDRecord(ByVal sender As Button)
        Dim I As Integer
        Dim cc As Control
        For Each cc In panelSelect.Controls
            ' Only controls with TabIndex above 100 count as options, matched by trimmed caption.
            If cc.TabIndex > 100 Then
                If Trim(sender.Text) = Trim(cc.Text) Then
                    ' The slot is the second digit of the answer button's TabIndex, e.g. 13 gives
                    ' slot 3.
                    DDAns(Mid(CStr(sender.TabIndex), 2, 1)) = cc.Tag
                    Exit For
                End If
            End If
        Next

        ' Rebuilds all four digits, e.g. slots 2,0,1,4 give "2014"; empty slots show 0.
        TextBox1.Text = ""
        For I = 1 To 4
            TextBox1.Text = TextBox1.Text + CStr(DDAns(I))
        Next I
    End Sub
End Class
