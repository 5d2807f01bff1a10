' Lets the user move text between four text boxes (tbxA, tbxB, tbxC, tbxD) and from the captions
' of the operation buttons into those boxes. Each copy handler makes exactly one Text assignment:
' no parsing, checking or formatting, so empty or non-numeric text is copied as is. The boxes and
' button captions are the only shared state. The rest of the class switches to the Equation
' Calculator View, closes it when this form closes, and lets CheckBoxMain turn ToolTipBasic on or
' off.
Partial Public Class BasicCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces whatever tbxD held with tbxB's current text; tbxB keeps its own text, so afterwards
    ''' both boxes show the same string.
    ''' </summary>
    Private Sub BcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BcopyD.Click
        Me.tbxD.Text = Me.tbxB.Text
    End Sub

    ''' <summary>
    ''' Copies from tbxC into tbxA. Like every box-to-box copy here, it moves characters, not a
    ''' parsed number, so "abc" or an empty box is copied just the same.
    ''' </summary>
    Private Sub CcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcopyA.Click
        Me.tbxA.Text = Me.tbxC.Text
    End Sub

    Private Sub CcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcopyB.Click
        Me.tbxB.Text = Me.tbxC.Text
    End Sub

    ''' <summary>
    ''' tbxD can be copied back into tbxA or tbxB, which makes it usable as a holding slot that is
    ''' restored later.
    ''' </summary>
    Private Sub DcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DcopyA.Click
        Me.tbxA.Text = Me.tbxD.Text
    End Sub

    Private Sub DcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DcopyB.Click
        Me.tbxB.Text = Me.tbxD.Text
    End Sub

    ''' <summary>
    ''' Here the source is a button's caption, not a text box. tbxA receives whatever btnAaddB.Text
    ''' shows at the moment of the click.
    ''' </summary>
    Private Sub AaddBCopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AaddBCopyA.Click
        Me.tbxA.Text = Me.btnAaddB.Text
    End Sub

    ''' <summary>
    ''' Reads the same btnAaddB caption as the handler above; only the target box differs.
    ''' </summary>
    Private Sub AaddBcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AaddBcopyB.Click
        Me.tbxB.Text = Me.btnAaddB.Text
    End Sub

    ''' <summary>
    ''' Copying a caption into tbxC overwrites tbxC completely; nothing is appended.
    ''' </summary>
    Private Sub AaddBcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AaddBcopyC.Click
        Me.tbxC.Text = Me.btnAaddB.Text
    End Sub

    ''' <summary>
    ''' This handler and the other ...copyD handlers below copy a result caption into tbxD.
    ''' </summary>
    Private Sub AaddBcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AaddBcopyD.Click
        Me.tbxD.Text = Me.btnAaddB.Text
    End Sub

    ''' <summary>
    ''' Each btnAminusB copy handler differs from the btnAaddB group only in the button whose Text
    ''' it reads.
    ''' </summary>
    Private Sub AminusBcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AminusBcopyA.Click
        Me.tbxA.Text = Me.btnAminusB.Text
    End Sub

    Private Sub AminusBcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AminusBcopyB.Click
        Me.tbxB.Text = Me.btnAminusB.Text
    End Sub

    Private Sub AminusBcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AminusBcopyC.Click
        Me.tbxC.Text = Me.btnAminusB.Text
    End Sub

    Private Sub AminusBcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AminusBcopyD.Click
        Me.tbxD.Text = Me.btnAminusB.Text
    End Sub

    ''' <summary>
    ''' The C-and-D operations follow the same pattern, each one reading its own caption (here
    ''' btnCaddD).
    ''' </summary>
    Private Sub CaddDcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaddDcopyA.Click
        Me.tbxA.Text = Me.btnCaddD.Text
    End Sub

    Private Sub CaddDcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaddDcopyB.Click
        Me.tbxB.Text = Me.btnCaddD.Text
    End Sub

    Private Sub CaddDcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaddDcopyC.Click
        Me.tbxC.Text = Me.btnCaddD.Text
    End Sub

    Private Sub CaddDcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaddDcopyD.Click
        Me.tbxD.Text = Me.btnCaddD.Text
    End Sub

    ''' <summary>
    ''' Reads btnCminusD's caption. For example, if that caption reads -3, tbxA ends up holding the
    ''' text -3.
    ''' </summary>
    Private Sub CminusDcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CminusDcopyA.Click
        Me.tbxA.Text = Me.btnCminusD.Text
    End Sub

    Private Sub CminusDcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CminusDcopyB.Click
        Me.tbxB.Text = Me.btnCminusD.Text
    End Sub

    Private Sub CminusDcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CminusDcopyC.Click
        Me.tbxC.Text = Me.btnCminusD.Text
    End Sub

    Private Sub CminusDcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CminusDcopyD.Click
        Me.tbxD.Text = Me.btnCminusD.Text
    End Sub

    ''' <summary>
    ''' The btnAtimesB handlers copy that button's caption into each of the four boxes in turn.
    ''' </summary>
    Private Sub AtimesBcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtimesBcopyA.Click
        Me.tbxA.Text = Me.btnAtimesB.Text
    End Sub

    Private Sub AtimesBcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtimesBcopyB.Click
        Me.tbxB.Text = Me.btnAtimesB.Text
    End Sub

    Private Sub AtimesBcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtimesBcopyC.Click
        Me.tbxC.Text = Me.btnAtimesB.Text
    End Sub

    Private Sub AtimesBcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtimesBcopyD.Click
        Me.tbxD.Text = Me.btnAtimesB.Text
    End Sub

    ''' <summary>
    ''' The caption is copied whatever it says. If btnAdividedbyB shows text that is not a number,
    ''' tbxA receives that text unchanged.
    ''' </summary>
    Private Sub AdividedbyBcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdividedbyBcopyA.Click
        Me.tbxA.Text = Me.btnAdividedbyB.Text
    End Sub

    Private Sub AdividedbyBcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdividedbyBcopyB.Click
        Me.tbxB.Text = Me.btnAdividedbyB.Text
    End Sub

    Private Sub AdividedbyBcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdividedbyBcopyC.Click
        Me.tbxC.Text = Me.btnAdividedbyB.Text
    End Sub

    Private Sub AdividedbyBcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdividedbyBcopyD.Click
        Me.tbxD.Text = Me.btnAdividedbyB.Text
    End Sub

    ''' <summary>
    ''' The btnCtimesD group mirrors the btnAtimesB group, reading btnCtimesD.Text instead.
    ''' </summary>
    Private Sub CtimesDcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtimesDcopyA.Click
        Me.tbxA.Text = Me.btnCtimesD.Text
    End Sub

    Private Sub CtimesDcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtimesDcopyB.Click
        Me.tbxB.Text = Me.btnCtimesD.Text
    End Sub

    Private Sub CtimesDcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtimesDcopyC.Click
        Me.tbxC.Text = Me.btnCtimesD.Text
    End Sub

    Private Sub CtimesDcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtimesDcopyD.Click
        Me.tbxD.Text = Me.btnCtimesD.Text
    End Sub

    ''' <summary>
    ''' The btnCdividedbyD caption is copied verbatim, like the other division group.
    ''' </summary>
    Private Sub CdividedbyDcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CdividedbyDcopyA.Click
        Me.tbxA.Text = Me.btnCdividedbyD.Text
    End Sub

    Private Sub CdividedbyDcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CdividedbyDcopyB.Click
        Me.tbxB.Text = Me.btnCdividedbyD.Text
    End Sub

    Private Sub CdividedbyDcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CdividedbyDcopyC.Click
        Me.tbxC.Text = Me.btnCdividedbyD.Text
    End Sub

    Private Sub CdividedbyDcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CdividedbyDcopyD.Click
        Me.tbxD.Text = Me.btnCdividedbyD.Text
    End Sub

    ''' <summary>
    ''' The handler names say "Asquared", but the source is btnSquareA; match on the button when
    ''' tracing which caption is read.
    ''' </summary>
    Private Sub AsquaredCopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsquaredCopyA.Click
        Me.tbxA.Text = Me.btnSquareA.Text
    End Sub

    Private Sub AsquaredCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsquaredCopyB.Click
        Me.tbxB.Text = Me.btnSquareA.Text
    End Sub

    Private Sub AsquaredCopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsquaredCopyC.Click
        Me.tbxC.Text = Me.btnSquareA.Text
    End Sub

    Private Sub AsquaredCopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsquaredCopyD.Click
        Me.tbxD.Text = Me.btnSquareA.Text
    End Sub

    ''' <summary>
    ''' The btnSqrtA handlers read btnSqrtA.Text, not tbxA, so the copied value is whatever that
    ''' caption currently shows.
    ''' </summary>
    Private Sub SqrtAcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtAcopyA.Click
        Me.tbxA.Text = Me.btnSqrtA.Text
    End Sub

    Private Sub SqrtAcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtAcopyB.Click
        Me.tbxB.Text = Me.btnSqrtA.Text
    End Sub

    Private Sub SqrtAcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtAcopyC.Click
        Me.tbxC.Text = Me.btnSqrtA.Text
    End Sub

    Private Sub SqrtAcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtAcopyD.Click
        Me.tbxD.Text = Me.btnSqrtA.Text
    End Sub

    ''' <summary>
    ''' The "Csquared" handlers read btnSquareC, following the same naming split as the A-squared
    ''' group.
    ''' </summary>
    Private Sub CsquaredCopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsquaredCopyA.Click
        Me.tbxA.Text = Me.btnSquareC.Text
    End Sub

    Private Sub CsquaredCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsquaredCopyB.Click
        Me.tbxB.Text = Me.btnSquareC.Text
    End Sub

    Private Sub CsquaredCopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsquaredCopyC.Click
        Me.tbxC.Text = Me.btnSquareC.Text
    End Sub

    Private Sub CsquaredCopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsquaredCopyD.Click
        Me.tbxD.Text = Me.btnSquareC.Text
    End Sub

    ''' <summary>
    ''' The btnSqrtC handlers complete the set; each target box receives the caption exactly as
    ''' displayed.
    ''' </summary>
    Private Sub SqrtCcopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtCcopyA.Click
        Me.tbxA.Text = Me.btnSqrtC.Text
    End Sub

    Private Sub SqrtCcopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtCcopyB.Click
        Me.tbxB.Text = Me.btnSqrtC.Text
    End Sub

    Private Sub SqrtCcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtCcopyC.Click
        Me.tbxC.Text = Me.btnSqrtC.Text
    End Sub

    Private Sub SqrtCcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqrtCcopyD.Click
        Me.tbxD.Text = Me.btnSqrtC.Text
    End Sub

    ''' <summary>
    ''' Closing this window also closes the NewKindofCalculator form instance, so the Equation
    ''' Calculator View does not stay open by itself.
    ''' </summary>
    Private Sub BasicCalc_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed runs only after a real close. Hiding this form through btnScientific_Click
        ' does not raise it, so switching views leaves the other view open.
        NewKindofCalculator.Close()
    End Sub

    ''' <summary>
    ''' Does no work on load, so the controls appear in whatever state they already have when the
    ''' form first shows.
    ''' </summary>
    Private Sub BasicCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Switches to the Equation Calculator View.
    ''' </summary>
    Private Sub btnScientific_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScientific.Click
        ' This shows the NewKindofCalculator default instance, the same one that FormClosed closes.
        NewKindofCalculator.Show()
        ' Unchecking raises CheckBoxMain_CheckedChanged, which turns ToolTipBasic off. If the box
        ' was already unchecked, no event fires and the tooltip stays off.
        Me.CheckBoxMain.Checked = False
        ' Hide rather than Close. Closing would run BasicCalc_FormClosed and close the Equation
        ' Calculator View that was just shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Keeps ToolTipBasic.Active equal to CheckBoxMain.Checked. This is the only shown switch for
    ''' this form's tooltips.
    ''' </summary>
    Private Sub CheckBoxMain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMain.CheckedChanged
        ' When this is True, hovering over controls shows their tooltips. When it is False, the
        ' ToolTip component shows none, although the tooltip texts stay attached to their
        ' controls.
        If CheckBoxMain.Checked = True Then
            ToolTipBasic.Active = True
        Else
            ToolTipBasic.Active = False
        End If
    End Sub

    ''' <summary>
    ''' Leaves the PopupEventArgs untouched, so every tooltip pops up at its default size and none
    ''' is cancelled.
    ''' </summary>
    Private Sub ToolTipBasic_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTipBasic.Popup

    End Sub
End Class
