' Declares a Windows Forms window for a drill of thirty items, each made of a lblTopNum label, a
' lblBtmNum label and a txtAnswer text box. Sixty RandomNumber fields and thirty Ans fields match
' those thirty items by count, and TotalScore sits beside them as a running total. All of these
' are public Byte fields that start at zero. The form also has a timer, two buttons and a
' five-item main menu. The constructor must finish building the controls before any control field
' is touched, and disposal releases the component container before the base form releases its
' window and child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every RandomNumber field is a Byte, so it holds 0 to 255 and reads 0 until assigned. In VB,
    ''' adding two Bytes gives a Byte, so with the default overflow checks 200 + 100 raises an
    ''' OverflowException instead of giving 300. Any sum or product built from these fields needs a
    ''' widening conversion such as CInt first.
    ''' </summary>
    Public RandomNumberOne As Byte
    Public RandomNumberTwo As Byte
    Public RandomNumberThree As Byte
    Public RandomNumberFour As Byte
    Public RandomNumberFive As Byte
    Public RandomNumberSix As Byte
    Public RandomNumberSeven As Byte
    Public RandomNumberEight As Byte
    Public RandomNumberNine As Byte
    Public RandomNumberTen As Byte
    Public RandomNumberEleven As Byte
    Public RandomNumberTwelve As Byte
    Public RandomNumberThirteen As Byte
    Public RandomNumberFourteen As Byte
    Public RandomNumberFifteen As Byte
    Public RandomNumberSixteen As Byte
    Public RandomNumberSeventeen As Byte
    Public RandomNumberEighteen As Byte
    Public RandomNumberNineteen As Byte
    Public RandomNumberTwenty As Byte
    Public RandomNumberTwentyone As Byte
    Public RandomNumberTwentytwo As Byte
    Public RandomNumberTwentythree As Byte
    Public RandomNumberTwentyfour As Byte
    Public RandomNumberTwentyfive As Byte
    Public RandomNumberTwentysix As Byte
    Public RandomNumberTwentyseven As Byte
    Public RandomNumberTwentyeight As Byte
    Public RandomNumberTwentynine As Byte
    Public RandomNumberThirty As Byte
    Public RandomNumberThirtyone As Byte
    Public RandomNumberThirtytwo As Byte
    Public RandomNumberThirtythree As Byte
    Public RandomNumberThirtyfour As Byte
    Public RandomNumberThirtyfive As Byte
    Public RandomNumberThirtysix As Byte
    Public RandomNumberThirtyseven As Byte
    Public RandomNumberThirtyeight As Byte
    Public RandomNumberThirtynine As Byte
    Public RandomNumberFourty As Byte
    Public RandomNumberFourtyone As Byte
    Public RandomNumberFourtytwo As Byte
    Public RandomNumberFourtythree As Byte
    Public RandomNumberFourtyfour As Byte
    Public RandomNumberFourtyfive As Byte
    Public RandomNumberFourtysix As Byte
    Public RandomNumberFourtyseven As Byte
    Public RandomNumberFourtyeight As Byte
    Public RandomNumberFourtynine As Byte
    Public RandomNumberFifty As Byte
    Public RandomNumberFiftyone As Byte
    Public RandomNumberFiftytwo As Byte
    Public RandomNumberFiftythree As Byte
    Public RandomNumberFiftyfour As Byte
    Public RandomNumberFiftyfive As Byte
    Public RandomNumberFiftysix As Byte
    Public RandomNumberFiftyseven As Byte
    Public RandomNumberFiftyeight As Byte
    Public RandomNumberFiftynine As Byte
    ''' <summary>
    ''' There are sixty RandomNumber fields, exactly two for each of the thirty top and bottom label
    ''' pairs below. Adding items means adding both fields and both labels together so the counts
    ''' stay matched.
    ''' </summary>
    Public RandomNumberSixty As Byte

    ''' <summary>
    ''' The thirty Ans fields match the thirty txtAnswer boxes one for one. Being Bytes, they cannot
    ''' hold a negative value or one above 255. Converting text such as "-3" or "300" into one of
    ''' them throws instead of storing it.
    ''' </summary>
    Public AnsOne As Byte
    Public AnsTwo As Byte
    Public AnsThree As Byte
    Public AnsFour As Byte
    Public AnsFive As Byte
    Public AnsSix As Byte
    Public AnsSeven As Byte
    Public AnsEight As Byte
    Public AnsNine As Byte
    Public AnsTen As Byte
    Public AnsEleven As Byte
    Public AnsTwelve As Byte
    Public AnsThirteen As Byte
    Public AnsFourteen As Byte
    Public AnsFifteen As Byte
    Public AnsSixteen As Byte
    Public AnsSeventeen As Byte
    Public AnsEighteen As Byte
    Public AnsNineteen As Byte
    Public AnsTwenty As Byte
    Public AnsTwentyone As Byte
    Public AnsTwentytwo As Byte
    Public AnsTwentythree As Byte
    Public AnsTwentyfour As Byte
    Public AnsTwentyfive As Byte
    Public AnsTwentysix As Byte
    Public AnsTwentyseven As Byte
    Public AnsTwentyeight As Byte
    Public AnsTwentynine As Byte
    ''' <summary>
    ''' Ans fields stop at Thirty, the same count as the answer boxes. Any extra item needs a new
    ''' field here as well as the new controls.
    ''' </summary>
    Public AnsThirty As Byte

    ''' <summary>
    ''' TotalScore is a Byte starting at 0, so it can count to 255, which is far more than thirty
    ''' items need. Because it is public, any code holding the form can change it, and nothing here
    ''' resets it between runs.
    ''' </summary>
    Public TotalScore As Byte

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This timer raises its Tick event on the window's own thread, so Tick handlers may update
    ''' these labels and boxes directly. WithEvents lets handlers attach through Handles clauses,
    ''' and assigning a new Timer to this field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Both buttons are WithEvents fields, so their Click handlers follow whatever object the field
    ''' holds. Setting a field to Nothing silently detaches its handler.
    ''' </summary>
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdDone As System.Windows.Forms.Button
    ''' <summary>
    ''' The answer boxes are declared in no fixed order; Nine, for example, comes well after Eight.
    ''' Code that walks them must name each field or look each one up, not rely on declaration
    ''' order.
    ''' </summary>
    Friend WithEvents txtAnswerOne As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerTwo As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerThree As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerFour As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerFive As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This text box and the label below it are not part of the thirty numbered items. They sit
    ''' apart from the top, bottom and answer naming pattern.
    ''' </summary>
    Friend WithEvents txtTestActiveStat As System.Windows.Forms.TextBox
    Friend WithEvents lblTestActive As System.Windows.Forms.Label
    Friend WithEvents txtAnswerSix As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerSeven As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerEight As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Top and bottom number labels are paired by the word in their names, such as One or
    ''' Twentyseven. Each pair belongs with the txtAnswer box carrying the same word.
    ''' </summary>
    Friend WithEvents lblTopNumOne As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumOne As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered LabelN controls skip around and follow no item order; Label31 to Label36 sit
    ''' next to Label6, for example. Their numbers say nothing about which item they stand beside.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwo As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwo As System.Windows.Forms.Label
    Friend WithEvents lblTopNumThree As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumThree As System.Windows.Forms.Label
    Friend WithEvents lblTopNumFour As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumFour As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumFive As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumSix As System.Windows.Forms.Label
    Friend WithEvents lblTopNumFive As System.Windows.Forms.Label
    Friend WithEvents lblTopNumSix As System.Windows.Forms.Label
    Friend WithEvents lblTopNumSeven As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumSeven As System.Windows.Forms.Label
    Friend WithEvents lblTopNumEight As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumEight As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumNine As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumNine As System.Windows.Forms.Label
    Friend WithEvents txtAnswerNine As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTen As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTen As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTen As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumEleven As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumEleven As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwelve As System.Windows.Forms.Label
    Friend WithEvents txtAnswerEleven As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwelve As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwelve As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumThirteen As System.Windows.Forms.Label
    Friend WithEvents lblTopNumThirteen As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerThirteen As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumFourteen As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumFourteen As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerFourteen As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumFifteen As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumFifteen As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerFifteen As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumSixteen As System.Windows.Forms.Label
    Friend WithEvents lblTopNumSixteen As System.Windows.Forms.Label
    Friend WithEvents txtAnswerSixteen As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumSeventeen As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumSeventeen As System.Windows.Forms.Label
    Friend WithEvents txtAnswerSeventeen As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumEighteen As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumEighteen As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerEighteen As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumNineteen As System.Windows.Forms.Label
    Friend WithEvents lblTopNumNineteen As System.Windows.Forms.Label
    Friend WithEvents txtAnswerNineteen As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwenty As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwenty As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwenty As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumTwentyone As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwentyone As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentytwo As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwentytwo As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentyone As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentytwo As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwentythree As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentythree As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentythree As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwentyfour As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentyfour As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentyfour As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwentyfive As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentyfive As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentyfive As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwentysix As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentysix As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentysix As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumTwentyseven As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwentyseven As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblTopNumTwentyeight As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumTwentyeight As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentyeight As System.Windows.Forms.TextBox
    Friend WithEvents lblTopNumTwentynine As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentynine As System.Windows.Forms.TextBox
    Friend WithEvents lblBtmNumTwentynine As System.Windows.Forms.Label
    Friend WithEvents lblBtmNumThirty As System.Windows.Forms.Label
    Friend WithEvents lblTopNumThirty As System.Windows.Forms.Label
    Friend WithEvents txtAnswerThirty As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerTwentyseven As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MainMenu and MenuItem are the older Windows Forms menu types, attached through the form's
    ''' Menu property rather than as child controls.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Five menu items are declared, and all are WithEvents, so each can carry its own Click
    ''' handler the same way the buttons do.
    ''' </summary>
    Friend WithEvents mnuTimer As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOff As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFinish As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDone As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' mnuStop and mnuDone share words with cmdStop and cmdDone, but nothing shown links a menu
    ''' item to a button. Any shared behaviour has to be wired by handlers.
    ''' </summary>
    Friend WithEvents mnuStop As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent assigns it. Any code
    ''' that reads a label or box, or starts the timer, must run after this call, or it fails with a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from finalization. Only the True path touches the
        ' managed component container, and the null check covers a form whose container was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component that was added to it. A component
            ' left out of the container is not released here.
            components.Dispose()
        End If
        ' The base call must run on both paths, since it releases the window handle and the child
        ' controls whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub
End Class
