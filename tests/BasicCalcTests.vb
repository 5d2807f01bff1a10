Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the Basic View as a user does: the form shown, text put in its boxes, buttons clicked.
''' </summary>
Public Class BasicCalcTests

    ''' <summary>
    ''' Each name is looked up with view.Controls(name), which searches only the form's own child
    ''' controls, so every entry must be a control placed directly on BasicCalc; a name that is not
    ''' found gives Nothing and the test fails when it reads Text.
    ''' </summary>
    Private Shared ReadOnly Boxes As String() = {"tbxA", "tbxB", "tbxC", "tbxD"}
    ''' <summary>
    ''' These twelve buttons show their results in their own captions, so the tests read a result
    ''' from a button's Text and use that same Text as the source for the copy buttons.
    ''' </summary>
    Private Shared ReadOnly Results As String() = {"btnAaddB", "btnAminusB", "btnAtimesB", "btnAdividedbyB",
        "btnCaddD", "btnCminusD", "btnCtimesD", "btnCdividedbyD", "btnSquareA", "btnSqrtA", "btnSquareC", "btnSqrtC"}

    ''' <summary>
    ''' Each test gets a new form rather than the default instance, so no text carries over between
    ''' tests; the form must be shown because a Button raises Click from PerformClick only when it
    ''' can be selected, which needs it visible.
    ''' </summary>
    Private Shared Function Shown() As BasicCalc
        Dim view As New BasicCalc()
        view.Show()
        Return view
    End Function

    ''' <summary>
    ''' Clicks the button and closes any message that the click opens. Returns the message's
    ''' title, or Nothing when no message opened.
    ''' </summary>
    Private Shared Function Click(ByVal view As BasicCalc, ByVal button As String) As String
        Dim title As String = Nothing
        ' This is a Windows Forms timer, so it ticks on the UI thread only while messages are
        ' pumped; that happens only when a modal window runs inside PerformClick, and otherwise
        ' the timer is disposed before it ever ticks.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' ToArray takes a snapshot first, because each Close removes a
                                    ' form from Application.OpenForms and would change the
                                    ' collection while it is being enumerated.
                                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        ' If several other forms are open, each is closed and
                                        ' title ends up holding the caption of the last one.
                                        If open IsNot view Then title = open.Text : open.Close()
                                    Next
                                End Sub
        closer.Start()
        ' PerformClick runs the click handler synchronously, so a modal window opened by the
        ' handler keeps this line waiting until the tick closes it.
        CType(view.Controls(button), Button).PerformClick()
        ' Disposing stops the timer, so it cannot tick later and close a form that belongs to
        ' another test.
        closer.Dispose()
        Return title
    End Function

    ''' <summary>
    ''' Puts x and y in a pair of boxes and clicks the button that works on them.
    ''' </summary>
    Private Shared Sub CalculatePair(ByVal view As BasicCalc, ByVal button As String, ByVal first As String, ByVal x As String, ByVal second As String, ByVal y As String)
        ' Raw text goes into the boxes, leaving all parsing and reformatting to the click handler
        ' under test.
        view.Controls(first).Text = x
        view.Controls(second).Text = y
        Click(view, button)
    End Sub

    ''' <summary>
    ''' Puts each box's and result's own name in it, so that a copy shows where its text came from.
    ''' </summary>
    Private Shared Sub FillWithNames(ByVal view As BasicCalc)
        ' This covers all sixteen names, and each control gets a different text, so any later
        ' value shows which control it came from.
        For Each name In Boxes.Concat(Results)
            view.Controls(name).Text = name
        Next
    End Sub

    <Fact>
    Public Sub ProgramStartOpensBasicViewAndTimerFillsDateAndTime()
        ' This builds the project's own application object, so Run goes through the same startup
        ' the program uses instead of a form the test creates itself.
        Dim app As New Global.New_Equation_Calculator_2101.My.MyApplication()
        Dim shownTitle As String = Nothing, dateText As String = Nothing, timeText As String = Nothing
        ' After 1.5 seconds the main form has had time to appear and to fill its date and time
        ' labels once before the test reads them.
        Dim look As New Timer With {.Interval = 1500}
        AddHandler look.Tick, Sub()
                                  ' Stopping first makes this handler run only once.
                                  look.Stop()
                                  ' This is the default instance from My.Forms, the same form that
                                  ' app.Run shows at startup.
                                  Dim main = Global.New_Equation_Calculator_2101.My.MyProject.Forms.BasicCalc
                                  ' The caption is recorded only while the form is visible, so a
                                  ' hidden form leaves shownTitle as Nothing and the title
                                  ' assertion fails.
                                  If main.Visible Then shownTitle = main.Text
                                  dateText = main.lblDate.Text
                                  timeText = main.lblTime.Text
                                  ' Closing the main form here is what lets app.Run return;
                                  ' otherwise the test would stay inside the message loop.
                                  main.Close()
                              End Sub
        look.Start()
        app.Run(New String() {})
        look.Dispose()

        Assert.Equal("New Equation Calculator   Basic View  Ver 2.1.0.1", shownTitle)
        ' The date label must match today's long date in the current culture's format.
        Assert.Equal(Format(Now, "Long Date"), dateText)
        ' The time label must parse with Date.Parse and be at most five seconds older than now,
        ' for example 12:00:02 read at 12:00:04 gives 2.
        Assert.InRange((Now - Date.Parse(timeText)).TotalSeconds, 0, 5)
    End Sub

    ''' <summary>
    ''' Inputs 1234.5 and 2.000 give 1236.5, 1232.5, 2469 and 617.25; each result is expected with a
    ''' comma group separator and no trailing zeros.
    ''' </summary>
    <Theory>
    <InlineData("btnAaddB", "tbxA", "tbxB", "1,236.5")>
    <InlineData("btnAminusB", "tbxA", "tbxB", "1,232.5")>
    <InlineData("btnAtimesB", "tbxA", "tbxB", "2,469")>
    <InlineData("btnAdividedbyB", "tbxA", "tbxB", "617.25")>
    <InlineData("btnCaddD", "tbxC", "tbxD", "1,236.5")>
    <InlineData("btnCminusD", "tbxC", "tbxD", "1,232.5")>
    <InlineData("btnCtimesD", "tbxC", "tbxD", "2,469")>
    <InlineData("btnCdividedbyD", "tbxC", "tbxD", "617.25")>
    Public Sub PairButtonsRewriteTheBoxesAndShowTheResult(ByVal button As String, ByVal first As String, ByVal second As String, ByVal expected As String)
        Using view = Shown()
            ' The second value has trailing zeros, so the assertions below show that the handler
            ' writes both boxes back in their normalized form.
            CalculatePair(view, button, first, "1234.5", second, "2.000")
            Assert.Equal("1,234.5", view.Controls(first).Text)
            Assert.Equal("2", view.Controls(second).Text)
            Assert.Equal(expected, view.Controls(button).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Input 16.0 squares to 256 and has a square root of 4, and the box itself is expected to be
    ''' rewritten as 16.
    ''' </summary>
    <Theory>
    <InlineData("btnSquareA", "tbxA", "256")>
    <InlineData("btnSqrtA", "tbxA", "4")>
    <InlineData("btnSquareC", "tbxC", "256")>
    <InlineData("btnSqrtC", "tbxC", "4")>
    Public Sub SquaresAndRootsShowTheResult(ByVal button As String, ByVal box As String, ByVal expected As String)
        Using view = Shown()
            view.Controls(box).Text = "16.0"
            Click(view, button)
            Assert.Equal("16", view.Controls(box).Text)
            Assert.Equal(expected, view.Controls(button).Text)
        End Using
    End Sub

    ''' <summary>
    ''' 9E+22 + 0 is expected in full with group separators, while 1E+23 is expected in scientific
    ''' form; for the other buttons, 1E+19 is already expected in scientific form.
    ''' </summary>
    <Theory>
    <InlineData("btnAaddB", "tbxA", "1E+23", "tbxB", "0", "1E+23")>
    <InlineData("btnAaddB", "tbxA", "9E+22", "tbxB", "0", "90,000,000,000,000,000,000,000")>
    <InlineData("btnAminusB", "tbxA", "1E+23", "tbxB", "0", "1E+23")>
    <InlineData("btnAtimesB", "tbxA", "1E+19", "tbxB", "1", "1E+19")>
    <InlineData("btnAdividedbyB", "tbxA", "1E+19", "tbxB", "1", "1E+19")>
    <InlineData("btnCaddD", "tbxC", "1E+19", "tbxD", "0", "1E+19")>
    <InlineData("btnCminusD", "tbxC", "1E+19", "tbxD", "0", "1E+19")>
    <InlineData("btnCtimesD", "tbxC", "1E+19", "tbxD", "1", "1E+19")>
    <InlineData("btnCdividedbyD", "tbxC", "1E+19", "tbxD", "1", "1E+19")>
    Public Sub ResultsTurnScientificFromTheirThreshold(ByVal button As String, ByVal first As String, ByVal x As String, ByVal second As String, ByVal y As String, ByVal expected As String)
        Using view = Shown()
            CalculatePair(view, button, first, x, second, y)
            Assert.Equal(expected, view.Controls(button).Text)
        End Using
    End Sub

    ''' <summary>
    ''' All four boxes are set to 5 and then only the divisor is set to 0; the two expected captions
    ''' differ by a final period, so each handler's exact text is checked.
    ''' </summary>
    <Theory>
    <InlineData("btnAdividedbyB", "tbxB", "No division by 0")>
    <InlineData("btnCdividedbyD", "tbxD", "No division by 0.")>
    Public Sub DivisionByZeroIsRefused(ByVal button As String, ByVal divisor As String, ByVal expected As String)
        Using view = Shown()
            For Each box In Boxes
                view.Controls(box).Text = "5"
            Next
            view.Controls(divisor).Text = "0"
            Click(view, button)
            Assert.Equal(expected, view.Controls(button).Text)
        End Using
    End Sub

    ''' <summary>
    ''' The first click sets the result to 1,236.5; after B becomes abc, the second click must open
    ''' a message and leave both that result and the typed text unchanged.
    ''' </summary>
    <Fact>
    Public Sub LettersShowAMessageAndLeaveTheOldResult()
        Using view = Shown()
            view.tbxA.Text = "1234.5"
            view.tbxB.Text = "2"
            Click(view, "btnAaddB")
            view.tbxB.Text = "abc"
            ' A non-Nothing title means Click found and closed another form while the button's
            ' handler was running.
            Assert.NotNull(Click(view, "btnAaddB"))
            Assert.Equal("1,236.5", view.btnAaddB.Text)
            Assert.Equal("abc", view.tbxB.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Every box holds 9, so only the emptied box can cause the message, and the result caption is
    ''' preset to old so any overwrite would show.
    ''' </summary>
    <Theory>
    <InlineData("btnAaddB", "tbxB")>
    <InlineData("btnSqrtC", "tbxC")>
    Public Sub AnEmptyBoxShowsAMessageAndLeavesTheResult(ByVal button As String, ByVal emptied As String)
        Using view = Shown()
            For Each box In Boxes
                view.Controls(box).Text = "9"
            Next
            view.Controls(emptied).Text = ""
            view.Controls(button).Text = "old"
            Assert.NotNull(Click(view, button))
            Assert.Equal("old", view.Controls(button).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each pi button fills a single box, and all four are expected to write the same text.
    ''' </summary>
    <Theory>
    <InlineData("btnPi1", "tbxA")>
    <InlineData("btnPi2", "tbxB")>
    <InlineData("btnPi3", "tbxC")>
    <InlineData("btnPi4", "tbxD")>
    Public Sub PiButtonsFillTheirBox(ByVal button As String, ByVal box As String)
        Using view = Shown()
            Click(view, button)
            Assert.Equal("3.14159265358979", view.Controls(box).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesEveryBoxAndResult()
        Using view = Shown()
            FillWithNames(view)
            ' A swap runs before the clear, so btnClearAll is also tested on text a handler has
            ' just written, not only on the text that FillWithNames put in.
            Click(view, "btnSwapAB")
            Click(view, "btnClearAll")
            ' Label1 and Label2 are checked along with the sixteen named controls, so btnClearAll
            ' is expected to empty them too.
            For Each name In Boxes.Concat(Results).Concat({"Label1", "Label2"})
                Assert.Equal("", view.Controls(name).Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("btnClearA", "tbxA")>
    <InlineData("btnClearB", "tbxB")>
    <InlineData("btnClearC", "tbxC")>
    <InlineData("btnClearD", "tbxD")>
    <InlineData("btnClearAaddB", "btnAaddB")>
    <InlineData("btnClearAminusB", "btnAminusB")>
    <InlineData("btnClearAtimesB", "btnAtimesB")>
    <InlineData("btnClearAdividebyB", "btnAdividedbyB")>
    <InlineData("btnClearCaddD", "btnCaddD")>
    <InlineData("btnClearCminusD", "btnCminusD")>
    <InlineData("btnClearCtimesD", "btnCtimesD")>
    <InlineData("btnClearCdividebyD", "btnCdividedbyD")>
    <InlineData("btnClearASquared", "btnSquareA")>
    <InlineData("btnClearSqrtA", "btnSqrtA")>
    <InlineData("btnClearCsquared", "btnSquareC")>
    <InlineData("btnClearSqrtC", "btnSqrtC")>
    Public Sub EachClearEmptiesOnlyItsOwnBoxOrResult(ByVal button As String, ByVal cleared As String)
        ' With every control holding its own name, the assertions below expect an empty string
        ' only in cleared; all other boxes and results must still hold their own names.
        Using view = Shown()
            FillWithNames(view)
            Click(view, button)
            For Each name In Boxes.Concat(Results)
                Assert.Equal(If(name = cleared, "", name), view.Controls(name).Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("btnSwapAB", "tbxA", "tbxB")>
    <InlineData("btnSwapCD", "tbxC", "tbxD")>
    Public Sub SwapsExchangeTheirTwoBoxes(ByVal button As String, ByVal first As String, ByVal second As String)
        ' After FillWithNames the two boxes hold their own names, so a correct swap leaves each
        ' box holding the other box's name.
        Using view = Shown()
            FillWithNames(view)
            Click(view, button)
            Assert.Equal(second, view.Controls(first).Text)
            Assert.Equal(first, view.Controls(second).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Copy buttons have no btn prefix, and AaddBCopyA is spelled with a capital C, so these names
    ''' must match the designer names exactly.
    ''' </summary>
    <Theory>
    <InlineData("AcopyC", "tbxA", "tbxC")>
    <InlineData("AcopyD", "tbxA", "tbxD")>
    <InlineData("BcopyC", "tbxB", "tbxC")>
    <InlineData("BcopyD", "tbxB", "tbxD")>
    <InlineData("CcopyA", "tbxC", "tbxA")>
    <InlineData("CcopyB", "tbxC", "tbxB")>
    <InlineData("DcopyA", "tbxD", "tbxA")>
    <InlineData("DcopyB", "tbxD", "tbxB")>
    <InlineData("AaddBCopyA", "btnAaddB", "tbxA")>
    <InlineData("AaddBcopyB", "btnAaddB", "tbxB")>
    <InlineData("AaddBcopyC", "btnAaddB", "tbxC")>
    <InlineData("AaddBcopyD", "btnAaddB", "tbxD")>
    <InlineData("AminusBcopyA", "btnAminusB", "tbxA")>
    <InlineData("AminusBcopyB", "btnAminusB", "tbxB")>
    <InlineData("AminusBcopyC", "btnAminusB", "tbxC")>
    <InlineData("AminusBcopyD", "btnAminusB", "tbxD")>
    <InlineData("AtimesBcopyA", "btnAtimesB", "tbxA")>
    <InlineData("AtimesBcopyB", "btnAtimesB", "tbxB")>
    <InlineData("AtimesBcopyC", "btnAtimesB", "tbxC")>
    <InlineData("AtimesBcopyD", "btnAtimesB", "tbxD")>
    <InlineData("AdividedbyBcopyA", "btnAdividedbyB", "tbxA")>
    <InlineData("AdividedbyBcopyB", "btnAdividedbyB", "tbxB")>
    <InlineData("AdividedbyBcopyC", "btnAdividedbyB", "tbxC")>
    <InlineData("AdividedbyBcopyD", "btnAdividedbyB", "tbxD")>
    <InlineData("CaddDcopyA", "btnCaddD", "tbxA")>
    <InlineData("CaddDcopyB", "btnCaddD", "tbxB")>
    <InlineData("CaddDcopyC", "btnCaddD", "tbxC")>
    <InlineData("CaddDcopyD", "btnCaddD", "tbxD")>
    <InlineData("CminusDcopyA", "btnCminusD", "tbxA")>
    <InlineData("CminusDcopyB", "btnCminusD", "tbxB")>
    <InlineData("CminusDcopyC", "btnCminusD", "tbxC")>
    <InlineData("CminusDcopyD", "btnCminusD", "tbxD")>
    <InlineData("CtimesDcopyA", "btnCtimesD", "tbxA")>
    <InlineData("CtimesDcopyB", "btnCtimesD", "tbxB")>
    <InlineData("CtimesDcopyC", "btnCtimesD", "tbxC")>
    <InlineData("CtimesDcopyD", "btnCtimesD", "tbxD")>
    <InlineData("CdividedbyDcopyA", "btnCdividedbyD", "tbxA")>
    <InlineData("CdividedbyDcopyB", "btnCdividedbyD", "tbxB")>
    <InlineData("CdividedbyDcopyC", "btnCdividedbyD", "tbxC")>
    <InlineData("CdividedbyDcopyD", "btnCdividedbyD", "tbxD")>
    <InlineData("AsquaredCopyA", "btnSquareA", "tbxA")>
    <InlineData("AsquaredCopyB", "btnSquareA", "tbxB")>
    <InlineData("AsquaredCopyC", "btnSquareA", "tbxC")>
    <InlineData("AsquaredCopyD", "btnSquareA", "tbxD")>
    <InlineData("SqrtAcopyA", "btnSqrtA", "tbxA")>
    <InlineData("SqrtAcopyB", "btnSqrtA", "tbxB")>
    <InlineData("SqrtAcopyC", "btnSqrtA", "tbxC")>
    <InlineData("SqrtAcopyD", "btnSqrtA", "tbxD")>
    <InlineData("CsquaredCopyA", "btnSquareC", "tbxA")>
    <InlineData("CsquaredCopyB", "btnSquareC", "tbxB")>
    <InlineData("CsquaredCopyC", "btnSquareC", "tbxC")>
    <InlineData("CsquaredCopyD", "btnSquareC", "tbxD")>
    <InlineData("SqrtCcopyA", "btnSqrtC", "tbxA")>
    <InlineData("SqrtCcopyB", "btnSqrtC", "tbxB")>
    <InlineData("SqrtCcopyC", "btnSqrtC", "tbxC")>
    <InlineData("SqrtCcopyD", "btnSqrtC", "tbxD")>
    Public Sub CopyButtonsPutTheirSourceIntoTheirBox(ByVal button As String, ByVal source As String, ByVal target As String)
        Using view = Shown()
            FillWithNames(view)
            Click(view, button)
            Assert.Equal(source, view.Controls(target).Text)
            ' The source must still hold its own name afterwards, so the test shows that a copy
            ' leaves the source unchanged.
            Assert.Equal(source, view.Controls(source).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ToolTipCheckBoxTurnsTheTipsOnAndOff()
        Using view = Shown()
            ' A new form is expected to start with its tooltips inactive.
            Assert.False(view.ToolTipBasic.Active)
            ' Setting Checked in code raises CheckedChanged, so this exercises the same handler as
            ' a user click.
            view.CheckBoxMain.Checked = True
            Assert.True(view.ToolTipBasic.Active)
            view.CheckBoxMain.Checked = False
            Assert.False(view.ToolTipBasic.Active)
        End Using
    End Sub
End Class
