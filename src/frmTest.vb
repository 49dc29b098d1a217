' Declares the controls of a form and the per-instance state its logic works with; the class
' itself holds no methods here. The controls are WithEvents fields, so any procedure of frmTest
' can attach to their events with a Handles clause that names the field. The private fields group
' into exam settings, run flags, per-question answer arrays and an OleDb connection with its
' command. The answer arrays and the database objects start as Nothing, so whatever uses them must
' allocate or create them first.
Imports System.ComponentModel
Imports System.Threading
Imports System.Data.OleDb

Partial Public Class frmTest
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code anywhere in the same assembly direct access to these controls, not only
    ''' this form, and with WithEvents, assigning a different control to a field moves its Handles
    ''' procedures to the new control.
    ''' </summary>
    Friend WithEvents lblReviewUsage As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox9 and RadioButton9 sit beside the numbered series RadioButton1 to RadioButton8;
    ''' radio buttons in the same container with AutoCheck on clear one another, while a check box
    ''' toggles on its own.
    ''' </summary>
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The lblPercent, lblScore and lblObj labels form parallel series numbered 1 to 9; the order
    ''' in which fields are declared does not affect the form by itself, so member 9 coming first
    ''' here changes nothing at run time.
    ''' </summary>
    Friend WithEvents lblPercent9 As System.Windows.Forms.Label
    Friend WithEvents lblScore9 As System.Windows.Forms.Label
    Friend WithEvents lblObj9 As System.Windows.Forms.Label
    Friend WithEvents lblRightScore As System.Windows.Forms.Label
    Friend WithEvents lblPercent2 As System.Windows.Forms.Label
    Friend WithEvents lblPercent3 As System.Windows.Forms.Label
    Friend WithEvents lblPercent4 As System.Windows.Forms.Label
    Friend WithEvents lblPercent5 As System.Windows.Forms.Label
    Friend WithEvents lblPercent6 As System.Windows.Forms.Label
    Friend WithEvents lblPercent7 As System.Windows.Forms.Label
    Friend WithEvents lblPercent8 As System.Windows.Forms.Label
    Friend WithEvents lblPercent1 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblScore7 As System.Windows.Forms.Label
    Friend WithEvents lblScore8 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblObj2 As System.Windows.Forms.Label
    Friend WithEvents lblObj3 As System.Windows.Forms.Label
    Friend WithEvents lblObj4 As System.Windows.Forms.Label
    Friend WithEvents lblObj5 As System.Windows.Forms.Label
    Friend WithEvents lblObj6 As System.Windows.Forms.Label
    Friend WithEvents lblObj7 As System.Windows.Forms.Label
    Friend WithEvents lblObj8 As System.Windows.Forms.Label
    Friend WithEvents lblObjScore As System.Windows.Forms.Label
    Friend WithEvents lblObjTitle As System.Windows.Forms.Label
    Friend WithEvents lblObj1 As System.Windows.Forms.Label
    Friend WithEvents lblTmp2 As System.Windows.Forms.Label
    Friend WithEvents lblTmp As System.Windows.Forms.Label
    Friend WithEvents btnRef As System.Windows.Forms.Button
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    ''' <summary>
    ''' An ImageList keeps every image at one shared ImageSize and color depth, and images added at
    ''' another size are scaled to it.
    ''' </summary>
    Friend WithEvents imglstPoint As System.Windows.Forms.ImageList
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblQ36 to lblQ64 form a contiguous series of 29 labels interleaved with plain LabelN fields,
    ''' so a loop over the series by number runs from 36 through 64, not from 1.
    ''' </summary>
    Friend WithEvents lblQ36 As System.Windows.Forms.Label
    Friend WithEvents lblQ37 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblQ38 As System.Windows.Forms.Label
    Friend WithEvents lblQ39 As System.Windows.Forms.Label
    Friend WithEvents lblQ40 As System.Windows.Forms.Label
    Friend WithEvents lblQ41 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblQ42 As System.Windows.Forms.Label
    Friend WithEvents lblQ43 As System.Windows.Forms.Label
    Friend WithEvents lblQ44 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblQ45 As System.Windows.Forms.Label
    Friend WithEvents lblQ46 As System.Windows.Forms.Label
    Friend WithEvents lblQ47 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblQ48 As System.Windows.Forms.Label
    Friend WithEvents lblQ49 As System.Windows.Forms.Label
    Friend WithEvents lblQ50 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblQ51 As System.Windows.Forms.Label
    Friend WithEvents lblQ52 As System.Windows.Forms.Label
    Friend WithEvents lblQ53 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblQ54 As System.Windows.Forms.Label
    Friend WithEvents lblQ55 As System.Windows.Forms.Label
    Friend WithEvents lblQ56 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblQ57 As System.Windows.Forms.Label
    Friend WithEvents lblQ58 As System.Windows.Forms.Label
    Friend WithEvents lblQ59 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblQ60 As System.Windows.Forms.Label
    Friend WithEvents lblQ61 As System.Windows.Forms.Label
    Friend WithEvents lblQ62 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblQ63 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblQ64 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblQID As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblQNum As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRemainTime As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A user can drag a VScrollBar only up to Maximum - LargeChange + 1, so with Minimum 0,
    ''' Maximum 100 and LargeChange 10 the highest Value reached by scrolling is 91, while code may
    ''' still assign up to 100.
    ''' </summary>
    Friend WithEvents vsbScreen As System.Windows.Forms.VScrollBar
    ''' <summary>
    ''' Assigning a TrackBar Value outside Minimum to Maximum throws ArgumentOutOfRangeException
    ''' instead of clamping.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents lblReviewTitle As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the Windows Forms timer: Tick runs on the UI thread through the message loop, so a
    ''' handler can update controls without Invoke, but a slow handler delays painting and later
    ''' ticks.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents rtbMainQuestion As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblURScore As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The ten panels are containers; a child's Location is relative to its parent panel, and
    ''' hiding a panel hides everything inside it.
    ''' </summary>
    Friend WithEvents panelAns As System.Windows.Forms.Panel
    Friend WithEvents panelWorkArea As System.Windows.Forms.Panel
    Friend WithEvents panelUpper As System.Windows.Forms.Panel
    Friend WithEvents panelScoreNum As System.Windows.Forms.Panel
    Friend WithEvents panelCalc As System.Windows.Forms.Panel
    Friend WithEvents panelRight As System.Windows.Forms.Panel
    Friend WithEvents panelReview As System.Windows.Forms.Panel
    Friend WithEvents panelResult As System.Windows.Forms.Panel
    Friend WithEvents panelLower As System.Windows.Forms.Panel
    Friend WithEvents panelMiddle As System.Windows.Forms.Panel

#End Region

#Region "Declarations"

    '하위 화면의 선언부에서 변수선언이 필요할시 여기에서 선언(전역변수)하면 됩니다.

#End Region

#Region "Private"

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. Each form instance keeps its own
    ''' copy, so a second frmTest does not share this state with the first. sExamCode is typed
    ''' String and starts as Nothing, not an empty string, until it is assigned.
    ''' </summary>
    Dim sExamCode As String
    ''' <summary>
    ''' intTimeLimit starts at 0, and Integer arithmetic on it raises OverflowException past
    ''' 2,147,483,647 unless overflow checks are turned off for the project.
    ''' </summary>
    Dim intTimeLimit As Integer
    Dim bPause As Boolean
    Dim bEnd As Boolean
    Dim iRecCount As Integer

    ''' <summary>
    ''' The three arrays are declared without bounds, so each is Nothing and indexing it throws
    ''' NullReferenceException until ReDim or an assignment gives it elements; ReDim x(9) makes ten
    ''' elements, 0 through 9, and ReDim without Preserve discards earlier contents.
    ''' </summary>
    Dim sUserAns() As String
    Dim bUserAns() As Boolean
    ''' <summary>
    ''' Once allocated, bMark and bUserAns elements default to False, and sUserAns elements default
    ''' to Nothing rather than an empty string.
    ''' </summary>
    Dim bMark() As Boolean

    ''' <summary>
    ''' Each Boolean field from here through bProgressiveScore starts False, so any behavior it
    ''' switches on stays off until code sets it.
    ''' </summary>
    Dim bAnswerMode As Boolean
    Dim bTimer As Boolean
    ''' <summary>
    ''' sUserName starts as Nothing; joining it with &amp; treats Nothing as an empty string, but
    ''' calling a String method on it throws NullReferenceException.
    ''' </summary>
    Dim sUserName As String
    Dim bPrevious As Boolean
    Dim bReviewAfter As Boolean
    ''' <summary>
    ''' iPassingScore and iObjSection start at 0; with the default 0, a comparison such as score
    ''' &gt;= iPassingScore holds for every score of 0 or more.
    ''' </summary>
    Dim iPassingScore As Integer
    Dim iObjSection As Integer
    Dim PassFail As Boolean

    Dim bProgressiveScore As Boolean

    ''' <summary>
    ''' objConn and objCmd start as Nothing; an OleDbCommand runs only once its Connection is set
    ''' and open, otherwise ExecuteReader and similar calls throw InvalidOperationException, and
    ''' OleDbConnection implements IDisposable, so Close or Dispose releases the connection.
    ''' </summary>
    Dim objConn As OleDbConnection
    Dim objCmd As OleDbCommand


#End Region

End Class
