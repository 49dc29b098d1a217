''' <summary>
''' A dialog that copies items from lstToBeSelected into lstAnswers and reorders them, keeping
''' lstAnsNum as a parallel list with the matching entry from lstSelectNum. Each add, remove and
''' move applies the same index change to both lists, so row i of lstAnswers pairs with row i of
''' lstAnsNum. Selection handlers enable the buttons that fit the current choice, and each button
''' press disables them again.
''' </summary>
Public Class frmSubOrder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
#Region "ListBox Selections"

    Private Sub lstToBeSelected_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstToBeSelected.SelectedIndexChanged
        'Add Button
        Dim I As Integer
        ' A chosen item that is already in lstAnswers exits here, so it cannot be added twice and
        ' the buttons keep their previous state.
        For I = 0 To lstAnswers.Items.Count - 1
            If lstAnswers.Items(I) = lstToBeSelected.SelectedItem Then Exit Sub
        Next I
        btnAdd.Enabled = True
        btnRemove.Enabled = False
    End Sub

    Private Sub lstAnswers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAnswers.SelectedIndexChanged
        'Remove Button
        btnRemove.Enabled = True
        ' Up and Down are only switched on here, never off, so a single item enables neither. For
        ' example, selecting index 0 of 3 enables Down only.
        If lstAnswers.Items.Count > 1 Then
            If lstAnswers.SelectedIndex > 0 Then btnUp.Enabled = True
            If lstAnswers.SelectedIndex < lstAnswers.Items.Count - 1 Then btnDown.Enabled = True
        End If
        btnAdd.Enabled = False
        btnClose.Focus()
    End Sub

#End Region
#Region "Button Presses"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' This assumes lstSelectNum lines up index-for-index with lstToBeSelected.
        lstAnsNum.Items.Add(lstSelectNum.Items(lstToBeSelected.SelectedIndex))
        lstAnswers.Items.Add(lstToBeSelected.SelectedItem)
        btnAdd.Enabled = False
        btnRemove.Enabled = False
        btnUp.Enabled = False
        btnDown.Enabled = False
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' lstAnsNum is trimmed first because lstAnswers.SelectedIndex still names the removed row
        ' only until lstAnswers itself changes.
        lstAnsNum.Items.RemoveAt(lstAnswers.SelectedIndex)
        lstAnswers.Items.RemoveAt(lstAnswers.SelectedIndex)
        btnAdd.Enabled = False
        btnRemove.Enabled = False
        btnUp.Enabled = False
        btnDown.Enabled = False
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If lstAnswers.SelectedIndex = 0 Then
            btnUp.Enabled = False
        Else
            ' For example, moving index 2 up removes that row and reinserts it at 1 in both lists,
            ' then reselects row 1, which refreshes the buttons.
            Dim Order As Integer = lstAnswers.SelectedIndex
            Dim s As String = CStr(lstAnswers.Items(Order))
            lstAnswers.Items.RemoveAt(Order)
            lstAnswers.Items.Insert(Order - 1, s)
            s = CStr(lstAnsNum.Items(Order))
            lstAnsNum.Items.RemoveAt(Order)
            lstAnsNum.Items.Insert(Order - 1, s)
            lstAnswers.SelectedItem = lstAnswers.Items(Order - 1)
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If lstAnswers.SelectedIndex = lstAnswers.Items.Count - 1 Then
            btnDown.Enabled = False
        Else
            Dim Order As Integer = lstAnswers.SelectedIndex
            ' The row below the selection moves up one slot, so the selected row moves down and
            ' the selection follows it to Order + 1.
            Dim s As String = CStr(lstAnswers.Items(Order + 1))
            lstAnswers.Items.RemoveAt(Order + 1)
            lstAnswers.Items.Insert(Order, s)
            s = CStr(lstAnsNum.Items(Order + 1))
            lstAnsNum.Items.RemoveAt(Order + 1)
            lstAnsNum.Items.Insert(Order, s)
            lstAnswers.SelectedItem = lstAnswers.Items(Order + 1)
        End If
    End Sub

#End Region
    Private Sub btnClose_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnClose.KeyPress
        ' Holding Alt during a key press on Close shows lstAnsNum.
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Then lstAnsNum.Visible = True
    End Sub


End Class
